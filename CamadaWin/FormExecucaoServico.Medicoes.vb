' Runs the automatic measurement of a test on the photometer. A one-second timer counts down the
' interval between readings and up to three incubation countdowns. When the interval reaches zero,
' it polls the serial port until one reading arrives. Each reading is taken from a tab-separated
' line and stored through EnsaioAmostraResultadoBLL with its incubation id and block position.
' Cuvette counters then decide whether to stay in the block, switch to reference cuvettes, move to
' block 2, start the next incubation pass or end the run. Load must run before the start button,
' because it opens the port and sets up the incubation countdowns.
Imports CamadaBLL
Imports CamadaDTO
Imports System.IO.Ports
Partial Public Class FormExecucaoServico
    Inherits System.Windows.Forms.Form

    ' inicio a contagem da cubeta 1 e ao lado do bloco, disparo o fotometro para começar a ler 
    'qnd tempo=0 cubeta 2 e dispara novamente


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The label holds m:ss, so the 00: prefix makes an hours:minutes:seconds text. For
        ' example, 0:30 parses as 30 seconds, and this value is stepped one second down below.
        Dim valorTime As DateTime = DateTime.Parse("00:" & LabelTimer1.Text)
        Dim ensAmostraResultBLL As New EnsaioAmostraResultadoBLL()
        Dim valorTimeIncubacao As DateTime

        ' Every incubation countdown moves on each tick from the moment the timer is enabled,
        ' whatever the measurement countdown is doing, so all three are timed in parallel from the
        ' start of the run. Reaching 00:00 latches the label at FIM and, if that incubation was
        ' still pending, clears its flag and releases aguardaIncubacao.
        If LabelTimer2.Text = "00:00" Or LabelTimer2.Text = "FIM" Then
            LabelTimer2.Text = "FIM"
            If Incubacao01 Then
                aguardaIncubacao = False
                Incubacao01 = False
            End If
        Else
            ' The 00: prefix lets mm:ss parse as minutes and seconds; for example, 14:59 becomes
            ' 14:58 on this tick.
            valorTimeIncubacao = DateTime.Parse("00:" & LabelTimer2.Text)

            LabelTimer2.Text = valorTimeIncubacao.AddSeconds(-1).ToString("mm:ss")
        End If

        ' Same countdown and release as above, for the second incubation and Incubacao02.
        If LabelTimer3.Text = "00:00" Or LabelTimer3.Text = "FIM" Then
            LabelTimer3.Text = "FIM"
            If Incubacao02 Then
                aguardaIncubacao = False
                Incubacao02 = False
            End If
        Else
            valorTimeIncubacao = DateTime.Parse("00:" & LabelTimer3.Text)

            LabelTimer3.Text = valorTimeIncubacao.AddSeconds(-1).ToString("mm:ss")
        End If


        ' Same countdown and release, for the third incubation and Incubacao03.
        If LabelTimer4.Text = "00:00" Or LabelTimer4.Text = "FIM" Then
            LabelTimer4.Text = "FIM"
            If Incubacao03 Then
                aguardaIncubacao = False
                Incubacao03 = False
            End If
        Else
            valorTimeIncubacao = DateTime.Parse("00:" & LabelTimer4.Text)
            LabelTimer4.Text = valorTimeIncubacao.AddSeconds(-1).ToString("mm:ss")

        End If


        ' The measurement countdown freezes while a pass waits for its incubation or while a
        ' serial read is pending; the incubation countdowns above keep running either way.
        If aguardaIncubacao = False And esperaCom = False Then

            LabelTimer1.Text = valorTime.AddSeconds(-1).ToString("m:ss")
        End If

        ' This compares label text, not a time value; in the single-digit m:ss format it orders
        ' like the time, so each tick from 0:05 down to 0:00 turns the label red and beeps.
        If LabelTimer1.Text <= "0:05" Then
            LabelTimer1.ForeColor = Color.Red
            Beep()
        End If

        ' At zero a blocking read loop starts. The flags are set first because the loop calls
        ' Application.DoEvents, which lets this handler run again on later ticks; those re-entrant
        ' ticks still advance the incubation countdowns but neither decrement the measurement
        ' countdown nor open a second loop.
        If LabelTimer1.Text = "0:00" And aguardaIncubacao = False And esperandoDadoCom = False Then
            esperandoDadoCom = True
            esperaCom = True
            ' Repeats until one reading is consumed; each pass reads at most one line, waiting no
            ' longer than the port's read timeout.
            Do Until entrouLoop = True
                If entrouLoop = False Then
                    ReceiveSerialData()
                End If
                Dim dado() As String

                ' dadosRecebidos is only appended to, and numeroDadoTratado is its read cursor, so
                ' lines that arrived during earlier waits are consumed in order before newer ones.
                If dadosRecebidos.Count > numeroDadoTratado Then
                    If dadosRecebidos(numeroDadoTratado) <> "" And dadosRecebidos(numeroDadoTratado) <> "CANCEL" And LabelTimer1.Text = "0:00" Then
                        Dim dados As String = CType(dadosRecebidos(numeroDadoTratado), String)
                        dado = Split(dados, vbTab)
                        numeroDadoTratado += 1
                        ' The result is the field at index 108 of the tab-split line, so a valid
                        ' line needs at least 109 tab-separated fields.
                        resultado = dado(108)
                        TextBoxValorAtual.Text = dado(108)
                        TextBoxValorAtual.Refresh()
                        entrouLoop = True
                        esperaCom = False
                        ' With one block in use the position label is stored as it is; once the
                        ' second block is in use it is prefixed with 2, keeping the two blocks'
                        ' positions apart in the saved results.
                        If TotalBlocosUsados = 1 Then
                            posicaoBloco = LabelPosicaoMedicaoAtual.Text
                        Else
                            posicaoBloco = "2" + LabelPosicaoMedicaoAtual.Text
                        End If

                        ' Each reading is saved as soon as it arrives, keyed by test number,
                        ' current incubation id and block position.
                        ensAmostraResultBLL.SalvaAtributoEnsaioResultado(numeroEnsaio, NumeroIncubacao, posicaoBloco, resultado)
                        ' TotalCubetasBloco01 is the limit for whichever group is being filled:
                        ' block 1's samples, the reference cuvettes or, after the switch below,
                        ' block 2. While the count is under it, the counter advances and a fresh
                        ' interval starts for the next cuvette.
                        If TotalCubetasUsadas < TotalCubetasBloco01 Then 'VERIFICA NO 1º BLOCO
                            TotalCubetasUsadas += 1
                            If Executa = "referenciais" Then
                                numeroReferenciaisUsados += 1
                            End If

                            LabelTimer1.ForeColor = Color.Lime
                            ' IntervaloEntreMedicoes is read as seconds; for example, 30 gives
                            ' 00:00:30, shown as 0:30.
                            Dim timerValue1 As DateTime = CDate("00:00:" & FormGeral.IntervaloEntreMedicoes.ToString)

                            LabelTimer1.Text = timerValue1.ToString("m:ss")
                            Timer1.Enabled = True
                            iniciouCaptura = False

                            ExecutaEnsaio(Executa)

                        Else


                            ' The current group is full. The last cuvette is painted green, and
                            ' then the reference cuvettes, the second block or the next incubation
                            ' pass follow, in that order.
                            If TotalCubetasUsadas = TotalCubetasBloco01 And numeroReferenciaisUsados <= numeroReferenciaisCubeta And TotalBlocosUsados <= NumeroDeBlocos Then 'Preenche todos os padrões no inicio
                                If TotalCubetasUsadas = TotalCubetasBloco01 Then 'primeiro bloco na primeira amostra acabou
                                    UltimaCubeta()

                                End If
                                ' Reference mode reuses the same counters. The limit becomes the
                                ' number of reference cuvettes, and counting restarts at 1 because
                                ' this cuvette is the first.
                                If numeroReferenciaisUsados < numeroReferenciaisCubeta Then
                                    'Coloca +1 referencial e limpa as amostras
                                    Executa = "referenciais"
                                    numeroReferenciaisUsados += 1
                                    TotalCubetasBloco01 = numeroReferenciaisCubeta
                                    CubetaAtual = 0
                                    TotalCubetasUsadas = 1

                                    LabelTimer1.ForeColor = Color.Lime
                                    Dim timerValue1 As DateTime = CDate("00:00:" & FormGeral.IntervaloEntreMedicoes.ToString)

                                    LabelTimer1.Text = timerValue1.ToString("m:ss")
                                    Timer1.Enabled = True
                                    iniciouCaptura = False

                                    ExecutaEnsaio(Executa)


                                End If

                                ' This runs after the reference step above in the same pass and
                                ' sees the count as updated there. Moving to block 2 copies its
                                ' total into TotalCubetasBloco01, the limit checked above, and
                                ' clears the reference count so block 2 gets its own reference
                                ' cuvettes.
                                If numeroReferenciaisUsados >= numeroReferenciaisCubeta And TotalBlocosUsados < NumeroDeBlocos Then
                                    'se todas as cubetas referenciais foram utilizadas, preenche amostras no bloco 01-1

                                    UltimaCubeta()

                                    numeroReferenciaisUsados = 0
                                    Executa = ""
                                    TotalCubetasBloco01 = TotalCubetasBloco02
                                    TotalBlocosUsados += 1
                                    NumeroBlocoAtual = 2
                                    CubetaAtual = 0
                                    TotalCubetasUsadas = 1

                                    LabelTimer1.ForeColor = Color.Lime
                                    Dim timerValue1 As DateTime = CDate("00:00:" & FormGeral.IntervaloEntreMedicoes.ToString)

                                    LabelTimer1.Text = timerValue1.ToString("m:ss")
                                    Timer1.Enabled = True
                                    iniciouCaptura = False

                                    ExecutaEnsaio(Executa)
                                ElseIf numeroReferenciaisUsados >= numeroReferenciaisCubeta And TotalBlocosUsados = NumeroDeBlocos Then 'se todas as cubetas referenciais foram utilizadas, preenche amostras nas cubetas restantes

                                    ' On the last block, the next pending incubation pass is
                                    ' chosen, tested in the order 1, 2, 3.
                                    UltimaCubeta()
                                    ' The first pass does not test aguardaIncubacao; each later
                                    ' pass needs the previous wait to have been released by its
                                    ' incubation countdown.
                                    If Incubacao01 Then

                                        ' Dilutions are counted again and the totals recomputed
                                        ' before the block is repainted, because the new pass
                                        ' starts from block 1 with fresh counters.
                                        VerificaQuantidadedeDiluicoes()
                                        CalculaTotalCubetas()
                                        PintaBloco()

                                        CubetaAtual = 0
                                        TotalCubetasUsadas = 1
                                        Executa = ""
                                        TotalBlocosUsados = 1
                                        NumeroBlocoAtual = 1
                                        numeroReferenciaisUsados = 0

                                        ' Setting aguardaIncubacao freezes the measurement
                                        ' countdown at its new interval until the incubation 1
                                        ' countdown reaches FIM and clears it.
                                        aguardaIncubacao = True

                                        LabelTimer1.ForeColor = Color.Lime
                                        Dim timerValue1 As DateTime = CDate("00:00:" & FormGeral.IntervaloEntreMedicoes.ToString)
                                        LabelTimer1.Text = timerValue1.ToString("m:ss")
                                        iniciouCaptura = False
                                        ExecutaEnsaio(Executa)

                                        ' The incubation id is set after ExecutaEnsaio, so the
                                        ' results this handler saves from the next reading on
                                        ' carry T1.
                                        NumeroIncubacao = "T1"

                                    ElseIf Incubacao01 = False And Incubacao02 = True And aguardaIncubacao = False Then

                                        VerificaQuantidadedeDiluicoes()
                                        CalculaTotalCubetas()
                                        PintaBloco()
                                        CubetaAtual = 0
                                        TotalCubetasUsadas = 1
                                        Executa = ""
                                        TotalBlocosUsados = 1
                                        NumeroBlocoAtual = 1
                                        numeroReferenciaisUsados = 0

                                        aguardaIncubacao = True

                                        LabelTimer1.ForeColor = Color.Lime
                                        Dim timerValue1 As DateTime = CDate("00:00:" & FormGeral.IntervaloEntreMedicoes.ToString)
                                        LabelTimer1.Text = timerValue1.ToString("m:ss")
                                        iniciouCaptura = False
                                        ExecutaEnsaio(Executa)
                                        NumeroIncubacao = "T2"
                                    ElseIf Incubacao01 = False And Incubacao02 = False And Incubacao03 = True And aguardaIncubacao = False Then
                                        VerificaQuantidadedeDiluicoes()
                                        CalculaTotalCubetas()
                                        PintaBloco()
                                        CubetaAtual = 0
                                        TotalCubetasUsadas = 1
                                        Executa = ""
                                        TotalBlocosUsados = 1
                                        NumeroBlocoAtual = 1
                                        numeroReferenciaisUsados = 0

                                        aguardaIncubacao = True

                                        LabelTimer1.ForeColor = Color.Lime
                                        Dim timerValue1 As DateTime = CDate("00:00:" & FormGeral.IntervaloEntreMedicoes.ToString)
                                        LabelTimer1.Text = timerValue1.ToString("m:ss")
                                        iniciouCaptura = False
                                        ExecutaEnsaio(Executa)
                                        NumeroIncubacao = "T3"
                                    ElseIf Incubacao01 = False And Incubacao02 = False And Incubacao03 = False And aguardaIncubacao = False Then
                                        'inserir dados do ensaio 
                                        Timer1.Enabled = False
                                        ' With no incubation left the run ends: the timer stops,
                                        ' both buttons are disabled, the last cuvette is painted
                                        ' and the test is marked as automatic.
                                        ButtonInciciar.Enabled = False
                                        ButtonParar.Enabled = False

                                        UltimaCubeta()

                                        ensBLL.SalvaAtributoEnsaio(numeroEnsaio, "tipoEnsaio", "Auto")
                                    End If
                                End If
                            End If

                        End If
                    ElseIf dadosRecebidos(numeroDadoTratado) = "" Then
                        ' An empty entry is skipped by moving the cursor, and the loop goes on to
                        ' the next entry.
                        numeroDadoTratado += 1
                    End If
                End If

                ' DoEvents keeps the form responsive while waiting and lets timer ticks run
                ' re-entrantly; any exception it raises is discarded so the wait continues.
                If entrouLoop = False Then
                    Try
                        Application.DoEvents()
                    Catch
                    End Try
                End If
            Loop

            ' Clearing the flags lets the measurement countdown resume and lets the next zero
            ' start a new read loop.
            esperandoDadoCom = False
            entrouLoop = False
            returnStr = ""
            esperaCom = False

        End If


    End Sub
    ''' <summary>
    ''' Paints the last used position of the current block green, looked up by cuvette count:
    ''' TotalCubetasBloco01 for block 1 and TotalCubetasBloco02 for block 2. For example, 8 cuvettes
    ''' in block 1 end at D3 and 16 end at D6. In reference mode the block's last position is
    ''' painted as well. A count with no case leaves the colors unchanged.
    ''' </summary>
    Private Sub UltimaCubeta()
        If NumeroBlocoAtual = 1 Then
            'Bloco1
            Select Case TotalCubetasBloco01
                Case 4
                    OvalShapeB3.BackColor = Color.Green
                Case 6
                    OvalShapeC3.BackColor = Color.Green
                Case 8
                    OvalShapeD3.BackColor = Color.Green
                Case 10
                    OvalShapeA6.BackColor = Color.Green
                Case 12
                    OvalShapeB6.BackColor = Color.Green
                Case 14
                    OvalShapeC6.BackColor = Color.Green
                Case 16
                    OvalShapeD6.BackColor = Color.Green
            End Select
            If Executa = "referenciais" Then
                OvalShapeD6.BackColor = Color.Green
            End If
        Else
            'Bloco2
            Select Case TotalCubetasBloco02
                Case 2
                    OvalShape2A3.BackColor = Color.Green
                Case 4
                    OvalShape2B3.BackColor = Color.Green
                Case 6
                    OvalShape2C3.BackColor = Color.Green
                Case 8
                    OvalShape2D3.BackColor = Color.Green
                Case 10
                    OvalShape2A6.BackColor = Color.Green
                Case 12
                    OvalShape2B6.BackColor = Color.Green
                Case 14
                    OvalShape2C6.BackColor = Color.Green
                Case 16
                    OvalShape2D6.BackColor = Color.Green
            End Select
            If Executa = "referenciais" Then
                OvalShape2D6.BackColor = Color.Green
            End If
        End If

    End Sub
    ''' <summary>
    ''' The port is closed only when ConfiguraCom connected; otherwise FormGeral.Habilita_amostras
    ''' is called instead.
    ''' </summary>
    Private Sub FormExecucaoServico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If conectou = True Then
            com1.Close()
        Else
            FormGeral.Habilita_amostras()
        End If
    End Sub
    ''' <summary>
    ''' The order of setup matters. Dilutions are counted before the block is painted, the port is
    ''' configured before any tick reads from it, and the test record is loaded before its
    ''' incubation times are used.
    ''' </summary>
    Private Sub FormExecucaoServico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GroupBoxINC01.Hide()
        GroupBoxINC02.Hide()
        GroupBoxINC03.Hide()

        Dim ensBLL As EnsaioBLL

        ButtonParar.Enabled = False

        GroupBoxAmostras.Text = FormGeral.AmostraSelecionada.ToUpper

        If FormGeral.numeroBlocos = 1 Then 'coloquei aqui, e não em geral.
            GroupBoxBloco2.Visible = False
        End If

        VerificaQuantidadedeDiluicoes()
        PintaBloco()

        ConfiguraCom()

        ensBLL = New EnsaioBLL
        _ensaio = ensBLL.GetEnsaioPorCodigo(numeroEnsaio)

        Dim valorTimeIncubacao1, valorTimeIncubacao2, valorTimeIncubacao3 As DateTime

        tempoIncubacao01 = _ensaio.tempoIncubacao01
        tempoIncubacao02 = _ensaio.tempoIncubacao02
        tempoIncubacao03 = _ensaio.tempoIncubacao03

        ' An incubation is active only when its time is positive. Its minutes become the countdown
        ' text; for example, 15 gives 00:15:00, shown as 15:00. Then its flag is set and its group
        ' box shown.
        If tempoIncubacao01 > 0 Then
            valorTimeIncubacao1 = CDate("00:" & tempoIncubacao01 & ":00")
            LabelTimer2.Text = valorTimeIncubacao1.ToString("mm:ss")
            Incubacao01 = True
            GroupBoxINC01.Show()
        End If

        If tempoIncubacao02 > 0 Then
            valorTimeIncubacao2 = CDate("00:" & tempoIncubacao02 & ":00")
            LabelTimer3.Text = valorTimeIncubacao2.ToString("mm:ss")
            Incubacao02 = True
            GroupBoxINC02.Show()
        End If

        If tempoIncubacao03 > 0 Then
            valorTimeIncubacao3 = CDate("00:" & tempoIncubacao03 & ":00")
            LabelTimer4.Text = valorTimeIncubacao3.ToString("mm:ss")
            Incubacao03 = True
            GroupBoxINC03.Show()
        End If

    End Sub
    Private Sub VerificaQuantidadedeDiluicoes()

        ' Asks another form how much block space the sample needs in blocks 1 and 2;
        ' CalculaTotalCubetas turns these counts into cuvette totals.
        totaldeDiluiçoesBloco01 = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostraExecuta(numeroAmostra, 1)
        totaldeDiluiçoesBloco02 = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostraExecuta(numeroAmostra, 2)


    End Sub

    ''' <summary>
    ''' Reads the port settings from ConfigBLL and opens the port. On any failure the port is closed
    ''' if it exists, the user is warned, conectou becomes False and the form closes.
    ''' </summary>
    Sub ConfiguraCom()

        Dim configuracaoBLL As ConfigBLL
        Dim paridadeConf As String


        configuracaoBLL = New ConfigBLL
        _config = configuracaoBLL.GetConfig
        paridadeConf = _config.paridade

        Try
            com1 = My.Computer.Ports.OpenSerialPort(_config.portaCom)
            ' The 300 ms limit bounds each ReadLine, so the read loop in Timer1_Tick gets control
            ' back regularly when the device sends nothing.
            com1.ReadTimeout = 300
            com1.BaudRate = _config.boundRate
            ' Maps the configured parity text: None to None, Par to Even and Impar to Odd; any
            ' other text leaves the port's parity as opened.
            If paridadeConf = "Parity.None" Then
                com1.Parity = Parity.None
            End If
            If paridadeConf = "Parity.Par" Then
                com1.Parity = Parity.Even
            End If
            If paridadeConf = "Parity.Impar" Then
                com1.Parity = Parity.Odd
            End If
            com1.StopBits = _config.stopBits
            com1.DataBits = _config.dataBits
            conectou = True
        Catch
            If com1 IsNot Nothing Then
                com1.Close()
            End If

            MsgBox("Verifique as configurações da conexão com o equipamento!")

            conectou = False
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads at most one line per call and queues it in dadosRecebidos for Timer1_Tick to consume.
    ''' A read timeout simply returns so the caller can poll again.
    ''' </summary>
    Private Sub ReceiveSerialData()
        Try

            If com1.IsOpen = False Then
                com1.Open()
            End If

            ' RTS is raised before every read.
            com1.RtsEnable = True

            Dim Incoming As String = com1.ReadLine()
            If Incoming Is Nothing Then
                Exit Sub
            Else
                ' Lines containing CANCEL are never queued, so they produce no measurement.
                If Not Incoming.Contains("CANCEL") Then

                    dadosRecebidos.Add(Incoming)
                End If
            End If

        Catch err As TimeoutException
            Exit Sub
        Finally
            ' The port stays open between attempts and is closed when the form closes. It is
            ' closed here only when the connection was not configured.
            If com1 IsNot Nothing And conectou = False Then
                com1.Close()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Starts the run. It loads the interval into the measurement countdown, sets ticks to 1000 ms,
    ''' computes the cuvette totals, swaps the button states and triggers the first measurement.
    ''' </summary>
    Private Sub ButtonInciciar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInciciar.Click
        'verificar qnt de cubetas
        'dispara 1ª amostra
        'cubetaAtual +1
        'le resultado
        'grava resultado
        'se cubetaAtual > nº de cubetas, então cubetaAtual continua em um e vai para a proxima amostra. Até terminar

        Dim acao As String
        Dim timerValue1 As DateTime = CDate("00:00:" & FormGeral.IntervaloEntreMedicoes.ToString)

        LabelTimer1.Text = timerValue1.ToString("m:ss")
        Timer1.Interval = 1000
        Timer1.Enabled = True
        ' The totals must exist before the countdown first reaches zero, because the counters in
        ' Timer1_Tick are compared against them.
        CalculaTotalCubetas()

        acao = "Play"
        ButtonParar.Enabled = True
        ButtonInciciar.Enabled = False
        ExecutaEnsaio(Executa)

    End Sub
    Private Sub CalculaTotalCubetas()

        Dim numeroPadroesCalibragem As Integer = FormGeral.numeroPadroesPorBloco

        ' Each dilution uses two cuvettes, plus two more. For example, 3 dilutions give 8, and 7
        ' or more are capped at the 16 positions of a block less the reference cuvettes.
        TotalCubetasBloco01 = ((totaldeDiluiçoesBloco01) * 2) + 2
        TotalCubetasBloco02 = ((totaldeDiluiçoesBloco02) * 2) + 2
        ' The cap depends on numeroReferenciaisCubeta. With 2 reference cuvettes, for example, a
        ' block holds at most 14 sample cuvettes: 6 dilutions (14) fit, and 7 (16) are cut to 14.
        If TotalCubetasBloco01 > 16 - numeroReferenciaisCubeta Then
            TotalCubetasBloco01 = 16 - numeroReferenciaisCubeta
        End If
        If TotalCubetasBloco02 > 16 - numeroReferenciaisCubeta Then
            TotalCubetasBloco02 = 16 - numeroReferenciaisCubeta
        End If
    End Sub


End Class
