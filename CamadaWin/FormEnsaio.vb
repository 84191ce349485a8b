' Collects the setup of a test run and pushes each choice into shared state on FormGeral as soon
' as it changes. On load, empty combo boxes get their first entry, the technician field gets the
' logged-in technician and the date is set to today. The save button asks EnsaioBLL to save every
' field and return the run's id. It then uses that id to create one sample record per chosen
' sample count and five result records. Finally it stores the id on FormGeral, hides the other
' forms and shows frmchild4 with the first sample selected.
Imports CamadaBLL
Imports CamadaDTO
Public Class FormEnsaio
    Dim valorBP As Integer
    Dim _ensaio As Ensaio
    Dim _ensaioAmostra As EnsaioAmostra
    ''' <summary>
    ''' One handler serves all three concentration boxes. Digits, a comma and four specific
    ''' control-character codes get through; any other key is marked handled, so it is dropped
    ''' before it reaches the box.
    ''' </summary>
    Private Sub TextBoxConcentracao01_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxConcentracao03.KeyPress, TextBoxConcentracao02.KeyPress, TextBoxConcentracao01.KeyPress
        ' Permitir Apenas números e vígula(,) no textBox
        If Char.IsNumber(e.KeyChar) = False AndAlso Not Asc(e.KeyChar) = 44 AndAlso Not Asc(e.KeyChar) = 3 AndAlso Not Asc(e.KeyChar) = 8 AndAlso Not Asc(e.KeyChar) = 24 AndAlso Not Asc(e.KeyChar) = 22 Then
            e.Handled = True
        End If
    End Sub

    Private Sub FormEnsaio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ============================= Carrega valores iniciais ====================
        If ComboBoxNumeroAmostra.SelectedIndex = -1 Then
            ' Setting SelectedIndex raises SelectedIndexChanged, so each default chosen here is
            ' also copied into FormGeral by the handlers below. A combo box with no items would
            ' throw here.
            ComboBoxNumeroAmostra.SelectedIndex = 0
        End If

        If ComboBoxNumeroBlocos.SelectedIndex = -1 Then
            ComboBoxNumeroBlocos.SelectedIndex = 0
        End If

        If ComboBoxReferenciasPorBloco.SelectedIndex = -1 Then
            ComboBoxReferenciasPorBloco.SelectedIndex = 0
        End If

        If ComboBoxIntervaloEntreMedicoes.SelectedIndex = -1 Then
            ComboBoxIntervaloEntreMedicoes.SelectedIndex = 0
        End If

        If TextBoxTecnico.Text = "" Then
            TextBoxTecnico.Text = FormGeral.tecnicoLogado
        End If
        ' Assigning through Text resets the date to today on every load, even if a date was chosen
        ' before.
        DateTimeEnsaio.Text = Date.Today

        ' desabilitar Amostras
        If FormGeral.TipoEnsaio = "Manual" Or FormGeral.TipoEnsaio = "Auto" Then
            FormGeral.desabilita_amostras()
        Else
            FormGeral.Habilita_amostras()
        End If

    End Sub

    Private Sub ComboBoxNumeroAmostra_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroAmostra.SelectedIndexChanged
        Dim numeroAmostra As Integer
        ' CInt throws if the text is empty or not numeric, so the combo box items must all be
        ' whole numbers.
        numeroAmostra = CInt(ComboBoxNumeroAmostra.Text) ' Formato int
        FormGeral.numeroAmostrasEnsaio = numeroAmostra
    End Sub

    Private Sub ComboBoxReferenciasPorBloco_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxReferenciasPorBloco.SelectedIndexChanged
        Dim NumeroMedicoesPorBloco As Integer
        NumeroMedicoesPorBloco = CInt(ComboBoxReferenciasPorBloco.Text)
        FormGeral.numeroPadroesPorBloco = NumeroMedicoesPorBloco
        'Esta rotina basicamente define o máximo de algarismos que o usuário terá para inserir na aba dilucoes do form principal
        Select Case NumeroMedicoesPorBloco
            Case 0
                FormGeral.NumeroMaximoDiluicoes = 7
            Case 1
                FormGeral.NumeroMaximoDiluicoes = 6
            Case 2
                FormGeral.NumeroMaximoDiluicoes = 5
            Case 3
                FormGeral.NumeroMaximoDiluicoes = 4
        End Select
    End Sub

    Private Sub ComboBoxNumeroBlocos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNumeroBlocos.SelectedIndexChanged
        Dim NumeroBlocos As Integer
        NumeroBlocos = CInt(ComboBoxNumeroBlocos.Text)
        FormGeral.numeroBlocos = NumeroBlocos
    End Sub

    Private Sub ComboBoxIntervaloEntreMedicoes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxIntervaloEntreMedicoes.SelectedIndexChanged
        Dim IntervaloEntreMedicoes As Integer
        IntervaloEntreMedicoes = CInt(ComboBoxIntervaloEntreMedicoes.Text)
        FormGeral.IntervaloEntreMedicoes = IntervaloEntreMedicoes
    End Sub

    Private Sub ButtonSalvaContinua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSalvaContinua.Click
        Dim ensaioBll As New CamadaBLL.EnsaioBLL
        ' Starts as the id already held on FormGeral and is replaced by the value SalvarFormEnsaio
        ' returns. The sample and result records below are tied to that returned id.
        Dim idEnsaio As Integer = FormGeral.numeroEnsaio
        Dim ensaioAmostraBll As EnsaioAmostraBLL
        Dim contadorAmostras As Integer
        Dim ensaioAmostraResultadoBll As EnsaioAmostraResultadoBLL
        Dim codigoEnsaioRep As String
        Dim contadorResultados As Integer

        ' ==================================================
        ' ============ SALVA O ENSAIO ENTRA EM AMOSTRAS ====
        ' ============ CRIA AS POSICOES DE MEMÓRIA ==========
        ' ATUALIZA GRID DE AMOSTRAS

        idEnsaio = ensaioBll.SalvarFormEnsaio(idEnsaio, TextBoxNomeEnsaio.Text, _
                                                       TextBoxNumeroLote.Text, _
                                                       DateTimeEnsaio.Value, _
                                                       ComboBoxNumeroAmostra.Text, _
                                                       ComboBoxNumeroBlocos.Text, _
                                                       ComboBoxReferenciasPorBloco.Text, _
                                                       ComboBoxIntervaloEntreMedicoes.Text, _
                                                       ComboBox1aIncubacao.Text, _
                                                       ComboBox2aIncubacao.Text, _
                                                       ComboBox3aIncubacao.Text, _
                                                       ComboBoxReferencia01.Text, _
                                                       ComboBoxReferencia02.Text, _
                                                       ComboBoxReferencia03.Text, _
                                                       TextBoxConcentracao01.Text, _
                                                       TextBoxConcentracao02.Text, _
                                                       TextBoxConcentracao03.Text, _
                                                       ComboBoxUnidade01.Text, _
                                                       ComboBoxUnidade02.Text, _
                                                       ComboBoxUnidade03.Text, _
                                                       TextBoxTecnico.Text, _
                                                       TextBoxAmpola.Text)
        contadorAmostras = 0
        ' Creates sample records numbered 1 to N, where N is the chosen sample count. For 3
        ' samples this calls SalvaEnsaioAmostraNova with numbers 1, 2 and 3. The counter always
        ' equals i.
        For i As Integer = 1 To CInt(ComboBoxNumeroAmostra.Text)

            ensaioAmostraBll = New CamadaBLL.EnsaioAmostraBLL
            contadorAmostras = contadorAmostras + 1
            ensaioAmostraBll.SalvaEnsaioAmostraNova(idEnsaio, contadorAmostras)

        Next

        contadorResultados = 0
        ' Always creates exactly five result records, coded "T0" to "T4", whatever sample or block
        ' counts were chosen.
        For j As Integer = 0 To 4
            ensaioAmostraResultadoBll = New CamadaBLL.EnsaioAmostraResultadoBLL
            codigoEnsaioRep = "T" & contadorResultados
            ensaioAmostraResultadoBll.SalvaEnsaioResultadoNova(idEnsaio, codigoEnsaioRep)
            contadorResultados = contadorResultados + 1

        Next


        ' The returned id is written back so later saves pass it in, and it is set before the
        ' child form is repainted, refreshed and shown.
        FormGeral.numeroEnsaio = idEnsaio
        FormGeral.EscondeForms()
        FormGeral.frmchild4.frmchildAmostra01.PintaBloco()
        FormGeral.frmchild4.AtualizaAmostras()
        FormGeral.frmchild4.Show()
        ' The name text and the number are set together and both point to the first sample, so the
        ' two stay in step.
        FormGeral.AmostraSelecionada = "Amostra 01"
        FormGeral.numeroAmostraSelecionada = 1

        '  desabilitar Amostras
        If FormGeral.TipoEnsaio = "Manual" Or FormGeral.TipoEnsaio = "Auto" Then
            FormGeral.desabilita_amostras()
        Else
            FormGeral.Habilita_amostras()
        End If

    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click

    End Sub

End Class
