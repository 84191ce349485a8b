Imports CamadaBLL
Imports CamadaDTO

''' <summary>
''' Shows and saves the good-practice record of one sample, selected in FormGeral by test number and
''' sample number.
''' </summary>
Public Class FormBPL

   Dim valorBP As Integer

    Private _ensaio As Ensaio
    Private _ensaioAmostra As EnsaioAmostra
    Private numeroAmostra As String

    Private Sub FormBPL_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The sample number comes from FormGeral and must be set before this form loads. CInt
        ' throws if it is not a whole number.
        numeroAmostra = FormGeral.numeroAmostraSelecionada
        LerDadosAmostra()

    End Sub

    ''' <summary>
    ''' Loads the sample record into the controls, then replaces empty values, and "0" in the pH and
    ''' salinity boxes, with "n.a.".
    ''' </summary>
    Private Sub LerDadosAmostra()

        Dim bll As New EnsaioAmostraBLL

        Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio

        ' Both keys come from FormGeral; the returned record fills every control below.
        _ensaioAmostra = bll.GetEnsaioAmostrasPorCodigo(numeroEnsaio, CInt(numeroAmostra))

        TextBoxIdentificaAmostra.Text = _ensaioAmostra.identificacaoAmostra
        ' A DateTimePicker throws if Value falls outside MinDate..MaxDate, so a Date left at its
        ' default makes this line fail.
        DateTimeColeta.Value = _ensaioAmostra.dataColeta
        DateTimeEnsaio.Value = _ensaioAmostra.dataEnsaio
        TextBoxRespColeta.Text = _ensaioAmostra.responsavelColeta
        TextBoxArmazenamento.Text = _ensaioAmostra.armazenamento
        TextBoxCaracteristicas.Text = _ensaioAmostra.caracteristicas

        TextBoxPh.Text = _ensaioAmostra.valorPH
        TextBoxAjustePh.Text = _ensaioAmostra.ajustePH
        TextBoxSalinidade.Text = _ensaioAmostra.valorSalinidade
        TextBoxAjusteSalinidade.Text = _ensaioAmostra.ajusteSalinidade
        TextBoxObsevacaoPre.Text = _ensaioAmostra.observacoesPreTratamento


        TextBoxBacteriaNome.Text = _ensaioAmostra.bacteriaNome
        TextBoxBacteriaLote.Text = _ensaioAmostra.bacteriaNumeroLote
        ' The batch date must be set before the expiry date. Setting it fires
        ' DateTimeLote_ValueChanged, which overwrites the expiry with batch date + 365 days, and
        ' the next line then puts back the stored expiry.
        DateTimeLote.Value = _ensaioAmostra.dataLote
        DateTimeValidade.Value = _ensaioAmostra.dataValidade


        TextBoxCondArma.Text = _ensaioAmostra.bacteriaCondicoesArmazenamento
        TextBoxSolucaoZinco.Text = _ensaioAmostra.solucaoZinco
        TextBoxConcZinco.Text = _ensaioAmostra.concentracaoZinco
        DateTimePreparoZinco.Value = _ensaioAmostra.dataPreparoZinco

        TextBoxSoluFenol.Text = _ensaioAmostra.solucaoFenol
        TextBoxConcFenol.Text = _ensaioAmostra.concentracaoFenol
        DateTimePreparoFenol.Value = _ensaioAmostra.dataPreparoFenol

        TextBoxSoluCromo.Text = _ensaioAmostra.solucaoCromo
        TextBoxConceCromo.Text = _ensaioAmostra.concentracaoCromo
        DateTimePreparoCromo.Value = _ensaioAmostra.dataPreparoCromo


        ' Empty text is replaced with "n.a." for display, and saving sends these boxes as they
        ' stand, so the saved record holds "n.a." instead of an empty string.
        If TextBoxRespColeta.Text = "" Then
            TextBoxRespColeta.Text = "n.a."
        End If

        If TextBoxArmazenamento.Text = "" Then
            TextBoxArmazenamento.Text = "n.a."
        End If

        If TextBoxCaracteristicas.Text = "" Then
            TextBoxCaracteristicas.Text = "n.a."
        End If


        If TextBoxPh.Text = "" Then
            TextBoxPh.Text = "n.a."
        End If
        If TextBoxAjustePh.Text = "" Then
            TextBoxAjustePh.Text = "n.a."
        End If

        If TextBoxSalinidade.Text = "" Then
            TextBoxSalinidade.Text = "n.a."
        End If

        If TextBoxAjusteSalinidade.Text = "" Then
            TextBoxAjusteSalinidade.Text = "n.a."
        End If

        If TextBoxObsevacaoPre.Text = "" Then
            TextBoxObsevacaoPre.Text = "n.a."
        End If

        If TextBoxBacteriaNome.Text = "" Then
            TextBoxBacteriaNome.Text = "n.a."
        End If


        If TextBoxBacteriaLote.Text = "" Then
            TextBoxBacteriaLote.Text = "n.a."
        End If

        If TextBoxCondArma.Text = "" Then
            TextBoxCondArma.Text = "n.a."
        End If


        If TextBoxSolucaoZinco.Text = "" Then
            TextBoxSolucaoZinco.Text = "n.a."
        End If
        If TextBoxConcZinco.Text = "" Then
            TextBoxConcZinco.Text = "n.a."
        End If

        If TextBoxSoluFenol.Text = "" Then
            TextBoxSoluFenol.Text = "n.a."
        End If
        If TextBoxConcFenol.Text = "" Then
            TextBoxConcFenol.Text = "n.a."
        End If

        If TextBoxSoluCromo.Text = "" Then
            TextBoxSoluCromo.Text = "n.a."
        End If
        If TextBoxConceCromo.Text = "" Then
            TextBoxConceCromo.Text = "n.a."
        End If


        If TextBoxConcFenol.Text = "" Then
            TextBoxConcFenol.Text = "n.a."
        End If

        ' Runs after the empty checks. Only the exact text "0" counts as no value, so "0,0" is
        ' kept.
        If TextBoxAjustePh.Text = "0" Then
            TextBoxAjustePh.Text = "n.a."
        End If

        If TextBoxPh.Text = "0" Then
            TextBoxPh.Text = "n.a."
        End If

        If TextBoxAjusteSalinidade.Text = "0" Then
            TextBoxAjusteSalinidade.Text = "n.a."
        End If

        If TextBoxSalinidade.Text = "0" Then
            TextBoxSalinidade.Text = "n.a."
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Dim fb As New FolderBrowserDialog()
        If fb.ShowDialog() = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        'salvar ficha de boas praticas laboratoriais
        Dim bllBPL As New EnsaioAmostraBLL
        Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio


        Dim dataColetaBPL As Date = DateTimeColeta.Value
        Dim dataEnsaioBPL As Date = DateTimeEnsaio.Value


        Dim dataLoteBacteriaBPL As Date = DateTimeLote.Value
        Dim dataValidadeBacteriaBPL As Date = DateTimeValidade.Value

        Dim dataPreparoZincoBPL As Date = DateTimePreparoZinco.Value
        Dim dataPreparoFenolBPL As Date = DateTimePreparoFenol.Value
        Dim dataPreparoCromoBPL As Date = DateTimePreparoCromo.Value


        If TextBoxAjustePh.Text = "0" Then
            TextBoxAjustePh.Text = "n.a."
        End If

        If TextBoxPh.Text = "0" Then
            TextBoxPh.Text = "n.a."
        End If

        If TextBoxAjusteSalinidade.Text = "0" Then
            TextBoxAjusteSalinidade.Text = "n.a."
        End If

        If TextBoxSalinidade.Text = "0" Then
            TextBoxSalinidade.Text = "n.a."
        End If


        bllBPL.SalvarFormBPL(numeroEnsaio, CInt(numeroAmostra), TextBoxIdentificaAmostra.Text, dataColetaBPL, dataEnsaioBPL, TextBoxRespColeta.Text, TextBoxArmazenamento.Text, TextBoxCaracteristicas.Text, TextBoxPh.Text, TextBoxAjustePh.Text, TextBoxSalinidade.Text, TextBoxAjusteSalinidade.Text, TextBoxObsevacaoPre.Text, _
TextBoxBacteriaNome.Text, TextBoxBacteriaLote.Text, dataLoteBacteriaBPL, _
dataValidadeBacteriaBPL, TextBoxCondArma.Text, _
TextBoxSolucaoZinco.Text, TextBoxConcZinco.Text, dataPreparoZincoBPL, _
TextBoxSoluFenol.Text, TextBoxConcFenol.Text, dataPreparoFenolBPL, _
TextBoxSoluCromo.Text, TextBoxConceCromo.Text, dataPreparoCromoBPL)

        'fecha a form de cadastro
        Me.Close()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        'fecha a form de cadastro
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves every box exactly as shown, including any "n.a." placeholders. Close runs only after
    ''' SalvarFormBPL returns, so an exception leaves the form open with its edits.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        'salvar ficha de boas praticas laboratoriais
        Dim bllBPL As New EnsaioAmostraBLL
        Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio


        Dim dataColetaBPL As Date = DateTimeColeta.Value
        Dim dataEnsaioBPL As Date = DateTimeEnsaio.Value


        Dim dataLoteBacteriaBPL As Date = DateTimeLote.Value
        Dim dataValidadeBacteriaBPL As Date = DateTimeValidade.Value

        Dim dataPreparoZincoBPL As Date = DateTimePreparoZinco.Value
        Dim dataPreparoFenolBPL As Date = DateTimePreparoFenol.Value
        Dim dataPreparoCromoBPL As Date = DateTimePreparoCromo.Value

        bllBPL.SalvarFormBPL(numeroEnsaio, CInt(numeroAmostra), TextBoxIdentificaAmostra.Text, dataColetaBPL, dataEnsaioBPL, TextBoxRespColeta.Text, TextBoxArmazenamento.Text, TextBoxCaracteristicas.Text, TextBoxPh.Text, TextBoxAjustePh.Text, TextBoxSalinidade.Text, TextBoxAjusteSalinidade.Text, TextBoxObsevacaoPre.Text, _
TextBoxBacteriaNome.Text, TextBoxBacteriaLote.Text, dataLoteBacteriaBPL, _
dataValidadeBacteriaBPL, TextBoxCondArma.Text, _
TextBoxSolucaoZinco.Text, TextBoxConcZinco.Text, dataPreparoZincoBPL, _
TextBoxSoluFenol.Text, TextBoxConcFenol.Text, dataPreparoFenolBPL, _
TextBoxSoluCromo.Text, TextBoxConceCromo.Text, dataPreparoCromoBPL)

        'fecha a form de cadastro
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without saving. The title bar has no close box because ControlBox is False.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click

        Me.Close()

    End Sub

    Private Sub TextBoxAjustePh_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxAjustePh.KeyPress, _
TextBoxPh.KeyPress, TextBoxAjusteSalinidade.KeyPress, TextBoxSalinidade.KeyPress, TextBoxConcZinco.KeyPress, _
TextBoxConcFenol.KeyPress, TextBoxConceCromo.KeyPress

        ' Allows digits, comma (44), Ctrl+C (3), backspace (8), Ctrl+X (24) and Ctrl+V (22); every other key is
        ' swallowed. Char.IsNumber also accepts non-ASCII numeric characters.
        If Not (Char.IsNumber(e.KeyChar) OrElse Asc(e.KeyChar) = 44 OrElse Asc(e.KeyChar) = 3 OrElse Asc(e.KeyChar) = 8 OrElse Asc(e.KeyChar) = 24 OrElse Asc(e.KeyChar) = 22) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Keeps the expiry date tied to the batch date: expiry is always the batch date plus 365 days,
    ''' not one calendar year, so a span containing 29 February ends one day earlier than the same
    ''' day next year.
    ''' </summary>
    Private Sub DateTimeLote_ValueChanged(sender As Object, e As EventArgs) Handles DateTimeLote.ValueChanged

        Dim dataValidade As Date
        Dim ts As New TimeSpan(365, 0, 0, 0)

        dataValidade = DateTimeLote.Value.Add(ts)

        DateTimeValidade.Value = dataValidade
        
    End Sub
End Class
