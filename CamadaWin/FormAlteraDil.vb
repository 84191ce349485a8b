''' <summary>
''' Lets the user change the pre-dilution of the sample selected in FormGeral, picking from a list
''' built from the sample's dilution series or typing a value. carregaDados refreshes the matching
''' sample panel in frmchild4, loads the sample through EnsaioAmostraBLL and fills the combo. The
''' save handler stores the combo text, reloads, has FormResultados recalculate and closes. The test
''' and sample numbers are read from FormGeral's shared fields once, when the instance is created.
''' </summary>
Public Class FormAlteraDil
    Dim numeroEnsaio As Integer = CamadaWin.FormGeral.numeroEnsaio
    Dim NumeroDeBlocos As Integer = CamadaWin.FormGeral.numeroBlocos
    Dim numeroAmostra As Integer = CamadaWin.FormGeral.numeroAmostraSelecionada

    Dim EnsaioAutoManual As String = CamadaWin.FormGeral.TipoEnsaio
    Dim _ensaioAmostraResultado As CamadaDTO.EnsaioAmostraResultado
    Dim _ensaio As CamadaDTO.Ensaio
    Dim _amostra As CamadaDTO.EnsaioAmostra

    Private Sub FormAlteraDil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carregaDados()
    End Sub
    Private Sub ButtonSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSalvar.Click

        Dim valor As String = Me.ComboBoxPreDiluicao.Text
        ' A blank or non-numeric entry closes the form without saving or recalculating, so the
        ' stored pre-dilution stays as it was.
        If Not IsNumeric(valor) Then
            Me.Close()
            Exit Sub
        End If
        Dim ensaioAmostraBLL = New CamadaBLL.EnsaioAmostraBLL
        Dim ensaioBLL As New CamadaBLL.EnsaioBLL

        ensaioAmostraBLL.SalvaAtributoEnsaioAmostra(numeroEnsaio, numeroAmostra, "preDiluicao", valor)
        ' The save must come before recalcula, so the results are recomputed from the new
        ' pre-dilution.
        carregaDados()
        CamadaWin.FormResultados.recalcula()

        Me.Close()
    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "." And e.KeyChar <> "," Then
            e.Handled = True
        End If

    End Sub
    Private Sub carregaDados()
        ' Sample numbers outside 1 to 15 have no panel and skip the refresh; the sample is still
        ' loaded below.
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

        ' The text is set here and again after the list is rebuilt; the final assignment keeps the
        ' stored value showing after Items.Clear, even when it is not in the new list, such as 10.
        ComboBoxPreDiluicao.Text = _amostra.preDiluicao
        ' Only these two series names rebuild the list; any other name leaves the items the combo
        ' already held.
        Select Case _amostra.serieDiluicoes
            Case "Geométrica multiplo de 2"
                ComboBoxPreDiluicao.Items.Clear()

                ' Doubling series: fifteen values from 1 to 16384.
                ComboBoxPreDiluicao.Items.AddRange({1, 2, 4, 8, 16, 32, 64, 128, 256, 512, 1024, 2048, 4096, 8192, 16384})
            Case "Geométrica multiplo de 1,5"
                ComboBoxPreDiluicao.Items.Clear()

                ' Interleaves powers of two with 1.5 times each, so from 2 the steps alternate
                ' ×1.5 and ×4/3: 2→3→4→6→8, up to 16384.
                ComboBoxPreDiluicao.Items.AddRange({1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256, 384, 512, 768, 1024, 1536, 2048, 3072, 4096, 6144, 8192, 12288, 16384})
        End Select
        ComboBoxPreDiluicao.Text = _amostra.preDiluicao
    End Sub
End Class
