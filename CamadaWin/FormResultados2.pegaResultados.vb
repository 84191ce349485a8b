' Builds the results for one sample of a test and fills both the on-screen grids and the shared
' report dataset, then shows the report form. Well readings are loaded for incubation T0 and for
' the chosen incubation time. They are placed in index-aligned class-level lists, two wells per
' dilution level, with some wells moved to reference lists. From these the code derives a
' correction factor, inhibition, gamma, a least-squares line of log gamma against log
' concentration, and CE20/CE50. State is shared with FormGeral (numeroEnsaio, dadoRelatorio, the
' incubation combo boxes of frmchild3), with FormRelatorio's binding sources, and with list fields
' declared elsewhere in this partial class. The steps must run in order: T0 lists first, then the
' reload for the chosen time, then main-sample ICT, then the references that reuse it.
Imports System.Data.OleDb
Imports System.Math
Imports CamadaBLL
Imports CamadaDTO
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices


Partial Public Class FormResultados2
    Inherits System.Windows.Forms.Form

   
    ''' <summary>
    ''' Recomputes everything from scratch on each call. Every shared list, grid and DataSet1 table
    ''' it writes is cleared first, so calling it again for another sample replaces the earlier
    ''' output instead of appending to it. numeroAmostra picks the sample inside the test whose code
    ''' is FormGeral.numeroEnsaio.
    ''' </summary>
    Private Sub pegaResultados(ByVal numeroAmostra As Integer)
        Dim controleGeral As New CamadaBLL.EnsaioAmostraResultadoBLL()
        Dim ensaio As EnsaioBLL = New CamadaBLL.EnsaioBLL()
        Dim ensaioAmos As EnsaioAmostraBLL = New CamadaBLL.EnsaioAmostraBLL()
        Dim num As Integer = FormGeral.numeroEnsaio
        _ensaio = ensaio.GetEnsaioPorCodigo(FormGeral.numeroEnsaio)
        ' _ensaioAmostra supplies block number, dilution series, pre-dilution, dilution count,
        ' concentration and report fields. _ensaioAmostras is read only at index 0, so it must
        ' hold at least one entry.
        _ensaioAmostra = ensaioAmos.GetEnsaioAmostrasPorCodigo(num, numeroAmostra)
        _ensaioAmostras = ensaioAmos.GetEnsaioAmostraPorEnsaioAmostra(num, numeroAmostra)
        Dim stringLoc As String
        Dim arrayDeLocalizacao As Array
        Dim numeroReferencia As Integer
        ' Only the first sample record's location string is used. Its tokens name the first well
        ' of each plate row assigned to the sample.
        stringLoc = _ensaioAmostras(0).localizacaoAmostra
        ' Example: "B1|C1|A4" splits into B1, C1 and A4. The sample then gets wells B2/B3, C2/C3
        ' and A5/A6 besides A2/A3. Tokens are matched exactly and case-sensitively, with no
        ' trimming, so "B1 " would not match.
        arrayDeLocalizacao = Split(stringLoc, "|")

        ' The reference count decides which column-5/6 pairs of rows B, C and D are taken as
        ' reference wells instead of sample wells.
        numeroReferencia = _ensaio.referenciasPorBloco
        ' This is the same DataSet1 object held by FormGeral, so every table change below is
        ' visible there and through FormRelatorio's binding sources.
        Dim dadoRelatorio As DataSet1 = FormGeral.dadoRelatorio

        ' All six tables are emptied up front because the rest of the method only appends.
        ' Tables(5) in particular collects rows from up to three references.
        dadoRelatorio.Tables(0).Rows.Clear()
        dadoRelatorio.Tables(1).Rows.Clear()
        dadoRelatorio.Tables(2).Rows.Clear()
        dadoRelatorio.Tables(3).Rows.Clear()
        dadoRelatorio.Tables(4).Rows.Clear()
        dadoRelatorio.Tables(5).Rows.Clear()

        ' The T0 readings must be copied into resultados before _ensaioResultado is overwritten by
        ' the second load for the chosen incubation time.
        _ensaioResultado = controleGeral.GetEnsaioAmostrasPorEnsaioIncubacao(FormGeral.numeroEnsaio, "T0")

        ' These lists are class-level fields shared with other code. Clearing them keeps indexes
        ' aligned across repeated calls.
        resultados.Clear()
        resultadosFinal.Clear()
        posicoes.Clear()
        ict.Clear()
        inibicao.Clear()
        inibicaoMedia.Clear()
        valido.Clear()

        resultadosReferencia01.Clear()
        resultadosReferenciaFinal01.Clear()
        posicoesReferencia01.Clear()

        resultadosReferencia02.Clear()
        resultadosReferenciaFinal02.Clear()
        posicoesReferencia02.Clear()

        resultadosReferencia03.Clear()
        resultadosReferenciaFinal03.Clear()
        posicoesReferencia03.Clear()

        FD.Clear()
        GammaArray.Clear()
        LogConcetracao.Clear()
        LogGama.Clear()
        RegressaoLinear.Clear()
        Concentracao.Clear()
        Dim countGrafico As Integer = 0
        xGrafico01.Clear()
        yGrafico01.Clear()
        xGrafico02.Clear()
        yGrafico02.Clear()

        'Atribui os valores dos resultados no ArrayList

        If (_ensaioAmostra.numeroBloco = 1) Then
            ' A2 and A3 are always added first. Indexes 0 and 1 are therefore the pair the
            ' correction factors read, and the pair the FD series labels "C".
            resultados.Add(_ensaioResultado.A2)
            resultados.Add(_ensaioResultado.A3)
            posicoes.Add("A2")
            posicoes.Add("A3")

            ' Each optional row adds two wells to resultados and their labels to posicoes in the
            ' same order, so resultados(k) and posicoes(k) always describe the same well.
            If Array.IndexOf(arrayDeLocalizacao, "B1") >= 0 Then
                resultados.Add(_ensaioResultado.B2)
                resultados.Add(_ensaioResultado.B3)
                posicoes.Add("B2")
                posicoes.Add("B3")
            End If

            If Array.IndexOf(arrayDeLocalizacao, "C1") >= 0 Then
                resultados.Add(_ensaioResultado.C2)
                resultados.Add(_ensaioResultado.C3)

                posicoes.Add("C2")
                posicoes.Add("C3")
            End If

            If Array.IndexOf(arrayDeLocalizacao, "D1") >= 0 Then
                resultados.Add(_ensaioResultado.D2)
                resultados.Add(_ensaioResultado.D3)
                posicoes.Add("D2")
                posicoes.Add("D3")
            End If

            ' The A4 token brings in the second half of row A (A5/A6). Unlike rows B to D, row A's
            ' second half never becomes a reference.
            If Array.IndexOf(arrayDeLocalizacao, "A4") >= 0 Then
                resultados.Add(_ensaioResultado.A5)
                resultados.Add(_ensaioResultado.A6)
                posicoes.Add("A5")
                posicoes.Add("A6")

            End If

            ' With three references, B5/B6 always go to reference 03, even when no B4 token is
            ' present. Otherwise they join the sample only if B4 is listed.
            If numeroReferencia = 3 Then
                resultadosReferencia03.Add(_ensaioResultado.B5)
                resultadosReferencia03.Add(_ensaioResultado.B6)
                posicoesReferencia03.Add("B5")
                posicoesReferencia03.Add("B6")

            ElseIf Array.IndexOf(arrayDeLocalizacao, "B4") >= 0 Then

                resultados.Add(_ensaioResultado.B5)
                resultados.Add(_ensaioResultado.B6)

                posicoes.Add("B5")
                posicoes.Add("B6")
            End If

            ' The thresholds cascade. numeroReferencia 3 claims rows B, C and D; 2 claims C and D;
            ' 1 claims only D. Zero or any other value claims none and leaves those wells to the
            ' location tokens.
            If numeroReferencia >= 2 Then
                resultadosReferencia02.Add(_ensaioResultado.C5)
                resultadosReferencia02.Add(_ensaioResultado.C6)
                posicoesReferencia02.Add("C5")
                posicoesReferencia02.Add("C6")

            ElseIf Array.IndexOf(arrayDeLocalizacao, "C4") >= 0 Then
                resultados.Add(_ensaioResultado.C5)
                resultados.Add(_ensaioResultado.C6)

                posicoes.Add("C5")
                posicoes.Add("C6")

            End If

            ' Reference 01 always uses the D5/D6 pair of the block once at least one reference is
            ' configured.
            If numeroReferencia >= 1 Then
                resultadosReferencia01.Add(_ensaioResultado.D5)
                resultadosReferencia01.Add(_ensaioResultado.D6)
                posicoesReferencia01.Add("D5")
                posicoesReferencia01.Add("D6")


            ElseIf Array.IndexOf(arrayDeLocalizacao, "D4") >= 0 Then
                resultados.Add(_ensaioResultado.D5)
                resultados.Add(_ensaioResultado.D6)
                posicoes.Add("D5")
                posicoes.Add("D6")

            End If
        Else
            ' Any block number other than 1 reads the second-block properties (b2 prefix), and its
            ' location tokens and labels carry a leading "2". The rules are the same as for block
            ' 1.
            resultados.Add(_ensaioResultado.b2A2)
            resultados.Add(_ensaioResultado.b2A3)
            posicoes.Add("2A2")
            posicoes.Add("2A3")

            If Array.IndexOf(arrayDeLocalizacao, "2B1") >= 0 Then
                resultados.Add(_ensaioResultado.b2B2)
                resultados.Add(_ensaioResultado.b2B3)
                posicoes.Add("2B2")
                posicoes.Add("2B3")
            End If

            If Array.IndexOf(arrayDeLocalizacao, "2C1") >= 0 Then
                resultados.Add(_ensaioResultado.b2C2)
                resultados.Add(_ensaioResultado.b2C3)
                posicoes.Add("2C2")
                posicoes.Add("2C3")
            End If

            If Array.IndexOf(arrayDeLocalizacao, "2D1") >= 0 Then
                resultados.Add(_ensaioResultado.b2D2)
                resultados.Add(_ensaioResultado.b2D3)
                posicoes.Add("2D2")
                posicoes.Add("2D3")
            End If

            If Array.IndexOf(arrayDeLocalizacao, "2A4") >= 0 Then
                resultados.Add(_ensaioResultado.b2A5)
                resultados.Add(_ensaioResultado.b2A6)
                posicoes.Add("2A5")
                posicoes.Add("2A6")
            End If

            If (numeroReferencia = 3) Then
                resultadosReferencia03.Add(_ensaioResultado.b2B5)
                resultadosReferencia03.Add(_ensaioResultado.b2B6)
                posicoesReferencia03.Add("2B5")
                posicoesReferencia03.Add("2B6")
            ElseIf Array.IndexOf(arrayDeLocalizacao, "2B4") >= 0 Then
                resultados.Add(_ensaioResultado.b2B5)
                resultados.Add(_ensaioResultado.b2B6)
                posicoes.Add("2B5")
                posicoes.Add("2B6")
            End If


            If numeroReferencia >= 2 Then
                resultadosReferencia02.Add(_ensaioResultado.b2C5)
                resultadosReferencia02.Add(_ensaioResultado.b2C6)
                posicoesReferencia02.Add("2C5")
                posicoesReferencia02.Add("2C6")

            ElseIf Array.IndexOf(arrayDeLocalizacao, "2C4") >= 0 Then
                resultados.Add(_ensaioResultado.b2C5)
                resultados.Add(_ensaioResultado.b2C6)

                posicoes.Add("2C5")
                posicoes.Add("2C6")
            End If

            If numeroReferencia >= 1 Then
                resultadosReferencia01.Add(_ensaioResultado.b2D5)
                resultadosReferencia01.Add(_ensaioResultado.b2D6)
                posicoesReferencia01.Add("2D5")
                posicoesReferencia01.Add("2D6")


            ElseIf Array.IndexOf(arrayDeLocalizacao, "2D4") >= 0 Then
                resultados.Add(_ensaioResultado.b2D5)
                resultados.Add(_ensaioResultado.b2D6)

                posicoes.Add("2D5")
                posicoes.Add("2D6")

            End If

        End If

        Dim tabelaDeIncubacao As String


        ' An empty selection or the first incubation text of frmchild3 maps to "T1". The later
        ' checks compare the possibly updated value, so a match on the second or third combo text
        ' wins over an earlier one.
        tabelaDeIncubacao = ComboBoxTempoIncubacao.Text


        If tabelaDeIncubacao = FormGeral.frmchild3.ComboBox1aIncubacao.Text Or tabelaDeIncubacao = "" Then
            tabelaDeIncubacao = "T1"

        End If

        ' If the selected text matches none of the three combos and is not empty, it is passed
        ' through unchanged as the incubation key below.
        If tabelaDeIncubacao = FormGeral.frmchild3.ComboBox2aIncubacao.Text Then
            tabelaDeIncubacao = "T2"

        End If
        If tabelaDeIncubacao = FormGeral.frmchild3.ComboBox3aIncubacao.Text Then
            tabelaDeIncubacao = "T3"

        End If

        ' This reload replaces the T0 record, so every later read of _ensaioResultado uses the
        ' chosen incubation time.
        _ensaioResultado = controleGeral.GetEnsaioAmostrasPorEnsaioIncubacao(FormGeral.numeroEnsaio, tabelaDeIncubacao)


        'Pega resultados Finais

        If (_ensaioAmostra.numeroBloco = 1) Then
            ' These conditions must stay identical to the T0 block above, so that
            ' resultadosFinal(k) is the same well as resultados(k). The same holds for each
            ' reference list and its Final counterpart.
            resultadosFinal.Add(_ensaioResultado.A2)
            resultadosFinal.Add(_ensaioResultado.A3)

            If Array.IndexOf(arrayDeLocalizacao, "B1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.B2)
                resultadosFinal.Add(_ensaioResultado.B3)

            End If

            If Array.IndexOf(arrayDeLocalizacao, "C1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.C2)
                resultadosFinal.Add(_ensaioResultado.C3)

            End If

            If Array.IndexOf(arrayDeLocalizacao, "D1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.D2)
                resultadosFinal.Add(_ensaioResultado.D3)
            End If

            If Array.IndexOf(arrayDeLocalizacao, "A4") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.A5)
                resultadosFinal.Add(_ensaioResultado.A6)
            End If

            If numeroReferencia = 3 Then
                resultadosReferenciaFinal03.Add(_ensaioResultado.B5)
                resultadosReferenciaFinal03.Add(_ensaioResultado.B6)

            ElseIf Array.IndexOf(arrayDeLocalizacao, "B4") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.B5)
                resultadosFinal.Add(_ensaioResultado.B6)
            End If

            If numeroReferencia >= 2 Then
                resultadosReferenciaFinal02.Add(_ensaioResultado.C5)
                resultadosReferenciaFinal02.Add(_ensaioResultado.C6)

            ElseIf Array.IndexOf(arrayDeLocalizacao, "C4") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.C5)
                resultadosFinal.Add(_ensaioResultado.C6)
            End If

            If numeroReferencia >= 1 Then
                resultadosReferenciaFinal01.Add(_ensaioResultado.D5)
                resultadosReferenciaFinal01.Add(_ensaioResultado.D6)


            ElseIf Array.IndexOf(arrayDeLocalizacao, "D4") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.D5)
                resultadosFinal.Add(_ensaioResultado.D6)
            End If

        Else
            resultadosFinal.Add(_ensaioResultado.b2A2)
            resultadosFinal.Add(_ensaioResultado.b2A3)

            If Array.IndexOf(arrayDeLocalizacao, "2B1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.b2B2)
                resultadosFinal.Add(_ensaioResultado.b2B3)

            End If

            If Array.IndexOf(arrayDeLocalizacao, "2C1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.b2C2)
                resultadosFinal.Add(_ensaioResultado.b2C3)

            End If

            If Array.IndexOf(arrayDeLocalizacao, "2D1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.b2D2)
                resultadosFinal.Add(_ensaioResultado.b2D3)
            End If

            If Array.IndexOf(arrayDeLocalizacao, "2A4") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.b2A5)
                resultadosFinal.Add(_ensaioResultado.b2A6)
            End If

            If numeroReferencia = 3 Then
                resultadosReferenciaFinal03.Add(_ensaioResultado.b2B5)
                resultadosReferenciaFinal03.Add(_ensaioResultado.b2B6)
            ElseIf Array.IndexOf(arrayDeLocalizacao, "2B4") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.b2B5)
                resultadosFinal.Add(_ensaioResultado.b2B6)

            End If

            If numeroReferencia >= 2 Then
                resultadosReferenciaFinal02.Add(_ensaioResultado.b2C5)
                resultadosReferenciaFinal02.Add(_ensaioResultado.b2C6)

            ElseIf Array.IndexOf(arrayDeLocalizacao, "2C4") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.b2C5)
                resultadosFinal.Add(_ensaioResultado.b2C6)

            End If

            If numeroReferencia >= 1 Then
                resultadosReferenciaFinal01.Add(_ensaioResultado.b2D5)
                resultadosReferenciaFinal01.Add(_ensaioResultado.b2D6)


            ElseIf Array.IndexOf(arrayDeLocalizacao, "2D4") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.b2D5)
                resultadosFinal.Add(_ensaioResultado.b2D6)

            End If

        End If

        ' These three settings drive the FD and concentration columns. preDiluicao must appear in
        ' the chosen series array for the start index to land inside it.
        serieDiluicoes = _ensaioAmostra.serieDiluicoes
        preDiluicaoAmostra = _ensaioAmostra.preDiluicao
        diluicoesAmostras = _ensaioAmostra.numeroDiluicoesBloco

        ' Matching is on the exact text. "Livre", or any text not listed, adds nothing to FD,
        ' Concentracao, LogConcetracao or xGrafico01.
        Select Case serieDiluicoes
            Case "Geométrica multiplo de 2"
                Dim j As Integer
                Dim c As Integer
                Dim multiplicaPreDiluicao As Integer
                multiplicaPreDiluicao = preDiluicaoAmostra * diluicoesAmostras
                ' SerieGeometricaConc is a parallel array of the same length. The index chosen in
                ' SerieGeometrica is used to pick the divisor applied to the sample concentration.
                Dim SerieGeometrica() As Integer = {0, 1, 2, 4, 8, 16, 32, 64, 128, 256, 512, 1024, 2048, 4096, 8192, 16384}
                Dim SerieGeaux As Array
                SerieGeaux = SerieGeometrica

                Dim SerieGeometricaConc() As Double = {0, 1.11, 2.22, 4.44, 8.88, 16.16, 32.32, 64.64, 128.128, 256.256, 512.512, 1024.1024, 2048.2048, 4096.4096, 8192.8192, 16384.16384}

                Dim SerieGeConcaux As Array
                SerieGeConcaux = SerieGeometricaConc

                Dim ver1 As Integer
                Dim ver12 As Integer
                ' The start is the index just below preDiluicao in the series. Example: preDiluicao
                ' 4 sits at index 3, so the start is 2; with 4 dilutions ver13 starts at 6 (factor
                ' 32).
                ver12 = Array.IndexOf(SerieGeaux, preDiluicaoAmostra) - 1
                ver1 = ver12
                Dim ver13 As Integer
                ver13 = ver1 + diluicoesAmostras
                Dim ver14 As Integer
                ver14 = ver13

                Dim Concaux As Double

                ' The loop runs resultados.Count + 1 times, so FD, Concentracao and LogConcetracao
                ' end up one entry longer than resultados; the grid loop below reads only the
                ' first Count entries. Entries are appended in order even though j counts down.
                ' Example with 10 wells, preDiluicao 4 and 4 dilutions: the start index is 6, and
                ' FD becomes C, "", 32, "", 16, "", 8, "", 4, "", 2. The control pair at index 0
                ' gets "C", and later pairs get falling factors.
                For j = (resultados.Count) To 0 Step -1
                    If j Mod 2 = 0 And j < resultados.Count - 1 Then
                        FD.Add(SerieGeaux(ver13))
                        ' Example: concentration 100 at index 6 gives 100 / 32.32 ≈ 3.094, stored
                        ' as "3.1" by FormatNumber.
                        Concaux = (1 / SerieGeConcaux(ver13)) * _ensaioAmostra.concentracao
                        Concentracao.Add(FormatNumber(Concaux, 1))

                        ' The log is taken of the value rounded to two decimals. FormatNumber
                        ' returns a string that is implicitly converted back to Double. Example:
                        ' 3.09 gives about 0.490.
                        LogConcetracao.Add(Log10(FormatNumber(Concaux, 2)))

                        ' xGrafico01 receives the unrounded concentration, one entry per data
                        ' level, in the same top-down order as FD.
                        xGrafico01.Add(Concaux)

                        ' The index only decreases, so successive data slots get falling factors
                        ' from the series.
                        ver13 = ver13 - 1


                    Else
                        ' Setting ver14 to 1111 puts it above any index ver13 can reach. As a
                        ' result, "C" is written only once, at the first non-data slot visited,
                        ' and every later slot gets "".
                        If ver13 = ver14 Then
                            FD.Add("C")
                            Concentracao.Add("")
                            LogConcetracao.Add("")
                            ver14 = 1111

                        Else
                            FD.Add("")
                            Concentracao.Add("")
                            LogConcetracao.Add("")

                        End If

                    End If
                Next

            Case "Geométrica multiplo de 1,5"
                Dim j As Integer
                Dim c As Integer
                Dim multiplicaPreDiluicao As Integer
                multiplicaPreDiluicao = preDiluicaoAmostra * diluicoesAmostras
                ' Denser series. Example: preDiluicao 4 sits at index 4, the start is 3, and with
                ' 4 dilutions the first factor is index 7 (12). The sequence with 10 wells is then
                ' 12, 8, 6, 4, 3.
                Dim SerieGeometrica() As Integer = {0, 1, 2, 3, 4, 6, 8, 12, 16, 24, 32, 48, 64, 96, 128, 192, 256, 384, 512, 768, 1024, 1536, 2048, 3072, 4096, 6144, 8192, 12288, 16384}
                Dim SerieGeaux As Array
                SerieGeaux = SerieGeometrica

                Dim SerieGeometricaConc() As Double = {0, 1.11, 2.22, 3.33, 4.44, 6.66, 8.88, 12.12, 16.16, 24.24, 32.32, 48.48, 64.64, 96.96, 128.128, 192.192, 256.256, 384.384, 512.512, 768.768, 1024.1024, 1536.1536, 2048.2048, 3072.3072, 4096.4096, 6144.6144, 8192.8192, 12288.12288, 16384.16384}

                Dim SerieGeConcaux As Array
                SerieGeConcaux = SerieGeometricaConc

                Dim ver1 As Integer
                Dim ver12 As Integer
                ver12 = Array.IndexOf(SerieGeaux, preDiluicaoAmostra) - 1
                ver1 = ver12
                Dim ver13 As Integer
                ver13 = ver1 + diluicoesAmostras
                Dim ver14 As Integer
                ver14 = ver13

                Dim Concaux As Double

                ' Same placement logic as the factor-of-2 case, including the extra trailing entry
                ' and the one-time "C".
                For j = (resultados.Count) To 0 Step -1
                    If j Mod 2 = 0 And j < resultados.Count - 1 Then
                        FD.Add(SerieGeaux(ver13))
                        Concaux = (1 / SerieGeConcaux(ver13)) * _ensaioAmostra.concentracao
                        Concentracao.Add(FormatNumber(Concaux, 1))

                        LogConcetracao.Add(Log10(FormatNumber(Concaux, 2)))

                        xGrafico01.Add(Concaux)

                        ver13 = ver13 - 1


                    Else
                        If ver13 = ver14 Then
                            FD.Add("C")
                            Concentracao.Add("")
                            LogConcetracao.Add("")
                            ver14 = 1111

                        Else
                            FD.Add("")
                            Concentracao.Add("")
                            LogConcetracao.Add("")

                        End If

                    End If
                Next
            ' No series is built here, so the FD, Concentracao and LogConcetracao lists stay empty
            ' for this series type.
            Case "Livre"

        End Select

        ' Clearing first means that after each Rows.Add in the final loop, Rows(k) is the row just
        ' added.
        DataGridView1.Rows.Clear()



        Dim correcao01 As Double = 0
        Dim correcao02 As Double = 0
        Dim FKT As Double = 0

        'Define correcao e FKT (ft)

        correcao01 = FormatNumber(resultadosFinal(0) / resultados(0), 3)
        correcao02 = FormatNumber(resultadosFinal(1) / resultados(1), 3)
        FKT = FormatNumber((correcao01 + correcao02) / 2, 3)

        ' The text boxes show the rounded values. The same rounded FKT is used in every ICT below.
        TextBoxCorrecao01.Text = correcao01
        TextBoxCorrecao02.Text = correcao02
        TextBoxFKT.Text = FKT

        'Calcula o ICT e a Inibicao

        For k = 0 To resultados.Count - 1
            ' ICT scales each T0 reading by FKT. Example: 100 × 1.15 = 115. A final reading of
            ' 57.5 then gives inhibition (115 − 57.5) / 115 × 100 = 50.
            ict.Add((resultados(k) * FKT))
            inibicao.Add(((ict(k) - resultadosFinal(k)) / ict(k)) * 100)
        Next

        'Calcula Inibicao media
        For k = 0 To resultados.Count - 1
            ' Wells are handled in pairs. The even index of each pair gets the pair's mean
            ' inhibition and the odd index gets "". With an even count, the last index is always
            ' odd.
            If k Mod 2 = 0 And k < resultados.Count - 1 Then
                inibicaoMedia.Add(FormatNumber((inibicao(k) + inibicao(k + 1)) / 2, 2))

                ' validado is a shared field. The odd index that follows reads it to write "Sim"
                ' when the half-difference is below 3.01, otherwise "Não". Example: 50 and 54 give
                ' "2.0000" then "Sim".
                validado = Math.Abs((inibicao(k) - inibicao(k + 1)) / 2)
                valido.Add(FormatNumber(validado, 4))

                ' yGrafico01 receives the unrounded pair mean, one per pair, in the same order as
                ' resultados.
                yGrafico01.Add((inibicao(k) + inibicao(k + 1)) / 2)
            Else
                inibicaoMedia.Add("")

                If validado < 3.01 Then
                    valido.Add("Sim")
                Else
                    valido.Add("Não")
                End If

            End If

        Next


        'Calcula gamma cada posiçao da serie

        For k = 0 To resultados.Count - 1
            If k Mod 2 = 0 And k < resultados.Count - 1 Then
                ' Gamma is mean inhibition over what remains to 100. Example: 52 gives 52 / 48 ≈
                ' "1.083", and its log rounds to 0.035.
                GammaArray.Add(FormatNumber(inibicaoMedia(k) / (100 - inibicaoMedia(k)), 3))


                Dim LogaritimoGamma As Double = FormatNumber(Log10(GammaArray(k)), 3)
                LogGama.Add(LogaritimoGamma)
                ' RegressaoLinear applies the same I / (100 − I) form to the gamma value itself.
                RegressaoLinear.Add((GammaArray(k) / (100 - GammaArray(k))))

            Else
                ' Placeholders keep GammaArray, LogGama and RegressaoLinear index-aligned with
                ' resultados for the grid below.
                GammaArray.Add("")
                LogGama.Add("")
                RegressaoLinear.Add("")

            End If
        Next


        ' One, two or three references are computed. Zero or any other value skips this block and
        ' leaves Tables(5) empty.
        Select Case numeroReferencia
            Case 1
                'Calcula os dados da Amostra Referencia 01 a1
                Dim a1RefcalculoICTbase As ArrayList = New ArrayList()
                Dim a1RefinibicaoBase As ArrayList = New ArrayList()
                Dim a1RefinibicaoMediaBase As ArrayList = New ArrayList()
                Dim a1RefvalidoBase As ArrayList = New ArrayList()
                a1RefcalculoICTbase.Clear()
                a1RefinibicaoMediaBase.Clear()
                a1RefinibicaoBase.Clear()
                a1RefvalidoBase.Clear()
                Dim c As Integer
                For c = 0 To resultadosReferencia01.Count - 1
                    ' The ICT base comes from the main sample's resultados at the same index, not
                    ' from resultadosReferencia01. For a two-well reference, that is the A2/A3 (or
                    ' 2A2/2A3) pair scaled by FKT.
                    a1RefcalculoICTbase.Add((resultados(c) * FKT))
                    ' ict(c) equals the base just added at c, so this is (base − reference final)
                    ' / base × 100.
                    a1RefinibicaoBase.Add(((ict(c) - resultadosReferenciaFinal01(c)) / a1RefcalculoICTbase(c)) * 100)
                Next
                For c = 0 To resultadosReferencia01.Count - 1
                    ' Same pairing rule as the main sample. With the two wells a reference has,
                    ' index 0 gets mean and half-difference, and index 1 gets the Sim/Não verdict.
                    If c Mod 2 = 0 And c < resultadosReferencia01.Count - 1 Then
                        a1RefinibicaoMediaBase.Add(FormatNumber((a1RefinibicaoBase(c) + a1RefinibicaoBase(c + 1)) / 2, 2))
                        validado = Math.Abs((a1RefinibicaoBase(c) - a1RefinibicaoBase(c + 1)) / 2)
                        a1RefvalidoBase.Add(FormatNumber(validado, 4))
                    Else
                        a1RefinibicaoMediaBase.Add("")
                        If validado < 3.01 Then
                            a1RefvalidoBase.Add("Sim")
                        Else
                            a1RefvalidoBase.Add("Não")
                        End If
                    End If
                Next

                ' Clearing before the loop makes Rows(k) the row added in the same iteration.
                DataGridViewREF01.Rows.Clear()
                For k = 0 To resultadosReferencia01.Count - 1
                    DataGridViewREF01.Rows.Add()

                    DataGridViewREF01.Rows(k).Cells(0).Value = "C"
                    DataGridViewREF01.Rows(k).Cells(1).Value = "C"
                    DataGridViewREF01.Rows(k).Cells(2).Value = posicoesReferencia01(k)
                    DataGridViewREF01.Rows(k).Cells(3).Value = resultadosReferencia01(k)
                    DataGridViewREF01.Rows(k).Cells(4).Value = resultadosReferenciaFinal01(k)
                    DataGridViewREF01.Rows(k).Cells(5).Value = a1RefcalculoICTbase(k)
                    DataGridViewREF01.Rows(k).Cells(6).Value = FormatNumber(a1RefinibicaoBase(k), 1)
                    DataGridViewREF01.Rows(k).Cells(7).Value = a1RefinibicaoMediaBase(k)
                    DataGridViewREF01.Rows(k).Cells(8).Value = a1RefvalidoBase(k)


                    ' Reference rows carry "C" in both Concentracao and FD. All references append
                    ' to this one table in the order 01, 02, 03.
                    Dim rowar As DataRow = dadoRelatorio.Tables(5).NewRow()
                    rowar("Concentracao") = "C"
                    rowar("FD") = "C"
                    rowar("posicoes") = posicoesReferencia01(k)
                    rowar("resultados") = resultadosReferencia01(k)
                    rowar("resultadosFinal") = resultadosReferenciaFinal01(k)
                    rowar("ict") = FormatNumber(a1RefcalculoICTbase(k), 1)
                    rowar("inibicao") = FormatNumber(a1RefinibicaoBase(k), 1)
                    rowar("inibicaoMedia") = a1RefinibicaoMediaBase(k)
                    rowar("valido") = a1RefvalidoBase(k)

                    dadoRelatorio.Tables(5).Rows.Add(rowar)

                Next

                ' The binding source points at the whole dataset. The report form's binding
                ' decides which table it shows.
                FormRelatorio.DataGridResultadoref01BindingSource.DataSource = dadoRelatorio


                'fim do calculo da amostra referencia 01 a1

            Case 2
                'Calcula os dados da Amostra Referencia 01 a1
                Dim a1RefcalculoICTbase As ArrayList = New ArrayList()
                ' This case repeats the reference-01 calculation unchanged, then computes
                ' reference 02 from the C5/C6 wells.
                Dim a1RefinibicaoBase As ArrayList = New ArrayList()
                Dim a1RefinibicaoMediaBase As ArrayList = New ArrayList()
                Dim a1RefvalidoBase As ArrayList = New ArrayList()
                a1RefcalculoICTbase.Clear()
                a1RefinibicaoMediaBase.Clear()
                a1RefinibicaoBase.Clear()
                a1RefvalidoBase.Clear()
                Dim c As Integer
                For c = 0 To resultadosReferencia01.Count - 1
                    a1RefcalculoICTbase.Add((resultados(c) * FKT))
                    a1RefinibicaoBase.Add(((ict(c) - resultadosReferenciaFinal01(c)) / a1RefcalculoICTbase(c)) * 100)

                Next

                For c = 0 To resultadosReferencia01.Count - 1
                    If c Mod 2 = 0 And c < resultadosReferencia01.Count - 1 Then
                        a1RefinibicaoMediaBase.Add(FormatNumber((a1RefinibicaoBase(c) + a1RefinibicaoBase(c + 1)) / 2, 2))

                        validado = Math.Abs((a1RefinibicaoBase(c) - a1RefinibicaoBase(c + 1)) / 2)
                        a1RefvalidoBase.Add(FormatNumber(validado, 4))

                    Else
                        a1RefinibicaoMediaBase.Add("")

                        If validado < 3.01 Then
                            a1RefvalidoBase.Add("Sim")
                        Else
                            a1RefvalidoBase.Add("Não")
                        End If

                    End If

                Next

                DataGridViewREF01.Rows.Clear()
                For k = 0 To resultadosReferencia01.Count - 1
                    DataGridViewREF01.Rows.Add()

                    DataGridViewREF01.Rows(k).Cells(0).Value = "C"
                    DataGridViewREF01.Rows(k).Cells(1).Value = "C"
                    DataGridViewREF01.Rows(k).Cells(2).Value = posicoesReferencia01(k)
                    DataGridViewREF01.Rows(k).Cells(3).Value = resultadosReferencia01(k)
                    DataGridViewREF01.Rows(k).Cells(4).Value = resultadosReferenciaFinal01(k)
                    DataGridViewREF01.Rows(k).Cells(5).Value = a1RefcalculoICTbase(k)
                    DataGridViewREF01.Rows(k).Cells(6).Value = FormatNumber(a1RefinibicaoBase(k), 1)
                    DataGridViewREF01.Rows(k).Cells(7).Value = a1RefinibicaoMediaBase(k)
                    DataGridViewREF01.Rows(k).Cells(8).Value = a1RefvalidoBase(k)


                    Dim rowar As DataRow = dadoRelatorio.Tables(5).NewRow()
                    rowar("Concentracao") = "C"
                    rowar("FD") = "C"
                    rowar("posicoes") = posicoesReferencia01(k)
                    rowar("resultados") = resultadosReferencia01(k)
                    rowar("resultadosFinal") = resultadosReferenciaFinal01(k)
                    rowar("ict") = FormatNumber(a1RefcalculoICTbase(k), 1)
                    rowar("inibicao") = FormatNumber(a1RefinibicaoBase(k), 1)
                    rowar("inibicaoMedia") = a1RefinibicaoMediaBase(k)
                    rowar("valido") = a1RefvalidoBase(k)

                    dadoRelatorio.Tables(5).Rows.Add(rowar)

                Next
                FormRelatorio.DataGridResultadoref01BindingSource.DataSource = dadoRelatorio

                'fim do calculo da amostra referencia 01 a1 e Inicio da Referecia 02
                'Calcula os dados da amostra referencia 02 a1
                Dim a2RefcalculoICTbase As ArrayList = New ArrayList()
                Dim a2RefinibicaoBase As ArrayList = New ArrayList()
                Dim a2RefinibicaoMediaBase As ArrayList = New ArrayList()
                Dim a2RefvalidoBase As ArrayList = New ArrayList()
                Dim d As Integer
                For d = 0 To resultadosReferencia02.Count - 1
                    ' Reference 02 also takes its ICT base from the main sample's resultados at
                    ' the same index.
                    a2RefcalculoICTbase.Add((resultados(d) * FKT))
                    a2RefinibicaoBase.Add(((ict(d) - resultadosReferenciaFinal02(d)) / a2RefcalculoICTbase(d)) * 100)
                Next
                For d = 0 To resultadosReferencia02.Count - 1
                    If d Mod 2 = 0 And d < resultadosReferencia02.Count - 1 Then
                        a2RefinibicaoMediaBase.Add(FormatNumber((a2RefinibicaoBase(d) + a2RefinibicaoBase(d + 1)) / 2, 2))

                        ' validado here overwrites the value left by reference 01, and the
                        ' following odd index reads this new value.
                        validado = Math.Abs((a2RefinibicaoBase(d) - a2RefinibicaoBase(d + 1)) / 2)
                        a2RefvalidoBase.Add(FormatNumber(validado, 4))

                    Else
                        a2RefinibicaoMediaBase.Add("")

                        If validado < 3.01 Then
                            a2RefvalidoBase.Add("Sim")
                        Else
                            a2RefvalidoBase.Add("Não")
                        End If
                    End If
                Next
                DataGridViewREF02.Rows.Clear()
                For k = 0 To resultadosReferencia02.Count - 1
                    DataGridViewREF02.Rows.Add()

                    DataGridViewREF02.Rows(k).Cells(0).Value = "C"
                    DataGridViewREF02.Rows(k).Cells(1).Value = "C"
                    DataGridViewREF02.Rows(k).Cells(2).Value = posicoesReferencia02(k)
                    DataGridViewREF02.Rows(k).Cells(3).Value = resultadosReferencia02(k)
                    DataGridViewREF02.Rows(k).Cells(4).Value = resultadosReferenciaFinal02(k)
                    DataGridViewREF02.Rows(k).Cells(5).Value = a2RefcalculoICTbase(k)
                    DataGridViewREF02.Rows(k).Cells(6).Value = FormatNumber(a2RefinibicaoBase(k), 1)
                    DataGridViewREF02.Rows(k).Cells(7).Value = a2RefinibicaoMediaBase(k)
                    DataGridViewREF02.Rows(k).Cells(8).Value = a2RefvalidoBase(k)

                    ' These rows go to the same Tables(5) after the reference-01 rows.
                    Dim rowar As DataRow = dadoRelatorio.Tables(5).NewRow()
                    rowar("Concentracao") = "C"
                    rowar("FD") = "C"
                    rowar("posicoes") = posicoesReferencia02(k)
                    rowar("resultados") = resultadosReferencia02(k)
                    rowar("resultadosFinal") = resultadosReferenciaFinal02(k)
                    rowar("ict") = FormatNumber(a2RefcalculoICTbase(k), 1)
                    rowar("inibicao") = FormatNumber(a2RefinibicaoBase(k), 1)
                    rowar("inibicaoMedia") = a2RefinibicaoMediaBase(k)
                    rowar("valido") = a2RefvalidoBase(k)

                    dadoRelatorio.Tables(5).Rows.Add(rowar)

                Next

                FormRelatorio.DataGridResultadoref02BindingSource.DataSource = dadoRelatorio

            Case 3
                'Calcula os dados da Amostra Referencia 01 a1
                Dim a1RefcalculoICTbase As ArrayList = New ArrayList()
                ' This case runs all three references in sequence: 01 from D5/D6, 02 from C5/C6
                ' and 03 from B5/B6.
                Dim a1RefinibicaoBase As ArrayList = New ArrayList()
                Dim a1RefinibicaoMediaBase As ArrayList = New ArrayList()
                Dim a1RefvalidoBase As ArrayList = New ArrayList()

                a1RefcalculoICTbase.Clear()
                a1RefinibicaoMediaBase.Clear()
                a1RefinibicaoBase.Clear()
                a1RefvalidoBase.Clear()

                Dim c As Integer
                For c = 0 To resultadosReferencia01.Count - 1
                    a1RefcalculoICTbase.Add((resultados(c) * FKT))
                    a1RefinibicaoBase.Add(((ict(c) - resultadosReferenciaFinal01(c)) / a1RefcalculoICTbase(c)) * 100)
                Next

                For c = 0 To resultadosReferencia01.Count - 1

                    If c Mod 2 = 0 And c < resultadosReferencia01.Count - 1 Then

                        a1RefinibicaoMediaBase.Add(FormatNumber((a1RefinibicaoBase(c) + a1RefinibicaoBase(c + 1)) / 2, 2))
                        validado = Math.Abs((a1RefinibicaoBase(c) - a1RefinibicaoBase(c + 1)) / 2)
                        a1RefvalidoBase.Add(FormatNumber(validado, 4))
                    Else
                        a1RefinibicaoMediaBase.Add("")

                        If validado < 3.01 Then
                            a1RefvalidoBase.Add("Sim")
                        Else
                            a1RefvalidoBase.Add("Não")
                        End If

                    End If

                Next

                DataGridViewREF01.Rows.Clear()
                For k = 0 To resultadosReferencia01.Count - 1
                    DataGridViewREF01.Rows.Add()

                    DataGridViewREF01.Rows(k).Cells(0).Value = "C"
                    DataGridViewREF01.Rows(k).Cells(1).Value = "C"
                    DataGridViewREF01.Rows(k).Cells(2).Value = posicoesReferencia01(k)
                    DataGridViewREF01.Rows(k).Cells(3).Value = resultadosReferencia01(k)
                    DataGridViewREF01.Rows(k).Cells(4).Value = resultadosReferenciaFinal01(k)
                    DataGridViewREF01.Rows(k).Cells(5).Value = a1RefcalculoICTbase(k)
                    DataGridViewREF01.Rows(k).Cells(6).Value = FormatNumber(a1RefinibicaoBase(k), 1)
                    DataGridViewREF01.Rows(k).Cells(7).Value = a1RefinibicaoMediaBase(k)
                    DataGridViewREF01.Rows(k).Cells(8).Value = a1RefvalidoBase(k)


                    Dim rowar As DataRow = dadoRelatorio.Tables(5).NewRow()
                    rowar("Concentracao") = "C"
                    rowar("FD") = "C"
                    rowar("posicoes") = posicoesReferencia01(k)
                    rowar("resultados") = resultadosReferencia01(k)
                    rowar("resultadosFinal") = resultadosReferenciaFinal01(k)
                    rowar("ict") = FormatNumber(a1RefcalculoICTbase(k), 1)
                    rowar("inibicao") = FormatNumber(a1RefinibicaoBase(k), 1)
                    rowar("inibicaoMedia") = a1RefinibicaoMediaBase(k)
                    rowar("valido") = a1RefvalidoBase(k)

                    dadoRelatorio.Tables(5).Rows.Add(rowar)

                Next

                FormRelatorio.DataGridResultadoref01BindingSource.DataSource = dadoRelatorio


                'fim do calculo da amostra referencia 01 a1 e Inicio da Referecia 02
                'Calcula os dados da amostra referencia 02 a1
                Dim a2RefcalculoICTbase As ArrayList = New ArrayList()
                Dim a2RefinibicaoBase As ArrayList = New ArrayList()
                Dim a2RefinibicaoMediaBase As ArrayList = New ArrayList()
                Dim a2RefvalidoBase As ArrayList = New ArrayList()
                a2RefcalculoICTbase.Clear()
                a2RefinibicaoMediaBase.Clear()
                a2RefinibicaoBase.Clear()
                a2RefvalidoBase.Clear()
                Dim d As Integer
                For d = 0 To resultadosReferencia02.Count - 1
                    a2RefcalculoICTbase.Add((resultados(d) * FKT))
                    a2RefinibicaoBase.Add(((ict(d) - resultadosReferenciaFinal02(d)) / a2RefcalculoICTbase(d)) * 100)
                Next
                For d = 0 To resultadosReferencia02.Count - 1
                    If d Mod 2 = 0 And d < resultadosReferencia02.Count - 1 Then
                        a2RefinibicaoMediaBase.Add(FormatNumber((a2RefinibicaoBase(d) + a2RefinibicaoBase(d + 1)) / 2, 2))

                        validado = Math.Abs((a2RefinibicaoBase(d) - a2RefinibicaoBase(d + 1)) / 2)
                        a2RefvalidoBase.Add(FormatNumber(validado, 4))

                    Else
                        a2RefinibicaoMediaBase.Add("")

                        If validado < 3.01 Then
                            a2RefvalidoBase.Add("Sim")
                        Else
                            a2RefvalidoBase.Add("Não")
                        End If
                    End If
                Next
                DataGridViewREF02.Rows.Clear()
                For k = 0 To resultadosReferencia02.Count - 1
                    DataGridViewREF02.Rows.Add()

                    DataGridViewREF02.Rows(k).Cells(0).Value = "C"
                    DataGridViewREF02.Rows(k).Cells(1).Value = "C"
                    DataGridViewREF02.Rows(k).Cells(2).Value = posicoesReferencia02(k)
                    DataGridViewREF02.Rows(k).Cells(3).Value = resultadosReferencia02(k)
                    DataGridViewREF02.Rows(k).Cells(4).Value = resultadosReferenciaFinal02(k)
                    DataGridViewREF02.Rows(k).Cells(5).Value = a2RefcalculoICTbase(k)
                    DataGridViewREF02.Rows(k).Cells(6).Value = FormatNumber(a2RefinibicaoBase(k), 1)
                    DataGridViewREF02.Rows(k).Cells(7).Value = a2RefinibicaoMediaBase(k)
                    DataGridViewREF02.Rows(k).Cells(8).Value = a2RefvalidoBase(k)

                    Dim rowar As DataRow = dadoRelatorio.Tables(5).NewRow()
                    rowar("Concentracao") = "C"
                    rowar("FD") = "C"
                    rowar("posicoes") = posicoesReferencia02(k)
                    rowar("resultados") = resultadosReferencia02(k)
                    rowar("resultadosFinal") = resultadosReferenciaFinal02(k)
                    rowar("ict") = FormatNumber(a2RefcalculoICTbase(k), 1)
                    rowar("inibicao") = FormatNumber(a2RefinibicaoBase(k), 1)
                    rowar("inibicaoMedia") = a2RefinibicaoMediaBase(k)
                    rowar("valido") = a2RefvalidoBase(k)

                    dadoRelatorio.Tables(5).Rows.Add(rowar)

                Next

                FormRelatorio.DataGridResultadoref02BindingSource.DataSource = dadoRelatorio


                'fim do calculo da amostra referencia 02 a1 e Inicio da Referecia 03

                'Calcula os dados da amostra referencia 03 a1

                Dim a3RefcalculoICTbase As ArrayList = New ArrayList()
                Dim a3RefinibicaoBase As ArrayList = New ArrayList()
                Dim a3RefinibicaoMediaBase As ArrayList = New ArrayList()
                Dim a3RefvalidoBase As ArrayList = New ArrayList()

                a3RefcalculoICTbase.Clear()
                a3RefinibicaoMediaBase.Clear()
                a3RefinibicaoBase.Clear()
                a3RefvalidoBase.Clear()

                Dim e As Integer

                For e = 0 To resultadosReferencia03.Count - 1
                    a3RefcalculoICTbase.Add((resultados(e) * FKT))
                    ' Reference 03 also divides by a base taken from the main sample's resultados.
                    a3RefinibicaoBase.Add(((ict(e) - resultadosReferenciaFinal03(e)) / a3RefcalculoICTbase(e)) * 100)
                Next

                For e = 0 To resultadosReferencia03.Count - 1
                    If e Mod 2 = 0 And e < resultadosReferencia03.Count - 1 Then
                        a3RefinibicaoMediaBase.Add(FormatNumber((a3RefinibicaoBase(e) + a3RefinibicaoBase(e + 1)) / 2, 2))


                        validado = Math.Abs((a3RefinibicaoBase(e) - a3RefinibicaoBase(e + 1)) / 2)
                        a3RefvalidoBase.Add(FormatNumber(validado, 4))

                    Else
                        a3RefinibicaoMediaBase.Add("")

                        If validado < 3.01 Then
                            a3RefvalidoBase.Add("Sim")
                        Else
                            a3RefvalidoBase.Add("Não")
                        End If
                    End If

                Next

                DataGridViewREF03.Rows.Clear()

                For k = 0 To resultadosReferencia03.Count - 1
                    DataGridViewREF03.Rows.Add()

                    DataGridViewREF03.Rows(k).Cells(0).Value = "C"
                    DataGridViewREF03.Rows(k).Cells(1).Value = "C"
                    DataGridViewREF03.Rows(k).Cells(2).Value = posicoesReferencia03(k)
                    DataGridViewREF03.Rows(k).Cells(3).Value = resultadosReferencia03(k)
                    DataGridViewREF03.Rows(k).Cells(4).Value = resultadosReferenciaFinal03(k)
                    DataGridViewREF03.Rows(k).Cells(5).Value = a3RefcalculoICTbase(k)
                    DataGridViewREF03.Rows(k).Cells(6).Value = FormatNumber(a3RefinibicaoBase(k), 1)
                    DataGridViewREF03.Rows(k).Cells(7).Value = a3RefinibicaoMediaBase(k)
                    DataGridViewREF03.Rows(k).Cells(8).Value = a3RefvalidoBase(k)

                    Dim rowar As DataRow = dadoRelatorio.Tables(5).NewRow()
                    rowar("Concentracao") = "C"
                    rowar("FD") = "C"
                    rowar("posicoes") = posicoesReferencia03(k)
                    rowar("resultados") = resultadosReferencia03(k)
                    rowar("resultadosFinal") = resultadosReferenciaFinal03(k)
                    rowar("ict") = FormatNumber(a3RefcalculoICTbase(k), 1)
                    rowar("inibicao") = FormatNumber(a3RefinibicaoBase(k), 1)
                    rowar("inibicaoMedia") = a3RefinibicaoMediaBase(k)
                    rowar("valido") = a3RefvalidoBase(k)

                    dadoRelatorio.Tables(5).Rows.Add(rowar)

                Next

                ' All three reference binding sources end up pointing at the same dataset.
                FormRelatorio.DataGridResultadoref03BindingSource.DataSource = dadoRelatorio


        End Select


        'Calcula a Diferenca do 1 ao T2
        Dim diferenca As Integer
        diferenca = 0
        Dim result2 As Integer


        ' Not 0 is −1 in Visual Basic, so the loop visits even indexes from Count − 2 down to 0.
        ' Because resultados grows two wells at a time, Count − 2 is even and every visited entry
        ' is a numeric string.
        For result2 = (valido.Count - 2) To Not 0 Step -2
            ' This is a numeric comparison of the stored half-difference text. Example: values
            ' 1.5, 25 and 30 at indexes 0, 2 and 4 give diferenca 0.
            If valido(result2) < 20 Then
                diferenca = result2
                ' Setting −1 makes the next step −3, which ends the loop at the first qualifying
                ' index. If none qualifies, diferenca stays 0.
                result2 = -1

            End If
        Next

        ' The two limits are exclusive. Example: an FKT of 1.15 is "Válido", while 1.81 is not.
        If FKT > 0.59 And FKT < 1.81 Then
            TextBoxABNT.Text = "Válido"
            TextBoxLimite.Text = "Válido"

        Else
            TextBoxABNT.Text = "Não Válido"
            TextBoxLimite.Text = "Não Válido"
        End If

        Dim seriesdeConcentraoLogConcetracao As ArrayList = New ArrayList()
        Dim seriesdeConcentraoLogGammaArray As ArrayList = New ArrayList()
        Dim x As Integer

        Dim ConcentracaoMedia As Double = 0
        Dim GammaArrayMedia As Double = 0

        ' Index 0, which holds the control labels, is skipped. Even indexes from 2 up hold the
        ' pair values in GammaArray, LogGama and LogConcetracao.
        For x = 2 To LogGama.Count - 1 Step 2

            If x Mod 2 = 0 And x < LogGama.Count - 1 Then

                ' Only points with gamma strictly between 0.1 and 9, and with both logs numeric,
                ' enter the fit. Example: 1.083 passes and 12 does not.
                If 0.1 < GammaArray(x) And GammaArray(x) < 9 And Not Double.IsNaN(LogGama(x)) And Not Double.IsNaN(LogConcetracao(x)) Then
                    seriesdeConcentraoLogGammaArray.Add(LogGama(x))
                    seriesdeConcentraoLogConcetracao.Add(LogConcetracao(x))

                    GammaArrayMedia = GammaArrayMedia + LogGama(x)
                    ConcentracaoMedia = ConcentracaoMedia + LogConcetracao(x)

                    ' xGrafico02 and yGrafico02 collect exactly the points used in the fit.
                    xGrafico02.Add(Concentracao(x))
                    yGrafico02.Add(LogGama(x))

                End If
            End If
        Next

        ' If no point qualifies, both counts are zero and the Double divisions give NaN. That NaN
        ' then carries through m, b, CE20 and CE50.
        ConcentracaoMedia = ConcentracaoMedia / seriesdeConcentraoLogConcetracao.Count
        GammaArrayMedia = GammaArrayMedia / seriesdeConcentraoLogGammaArray.Count


        Dim sumProdutoMult As Double = 0
        Dim somaQuadrado As Double = 0

        ' These are ordinary least-squares sums of centred products and squares, with log
        ' concentration as x and log gamma as y.
        For x = 0 To seriesdeConcentraoLogConcetracao.Count - 1
            sumProdutoMult = sumProdutoMult + ((seriesdeConcentraoLogConcetracao(x) - ConcentracaoMedia) * (seriesdeConcentraoLogGammaArray(x) - GammaArrayMedia))
            somaQuadrado = somaQuadrado + ((seriesdeConcentraoLogConcetracao(x) - ConcentracaoMedia) * (seriesdeConcentraoLogConcetracao(x) - ConcentracaoMedia))
        Next

        Dim m As Double
        Dim b As Double

        ' Example: points (0.5, −0.3) and (1.0, 0.2) give both sums 0.125, so m = 1 and b = −0.05
        ' − 0.75 = −0.8. A single point makes somaQuadrado zero.
        m = sumProdutoMult / somaQuadrado
        b = GammaArrayMedia - m * ConcentracaoMedia

        Dim CE20 As Double
        Dim CE50 As Double
        Dim X20 As Double

        ' X20 is the fitted log concentration where log gamma equals −0.602. With m = 1 and b =
        ' −0.8, X20 is 0.198, so CE20 ≈ 1.58.
        X20 = ((-0.602 - b) / m)
        CE20 = 10 ^ X20

        Dim X50 As Double

        ' Log gamma 0 means gamma 1, which by I / (100 − I) is mean inhibition 50. With the
        ' example line, X50 is 0.8, so CE50 ≈ 6.31.
        X50 = ((-b) / m)
        CE50 = 10 ^ X50


        ' The text boxes get the unrounded values. Only the report row below rounds them to two
        ' decimals.
        TextBoxCE20.Text = CE20
        TextBoxCE50.Text = CE50


        Dim jjj As Double
        Dim SerieGammaTeorica As ArrayList = New ArrayList()
        Dim LogSerieGammaTorica As ArrayList = New ArrayList()

        jjj = 0

        For x = 0 To Concentracao.Count - 1

            ' Fitted values are written at even indexes from 2 up, excluding the last entry. Other
            ' slots get "" so the list stays aligned with Concentracao.
            If x Mod 2 = 0 And x < Concentracao.Count - 1 And x > 1 Then

                ' jjj is the line's log gamma at that level's log concentration.
                jjj = (m * LogConcetracao(x)) + b

                SerieGammaTeorica.Add(jjj)

                ' This applies I / (100 − I) to the fitted value, and its result fills the
                ' "GamaRegLinear" column of Tables(4).
                LogSerieGammaTorica.Add(jjj / (100 - jjj))

            Else
                SerieGammaTeorica.Add("")
                LogSerieGammaTorica.Add("")
            End If
        Next


        'Calcula Quantos numeros foram validos, conta

        Dim contvalidos As Integer
        contvalidos = 0


        ' Tables(2) receives one X/Y point of concentration against mean inhibition per dilution
        ' level, starting at index 2.
        For x = 2 To inibicaoMedia.Count - 1 Step 2
            ' VB's And evaluates every operand, so each value is converted to Double before its ""
            ' check. At the even indexes visited here, both lists hold numbers.
            If Not Double.IsNaN(inibicaoMedia(x)) And inibicaoMedia(x) <> "" And Not Double.IsNaN(Concentracao(x)) And Concentracao(x) <> "" Then

                Dim rowar7 As DataRow = dadoRelatorio.Tables(2).NewRow()
                rowar7("X") = Concentracao(x)
                rowar7("Y") = inibicaoMedia(x)

                dadoRelatorio.Tables(2).Rows.Add(rowar7)
                contvalidos = contvalidos + 1

            End If
        Next


        FormRelatorio.Grafico01BindingSource.DataSource = dadoRelatorio

        'Grava xGrafico01 - Iniciar no 0, de 2 em 2

        contvalidos = 2

        ' Tables(3) receives concentration against gamma, using the same 0.1 to 9 gamma window as
        ' the fit.
        For x = 2 To LogGama.Count - 1 Step 2

            If Not Double.IsNaN(GammaArray(x)) And GammaArray(x) > 0.1 And GammaArray(x) < 9 Then

                Dim rowar6 As DataRow = dadoRelatorio.Tables(3).NewRow()
                rowar6("X") = Concentracao(x)
                rowar6("Y") = GammaArray(x)

                dadoRelatorio.Tables(3).Rows.Add(rowar6)
                contvalidos = contvalidos + 1

            End If
        Next


        'Grava a Serie de Concetracoes Usadas (GammaArray(x), LogConcetracao(x), LogGama(x) por ex)
        Dim str As String
        Dim str2 As String
        Dim str3 As String

        ' Tables(4) gets one row per level from index 2, whether or not the level passed the fit
        ' filter. Logs are shown with five decimals, or "-" when NaN.
        For x = 2 To LogGama.Count - 1 Step 2
            If Not Double.IsNaN(LogConcetracao(x)) Then
                str = FormatNumber(LogConcetracao(x).ToString(), 5)
            Else
                str = "-"
            End If


            If Not Double.IsNaN(LogGama(x)) Then
                str2 = FormatNumber(LogGama(x).ToString(), 5)
            Else
                str2 = "-"
            End If


            ' LogSerieGammaTorica has the same length as Concentracao, so index x is always in
            ' range here.
            If Not Double.IsNaN(LogSerieGammaTorica(x)) Then
                str3 = FormatNumber(LogSerieGammaTorica(x).ToString(), 5)
            Else
                str3 = "-"
            End If


            Dim rowar3 As DataRow = dadoRelatorio.Tables(4).NewRow()

            rowar3("Concentracao") = Concentracao(x)
            rowar3("InibicaoPerc") = inibicaoMedia(x)
            rowar3("Gama") = GammaArray(x)
            rowar3("LogGama") = str2
            rowar3("LogConc") = str
            rowar3("GamaRegLinear") = str3

            dadoRelatorio.Tables(4).Rows.Add(rowar3)

        Next

        FormRelatorio.DadosInvisiveisBindingSource.DataSource = dadoRelatorio
        FormRelatorio.Grafico02BindingSource.DataSource = dadoRelatorio

        'Grava linha unica onde somente pegadas as informacoes que precisam 
        Dim rowar5 As DataRow = dadoRelatorio.Tables(1).NewRow()
        ' Tables(1) gets a single summary row. It combines computed values with fields copied
        ' straight from the sample and test records.
        rowar5("CE20") = FormatNumber(CE20, 2)
        rowar5("CE50") = FormatNumber(CE50, 2)
        rowar5("FKT") = FKT
        rowar5("limite") = TextBoxLimite.Text
        rowar5("Correcao01") = FormatNumber(correcao01, 3)
        rowar5("Correcao02") = FormatNumber(correcao02, 3)
        ' Ft holds diferenca, the even index found by the loop above, not the FKT value.
        rowar5("Ft") = diferenca

        rowar5("Inclinacao") = FormatNumber(m, 3)
        rowar5("Intercepcao") = FormatNumber(b, 3)
        rowar5("Concentracao") = _ensaioAmostra.concentracao
        rowar5("Unidade") = _ensaioAmostra.unidade
        rowar5("TipodeSerie") = _ensaioAmostra.serieDiluicoes
        rowar5("N_diluicoes") = _ensaioAmostra.numeroDiluicoesBloco

        rowar5("PreDiluicao") = _ensaioAmostra.preDiluicao
        rowar5("Tecnico") = "Técnico =FALTA"

        ' This stores the raw combo text, not the T1/T2/T3 key used for the query.
        rowar5("TempoIncubacao") = ComboBoxTempoIncubacao.Text
        rowar5("Observacao") = _ensaioAmostra.observacoes
        rowar5("Diferenca") = "Diferenca  = FALTA"
        rowar5("DiferencaValida") = "Diferenca Valida = FALTA"


        rowar5("ABNT") = TextBoxABNT.Text
        rowar5("DataRealizacao") = _ensaioAmostra.dataEnsaio
        rowar5("AmostraCodigo") = _ensaioAmostra.Codigo
        rowar5("EnsaioCodigo") = _ensaio.codigo

        dadoRelatorio.Tables(1).Rows.Add(rowar5)
        FormRelatorio.DataTable1BindingSource.DataSource = dadoRelatorio

        ' The loop runs over resultados.Count, so the extra trailing entry of FD, Concentracao and
        ' LogConcetracao is never shown.
        For k = 0 To resultados.Count - 1
            DataGridView1.Rows.Add()

            DataGridView1.Rows(k).Cells(0).Value = Concentracao(k)
            DataGridView1.Rows(k).Cells(1).Value = FD(k)
            DataGridView1.Rows(k).Cells(2).Value = posicoes(k)
            DataGridView1.Rows(k).Cells(3).Value = resultados(k)
            DataGridView1.Rows(k).Cells(4).Value = resultadosFinal(k)
            DataGridView1.Rows(k).Cells(5).Value = ict(k)
            DataGridView1.Rows(k).Cells(6).Value = FormatNumber(inibicao(k), 1)

            DataGridView1.Rows(k).Cells(7).Value = inibicaoMedia(k)
            DataGridView1.Rows(k).Cells(8).Value = valido(k)
            DataGridView1.Rows(k).Cells(9).Value = GammaArray(k)
            DataGridView1.Rows(k).Cells(10).Value = LogGama(k)
            DataGridView1.Rows(k).Cells(11).Value = LogConcetracao(k)
            DataGridView1.Rows(k).Cells(12).Value = RegressaoLinear(k)
            DataGridView1.Rows(k).Cells(13).Value = SerieGammaTeorica(k)
            DataGridView1.Rows(k).Cells(14).Value = LogSerieGammaTorica(k)


            ' Tables(0) mirrors the first nine grid columns, with ict and inhibition rounded to
            ' one decimal.
            Dim rowar1 As DataRow = dadoRelatorio.Tables(0).NewRow()
            rowar1("Concentracao") = Concentracao(k)
            rowar1("FD") = FD(k)
            rowar1("posicoes") = posicoes(k)
            rowar1("resultados") = resultados(k)
            rowar1("resultadosFinal") = resultadosFinal(k)
            rowar1("ict") = FormatNumber(ict(k), 1)
            rowar1("inibicao") = FormatNumber(inibicao(k), 1)
            rowar1("inibicaoMedia") = inibicaoMedia(k)
            rowar1("valido") = valido(k)

            dadoRelatorio.Tables(0).Rows.Add(rowar1)
        Next

        FormRelatorio.DataGridResultadoBindingSource.DataSource = dadoRelatorio
        ' This stores back the same dataset object, so FormGeral keeps the filled tables for later
        ' use.
        FormGeral.dadoRelatorio = dadoRelatorio
        ' The report form is shown only after every table and binding source has been set.
        FormRelatorio.Show()

    End Sub

End Class
