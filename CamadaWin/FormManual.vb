' Guides an operator through typing one measured value for each well position of one or two
' blocks, first for the initial reading and then for each incubation whose time is nonzero. Each
' value is stored through the business layer. Load sizes each block from its dilution count, reads
' the assay's three incubation times and shows the first position. Each Save click then runs
' Cubetas, which stores the value for the position on screen and advances. Cubetas walks sample
' wells, then reference wells, then the next block, then the next round. ExecutaEnsaio turns the
' shared counters CubetaAtual, NumeroBlocoAtual and Executa into the position label, which Cubetas
' later reads back as the storage key, so these fields must change together.
Imports CamadaDTO
Imports CamadaBLL

Public Class FormManual
    Dim StopPlay As String = "Play"
    Dim incubacaoTempo As String = "Leitura Inicial"
    Dim CubetaAtual As Integer
    Dim NumeroBlocoAtual As Integer = 1
    ''' <summary>
    ''' Well limits per block. Cubetas also reuses TotalCubetasBloco01 as the limit of whichever
    ''' phase is running: block 1 samples, references, or block 2 samples.
    ''' </summary>
    Dim TotalCubetasBloco01, TotalCubetasBloco02 As Integer
    ''' <summary>
    ''' Positions already shown in the current phase, counting the one now on screen.
    ''' </summary>
    Dim TotalCubetasUsadas As Integer = 0
    Dim TotalBlocosUsados As Integer = 1
    Dim totaldeDiluiçoesBloco01 As Integer
    Dim totaldeDiluiçoesBloco02 As Integer
    Dim numeroIncubacao As String = "T0"
    ''' <summary>
    ''' Incubations finished so far. It is 0 during the initial reading and supplies the number in
    ''' the T0, T1 key saved with each value.
    ''' </summary>
    Dim numerodeIncubacoesExecutadas As Integer = 0
    ''' <summary>
    ''' Current phase. "referenciais" while reference wells are shown; otherwise Nothing or an empty
    ''' string, which ExecutaEnsaio treats as sample wells.
    ''' </summary>
    Dim Executa As String
    Dim posicaoBloco As String
    ''' <summary>
    ''' These initializers read FormGeral once, when the form is constructed, so FormGeral must
    ''' already hold the chosen assay's values, and later changes there do not reach this form.
    ''' </summary>
    Dim numeroReferenciais As Integer = FormGeral.numeroPadroesPorBloco
    ''' <summary>
    ''' Each reference takes two wells, so 2 references take 4 wells.
    ''' </summary>
    Dim numeroReferenciaisCubeta As Integer = numeroReferenciais * 2
    Dim numeroReferenciaisUsados As Integer = 0
    Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio
    Dim NumeroDeBlocos As Integer = FormGeral.numeroBlocos
    Dim numeroAmostra As Integer = FormGeral.numeroAmostrasEnsaio
    Dim EnsaioAutoManual As String = FormGeral.TipoEnsaio
    Dim _ensaioAmostraResultado As EnsaioAmostraResultado
    Dim _ensaio As Ensaio
    ''' <summary>
    ''' Incubation times as read from the assay. A value equal to zero, such as "00", means that
    ''' incubation is not run.
    ''' </summary>
    Dim tempoIncubacao01 As String = "00"
    Dim tempoIncubacao02 As String = "00"
    Dim tempoIncubacao03 As String = "00"
    Dim Incubacao01 As Integer = 0
    Dim Incubacao02 As Integer = 0
    Dim Incubacao03 As Integer = 0
    Dim numerodeIncubacoes As Integer
    ''' <summary>
    ''' Adds one to CubetaAtual and shows the matching well for the current block and phase.
    ''' Reference wells fill columns 5 and 6 from row D upward: 1 reference gives D5 and D6, and 3
    ''' give B5 through D6. Sample wells go in pairs down columns 2-3, then 5-6. The cap of 16 less
    ''' the reference wells keeps samples off the reference rows: with 2 references the 12th sample
    ''' is B6 and references start at C5. A CubetaAtual value outside the listed cases leaves the
    ''' label unchanged.
    ''' </summary>
    Private Sub ExecutaEnsaio(ByVal Executa As String)
        ' Shows the reading name: "Leitura Inicial" for T0, or the incubation time set by Cubetas.
        LabelTempo.Text = incubacaoTempo
        CubetaAtual = CubetaAtual + 1
        If NumeroBlocoAtual = 1 Then
            ' The integer becomes the text "1", which Cubetas compares with "2".
            LabelBlocoMedicaoAtual.Text = 1
            If Executa = "referenciais" Then
                Select Case numeroReferenciais
                    Case 1
                        Select Case CubetaAtual
                            Case 1
                                LabelPosicaoMedicaoAtual.Text = "D5"
                            Case 2
                                LabelPosicaoMedicaoAtual.Text = "D6"
                        End Select
                    Case 2
                        Select Case CubetaAtual
                            Case 1
                                LabelPosicaoMedicaoAtual.Text = "C5"
                            Case 2
                                LabelPosicaoMedicaoAtual.Text = "C6"
                            Case 3
                                LabelPosicaoMedicaoAtual.Text = "D5"
                            Case 4
                                LabelPosicaoMedicaoAtual.Text = "D6"
                        End Select
                    Case 3
                        Select Case CubetaAtual
                            Case 1
                                LabelPosicaoMedicaoAtual.Text = "B5"
                            Case 2
                                LabelPosicaoMedicaoAtual.Text = "B6"
                            Case 3
                                LabelPosicaoMedicaoAtual.Text = "C5"
                            Case 4
                                LabelPosicaoMedicaoAtual.Text = "C6"
                            Case 5
                                LabelPosicaoMedicaoAtual.Text = "D5"
                            Case 6
                                LabelPosicaoMedicaoAtual.Text = "D6"
                        End Select
                End Select
            Else
                Select Case CubetaAtual
                    Case 1
                        LabelPosicaoMedicaoAtual.Text = "A2"
                    Case 2
                        LabelPosicaoMedicaoAtual.Text = "A3"
                    Case 3
                        LabelPosicaoMedicaoAtual.Text = "B2"
                    Case 4
                        LabelPosicaoMedicaoAtual.Text = "B3"
                    Case 5
                        LabelPosicaoMedicaoAtual.Text = "C2"
                    Case 6
                        LabelPosicaoMedicaoAtual.Text = "C3"
                    Case 7
                        LabelPosicaoMedicaoAtual.Text = "D2"
                    Case 8
                        LabelPosicaoMedicaoAtual.Text = "D3"
                    Case 9
                        LabelPosicaoMedicaoAtual.Text = "A5"
                    Case 10
                        LabelPosicaoMedicaoAtual.Text = "A6"
                    Case 11
                        LabelPosicaoMedicaoAtual.Text = "B5"
                    Case 12
                        LabelPosicaoMedicaoAtual.Text = "B6"
                    Case 13
                        LabelPosicaoMedicaoAtual.Text = "C5"
                    Case 14
                        LabelPosicaoMedicaoAtual.Text = "C6"
                    Case 15
                        LabelPosicaoMedicaoAtual.Text = "D5"
                    Case 16
                        LabelPosicaoMedicaoAtual.Text = "D6"
                End Select
            End If
        ElseIf NumeroBlocoAtual = 2 Then
            ' Block 2 uses the same layout and only the block label differs; Cubetas adds the "2"
            ' prefix when saving.
            LabelBlocoMedicaoAtual.Text = 2
            If Executa = "referenciais" Then
                Select Case numeroReferenciais
                    Case 1
                        Select Case CubetaAtual
                            Case 1
                                LabelPosicaoMedicaoAtual.Text = "D5"
                            Case 2
                                LabelPosicaoMedicaoAtual.Text = "D6"
                        End Select
                    Case 2
                        Select Case CubetaAtual
                            Case 1
                                LabelPosicaoMedicaoAtual.Text = "C5"
                            Case 2
                                LabelPosicaoMedicaoAtual.Text = "C6"
                            Case 3
                                LabelPosicaoMedicaoAtual.Text = "D5"
                            Case 4
                                LabelPosicaoMedicaoAtual.Text = "D6"
                        End Select
                    Case 3
                        Select Case CubetaAtual
                            Case 1
                                LabelPosicaoMedicaoAtual.Text = "B5"
                            Case 2
                                LabelPosicaoMedicaoAtual.Text = "B6"
                            Case 3
                                LabelPosicaoMedicaoAtual.Text = "C5"
                            Case 4
                                LabelPosicaoMedicaoAtual.Text = "C6"
                            Case 5
                                LabelPosicaoMedicaoAtual.Text = "D5"
                            Case 6
                                LabelPosicaoMedicaoAtual.Text = "D6"
                        End Select
                End Select
            Else
                Select Case CubetaAtual
                    Case 1
                        LabelPosicaoMedicaoAtual.Text = "A2"
                    Case 2
                        LabelPosicaoMedicaoAtual.Text = "A3"
                    Case 3
                        LabelPosicaoMedicaoAtual.Text = "B2"
                    Case 4
                        LabelPosicaoMedicaoAtual.Text = "B3"
                    Case 5
                        LabelPosicaoMedicaoAtual.Text = "C2"
                    Case 6
                        LabelPosicaoMedicaoAtual.Text = "C3"
                    Case 7
                        LabelPosicaoMedicaoAtual.Text = "D2"
                    Case 8
                        LabelPosicaoMedicaoAtual.Text = "D3"
                    Case 9
                        LabelPosicaoMedicaoAtual.Text = "A5"
                    Case 10
                        LabelPosicaoMedicaoAtual.Text = "A6"
                    Case 11
                        LabelPosicaoMedicaoAtual.Text = "B5"
                    Case 12
                        LabelPosicaoMedicaoAtual.Text = "B6"
                    Case 13
                        LabelPosicaoMedicaoAtual.Text = "C5"
                    Case 14
                        LabelPosicaoMedicaoAtual.Text = "C6"
                    Case 15
                        LabelPosicaoMedicaoAtual.Text = "D5"
                    Case 16
                        LabelPosicaoMedicaoAtual.Text = "D6"
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets up the first round and shows the first position. The closing call to Cubetas stores
    ''' nothing while the position label shows "-". With both counters at zero it takes its first
    ''' branch, so the first position shown is A2 of block 1.
    ''' </summary>
    Private Sub FormManual_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VerificaQuantidadedeDiluicoes()
        ' Each dilution takes two wells plus two more, capped at the 16 wells a block can show
        ' less the reference wells. For example, 3 dilutions give 8 wells, and 8 dilutions give
        ' 18, capped to 16 less the reference wells.
        TotalCubetasBloco01 = (totaldeDiluiçoesBloco01 * 2) + 2
        TotalCubetasBloco02 = (totaldeDiluiçoesBloco02 * 2) + 2
        If TotalCubetasBloco01 > 16 - numeroReferenciaisCubeta Then
            TotalCubetasBloco01 = 16 - numeroReferenciaisCubeta
        End If
        If TotalCubetasBloco02 > 16 - numeroReferenciaisCubeta Then
            TotalCubetasBloco02 = 16 - numeroReferenciaisCubeta
        End If
        Dim serv As New CamadaBLL.EnsaioBLL
        ' Its three times decide how many incubation rounds follow the initial reading.
        _ensaio = serv.GetEnsaioPorCodigo(numeroEnsaio)
        tempoIncubacao01 = _ensaio.tempoIncubacao01
        tempoIncubacao02 = _ensaio.tempoIncubacao02
        tempoIncubacao03 = _ensaio.tempoIncubacao03
        ' VB converts the string time to a number for this comparison, so "00" does not count. For
        ' example, times "15", "00", "30" give numerodeIncubacoes 2.
        If tempoIncubacao01 > 0 Then
            Incubacao01 = 1
        End If
        If tempoIncubacao02 > 0 Then
            Incubacao02 = 1
        End If
        If tempoIncubacao03 > 0 Then
            Incubacao03 = 1
        End If
        numerodeIncubacoes = Incubacao01 + Incubacao02 + Incubacao03
        CubetaAtual = 0
        Cubetas()
    End Sub
    ''' <summary>
    ''' Returns the time of the ordem-th incubation that is actually run, skipping zero times. With
    ''' times "00", "15", "30", ordem 1 gives "15" and ordem 2 gives "30". An ordem beyond the count
    ''' of nonzero times gives an empty string.
    ''' </summary>
    Private Function TempoDaIncubacao(ByVal ordem As Integer) As String
        Dim tempos() As String = {tempoIncubacao01, tempoIncubacao02, tempoIncubacao03}
        Dim contador As Integer = 0
        For Each tempo As String In tempos
            If tempo > 0 Then
                contador = contador + 1
                If contador = ordem Then
                    Return tempo
                End If
            End If
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Asks the shared child form how many dilutions of the sample fit in block 1 and in block 2.
    ''' Load and each new incubation round call this before recomputing the well limits.
    ''' </summary>
    Private Sub VerificaQuantidadedeDiluicoes()
        totaldeDiluiçoesBloco01 = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostraExecuta(numeroAmostra, 1)
        totaldeDiluiçoesBloco02 = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostraExecuta(numeroAmostra, 2)
    End Sub
    ''' <summary>
    ''' Stores the typed value and advances, unless the box is empty.
    ''' </summary>
    Private Sub ButtonSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSalvar.Click

        If TextBoxResultado.Text = "" Then
            LabelAviso.Text = "Digite um Valor"
        Else
            LabelAviso.Text = ""
            Cubetas()
            TextBoxResultado.Text = ""
        End If
        ' Cubetas sets this text when the last round ends, so this check runs in the same click
        ' and closes the form right after the last value is stored.
        If ButtonSalvar.Text = "FINALIZADO" Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Stores the value for the position currently shown, then moves to the next one. The first
    ''' branch steps within a phase. When the phase limit is reached, the second branch switches to
    ''' reference wells, then to block 2, then to the next round, or finishes. For example, with 2
    ''' references, one block, 3 dilutions and one nonzero time: A2 to D3 and then C5 to D6 are
    ''' saved as T0, the same 12 positions are saved as T1, and then the assay is marked Manual.
    ''' </summary>
    Private Sub Cubetas()
        Dim EnsaioAmostraResultado As New CamadaBLL.EnsaioAmostraResultadoBLL
        Dim Ensaios As New CamadaBLL.EnsaioBLL
        posicaoBloco = LabelPosicaoMedicaoAtual.Text
        ' The position label is read back as the storage key, so it must still show the position
        ' the typed value belongs to; "-" means there is no position yet.
        If posicaoBloco <> "-" Then
            If LabelBlocoMedicaoAtual.Text = "2" Then
                ' Block 2 positions are stored with a prefix, for example "2C5", so they don't
                ' collide with block 1 keys.
                posicaoBloco = "2" + posicaoBloco
            End If
            ' Key of the reading: T0 for the initial reading, T1 after the first incubation, and
            ' so on.
            numeroIncubacao = "T" & numerodeIncubacoesExecutadas
            Dim resultadoString As String = TextBoxResultado.Text
            ' Decimal commas are stored as points, so "1,25" is saved as "1.25".
            resultadoString = resultadoString.Replace(",", ".")
            EnsaioAmostraResultado.SalvaAtributoEnsaioResultado(numeroEnsaio, numeroIncubacao, posicaoBloco, resultadoString)
        End If
        ' TotalCubetasBloco01 holds the limit of the current phase, not only the sample count of
        ' block 1.
        If TotalCubetasUsadas < TotalCubetasBloco01 Then
            TotalCubetasUsadas = TotalCubetasUsadas + 1
            ' Counts reference wells shown, so the second branch can tell when references are
            ' complete.
            If (Executa = "referenciais") Then
                numeroReferenciaisUsados = numeroReferenciaisUsados + 1
            End If
            ExecutaEnsaio(Executa)
        ElseIf TotalCubetasUsadas = TotalCubetasBloco01 And numeroReferenciaisUsados <= numeroReferenciaisCubeta And TotalBlocosUsados <= NumeroDeBlocos Then

            ' The sample wells of this block are done, so reference wells start. The phase limit
            ' is reused and the position count restarts at the first reference well.
            If numeroReferenciaisUsados < numeroReferenciaisCubeta Then
                Executa = "referenciais"
                numeroReferenciaisUsados = numeroReferenciaisUsados + 1
                TotalCubetasBloco01 = numeroReferenciaisCubeta
                CubetaAtual = 0
                TotalCubetasUsadas = 1
                ExecutaEnsaio(Executa)
            Else
                Executa = ""
            End If
            ' References are done and another block remains, so block 2 starts with its own sample
            ' limit. ExecutaEnsaio lays out only two blocks.
            If numeroReferenciaisUsados >= numeroReferenciaisCubeta And TotalBlocosUsados < NumeroDeBlocos Then

                numeroReferenciaisUsados = 0
                Executa = ""
                TotalCubetasBloco01 = TotalCubetasBloco02
                TotalBlocosUsados = TotalBlocosUsados + 1
                NumeroBlocoAtual = 2
                CubetaAtual = 0
                TotalCubetasUsadas = 1
                ExecutaEnsaio(Executa)
            ElseIf numeroReferenciaisUsados >= numeroReferenciaisCubeta And TotalBlocosUsados = NumeroDeBlocos Then
                ' The last block is finished. Either every incubation that is run has been read,
                ' or the next round begins.
                If numerodeIncubacoesExecutadas = numerodeIncubacoes Then
                    ' Marks the assay as entered manually. The button text then lets the click
                    ' handler close the form.
                    Ensaios.SalvaAtributoEnsaio(numeroEnsaio, "tipoEnsaio", "Manual")
                    ButtonSalvar.Text = "FINALIZADO"
                    TextBoxResultado.Enabled = False
                Else
                    numerodeIncubacoesExecutadas = numerodeIncubacoesExecutadas + 1
                    ' The round label shows the time of the nth incubation that is run, so zero
                    ' times are skipped. For example, with times "00" and "15", round 1 shows
                    ' "Incubação 15 min".
                    Select Case numerodeIncubacoesExecutadas
                        Case 1
                            incubacaoTempo = "Incubação " & TempoDaIncubacao(1) & " min"
                        Case 2
                            incubacaoTempo = "Incubação " & TempoDaIncubacao(2) & " min"
                        Case 3
                            incubacaoTempo = "Incubação " & TempoDaIncubacao(3) & " min"
                    End Select
                    ' Dilution counts are fetched again and the limits are recomputed with the
                    ' same cap as in Load before restarting at block 1.
                    VerificaQuantidadedeDiluicoes()
                    TotalCubetasBloco01 = (totaldeDiluiçoesBloco01 * 2) + 2
                    TotalCubetasBloco02 = (totaldeDiluiçoesBloco02 * 2) + 2
                    If TotalCubetasBloco01 > 16 - numeroReferenciaisCubeta Then
                        TotalCubetasBloco01 = 16 - numeroReferenciaisCubeta
                    End If
                    If TotalCubetasBloco02 > 16 - numeroReferenciaisCubeta Then
                        TotalCubetasBloco02 = 16 - numeroReferenciaisCubeta
                    End If
                    numeroReferenciaisUsados = 0
                    TotalCubetasUsadas = 0
                    TotalBlocosUsados = 1
                    CubetaAtual = 0
                    NumeroBlocoAtual = 1
                    ' The first position is shown right away, so the count starts at 1.
                    TotalCubetasUsadas = 1
                    ExecutaEnsaio(Executa)
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Only digits, backspace, point and comma get through when typed. Char.IsNumber also accepts
    ''' other Unicode numeric characters.
    ''' </summary>
    Private Sub TextBoxResultado_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxResultado.KeyPress
        If Not Char.IsNumber(e.KeyChar) _
           And Not e.KeyChar = vbBack _
           And Not e.KeyChar = "." _
           And Not e.KeyChar = "," Then
            e.Handled = True 'True = Nao executar entrada da tecla
        End If
    End Sub
End Class
