''' <summary>
''' Saves the typed note for the current test sample through the business layer when the button is
''' clicked, then reloads the results and closes.
''' </summary>
Public Class FormObservcao
    Private _ensaio As CamadaDTO.Ensaio
    Private _ensaioAmostra As CamadaDTO.EnsaioAmostra


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both numbers are read from shared values on FormGeral, so they must be set there before
        ' this dialog opens.
        Dim numeroEnsaioAmostra As Integer = CamadaWin.FormGeral.numeroEnsaioAmostra
        Dim numeroEnsaio As Integer = CamadaWin.FormGeral.numeroEnsaio

        Dim bllEnsaio As New CamadaBLL.EnsaioBLL
        Dim bllEnsaioAmostra As New CamadaBLL.EnsaioAmostraBLL


        ' The box text is stored as the sample's "observacoes" attribute, even when empty.
        bllEnsaioAmostra.SalvaAtributoEnsaioAmostra(numeroEnsaio, numeroEnsaioAmostra, "observacoes", Me.TextBox1.Text)
        ' The results are reloaded, as after the other dialogs, so the note reopens as saved.
        CamadaWin.FormResultados.recalcula()

        Me.Close()
    End Sub

    Private Sub FormObservcao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
