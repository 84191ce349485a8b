''' <summary>
''' Lets the user edit the concentration of the sample selected in FormGeral for the current test.
''' On load and after a save, carregaDados refreshes that sample's panel in frmchild4 and reloads
''' the stored value into the text box. Saving writes the text through EnsaioAmostraBLL, has
''' FormResultados recalculate and closes the form. The test and sample numbers are copied from
''' FormGeral's shared fields when this form instance is created, so a later change of selection
''' does not reach an instance that is already open.
''' </summary>
Public Class FormAlteraConc
    Dim numeroEnsaio As Integer = CamadaWin.FormGeral.numeroEnsaio
    Dim NumeroDeBlocos As Integer = CamadaWin.FormGeral.numeroBlocos
    Dim numeroAmostra As Integer = CamadaWin.FormGeral.numeroAmostraSelecionada

    Dim EnsaioAutoManual As String = CamadaWin.FormGeral.TipoEnsaio
    Dim _ensaioAmostraResultado As CamadaDTO.EnsaioAmostraResultado
    Dim _ensaio As CamadaDTO.Ensaio
    Dim _amostra As CamadaDTO.EnsaioAmostra

    Private Sub FormAlteraConc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carregaDados()
    End Sub
    Private Sub ButtonSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSalvar.Click

        Dim valor As String = TextBoxResultado.Text.Replace(".", ",")
        Dim ensaioAmostraBLL = New CamadaBLL.EnsaioAmostraBLL
        Dim ensaioBLL As New CamadaBLL.EnsaioBLL

        ' The key filter lets both '.' and ',' through as decimal separators; a '.' is saved as the
        ' ',' the sample panel saves, so the results read 12.5 as 12,5 and not as 125.
        ensaioAmostraBLL.SalvaAtributoEnsaioAmostra(numeroEnsaio, numeroAmostra, "concentracao", valor)
        ' Reloading before recalcula puts the saved value on the sample panel before the results
        ' are recomputed.
        carregaDados()
        CamadaWin.FormResultados.recalcula()

        Me.Close()
    End Sub
    Private Sub TextBoxResultado_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxResultado.KeyPress

        ' Suppresses every typed character except digits, backspace and the two separators;
        ' nothing limits how many separators are typed, so text such as 1,2,3 still gets through
        ' to the save.
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "." And e.KeyChar <> "," Then
            e.Handled = True
        End If

    End Sub


    Private Sub carregaDados()
        ' Only sample numbers 1 to 15 have a panel to refresh; any other number skips the refresh
        ' but still loads the sample below.
        Select Case numeroAmostra
            Case 1
                CamadaWin.FormGeral.frmchild4.frmchildAmostra01.carregaDados()
            Case 2
                CamadaWin.FormGeral.frmchild4.frmchildAmostra02.carregaDados()
            Case 3
                CamadaWin.FormGeral.frmchild4.frmchildAmostra03.carregaDados()
            Case 4
                CamadaWin.FormGeral.frmchild4.frmchildAmostra04.carregaDados()
            Case 5
                CamadaWin.FormGeral.frmchild4.frmchildAmostra05.carregaDados()
            Case 6
                CamadaWin.FormGeral.frmchild4.frmchildAmostra06.carregaDados()
            Case 7
                CamadaWin.FormGeral.frmchild4.frmchildAmostra07.carregaDados()
            Case 8
                CamadaWin.FormGeral.frmchild4.frmchildAmostra08.carregaDados()
            Case 9
                CamadaWin.FormGeral.frmchild4.frmchildAmostra09.carregaDados()
            Case 10
                CamadaWin.FormGeral.frmchild4.frmchildAmostra10.carregaDados()
            Case 11
                CamadaWin.FormGeral.frmchild4.frmchildAmostra11.carregaDados()
            Case 12
                CamadaWin.FormGeral.frmchild4.frmchildAmostra12.carregaDados()
            Case 13
                CamadaWin.FormGeral.frmchild4.frmchildAmostra13.carregaDados()
            Case 14
                CamadaWin.FormGeral.frmchild4.frmchildAmostra14.carregaDados()
            Case 15
                CamadaWin.FormGeral.frmchild4.frmchildAmostra15.carregaDados()
        End Select


        Dim ensaioAmostraBLL = New CamadaBLL.EnsaioAmostraBLL
        _amostra = ensaioAmostraBLL.GetEnsaioAmostrasPorCodigo(numeroEnsaio, numeroAmostra)

        ' Shows the stored concentration as it is, so a value saved with ',' comes back with ','.
        TextBoxResultado.Text = _amostra.concentracao

    End Sub

End Class
