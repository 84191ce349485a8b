' Loads one sample of a test and turns its plate readings into the results grids, the chart data
' and the report tables. pegaResultados reads the test, the sample and two reading sets: T0, and
' the incubation time chosen in ComboBoxTempoIncubacao. It sorts the wells into a sample list and
' up to three reference lists, using the sample's block number, its location tokens and the test's
' reference count. From those lists it derives dilution labels, concentrations, a correction
' factor, inhibition, gamma and a log-log line. The results sit in many per-row ArrayList fields
' that must stay index-aligned, in DataGridView1 and the reference grids, and in tables 0 to 9 of
' the DataSet held by FormGeral.dadoRelatorio, which FormRelatorio, FormRelatorio2 and
' FormGraficos bind to; every call empties those lists and tables before refilling them.
Imports CamadaBLL


Partial Public Class FormResultados
    Inherits Form

    ''' <summary>
    ''' Runs as one pipeline in which each stage reads the lists built by the stages before it:
    ''' fetch the records, pick the wells, label dilutions, apply the correction and compute
    ''' inhibition, process the references, fit the line, then write the grids and report rows. It
    ''' expects FormGeral.numeroEnsaio to name the test, ComboBoxTempoIncubacao to hold one of the
    ''' three incubation texts from FormGeral.frmchild3, and at least one stored record for the
    ''' sample. Rows 0 and 1 of the initial readings divide the corrections below, so a zero there
    ''' yields infinite or NaN results downstream.
    ''' </summary>
    Private Sub pegaResultados(ByVal numeroAmostra As Integer)

        estaAmostra = numeroAmostra
        Dim resultadoDAO As New EnsaioAmostraResultadoBLL
        Dim ensaioDAO As New EnsaioBLL
        Dim ensaioAmostraDAO As New EnsaioAmostraBLL
        'Pega blocos (A1 etc..)
        Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio
        _ensaio = ensaioDAO.GetEnsaioPorCodigo(FormGeral.numeroEnsaio)
        ' _ensaioAmostra is the single record that supplies the text boxes, the block number and
        ' the dilution settings. Of the _ensaioAmostras list, only element 0 is read, for the
        ' location string, the observations and the record number, so that list must hold at least
        ' one record or the indexing below fails.
        _ensaioAmostra = ensaioAmostraDAO.GetEnsaioAmostrasPorCodigo(numeroEnsaio, numeroAmostra)
        _ensaioAmostras = ensaioAmostraDAO.GetEnsaioAmostraPorEnsaioAmostra(numeroEnsaio, numeroAmostra)
        ' The sample's fields as stored.
        TextBoxIdentificacaoAmostra.Text = _ensaioAmostra.identificacaoAmostra
        TextBoxCodigoAmostra.Text = _ensaioAmostra.Codigo
        ComboBoxSerieDiluicoes.Text = _ensaioAmostra.serieDiluicoes
        ComboBoxPreDiluicao.Text = _ensaioAmostra.preDiluicao
        ComboBoxNumeroDiluicaoBloco.Text = _ensaioAmostra.numeroDiluicoesBloco
        TextBoxConcentracao.Text = _ensaioAmostra.concentracao
        ComboBoxUnidade.Text = _ensaioAmostra.unidade

        Dim localizacaoAmostra As String = _ensaioAmostras(0).localizacaoAmostra
        textoObservacao = _ensaioAmostras(0).observacoes

        ' Written to the shared FormGeral, so the record number of the sample now loaded can be
        ' seen outside this form.
        FormGeral.numeroEnsaioAmostra = _ensaioAmostras(0).numeroEnsaioAmostra

        ' The location string is a "|"-separated list of tokens, and each test below needs an
        ' exact whole-token match. For example, "A1|B1|C1|A4" splits into four tokens. For block 1
        ' that adds wells B2/B3, C2/C3 and A5/A6 to the first pair A2/A3, but not D2/D3, because
        ' "D1" is absent.
        Dim blocos As Array = Split(localizacaoAmostra, "|")

        ' The reference count decides where wells B5/B6, C5/C6 and D5/D6 go. With 1, D5/D6 feed
        ' reference 01. With 2, C5/C6 also feed reference 02. With 3, B5/B6 also feed reference
        ' 03. A well that is not taken by a reference goes to the sample lists only when its "x4"
        ' token is present.
        Dim referencias = _ensaio.referenciasPorBloco

        ' The DataSet is the one shared through FormGeral and bound by the report and chart forms.
        ' All ten tables are emptied first so that loading another sample replaces rows instead of
        ' appending to the previous sample's.
        Dim ds As DataSet1 = FormGeral.dadoRelatorio
        ds.Tables(0).Rows.Clear()
        ds.Tables(1).Rows.Clear()
        ds.Tables(2).Rows.Clear()
        ds.Tables(3).Rows.Clear()
        ds.Tables(4).Rows.Clear()
        ds.Tables(5).Rows.Clear()
        ds.Tables(6).Rows.Clear()
        ds.Tables(7).Rows.Clear()
        ds.Tables(8).Rows.Clear()
        ds.Tables(9).Rows.Clear()

        'Pega todos resultados da amostra no Incubacao T
        _ensaioResultado = resultadoDAO.GetEnsaioAmostrasPorEnsaioIncubacao(FormGeral.numeroEnsaio, "T0")

        ' Readings are fetched for the whole test rather than for this sample; numeroBloco and the
        ' location tokens below choose which wells of the record belong to it. The T0 record
        ' loaded into _ensaioResultado just above feeds the initial-reading pass, and the field is
        ' overwritten later with the chosen incubation time, so that pass must finish first.
        _ensaioResultadoT1 = resultadoDAO.GetEnsaioAmostrasPorEnsaioIncubacao(FormGeral.numeroEnsaio, "T1")
        'Limpa Todas Coleções
        dadosAlterados.Clear()
        ' Every per-row list is a class field that the grids, charts and report rows read by
        ' index, and each stage below appends to them. Clearing them here is what makes a second
        ' call start from row 0 rather than stacking onto the last sample.
        dadosAlteradosFinal.Clear()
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
        dadosAlteradosRef01.Clear()
        dadosAlteradosFinalRef01.Clear()
        dadosAlteradosRef02.Clear()
        dadosAlteradosFinalRef02.Clear()
        dadosAlteradosRef03.Clear()
        dadosAlteradosFinalRef03.Clear()
        FD.Clear()
        GammaArray.Clear()
        LogConcetracao.Clear()
        LogGama.Clear()
        RegressaoLinear.Clear()
        Concentracao.Clear()
        Dim tamanhoGraficos As Integer = 0

        xGrafico01.Clear()
        yGrafico01.Clear()
        xGrafico02.Clear()
        yGrafico02.Clear()

        '************************************************************************************************************
        ' Aquicionando resultados do primeiro bloco
        '************************************************************************************************************
        If _ensaioAmostra.numeroBloco = 1 Then

            ' The first pair (A2/A3 here, 2A2/2A3 in the block-2 branch) is always taken, so it
            ' always fills rows 0 and 1. Both correction factors and the "C" dilution label rely
            ' on that. InStr returns the 1-based position of the text or 0, so any nonzero result
            ' counts as True and marks the reading "S". It is a substring test: with alterados
            ' "A2;B3", A2 gets "S" and A3 gets "N".
            resultados.Add(_ensaioResultado.A2)
            If InStr(_ensaioResultado.alterados, "A2") Then
                dadosAlterados.Add("S")
            Else
                dadosAlterados.Add("N")
            End If
            resultados.Add(_ensaioResultado.A3)
            If InStr(_ensaioResultado.alterados, "A3") Then
                dadosAlterados.Add("S")
            Else
                dadosAlterados.Add("N")
            End If
            posicoes.Add("A2")
            posicoes.Add("A3")

            ' Each block token adds the two wells to its right: "B1" brings B2 and B3, and "A4"
            ' (below) brings A5 and A6. resultados, dadosAlterados and posicoes each grow by two
            ' in the same order, which keeps the three lists index-aligned for the grid loop at
            ' the end.
            If Array.IndexOf(blocos, "B1") >= 0 Then
                resultados.Add(_ensaioResultado.B2)
                If InStr(_ensaioResultado.alterados, "B2") Then
                    dadosAlterados.Add("S")
                Else
                    dadosAlterados.Add("N")
                End If
                resultados.Add(_ensaioResultado.B3)
                If InStr(_ensaioResultado.alterados, "B3") Then
                    dadosAlterados.Add("S")
                Else
                    dadosAlterados.Add("N")
                End If
                posicoes.Add("B2")
                posicoes.Add("B3")
            End If
            If Array.IndexOf(blocos, "C1") >= 0 Then
                resultados.Add(_ensaioResultado.C2)
                If InStr(_ensaioResultado.alterados, "C2") Then
                    dadosAlterados.Add("S")
                Else
                    dadosAlterados.Add("N")
                End If
                resultados.Add(_ensaioResultado.C3)
                If InStr(_ensaioResultado.alterados, "C3") Then
                    dadosAlterados.Add("S")
                Else
                    dadosAlterados.Add("N")
                End If
                posicoes.Add("C2")
                posicoes.Add("C3")
            End If
            If Array.IndexOf(blocos, "D1") >= 0 Then
                resultados.Add(_ensaioResultado.D2)
                If InStr(_ensaioResultado.alterados, "D2") Then
                    dadosAlterados.Add("S")
                Else
                    dadosAlterados.Add("N")
                End If
                resultados.Add(_ensaioResultado.D3)
                If InStr(_ensaioResultado.alterados, "D3") Then
                    dadosAlterados.Add("S")
                Else
                    dadosAlterados.Add("N")
                End If
                posicoes.Add("D2")
                posicoes.Add("D3")
            End If
            If Array.IndexOf(blocos, "A4") >= 0 Then
                resultados.Add(_ensaioResultado.A5)
                If InStr(_ensaioResultado.alterados, "A5") Then
                    dadosAlterados.Add("S")
                Else
                    dadosAlterados.Add("N")
                End If
                resultados.Add(_ensaioResultado.A6)
                If InStr(_ensaioResultado.alterados, "A6") Then
                    dadosAlterados.Add("S")
                Else
                    dadosAlterados.Add("N")
                End If
                posicoes.Add("A5")
                posicoes.Add("A6")
            End If
            ' With three references, B5/B6 always go to reference 03 whatever the tokens say. The
            ' sample only gets them in the Else branch, when "B4" is among the tokens. The same
            ' split repeats for C5/C6 with two or more references and for D5/D6 with one or more.
            If referencias = 3 Then
                resultadosReferencia03.Add(_ensaioResultado.B5)
                If InStr(_ensaioResultado.alterados, "B5") Then
                    dadosAlteradosRef03.Add("S")
                Else
                    dadosAlteradosRef03.Add("N")
                End If
                resultadosReferencia03.Add(_ensaioResultado.B6)
                If InStr(_ensaioResultado.alterados, "B6") Then
                    dadosAlteradosRef03.Add("S")
                Else
                    dadosAlteradosRef03.Add("N")
                End If
                posicoesReferencia03.Add("B5")
                posicoesReferencia03.Add("B6")
            Else
                If Array.IndexOf(blocos, "B4") >= 0 Then
                    resultados.Add(_ensaioResultado.B5)
                    If InStr(_ensaioResultado.alterados, "B5") Then
                        dadosAlterados.Add("S")
                    Else
                        dadosAlterados.Add("N")
                    End If
                    resultados.Add(_ensaioResultado.B6)
                    If InStr(_ensaioResultado.alterados, "B6") Then
                        dadosAlterados.Add("S")
                    Else
                        dadosAlterados.Add("N")
                    End If
                    posicoes.Add("B5")
                    posicoes.Add("B6")
                End If
            End If
            ' Here the flag for each reference well is added right after its position, while the
            ' values were added together. Both lists still end in C5, C6 order, so flag i still
            ' matches reading i in the reference grid.
            If referencias >= 2 Then
                resultadosReferencia02.Add(_ensaioResultado.C5)
                resultadosReferencia02.Add(_ensaioResultado.C6)
                posicoesReferencia02.Add("C5")
                If InStr(_ensaioResultado.alterados, "C5") Then
                    dadosAlteradosRef02.Add("S")
                Else
                    dadosAlteradosRef02.Add("N")
                End If
                posicoesReferencia02.Add("C6")
                If InStr(_ensaioResultado.alterados, "C6") Then
                    dadosAlteradosRef02.Add("S")
                Else
                    dadosAlteradosRef02.Add("N")
                End If


            Else
                If Array.IndexOf(blocos, "C4") >= 0 Then
                    resultados.Add(_ensaioResultado.C5)
                    If InStr(_ensaioResultado.alterados, "C5") Then
                        dadosAlterados.Add("S")
                    Else
                        dadosAlterados.Add("N")
                    End If
                    resultados.Add(_ensaioResultado.C6)
                    If InStr(_ensaioResultado.alterados, "C6") Then
                        dadosAlterados.Add("S")
                    Else
                        dadosAlterados.Add("N")
                    End If
                    posicoes.Add("C5")
                    posicoes.Add("C6")
                End If
            End If
            ' Reference 01 exists whenever the count is at least 1, so the D5/D6 wells are the
            ' first to leave the sample lists. With a count of 0 they stay with the sample when
            ' "D4" is present.
            If referencias >= 1 Then

                resultadosReferencia01.Add(_ensaioResultado.D5)
                If InStr(_ensaioResultado.alterados, "D5") Then
                    dadosAlteradosRef01.Add("S")
                Else
                    dadosAlteradosRef01.Add("N")
                End If
                resultadosReferencia01.Add(_ensaioResultado.D6)
                If InStr(_ensaioResultado.alterados, "D6") Then
                    dadosAlteradosRef01.Add("S")
                Else
                    dadosAlteradosRef01.Add("N")
                End If
                posicoesReferencia01.Add("D5")
                posicoesReferencia01.Add("D6")
            Else
                If Array.IndexOf(blocos, "D4") >= 0 Then
                    resultados.Add(_ensaioResultado.D5)
                    If InStr(_ensaioResultado.alterados, "D5") Then
                        dadosAlterados.Add("S")
                    Else
                        dadosAlterados.Add("N")
                    End If
                    resultados.Add(_ensaioResultado.D6)
                    If InStr(_ensaioResultado.alterados, "D6") Then
                        dadosAlterados.Add("S")
                    Else
                        dadosAlterados.Add("N")
                    End If
                    posicoes.Add("D5")
                    posicoes.Add("D6")
                End If
            End If
            '************************************************************************************************************
            ' Aquicionando resultados do segundo bloco diff de um
            '************************************************************************************************************
        Else
            ' Block 2 uses the same layout with "2"-prefixed tokens and the b2-prefixed fields.
            ' The values and positions are gathered first, and the edited flags are filled
            ' afterwards from the position lists.
            resultados.Add(_ensaioResultado.b2A2)
            resultados.Add(_ensaioResultado.b2A3)
            posicoes.Add("2A2")
            posicoes.Add("2A3")
            If Array.IndexOf(blocos, "2B1") >= 0 Then
                resultados.Add(_ensaioResultado.b2B2)
                resultados.Add(_ensaioResultado.b2B3)
                posicoes.Add("2B2")
                posicoes.Add("2B3")
            End If
            If Array.IndexOf(blocos, "2C1") >= 0 Then
                resultados.Add(_ensaioResultado.b2C2)
                resultados.Add(_ensaioResultado.b2C3)
                posicoes.Add("2C2")
                posicoes.Add("2C3")
            End If
            If Array.IndexOf(blocos, "2D1") >= 0 Then
                resultados.Add(_ensaioResultado.b2D2)
                resultados.Add(_ensaioResultado.b2D3)
                posicoes.Add("2D2")
                posicoes.Add("2D3")
            End If
            If Array.IndexOf(blocos, "2A4") >= 0 Then
                resultados.Add(_ensaioResultado.b2A5)
                resultados.Add(_ensaioResultado.b2A6)
                posicoes.Add("2A5")
                posicoes.Add("2A6")
            End If
            If referencias = 3 Then
                resultadosReferencia03.Add(_ensaioResultado.b2B5)
                resultadosReferencia03.Add(_ensaioResultado.b2B6)
                posicoesReferencia03.Add("2B5")
                posicoesReferencia03.Add("2B6")
            Else
                If Array.IndexOf(blocos, "2B4") >= 0 Then
                    resultados.Add(_ensaioResultado.b2B5)
                    resultados.Add(_ensaioResultado.b2B6)
                    posicoes.Add("2B5")
                    posicoes.Add("2B6")
                End If
            End If
            If referencias >= 2 Then
                resultadosReferencia02.Add(_ensaioResultado.b2C5)
                resultadosReferencia02.Add(_ensaioResultado.b2C6)
                posicoesReferencia02.Add("2C5")
                posicoesReferencia02.Add("2C6")
            Else
                If Array.IndexOf(blocos, "2C4") >= 0 Then
                    resultados.Add(_ensaioResultado.b2C5)
                    resultados.Add(_ensaioResultado.b2C6)
                    posicoes.Add("2C5")
                    posicoes.Add("2C6")
                End If
            End If
            If referencias >= 1 Then
                resultadosReferencia01.Add(_ensaioResultado.b2D5)
                resultadosReferencia01.Add(_ensaioResultado.b2D6)
                posicoesReferencia01.Add("2D5")
                posicoesReferencia01.Add("2D6")
            Else
                If Array.IndexOf(blocos, "2D4") >= 0 Then
                    resultados.Add(_ensaioResultado.b2D5)
                    resultados.Add(_ensaioResultado.b2D6)
                    posicoes.Add("2D5")
                    posicoes.Add("2D6")
                End If
            End If
            ' Block 2 readings get their edited flags as block 1's do, one per reading, in the
            ' same order; the grids read them by index.
            For Each p In posicoes
                dadosAlterados.Add(If(InStr(_ensaioResultado.alterados, p), "S", "N"))
            Next
            For Each p In posicoesReferencia01
                dadosAlteradosRef01.Add(If(InStr(_ensaioResultado.alterados, p), "S", "N"))
            Next
            For Each p In posicoesReferencia02
                dadosAlteradosRef02.Add(If(InStr(_ensaioResultado.alterados, p), "S", "N"))
            Next
            For Each p In posicoesReferencia03
                dadosAlteradosRef03.Add(If(InStr(_ensaioResultado.alterados, p), "S", "N"))
            Next
        End If

        ' The chosen incubation text is matched against the three incubation combo boxes on
        ' FormGeral.frmchild3 and turned into "T1", "T2" or "T3". If two combos hold the same
        ' text, the first Case wins. If none match, tIncubacao stays unassigned when it is passed
        ' to the fetch below.
        Dim tipoIncubacao As String = ComboBoxTempoIncubacao.Text
        Dim tIncubacao As String

        Select Case tipoIncubacao
            Case FormGeral.frmchild3.ComboBox1aIncubacao.Text
                tIncubacao = "T1"
            Case FormGeral.frmchild3.ComboBox2aIncubacao.Text
                tIncubacao = "T2"
            Case FormGeral.frmchild3.ComboBox3aIncubacao.Text
                tIncubacao = "T3"
        End Select

        ' Overwrites the T0 record with the chosen incubation time. The branch below repeats the
        ' first pass's conditions in the same order, so resultadosFinal(i) is the same well as
        ' resultados(i), and the reference-final lists line up with their initial lists. A change
        ' to either pass must be mirrored in the other.
        _ensaioResultado = resultadoDAO.GetEnsaioAmostrasPorEnsaioIncubacao(FormGeral.numeroEnsaio, tIncubacao)
        If _ensaioAmostra.numeroBloco = 1 Then
            resultadosFinal.Add(_ensaioResultado.A2)
            If InStr(_ensaioResultado.alterados, "A2") Then
                ' Final readings are flagged "SF" rather than "S". The grids italicise column 3
                ' when the initial flag is "S" and column 4 when the final flag is "SF", so the
                ' two flag lists cannot be swapped.
                dadosAlteradosFinal.Add("SF")
            Else
                dadosAlteradosFinal.Add("N")
            End If
            resultadosFinal.Add(_ensaioResultado.A3)
            If InStr(_ensaioResultado.alterados, "A3") Then
                dadosAlteradosFinal.Add("SF")
            Else
                dadosAlteradosFinal.Add("N")
            End If

            If Array.IndexOf(blocos, "B1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.B2)
                If InStr(_ensaioResultado.alterados, "B2") Then
                    dadosAlteradosFinal.Add("SF")
                Else
                    dadosAlteradosFinal.Add("N")
                End If
                resultadosFinal.Add(_ensaioResultado.B3)
                If InStr(_ensaioResultado.alterados, "B3") Then
                    dadosAlteradosFinal.Add("SF")
                Else
                    dadosAlteradosFinal.Add("N")
                End If
            End If
            If Array.IndexOf(blocos, "C1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.C2)
                If InStr(_ensaioResultado.alterados, "C2") Then
                    dadosAlteradosFinal.Add("SF")
                Else
                    dadosAlteradosFinal.Add("N")
                End If
                resultadosFinal.Add(_ensaioResultado.C3)
                If InStr(_ensaioResultado.alterados, "C3") Then
                    dadosAlteradosFinal.Add("SF")
                Else
                    dadosAlteradosFinal.Add("N")
                End If
            End If
            If Array.IndexOf(blocos, "D1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.D2)
                If InStr(_ensaioResultado.alterados, "D2") Then
                    dadosAlteradosFinal.Add("SF")
                Else
                    dadosAlteradosFinal.Add("N")
                End If
                resultadosFinal.Add(_ensaioResultado.D3)
                If InStr(_ensaioResultado.alterados, "D3") Then
                    dadosAlteradosFinal.Add("SF")
                Else
                    dadosAlteradosFinal.Add("N")
                End If
            End If
            If Array.IndexOf(blocos, "A4") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.A5)
                If InStr(_ensaioResultado.alterados, "A5") Then
                    dadosAlteradosFinal.Add("SF")
                Else
                    dadosAlteradosFinal.Add("N")
                End If
                resultadosFinal.Add(_ensaioResultado.A6)
                If InStr(_ensaioResultado.alterados, "A6") Then
                    dadosAlteradosFinal.Add("SF")
                Else
                    dadosAlteradosFinal.Add("N")
                End If
            End If
            If referencias = 3 Then
                resultadosReferenciaFinal03.Add(_ensaioResultado.B5)
                If InStr(_ensaioResultado.alterados, "B5") Then
                    dadosAlteradosFinalRef03.Add("SF")
                Else
                    dadosAlteradosFinalRef03.Add("N")
                End If
                resultadosReferenciaFinal03.Add(_ensaioResultado.B6)
                If InStr(_ensaioResultado.alterados, "B6") Then
                    dadosAlteradosFinalRef03.Add("SF")
                Else
                    dadosAlteradosFinalRef03.Add("N")
                End If
            Else
                If Array.IndexOf(blocos, "B4") >= 0 Then
                    resultadosFinal.Add(_ensaioResultado.B5)
                    If InStr(_ensaioResultado.alterados, "B5") Then
                        dadosAlteradosFinal.Add("SF")
                    Else
                        dadosAlteradosFinal.Add("N")
                    End If
                    resultadosFinal.Add(_ensaioResultado.B6)
                    If InStr(_ensaioResultado.alterados, "B6") Then
                        dadosAlteradosFinal.Add("SF")
                    Else
                        dadosAlteradosFinal.Add("N")
                    End If
                End If
            End If
            If referencias >= 2 Then
                resultadosReferenciaFinal02.Add(_ensaioResultado.C5)
                If InStr(_ensaioResultado.alterados, "C5") Then
                    dadosAlteradosFinalRef02.Add("SF")
                Else
                    dadosAlteradosFinalRef02.Add("N")
                End If
                resultadosReferenciaFinal02.Add(_ensaioResultado.C6)
                If InStr(_ensaioResultado.alterados, "C6") Then
                    dadosAlteradosFinalRef02.Add("SF")
                Else
                    dadosAlteradosFinalRef02.Add("N")
                End If
            Else
                If Array.IndexOf(blocos, "C4") >= 0 Then
                    resultadosFinal.Add(_ensaioResultado.C5)

                    If InStr(_ensaioResultado.alterados, "C5") Then
                        dadosAlteradosFinal.Add("SF")
                    Else
                        dadosAlteradosFinal.Add("N")
                    End If
                    resultadosFinal.Add(_ensaioResultado.C6)
                    If InStr(_ensaioResultado.alterados, "C6") Then
                        dadosAlteradosFinal.Add("SF")
                    Else
                        dadosAlteradosFinal.Add("N")
                    End If
                End If
            End If
            If referencias >= 1 Then
                resultadosReferenciaFinal01.Add(_ensaioResultado.D5)
                If InStr(_ensaioResultado.alterados, "D5") Then
                    dadosAlteradosFinalRef01.Add("SF")
                Else
                    dadosAlteradosFinalRef01.Add("N")
                End If
                resultadosReferenciaFinal01.Add(_ensaioResultado.D6)
                If InStr(_ensaioResultado.alterados, "D6") Then
                    dadosAlteradosFinalRef01.Add("SF")
                Else
                    dadosAlteradosFinalRef01.Add("N")
                End If
            Else
                If Array.IndexOf(blocos, "D4") >= 0 Then
                    resultadosFinal.Add(_ensaioResultado.D5)
                    If InStr(_ensaioResultado.alterados, "D5") Then
                        dadosAlteradosFinal.Add("SF")
                    Else
                        dadosAlteradosFinal.Add("N")
                    End If
                    resultadosFinal.Add(_ensaioResultado.D6)
                    If InStr(_ensaioResultado.alterados, "D6") Then
                        dadosAlteradosFinal.Add("SF")
                    Else
                        dadosAlteradosFinal.Add("N")
                    End If
                End If
            End If
        Else
            ' Block 2 mirrors the block-1 selection above, using the same tokens and reference
            ' count and taking wells in the same order, so the final readings line up with the
            ' initial ones.
            resultadosFinal.Add(_ensaioResultado.b2A2)
            resultadosFinal.Add(_ensaioResultado.b2A3)
            If Array.IndexOf(blocos, "2B1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.b2B2)
                resultadosFinal.Add(_ensaioResultado.b2B3)
            End If
            If Array.IndexOf(blocos, "2C1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.b2C2)
                resultadosFinal.Add(_ensaioResultado.b2C3)
            End If
            If Array.IndexOf(blocos, "2D1") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.b2D2)
                resultadosFinal.Add(_ensaioResultado.b2D3)
            End If
            If Array.IndexOf(blocos, "2A4") >= 0 Then
                resultadosFinal.Add(_ensaioResultado.b2A5)
                resultadosFinal.Add(_ensaioResultado.b2A6)
            End If
            If referencias = 3 Then
                resultadosReferenciaFinal03.Add(_ensaioResultado.b2B5)
                resultadosReferenciaFinal03.Add(_ensaioResultado.b2B6)
            Else
                If Array.IndexOf(blocos, "2B4") >= 0 Then
                    resultadosFinal.Add(_ensaioResultado.b2B5)
                    resultadosFinal.Add(_ensaioResultado.b2B6)
                End If
            End If
            If referencias >= 2 Then
                resultadosReferenciaFinal02.Add(_ensaioResultado.b2C5)
                resultadosReferenciaFinal02.Add(_ensaioResultado.b2C6)
            Else
                If Array.IndexOf(blocos, "2C4") >= 0 Then
                    resultadosFinal.Add(_ensaioResultado.b2C5)
                    resultadosFinal.Add(_ensaioResultado.b2C6)
                End If
            End If
            If referencias >= 1 Then
                resultadosReferenciaFinal01.Add(_ensaioResultado.b2D5)
                resultadosReferenciaFinal01.Add(_ensaioResultado.b2D6)
            Else
                If Array.IndexOf(blocos, "2D4") >= 0 Then
                    resultadosFinal.Add(_ensaioResultado.b2D5)
                    resultadosFinal.Add(_ensaioResultado.b2D6)
                End If
            End If
            ' The position lists filled during the T0 pass are reused here. That works because
            ' both passes select the same wells. The flags still come from the incubation record's
            ' own alterados string.
            For Each p In posicoes
                dadosAlteradosFinal.Add(If(InStr(_ensaioResultado.alterados, p), "SF", "N"))
            Next
            For Each p In posicoesReferencia01
                dadosAlteradosFinalRef01.Add(If(InStr(_ensaioResultado.alterados, p), "SF", "N"))
            Next
            For Each p In posicoesReferencia02
                dadosAlteradosFinalRef02.Add(If(InStr(_ensaioResultado.alterados, p), "SF", "N"))
            Next
            For Each p In posicoesReferencia03
                dadosAlteradosFinalRef03.Add(If(InStr(_ensaioResultado.alterados, p), "SF", "N"))
            Next

        End If
        ' Copied into form fields before the series switch. The switch keys on the exact stored
        ' series text, and the three lists it fills (FD, Concentracao, LogConcetracao) are indexed
        ' per row by every later stage, so a series text that matches none of the three cases
        ' leaves them empty.
        serieDiluicoes = _ensaioAmostra.serieDiluicoes
        preDiluicaoAmostra = _ensaioAmostra.preDiluicao
        diluicoesAmostras = _ensaioAmostra.numeroDiluicoesBloco
        Select Case serieDiluicoes

            Case "Geométrica multiplo de 2"
                Dim preDiluicaoTotal As Integer = preDiluicaoAmostra * diluicoesAmostras
                ' The dilution factors in ascending order. Array.IndexOf finds the pre-dilution's
                ' position in this table, and fdValores below is read at the same index. The
                ' unused slot 0 keeps the two tables aligned.
                Dim concs(15) As Integer
                concs(0) = 0
                concs(1) = 1
                concs(2) = 2
                concs(3) = 4
                concs(4) = 8
                concs(5) = 16
                concs(6) = 32
                concs(7) = 64
                concs(8) = 128
                concs(9) = 256
                concs(10) = 512
                concs(11) = 1024
                concs(12) = 2048
                concs(13) = 4096
                concs(14) = 8192
                concs(15) = 16384

                Dim fds As Array = concs
                ' A parallel table read at the same index as concs. Only the concentration
                ' division uses it, while the FD column shows the integer factor from concs.
                Dim fdValores(15) As Double
                fdValores(0) = 0
                fdValores(1) = 1.11
                fdValores(2) = 2.22
                fdValores(3) = 4.44
                fdValores(4) = 8.88
                fdValores(5) = 16.16
                fdValores(6) = 32.32
                fdValores(7) = 64.64
                fdValores(8) = 128.128
                fdValores(9) = 256.256
                fdValores(10) = 512.512
                fdValores(11) = 1024.1024
                fdValores(12) = 2048.2048
                fdValores(13) = 4096.4096
                fdValores(14) = 8192.8192
                fdValores(15) = 16384.16384
                Dim fdsValores As Array = fdValores
                ' The start index is the pre-dilution's index plus the number of dilutions, minus
                ' one. For example, pre-dilution 2 sits at index 2, so pontoC is 1, and with 5
                ' dilutions iFD starts at 6 (factor 32). A pre-dilution missing from the table
                ' gives IndexOf -1, so the start becomes diluicoes minus 2.
                Dim pontoC = Array.IndexOf(fds, preDiluicaoAmostra) - 1
                Dim iconc = pontoC
                Dim iFD = iconc + diluicoesAmostras
                Dim FDC As Integer = iFD
                Dim tamanho = resultados.Count

                ' The loop runs Count+1 times, so FD, Concentracao and LogConcetracao each get one
                ' entry more than there are readings, and the grid never shows the last one. With
                ' 12 readings, 5 dilutions and pre-dilution 2, FD becomes C, "", 32, "", 16, "",
                ' 8, "", 4, "", 2, "", 1. The lowest factor shown equals the pre-dilution.
                For i = tamanho To 0 Step -1
                    ' Because the values are appended in loop order, a list's index equals Count
                    ' minus i. With an even Count, an even i lands on an even list index, which is
                    ' the first row of a pair. The i < Count-1 test sends the first iteration (i =
                    ' Count) to the Else branch, which produces the "C" row.
                    If i Mod 2 = 0 And i < resultados.Count - 1 Then
                        FD.Add(fds(iFD))
                        If _ensaioAmostra.concentracao <> "" Then
                            ' The factor's concentration is the sample concentration divided by
                            ' the fdValores entry, not by the integer factor. For example,
                            ' concentration 100 at index 6 gives 100 / 32.32 = 3.0941 after
                            ' formatting to four places.
                            Dim conc As Double = (1 / fdsValores(iFD)) * CDbl(_ensaioAmostra.concentracao)
                            Concentracao.Add(FormatNumber(conc, 4))
                            ' The log is taken of the concentration rounded to two places: 3.0941
                            ' becomes 3.09, whose log10 is about 0.4900. A concentration under
                            ' 0.005 rounds to 0, and Math.Log10(0) is negative infinity.
                            LogConcetracao.Add(Math.Log10(FormatNumber(conc, 2)))
                            xGrafico01.Add(conc)
                        Else
                            ' With no concentration the pair keeps its factor and gets no
                            ' concentration, so every list keeps one entry per row.
                            Concentracao.Add("")
                            LogConcetracao.Add("")
                        End If
                        ' Each labelled pair moves one step down the table, so the first pair
                        ' after C gets the highest factor and the last one shown gets the
                        ' pre-dilution.
                        iFD -= 1
                    Else
                        ' iFD equals FDC only until the first pair has been labelled, so this
                        ' branch fires exactly once, on list index 0, and gives "C" to the first
                        ' pair. Setting FDC to 1111 makes sure it never matches again, since iFD
                        ' only decreases from here on.
                        If iFD = FDC Then
                            FD.Add("C")
                            Concentracao.Add("")
                            LogConcetracao.Add("")
                            FDC = 1111
                        Else
                            FD.Add("")
                            Concentracao.Add("")
                            LogConcetracao.Add("")
                        End If

                    End If
                Next

            Case "Geométrica multiplo de 1,5"
                Dim preDiluicaoTotal As Integer = preDiluicaoAmostra * diluicoesAmostras
                ' The same process runs over a denser factor table. For example, pre-dilution 3 is
                ' at index 3, so pontoC is 2, and with 4 dilutions iFD starts at 6. With 10
                ' readings, rows 2, 4, 6 and 8 get 8, 6, 4 and 3, and the unshown trailing entry
                ' is 2.
                Dim concs(28) As Integer
                concs(0) = 0
                concs(1) = 1
                concs(2) = 2
                concs(3) = 3
                concs(4) = 4
                concs(5) = 6
                concs(6) = 8
                concs(7) = 12
                concs(8) = 16
                concs(9) = 24
                concs(10) = 32
                concs(11) = 48
                concs(12) = 64
                concs(13) = 96
                concs(14) = 128
                concs(15) = 192
                concs(16) = 256
                concs(17) = 384
                concs(18) = 512
                concs(19) = 768
                concs(20) = 1024
                concs(21) = 1536
                concs(22) = 2048
                concs(23) = 3072
                concs(24) = 4096
                concs(25) = 6144
                concs(26) = 8192
                concs(27) = 12288
                concs(28) = 16384

                Dim fds As Array = concs
                Dim fdValores(28) As Double
                fdValores(0) = 0
                fdValores(1) = 1.11
                fdValores(2) = 2.22
                fdValores(3) = 3.33
                fdValores(4) = 4.44
                fdValores(5) = 6.66
                fdValores(6) = 8.88
                fdValores(7) = 12.12
                fdValores(8) = 16.16
                fdValores(9) = 24.24
                fdValores(10) = 32.32
                fdValores(11) = 48.48
                fdValores(12) = 64.64
                fdValores(13) = 96.96
                fdValores(14) = 128.128
                fdValores(15) = 192.192
                fdValores(16) = 256.256
                fdValores(17) = 384.384
                fdValores(18) = 512.512
                fdValores(19) = 768.768
                fdValores(20) = 1024.1024
                fdValores(21) = 1536.1536
                fdValores(22) = 2048.2048
                fdValores(23) = 3072.3072
                fdValores(24) = 4096.4096
                fdValores(25) = 6144.6144
                fdValores(26) = 8192.8192
                fdValores(27) = 12288.12288
                fdValores(28) = 16384.16384
                Dim fdsValores As Array = fdValores
                Dim pontoC = Array.IndexOf(fds, preDiluicaoAmostra) - 1

                Dim iconc = pontoC
                Dim iFD = iconc + diluicoesAmostras
                Dim FDC As Integer = iFD
                Dim tamanho = resultados.Count

                For i = tamanho To 0 Step -1
                    If i Mod 2 = 0 And i < resultados.Count - 1 Then
                        FD.Add(fds(iFD))
                        If _ensaioAmostra.concentracao <> "" Then
                            ' As in the ×2 series, the concentration is divided by the fdValores
                            ' entry at the factor's index.
                            Dim conc As Double = (1 / fdsValores(iFD)) * _ensaioAmostra.concentracao
                            Concentracao.Add(FormatNumber(conc, 4))
                            LogConcetracao.Add(Math.Log10(FormatNumber(conc, 2)))
                            xGrafico01.Add(conc)
                        Else
                            Concentracao.Add("")
                            LogConcetracao.Add("")
                        End If
                        iFD -= 1
                    Else
                        If iFD = FDC Then
                            FD.Add("C")
                            Concentracao.Add("")
                            LogConcetracao.Add("")
                            FDC = 1111
                        Else
                            FD.Add("")
                            Concentracao.Add("")
                            LogConcetracao.Add("")
                        End If

                    End If
                Next

            Case "Livre"
                Dim tCA As Integer = diluicoesAmostras

                ' Free series take their factors from the livre01 to livre07 fields instead of a
                ' table. Slot 0 holds 0 so that livre01 sits at index 1, and the pre-dilution
                ' plays no part.
                Dim valoresLivre() As Object = {0, livre01, livre02, livre03, livre04, livre05, livre06, livre07}
                Dim livres As Array = valoresLivre

                Dim pLivre As Integer = diluicoesAmostras
                Dim iconc As Integer = 0
                ' Counting starts at the number of dilutions and goes down to 0. With 5 dilutions
                ' and 12 readings, rows 2 to 10 get livre05 down to livre01 after the C row, and
                ' the unshown trailing entry is slot 0, the 0.
                Dim iLivre = iconc + diluicoesAmostras
                Dim iLivreC As Integer = iLivre
                Dim tamanho = resultados.Count

                For i = tamanho To 0 Step -1
                    If i Mod 2 = 0 And i < resultados.Count - 1 Then
                        FD.Add(livres(iLivre))
                        If _ensaioAmostra.concentracao <> "" Then
                            ' The concentration is the sample concentration divided by the free
                            ' factor itself, for example 100 / 4 = 25.0000.
                            Dim conc As Double = (1 / livres(iLivre)) * _ensaioAmostra.concentracao
                            Concentracao.Add(FormatNumber(conc, 4))
                            LogConcetracao.Add(Math.Log10(FormatNumber(conc, 2)))
                            xGrafico01.Add(conc)
                        Else
                            Concentracao.Add("")
                            LogConcetracao.Add("")
                        End If
                        iLivre -= 1
                    Else
                        If iLivre = iLivreC Then
                            FD.Add("C")
                            Concentracao.Add("")
                            LogConcetracao.Add("")
                            iLivreC = 1111
                        Else
                            FD.Add("")
                            Concentracao.Add("")
                            LogConcetracao.Add("")
                        End If

                    End If
                Next

        End Select




        '*****************************************************************************************************************************
        ' Pegando resultados das amostras.
        '*****************************************************************************************************************************
        DataGridView1.Rows.Clear()
        Dim correcao01 As Double = 0
        Dim correcao02 As Double = 0
        Dim correcao As Double = 0
        ' Each correction is final over initial for one of the first pair's wells (rows 0 and 1,
        ' the C pair), rounded to three places. For example, readings 100→90 and 100→94 give 0.9
        ' and 0.94.
        correcao01 = FormatNumber(resultadosFinal(0) / resultados(0), 3)
        correcao02 = FormatNumber(resultadosFinal(1) / resultados(1), 3)
        ' Their mean becomes the correction applied to every well, including the reference wells
        ' below. In the example, (0.9 + 0.94) / 2 = 0.92.
        correcao = FormatNumber((correcao01 + correcao02) / 2, 3)
        TextBoxCorrecao01.Text = correcao01
        TextBoxCorrecao02.Text = correcao02
        TextBoxFKT.Text = correcao


        ' The loop bound includes Count, but the guard skips that last pass, so ict and inibicao
        ' end with exactly one entry per reading. ict is the initial reading times the correction,
        ' and inhibition is the percentage drop from ict to the final reading. For example, 80 ×
        ' 0.92 = 73.6, and a final of 36.8 gives (73.6 − 36.8) / 73.6 × 100 = 50.
        For i = 0 To resultados.Count
            If i < resultados.Count Then
                ict.Add(resultados(i) * correcao)
                inibicao.Add(((ict(i) - (resultadosFinal(i))) / ict(i)) * 100)
            End If
        Next

        Dim cont As Integer = 0

        Dim iMax As Integer = resultados.Count - 1

        ' Readings come in pairs starting at even rows. The first row of a pair gets the pair's
        ' mean inhibition (rounded to 2) and half the absolute difference (to 4 places). The
        ' second row gets "" in inibicaoMedia and a Sim/Não verdict in valido. For example, 50 and
        ' 54 give a mean of 52 and a half difference of 2.
        For i = cont To iMax
            If (i Mod 2 = 0 And i < resultados.Count - 1) Then

                inibicaoMedia.Add(FormatNumber((inibicao(i) + inibicao(i + 1)) / 2, 2))
                ' validado is a form field, not a local, so it carries the half difference from
                ' the pair's first row into the verdict on its second row. The reference passes
                ' below reuse the same field the same way.
                validado = Math.Abs((inibicao(i) - inibicao(i + 1)) / 2)
                valido.Add(FormatNumber(validado, 4))

                yGrafico01.Add(((inibicao(i) + inibicao(i + 1)) / 2))

            Else

                inibicaoMedia.Add("")
                ' A half difference under 3.01 passes. The result goes on the second row, so
                ' valido alternates between a number and Sim/Não down the grid.
                If (validado < 3.01) Then
                    valido.Add("Sim")
                Else
                    valido.Add("Não")
                End If

            End If

        Next

        cont = 0
        For i = cont To resultados.Count - 1
            If i Mod 2 = 0 And i < resultados.Count - 1 Then
                ' Gamma is mean inhibition over its remainder to 100, computed from the formatted
                ' mean string. For example, 52 / 48 gives 1.083 after rounding, and log10(1.083)
                ' rounds to 0.035. A mean of exactly 100 divides by zero.
                Dim GammaAux As Double = inibicaoMedia(i) / (100 - inibicaoMedia(i))
                GammaArray.Add(FormatNumber(GammaAux, 3))
                ' GammaArray(i) is valid here because GammaArray gets exactly one entry per row in
                ' this loop, so its index matches i. Any change that skips a row would break this
                ' lookup.
                GammaAux = FormatNumber(Math.Log10(GammaArray(i)), 3)
                LogGama.Add(GammaAux)

                ' RegressaoLinear is gamma over 100 minus gamma, for example 1.083 / 98.917 ≈
                ' 0.01095. Only grid column 12 shows it.
                RegressaoLinear.Add(GammaArray(i) / (100 - GammaArray(i)))
            Else

                GammaArray.Add("")
                LogGama.Add("")
                RegressaoLinear.Add("")
            End If
        Next

        '***********************************************************************************************
        '******************reg linear      *****************************************************************
        '**********************************************************************************************'
        '*********************References
        Select Case referencias
            ' Only counts 1, 2 and 3 process references. Each higher case repeats the lower
            ' references' steps and adds one more. Reference 01 fills table 5 and
            ' DataGridViewREF01, 02 fills table 6, and 03 fills table 7. Any other count leaves
            ' the reference grids and tables untouched.
            Case 1
                '*********************Ref1
                Dim mediRefCIA As New ArrayList
                Dim mediaInibicaoRefCIA As New ArrayList
                Dim validoRef As New ArrayList
                Dim inibicaoMediaRef As New ArrayList
                mediRefCIA.Clear()
                mediaInibicaoRefCIA.Clear()
                inibicaoMediaRef.Clear()
                validoRef.Clear()
                Dim correcao01Ref01 As Double = 0
                Dim correcao02Ref01 As Double = 0
                Dim correcaoRef01 As Double = 0
                ' Reference correction ratios are taken from the reference's own pair, but the ict
                ' below multiplies the reference readings by the sample's correcao from its first
                ' pair.
                correcao01Ref01 = resultadosReferenciaFinal01(0) / resultadosReferencia01(0)
                correcao02Ref01 = resultadosReferenciaFinal01(1) / resultadosReferencia01(1)
                correcaoRef01 = (correcao01Ref01 + correcao02Ref01) / 2

                ' The same arithmetic as the sample: reading × correcao, then the percentage drop
                ' to the final reading. Each reference has two wells, so it produces one pair and
                ' two rows.
                For i = 0 To resultadosReferencia01.Count
                    If i < resultadosReferencia01.Count Then
                        mediRefCIA.Add(resultadosReferencia01(i) * correcao)
                        mediaInibicaoRefCIA.Add(((mediRefCIA(i) - (resultadosReferenciaFinal01(i))) / mediRefCIA(i)) * 100)
                    End If
                Next

                cont = 0

                iMax = resultadosReferencia01.Count - 1

                For i = cont To iMax
                    ' Row 0 of the reference gets the mean inhibition and the half difference; row
                    ' 1 gets "" and the Sim/Não verdict. This follows the same 3.01 threshold
                    ' through the shared validado field.
                    If (i Mod 2 = 0 And i < resultadosReferencia01.Count - 1) Then

                        inibicaoMediaRef.Add(FormatNumber((mediaInibicaoRefCIA(i) + mediaInibicaoRefCIA(i + 1)) / 2, 2))
                        validado = Math.Abs((mediaInibicaoRefCIA(i) - mediaInibicaoRefCIA(i + 1)) / 2)
                        validoRef.Add(FormatNumber(validado, 4))

                    Else

                        inibicaoMediaRef.Add("")
                        If (validado < 3.01) Then
                            validoRef.Add("Sim")
                        Else
                            validoRef.Add("Não")
                        End If

                    End If

                Next

                ' The grid is rebuilt from scratch. Row i takes the reference combo and
                ' concentration text currently shown on FormGeral.frmchild3, the well position,
                ' the two readings and the derived values at index i of each reference list.
                DataGridViewREF01.Rows.Clear()
                For i = 0 To resultadosReferencia01.Count - 1
                    DataGridViewREF01.Rows.Add()

                    DataGridViewREF01.Rows(i).Cells(0).Value = FormGeral.frmchild3.ComboBoxReferencia01.Text
                    DataGridViewREF01.Rows(i).Cells(1).Value = FormGeral.frmchild3.TextBoxConcentracao01.Text
                    DataGridViewREF01.Rows(i).Cells(2).Value = posicoesReferencia01(i)
                    DataGridViewREF01.Rows(i).Cells(3).Value = resultadosReferencia01(i)
                    DataGridViewREF01.Rows(i).Cells(4).Value = resultadosReferenciaFinal01(i)
                    ' The same italic marking as the sample grid: "S" on the initial flag marks
                    ' column 3, and "SF" on the final flag marks column 4.
                    If dadosAlteradosRef01(i) = "S" Then
                        DataGridViewREF01.Rows(i).Cells(3).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If
                    If dadosAlteradosFinalRef01(i) = "SF" Then
                        DataGridViewREF01.Rows(i).Cells(4).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If

                    DataGridViewREF01.Rows(i).Cells(5).Value = mediRefCIA(i)
                    DataGridViewREF01.Rows(i).Cells(6).Value = FormatNumber(mediaInibicaoRefCIA(i), 1)
                    DataGridViewREF01.Rows(i).Cells(7).Value = inibicaoMediaRef(i)
                    DataGridViewREF01.Rows(i).Cells(8).Value = validoRef(i)

                    ' The table row mirrors the grid columns: the reference combo text goes under
                    ' Concentracao and its concentration text under FD, and ict and inhibition are
                    ' rounded to one place.
                    Dim dadosRef01 As DataRow = ds.Tables(5).NewRow
                    dadosRef01("Concentracao") = FormGeral.frmchild3.ComboBoxReferencia01.Text
                    dadosRef01("FD") = FormGeral.frmchild3.TextBoxConcentracao01.Text
                    dadosRef01("posicoes") = posicoesReferencia01(i)
                    dadosRef01("resultados") = resultadosReferencia01(i)
                    dadosRef01("resultadosFinal") = resultadosReferenciaFinal01(i)
                    dadosRef01("ict") = FormatNumber(mediRefCIA(i), 1)
                    dadosRef01("inibicao") = FormatNumber(mediaInibicaoRefCIA(i), 1)
                    dadosRef01("inibicaoMedia") = inibicaoMediaRef(i)
                    dadosRef01("valido") = validoRef(i)
                    ds.Tables(5).Rows.Add(dadosRef01)

                Next

                ' Table 5 is handed to the reference-01 binding sources of all three report forms.
                FormRelatorio.DataGridResultadoref01BindingSource.DataSource = ds.Tables(5)
                FormRelatorio2.DataGridResultadoref01BindingSource.DataSource = ds.Tables(5)
                FormGraficos.DataGridResultadoref01BindingSource.DataSource = ds.Tables(5)


            ' This case repeats the reference-01 processing unchanged and then does the same for
            ' reference 02 (wells C5/C6 or 2C5/2C6), writing into DataGridViewREF02 and table 6.
            Case 2


                Dim inibicaoMediaRef As New ArrayList
                Dim validoRef As New ArrayList
                Dim mediRefCIA01 As New ArrayList
                Dim mediaInibicaoRefCIA01 As New ArrayList
                inibicaoMediaRef.Clear()
                mediaInibicaoRefCIA01.Clear()
                validoRef.Clear()
                mediRefCIA01.Clear()
                Dim correcao01Ref01 As Double = 0
                Dim correcao02Ref01 As Double = 0
                Dim correcaoRef01 As Double = 0

                correcao01Ref01 = resultadosReferenciaFinal01(0) / resultadosReferencia01(0)
                correcao02Ref01 = resultadosReferenciaFinal01(1) / resultadosReferencia01(1)
                correcaoRef01 = (correcao01Ref01 + correcao02Ref01) / 2

                For i = 0 To resultadosReferencia01.Count
                    If i < resultadosReferencia01.Count Then
                        mediRefCIA01.Add(resultadosReferencia01(i) * correcao)
                        mediaInibicaoRefCIA01.Add(((mediRefCIA01(i) - (resultadosReferenciaFinal01(i))) / mediRefCIA01(i)) * 100)
                    End If
                Next

                cont = 0

                iMax = resultadosReferencia01.Count - 1

                For i = cont To iMax

                    If (i Mod 2 = 0 And i < resultadosReferencia01.Count - 1) Then

                        inibicaoMediaRef.Add(FormatNumber((mediaInibicaoRefCIA01(i) + mediaInibicaoRefCIA01(i + 1)) / 2, 2))
                        validado = Math.Abs((mediaInibicaoRefCIA01(i) - mediaInibicaoRefCIA01(i + 1)) / 2)
                        validoRef.Add(FormatNumber(validado, 4))

                    Else

                        inibicaoMediaRef.Add("")
                        If (validado < 3.01) Then
                            validoRef.Add("Sim")
                        Else
                            validoRef.Add("Não")
                        End If

                    End If

                Next

                DataGridViewREF01.Rows.Clear()
                For i = 0 To resultadosReferencia01.Count - 1
                    DataGridViewREF01.Rows.Add()

                    DataGridViewREF01.Rows(i).Cells(0).Value = FormGeral.frmchild3.ComboBoxReferencia01.Text
                    DataGridViewREF01.Rows(i).Cells(1).Value = FormGeral.frmchild3.TextBoxConcentracao01.Text
                    DataGridViewREF01.Rows(i).Cells(2).Value = posicoesReferencia01(i)
                    DataGridViewREF01.Rows(i).Cells(3).Value = resultadosReferencia01(i)
                    DataGridViewREF01.Rows(i).Cells(4).Value = resultadosReferenciaFinal01(i)

                    If dadosAlteradosRef01(i) = "S" Then
                        DataGridViewREF01.Rows(i).Cells(3).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If
                    If dadosAlteradosFinalRef01(i) = "SF" Then
                        DataGridViewREF01.Rows(i).Cells(4).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If

                    DataGridViewREF01.Rows(i).Cells(5).Value = mediRefCIA01(i)
                    DataGridViewREF01.Rows(i).Cells(6).Value = FormatNumber(mediaInibicaoRefCIA01(i), 1)
                    DataGridViewREF01.Rows(i).Cells(7).Value = inibicaoMediaRef(i)
                    DataGridViewREF01.Rows(i).Cells(8).Value = validoRef(i)


                    Dim dadosRef01 As DataRow = ds.Tables(5).NewRow
                    dadosRef01("Concentracao") = FormGeral.frmchild3.ComboBoxReferencia01.Text
                    dadosRef01("FD") = FormGeral.frmchild3.TextBoxConcentracao01.Text
                    dadosRef01("posicoes") = posicoesReferencia01(i)
                    dadosRef01("resultados") = resultadosReferencia01(i)
                    dadosRef01("resultadosFinal") = resultadosReferenciaFinal01(i)
                    dadosRef01("ict") = FormatNumber(mediRefCIA01(i), 1)
                    dadosRef01("inibicao") = FormatNumber(mediaInibicaoRefCIA01(i), 1)
                    dadosRef01("inibicaoMedia") = inibicaoMediaRef(i)
                    dadosRef01("valido") = validoRef(i)
                    ds.Tables(5).Rows.Add(dadosRef01)

                Next
                FormRelatorio.DataGridResultadoref01BindingSource.DataSource = ds.Tables(5)
                FormRelatorio2.DataGridResultadoref01BindingSource.DataSource = ds.Tables(5)
                FormGraficos.DataGridResultadoref01BindingSource.DataSource = ds.Tables(5)

                '*********************Ref2
                Dim mediRefCIA02 As New ArrayList
                Dim mediaInibicaoRefCIA02 As New ArrayList
                Dim validoRef02 As New ArrayList
                Dim inibicaoMediaRef02 As New ArrayList
                Dim correcao01Ref02 As Double = 0
                Dim correcao02Ref02 As Double = 0
                Dim correcaoRef02 As Double = 0
                ' Reference 02 follows the same steps as reference 01: its own ratios, ict from
                ' the sample's correcao, one pair, and a verdict on the second row.
                correcao01Ref02 = resultadosReferenciaFinal02(0) / resultadosReferencia02(0)
                correcao02Ref02 = resultadosReferenciaFinal02(1) / resultadosReferencia02(1)
                correcaoRef02 = (correcao01Ref02 + correcao02Ref02) / 2

                For i = 0 To resultadosReferencia02.Count
                    If i < resultadosReferencia02.Count Then
                        mediRefCIA02.Add(resultadosReferencia02(i) * correcao)
                        mediaInibicaoRefCIA02.Add(((mediRefCIA02(i) - (resultadosReferenciaFinal02(i))) / mediRefCIA02(i)) * 100)
                    End If
                Next

                cont = 0

                iMax = resultadosReferencia02.Count - 1

                For i = cont To iMax

                    If (i Mod 2 = 0 And i < resultadosReferencia02.Count - 1) Then

                        inibicaoMediaRef02.Add(FormatNumber((mediaInibicaoRefCIA02(i) + mediaInibicaoRefCIA02(i + 1)) / 2, 2))
                        validado = Math.Abs((mediaInibicaoRefCIA02(i) - mediaInibicaoRefCIA02(i + 1)) / 2)
                        validoRef02.Add(FormatNumber(validado, 4))

                    Else

                        inibicaoMediaRef02.Add("")
                        If (validado < 3.01) Then
                            validoRef02.Add("Sim")
                        Else
                            validoRef02.Add("Não")
                        End If

                    End If

                Next

                DataGridViewREF02.Rows.Clear()
                For i = 0 To resultadosReferencia02.Count - 1
                    DataGridViewREF02.Rows.Add()

                    DataGridViewREF02.Rows(i).Cells(0).Value = FormGeral.frmchild3.ComboBoxReferencia02.Text
                    DataGridViewREF02.Rows(i).Cells(1).Value = FormGeral.frmchild3.TextBoxConcentracao02.Text
                    DataGridViewREF02.Rows(i).Cells(2).Value = posicoesReferencia02(i)
                    DataGridViewREF02.Rows(i).Cells(3).Value = resultadosReferencia02(i)
                    DataGridViewREF02.Rows(i).Cells(4).Value = resultadosReferenciaFinal02(i)
                    If dadosAlteradosRef02(i) = "S" Then
                        DataGridViewREF02.Rows(i).Cells(3).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If
                    If dadosAlteradosFinalRef02(i) = "SF" Then
                        DataGridViewREF02.Rows(i).Cells(4).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If

                    DataGridViewREF02.Rows(i).Cells(5).Value = mediRefCIA02(i)
                    DataGridViewREF02.Rows(i).Cells(6).Value = FormatNumber(mediaInibicaoRefCIA02(i), 1)
                    DataGridViewREF02.Rows(i).Cells(7).Value = inibicaoMediaRef02(i)
                    DataGridViewREF02.Rows(i).Cells(8).Value = validoRef02(i)

                    Dim dadosRef02 As DataRow = ds.Tables(6).NewRow
                    dadosRef02("Concentracao") = FormGeral.frmchild3.ComboBoxReferencia02.Text
                    dadosRef02("FD") = FormGeral.frmchild3.TextBoxConcentracao02.Text
                    dadosRef02("posicoes") = posicoesReferencia02(i)
                    dadosRef02("resultados") = resultadosReferencia02(i)
                    dadosRef02("resultadosFinal") = resultadosReferenciaFinal02(i)
                    dadosRef02("ict") = FormatNumber(mediRefCIA02(i), 1)
                    dadosRef02("inibicao") = FormatNumber(mediaInibicaoRefCIA02(i), 1)
                    dadosRef02("inibicaoMedia") = inibicaoMediaRef02(i)
                    dadosRef02("valido") = validoRef02(i)
                    ds.Tables(6).Rows.Add(dadosRef02)

                Next
                ' The reference-02 binding sources get the whole DataSet, whereas the reference-01
                ' sources get table 5 directly.
                FormRelatorio.DataGridResultadoref02BindingSource.DataSource = ds
                FormRelatorio2.DataGridResultadoref02BindingSource.DataSource = ds
                FormGraficos.DataGridResultadoref02BindingSource.DataSource = ds
            ' This case repeats references 01 and 02 as in case 2 and then adds reference 03
            ' (wells B5/B6 or 2B5/2B6), written to DataGridViewREF03 and table 7.
            Case 3
                '*********************Ref1
                Dim inibicaoMediaRef As New ArrayList
                Dim validoRef As New ArrayList
                Dim mediRefCIA01 As New ArrayList
                Dim mediaInibicaoRefCIA01 As New ArrayList
                mediaInibicaoRefCIA01.Clear()
                validoRef.Clear()
                inibicaoMediaRef.Clear()
                mediRefCIA01.Clear()
                Dim correcao01Ref01 As Double = 0
                Dim correcao02Ref01 As Double = 0
                Dim correcaoRef01 As Double = 0
                correcao01Ref01 = resultadosReferenciaFinal01(0) / resultadosReferencia01(0)
                correcao02Ref01 = resultadosReferenciaFinal01(1) / resultadosReferencia01(1)
                correcaoRef01 = (correcao01Ref01 + correcao02Ref01) / 2

                For i = 0 To resultadosReferencia01.Count
                    If i < resultadosReferencia01.Count Then
                        mediRefCIA01.Add(resultadosReferencia01(i) * correcao)
                        mediaInibicaoRefCIA01.Add(((mediRefCIA01(i) - (resultadosReferenciaFinal01(i))) / mediRefCIA01(i)) * 100)
                    End If
                Next

                cont = 0

                iMax = resultadosReferencia01.Count - 1

                For i = cont To iMax

                    If (i Mod 2 = 0 And i < resultadosReferencia01.Count - 1) Then

                        inibicaoMediaRef.Add(FormatNumber((mediaInibicaoRefCIA01(i) + mediaInibicaoRefCIA01(i + 1)) / 2, 2))
                        validado = Math.Abs((mediaInibicaoRefCIA01(i) - mediaInibicaoRefCIA01(i + 1)) / 2)
                        validoRef.Add(FormatNumber(validado, 4))

                    Else

                        inibicaoMediaRef.Add("")
                        If (validado < 3.01) Then
                            validoRef.Add("Sim")
                        Else
                            validoRef.Add("Não")
                        End If

                    End If

                Next

                DataGridViewREF01.Rows.Clear()

                For i = 0 To resultadosReferencia01.Count - 1
                    DataGridViewREF01.Rows.Add()

                    DataGridViewREF01.Rows(i).Cells(0).Value = FormGeral.frmchild3.ComboBoxReferencia01.Text
                    DataGridViewREF01.Rows(i).Cells(1).Value = FormGeral.frmchild3.TextBoxConcentracao01.Text
                    DataGridViewREF01.Rows(i).Cells(2).Value = posicoesReferencia01(i)
                    DataGridViewREF01.Rows(i).Cells(3).Value = resultadosReferencia01(i)
                    DataGridViewREF01.Rows(i).Cells(4).Value = resultadosReferenciaFinal01(i)

                    If dadosAlteradosRef01(i) = "S" Then
                        DataGridViewREF01.Rows(i).Cells(3).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If
                    If dadosAlteradosFinalRef01(i) = "SF" Then
                        DataGridViewREF01.Rows(i).Cells(4).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If

                    DataGridViewREF01.Rows(i).Cells(5).Value = mediRefCIA01(i)
                    DataGridViewREF01.Rows(i).Cells(6).Value = FormatNumber(mediaInibicaoRefCIA01(i), 1)
                    DataGridViewREF01.Rows(i).Cells(7).Value = inibicaoMediaRef(i)
                    DataGridViewREF01.Rows(i).Cells(8).Value = validoRef(i)


                    Dim dadosRef01 As DataRow = ds.Tables(5).NewRow
                    dadosRef01("Concentracao") = FormGeral.frmchild3.ComboBoxReferencia01.Text
                    dadosRef01("FD") = FormGeral.frmchild3.TextBoxConcentracao01.Text
                    dadosRef01("posicoes") = posicoesReferencia01(i)
                    dadosRef01("resultados") = resultadosReferencia01(i)
                    dadosRef01("resultadosFinal") = resultadosReferenciaFinal01(i)
                    dadosRef01("ict") = FormatNumber(mediRefCIA01(i), 1)
                    dadosRef01("inibicao") = FormatNumber(mediaInibicaoRefCIA01(i), 1)
                    dadosRef01("inibicaoMedia") = inibicaoMediaRef(i)
                    dadosRef01("valido") = validoRef(i)
                    ds.Tables(5).Rows.Add(dadosRef01)

                Next

                FormRelatorio.DataGridResultadoref01BindingSource.DataSource = ds.Tables(5)
                FormRelatorio2.DataGridResultadoref01BindingSource.DataSource = ds.Tables(5)
                FormGraficos.DataGridResultadoref01BindingSource.DataSource = ds.Tables(5)

                '*********************Ref2
                Dim mediRefCIA02 As New ArrayList
                Dim mediaInibicaoRefCIA02 As New ArrayList
                Dim validoRef02 As New ArrayList
                Dim inibicaoMediaRef02 As New ArrayList
                inibicaoMediaRef02.Clear()
                mediaInibicaoRefCIA02.Clear()
                validoRef02.Clear()
                mediRefCIA02.Clear()
                Dim correcao01Ref02 As Double = 0
                Dim correcao02Ref02 As Double = 0
                Dim correcaoRef02 As Double = 0
                correcao01Ref02 = resultadosReferenciaFinal02(0) / resultadosReferencia02(0)
                correcao02Ref02 = resultadosReferenciaFinal02(1) / resultadosReferencia02(1)
                correcaoRef02 = (correcao01Ref02 + correcao02Ref02) / 2

                For i = 0 To resultadosReferencia02.Count
                    If i < resultadosReferencia02.Count Then
                        mediRefCIA02.Add(resultadosReferencia02(i) * correcao)
                        mediaInibicaoRefCIA02.Add(((mediRefCIA02(i) - (resultadosReferenciaFinal02(i))) / mediRefCIA02(i)) * 100)
                    End If
                Next

                cont = 0

                iMax = resultadosReferencia02.Count - 1

                For i = cont To iMax

                    If (i Mod 2 = 0 And i < resultadosReferencia02.Count - 1) Then

                        inibicaoMediaRef02.Add(FormatNumber((mediaInibicaoRefCIA02(i) + mediaInibicaoRefCIA02(i + 1)) / 2, 2))
                        validado = Math.Abs((mediaInibicaoRefCIA02(i) - mediaInibicaoRefCIA02(i + 1)) / 2)
                        validoRef02.Add(FormatNumber(validado, 4))

                    Else

                        inibicaoMediaRef02.Add("")
                        If (validado < 3.01) Then
                            validoRef02.Add("Sim")
                        Else
                            validoRef02.Add("Não")
                        End If

                    End If

                Next

                DataGridViewREF02.Rows.Clear()

                For i = 0 To resultadosReferencia02.Count - 1
                    DataGridViewREF02.Rows.Add()

                    DataGridViewREF02.Rows(i).Cells(0).Value = FormGeral.frmchild3.ComboBoxReferencia02.Text
                    DataGridViewREF02.Rows(i).Cells(1).Value = FormGeral.frmchild3.TextBoxConcentracao02.Text
                    DataGridViewREF02.Rows(i).Cells(2).Value = posicoesReferencia02(i)
                    DataGridViewREF02.Rows(i).Cells(3).Value = resultadosReferencia02(i)
                    DataGridViewREF02.Rows(i).Cells(4).Value = resultadosReferenciaFinal02(i)

                    If dadosAlteradosRef02(i) = "S" Then
                        DataGridViewREF02.Rows(i).Cells(3).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If
                    If dadosAlteradosFinalRef02(i) = "SF" Then
                        DataGridViewREF02.Rows(i).Cells(4).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If

                    DataGridViewREF02.Rows(i).Cells(5).Value = mediRefCIA02(i)
                    DataGridViewREF02.Rows(i).Cells(6).Value = FormatNumber(mediaInibicaoRefCIA02(i), 1)
                    DataGridViewREF02.Rows(i).Cells(7).Value = inibicaoMediaRef02(i)
                    DataGridViewREF02.Rows(i).Cells(8).Value = validoRef02(i)

                    Dim dadosRef02 As DataRow = ds.Tables(6).NewRow
                    dadosRef02("Concentracao") = FormGeral.frmchild3.ComboBoxReferencia02.Text
                    dadosRef02("FD") = FormGeral.frmchild3.TextBoxConcentracao02.Text
                    dadosRef02("posicoes") = posicoesReferencia02(i)
                    dadosRef02("resultados") = resultadosReferencia02(i)
                    dadosRef02("resultadosFinal") = resultadosReferenciaFinal02(i)
                    dadosRef02("ict") = FormatNumber(mediRefCIA02(i), 1)
                    dadosRef02("inibicao") = FormatNumber(mediaInibicaoRefCIA02(i), 1)
                    dadosRef02("inibicaoMedia") = inibicaoMediaRef02(i)
                    dadosRef02("valido") = validoRef02(i)
                    ds.Tables(6).Rows.Add(dadosRef02)

                Next
                FormRelatorio.DataGridResultadoref02BindingSource.DataSource = ds
                FormRelatorio2.DataGridResultadoref02BindingSource.DataSource = ds
                FormGraficos.DataGridResultadoref02BindingSource.DataSource = ds
                '*************************Referencia03

                Dim mediRefCIA03 As New ArrayList
                Dim mediaInibicaoRefCIA03 As New ArrayList
                Dim validoRef03 As New ArrayList
                Dim inibicaoMediRef03 As New ArrayList
                mediaInibicaoRefCIA03.Clear()
                validoRef03.Clear()
                mediRefCIA03.Clear()
                inibicaoMediRef03.Clear()
                cont = 0

                Dim correcao01Ref03 As Double = 0
                Dim correcao02Ref03 As Double = 0
                Dim correcaoRef03 As Double = 0
                ' Reference 03 uses the same pattern; its ict also uses the sample's correcao.
                correcao01Ref03 = resultadosReferenciaFinal03(0) / resultadosReferencia03(0)
                correcao02Ref03 = resultadosReferenciaFinal03(1) / resultadosReferencia03(1)
                correcaoRef03 = (correcao01Ref03 + correcao02Ref03) / 2

                For i = 0 To resultadosReferencia03.Count
                    If i < resultadosReferencia03.Count Then
                        mediRefCIA03.Add(resultadosReferencia03(i) * correcao)
                        mediaInibicaoRefCIA03.Add(((mediRefCIA03(i) - (resultadosReferenciaFinal03(i))) / mediRefCIA03(i)) * 100)
                    End If
                Next

                cont = 0

                iMax = resultadosReferencia03.Count - 1

                For i = cont To iMax

                    If (i Mod 2 = 0 And i < resultadosReferencia03.Count - 1) Then

                        inibicaoMediRef03.Add(FormatNumber((mediaInibicaoRefCIA03(i) + mediaInibicaoRefCIA03(i + 1)) / 2, 2))
                        validado = Math.Abs((mediaInibicaoRefCIA03(i) - mediaInibicaoRefCIA03(i + 1)) / 2)
                        validoRef03.Add(FormatNumber(validado, 4))

                    Else

                        inibicaoMediRef03.Add("")
                        If (validado < 3.01) Then
                            validoRef03.Add("Sim")
                        Else
                            validoRef03.Add("Não")
                        End If

                    End If

                Next
                DataGridViewREF03.Rows.Clear()

                For i = 0 To resultadosReferencia03.Count - 1
                    DataGridViewREF03.Rows.Add()
                    DataGridViewREF03.Rows(i).Cells(0).Value = FormGeral.frmchild3.ComboBoxReferencia03.Text
                    DataGridViewREF03.Rows(i).Cells(1).Value = FormGeral.frmchild3.TextBoxConcentracao03.Text
                    DataGridViewREF03.Rows(i).Cells(2).Value = posicoesReferencia03(i)
                    DataGridViewREF03.Rows(i).Cells(3).Value = resultadosReferencia03(i)
                    DataGridViewREF03.Rows(i).Cells(4).Value = resultadosReferenciaFinal03(i)

                    If dadosAlteradosRef03(i) = "S" Then
                        DataGridViewREF03.Rows(i).Cells(3).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If
                    If dadosAlteradosFinalRef03(i) = "SF" Then
                        DataGridViewREF03.Rows(i).Cells(4).Style.Font = New Font("Arial", 12, FontStyle.Italic)
                    End If

                    DataGridViewREF03.Rows(i).Cells(5).Value = mediRefCIA03(i)
                    DataGridViewREF03.Rows(i).Cells(6).Value = FormatNumber(mediaInibicaoRefCIA03(i), 1)
                    DataGridViewREF03.Rows(i).Cells(7).Value = inibicaoMediRef03(i)
                    DataGridViewREF03.Rows(i).Cells(8).Value = validoRef03(i)

                    Dim dadosRef03 As DataRow = ds.Tables(7).NewRow
                    dadosRef03("Concentracao") = FormGeral.frmchild3.ComboBoxReferencia03.Text
                    dadosRef03("FD") = FormGeral.frmchild3.TextBoxConcentracao03.Text
                    dadosRef03("posicoes") = posicoesReferencia03(i)
                    dadosRef03("resultados") = resultadosReferencia03(i)
                    dadosRef03("resultadosFinal") = resultadosReferenciaFinal03(i)
                    dadosRef03("ict") = FormatNumber(mediRefCIA03(i), 1)
                    dadosRef03("inibicao") = FormatNumber(mediaInibicaoRefCIA03(i), 1)
                    dadosRef03("inibicaoMedia") = inibicaoMediRef03(i)
                    dadosRef03("valido") = validoRef03(i)
                    ds.Tables(7).Rows.Add(dadosRef03)

                Next
                FormRelatorio.DataGridResultadoref03BindingSource.DataSource = ds
                FormRelatorio2.DataGridResultadoref03BindingSource.DataSource = ds
                FormGraficos.DataGridResultadoref03BindingSource.DataSource = ds
        End Select


        '**************************************************************************
        'Encontra dados para o laudo final ABNT e a ct em 20 ou 80 porcento
        '****************************************************************************
        Dim tFIT As String
        ' The loop walks the pair rows from the last one back toward the top, which means from the
        ' smallest factor shown toward the largest, and takes the FD of the first pair whose mean
        ' inhibition is above 0 and below 20. i >= 2 leaves out the C pair. For example, if rows
        ' 10, 8 and 6 have means 45, 30 and 15, tFIT becomes FD(6).
        For i = inibicaoMedia.Count - 2 To 0 Step -2
            If (0 < inibicaoMedia(i) And inibicaoMedia(i) < 20) And i >= 2 Then
                tFIT = FD(i)
                ' Setting i to -1 ends the loop: Next lowers it to -3, which is below the bound,
                ' so only the first match, the one with the smallest factor, is kept.
                i = -1
            End If
        Next
        If tFIT = "C" Then
            tFIT = "1"
        End If
        ' tFIT is a String with no starting value, and VB compares Nothing as equal to "", so when
        ' no pair qualifies it becomes "Inderteminado".
        If tFIT = "" Then
            tFIT = "Inderteminado"
        End If
        TextBoxFT.Text = tFIT
        ' The correction is valid only when strictly between 0.59 and 1.81. For example, 0.92
        ' gives "Válido" and 0.55 gives "Não Válido", and both text boxes always show the same
        ' verdict.
        If correcao > 0.59 And correcao < 1.81 Then
            TextBoxABNT.Text = "Válido"
            TextBoxLimite.Text = "Válido"
        Else
            TextBoxABNT.Text = "Não Válido"
            TextBoxLimite.Text = "Não Válido"
        End If

        '****************************************************************************
        'Faz calculo de cia
        '*****************************************************************************
        Dim yAux As New ArrayList
        Dim xAux As New ArrayList
        Dim meanY As Double = 0
        Dim meanX As Double = 0

        ' The fit takes only pair rows from 2 onward, so the C pair is left out. A row is used
        ' only if its gamma, log gamma and log concentration are non-empty, its gamma lies
        ' strictly between 0.1 and 9, and neither log is NaN. x is log10 concentration and y is
        ' log10 gamma.
        For i = 2 To LogGama.Count - 1 Step 2
            If i Mod 2 = 0 And i < LogGama.Count - 1 Then
                If GammaArray(i).ToString <> "" And LogGama(i).ToString <> "" And LogConcetracao(i).ToString <> "" Then
                    If 0.1 < GammaArray(i) And GammaArray(i) < 9 And Not Double.IsNaN(LogGama(i)) And Not Double.IsNaN(LogConcetracao(i)) Then

                        yAux.Add(LogGama(i))
                        xAux.Add(LogConcetracao(i))
                        meanY += LogGama(i)
                        meanX += LogConcetracao(i)
                        xGrafico02.Add(Concentracao(i))
                        yGrafico02.Add(LogGama(i))

                    End If
                End If
            End If
        Next

        ' The means are divided only when at least one point was kept; with none, both stay 0 and
        ' every sum below stays 0.
        If xAux.Count <> 0 And yAux.Count <> 0 Then
            meanX /= xAux.Count
            meanY /= yAux.Count
        End If


        Dim xy As Double = 0
        Dim xx As Double = 0
        Dim a As Double
        Dim b As Double
        ' These are ordinary least squares sums of the deviations from the means. For example,
        ' points (0, −0.5) and (1, 0.5) give xy = 0.5 and xx = 0.5.
        For i = 0 To xAux.Count - 1
            xy += (xAux(i) - meanX) * (yAux(i) - meanY)
            xx += (xAux(i) - meanX) * (xAux(i) - meanX)

        Next

        ' The slope is xy/xx and the intercept puts the line through the means; the example gives
        ' a = 1 and b = −0.5. When xx is 0 (fewer than two distinct x values), a and b keep their
        ' default 0.
        If xx <> 0 Then
            a = xy / xx
            b = meanY - (a * meanX)
        End If
        '***************************************************************
        'Calculo de dados obter CE de 20 à 80%
        '***************************************************************
        Dim tableCes As New ArrayList
        tableCes.Clear()
        ' Each CE solves the fitted line for x at a fixed log gamma and raises 10 to that x. With
        ' a = 1 and b = −0.5, CE50 is 10^0.5 ≈ 3.16. With a at 0 these Double divisions give
        ' infinities or NaN rather than throwing.
        Dim X As Double = ((-0.602 - b) / a)
        Dim ce20 As Double = Math.Pow(10, X)
        tableCes.Add(ce20)
        X = ((-0.368 - b) / a)
        Dim ce30 As Double = Math.Pow(10, X)
        tableCes.Add(ce30)
        X = ((-0.176 - b) / a)
        Dim ce40 As Double = Math.Pow(10, X)
        tableCes.Add(ce40)
        X = ((0 - b) / a)
        Dim ce50 As Double = Math.Pow(10, X)
        tableCes.Add(ce50)
        X = ((0.176 - b) / a)
        Dim ce60 As Double = Math.Pow(10, X)
        tableCes.Add(ce60)
        X = ((0.368 - b) / a)
        Dim ce70 As Double = Math.Pow(10, X)
        tableCes.Add(ce70)
        X = ((0.602 - b) / a)
        Dim ce80 As Double = Math.Pow(10, X)
        tableCes.Add(ce80)


        ' Table 8 gets seven rows, labelled 20 to 80 in steps of 10 in the same order the CEs were
        ' added to tableCes.
        Dim valorCE As Integer = 20
        For i = 0 To 6
            Dim dadosRef03 As DataRow = ds.Tables(8).NewRow
            dadosRef03("Valor") = FormatNumber(tableCes(i), 2)
            dadosRef03("CEs") = valorCE
            ds.Tables(8).Rows.Add(dadosRef03)
            valorCE += 10
        Next
        FormRelatorio.CEs.DataSource = ds.Tables(8)
        FormRelatorio2.DataTableCESBindingSource.DataSource = ds.Tables(8)


        ' Only CE20 and CE50 go to text boxes. The same two values are written again, formatted,
        ' into the summary row of table 1.
        TextBoxCE20.Text = FormatNumber(ce20, 2)
        TextBoxCE50.Text = FormatNumber(ce50, 2)

        '**********************************************************************************,
        ' Metodo Nao linear
        '**********************************************************************************
        Dim ctd As New ArrayList
        Dim ctDouted As New ArrayList
        Dim Ctd02 As Double = 0
        ' The i > 1 test leaves out the C pair. Every other row, and a row with no concentration,
        ' gets "", so ctd and ctDouted stay aligned with the other per-row lists. They feed only
        ' grid columns 13 and 14 and the GamaRegLinear column of table 4. The line gives log10
        ' gamma at the row's log10 concentration; ctd is the inhibition of that gamma, 100 / (1 +
        ' 1/gamma), and ctDouted turns it back into the gamma.
        For i = 0 To Concentracao.Count - 1
            If i Mod 2 = 0 And i < Concentracao.Count - 1 And i > 1 And LogConcetracao(i).ToString <> "" Then
                ' With a = 1, b = −0.5 and a log concentration of 0.5, the exponent is −(0.5 −
                ' 0.5) = 0, so Ctd02 = 100 / (1 + 1) = 50, and ctDouted gets 50 / 50 = 1.
                Ctd02 = 100 / (1 + 10 ^ -(a * LogConcetracao(i) + b))
                ctd.Add(Ctd02)
                ctDouted.Add((Ctd02 / (100 - Ctd02)))
            Else
                ctd.Add("")
                ctDouted.Add("")
            End If

        Next

        Dim aux As Integer = 0

        ' Chart table 2 takes one point per pair from row 2 on, with concentration as X and mean
        ' inhibition as Y. It skips rows whose concentration or mean is empty or NaN.
        For i = 2 To inibicaoMedia.Count - 1 Step 2
            If inibicaoMedia(i).ToString <> "" And Concentracao(i).ToString <> "" Then
                If Not Double.IsNaN(inibicaoMedia(i)) And inibicaoMedia(i) <> "" And Not Double.IsNaN(Concentracao(i)) And Concentracao(i) <> "" Then
                    Dim dadosGrafico01 As DataRow = ds.Tables(2).NewRow
                    dadosGrafico01("X") = Concentracao(i)
                    dadosGrafico01("Y") = inibicaoMedia(i)
                    ds.Tables(2).Rows.Add(dadosGrafico01)
                    aux += 1
                End If
            End If
        Next

        FormRelatorio.Grafico01BindingSource.DataSource = ds
        FormRelatorio2.Grafico01BindingSource.DataSource = ds
        FormGraficos.Grafico01BindingSource.DataSource = ds

        aux = 2
        For i = 2 To LogGama.Count - 1 Step 2
            ' Chart table 3 uses the same gamma window as the fit (strictly between 0.1 and 9) but
            ' plots gamma itself against concentration, and it does not check the log values.
            If Not Double.IsNaN(GammaArray(i)) And GammaArray(i) > 0.1 And GammaArray(i) < 9 Then
                Dim dadosGrafico02 As DataRow = ds.Tables(3).NewRow
                dadosGrafico02("X") = Concentracao(i)
                dadosGrafico02("Y") = GammaArray(i)
                ds.Tables(3).Rows.Add(dadosGrafico02)
                aux += 1
            End If
        Next

        Dim Auxila As String
        Dim AuxilaG As String
        Dim AuxilaGRegLin As String
        ' One row per pair from row 2 on. Each of the three texts is reassigned only when its
        ' source cell is not "", because they are declared outside the loop. NaN shows as "-" and
        ' other values are formatted to five places.
        For i = 2 To LogGama.Count - 1 Step 2
            If LogConcetracao(i).ToString <> "" Then
                If Not Double.IsNaN(LogConcetracao(i)) Then
                    Auxila = FormatNumber(LogConcetracao(i).ToString, 5)
                Else
                    Auxila = "-"
                End If
            End If
            If LogGama(i).ToString <> "" Then
                If Not Double.IsNaN(LogGama(i)) Then
                    AuxilaG = FormatNumber(LogGama(i).ToString, 5)
                Else
                    AuxilaG = "-"
                End If
            End If
            ' ctDouted has one entry per row of Concentracao, so index i here is the same row as
            ' in LogGama and GammaArray.
            If ctDouted(i).ToString() <> "" Then
                If Not Double.IsNaN(ctDouted(i)) Then
                    AuxilaGRegLin = FormatNumber(ctDouted(i).ToString, 5)
                Else
                    AuxilaGRegLin = "-"
                End If
            End If

            Dim dadosInvisiveis As DataRow = ds.Tables(4).NewRow
            dadosInvisiveis("Concentracao") = Concentracao(i)
            dadosInvisiveis("InibicaoPerc") = inibicaoMedia(i)
            dadosInvisiveis("Gama") = GammaArray(i)
            dadosInvisiveis("LogGama") = AuxilaG
            dadosInvisiveis("LogConc") = Auxila
            dadosInvisiveis("GamaRegLinear") = AuxilaGRegLin
            ds.Tables(4).Rows.Add(dadosInvisiveis)

        Next
        FormRelatorio.DadosInvisiveisBindingSource.DataSource = ds.Tables(4)
        FormRelatorio2.DadosInvisiveisBindingSource.DataSource = ds.Tables(4)
        FormGraficos.DadosInvisiveisBindingSource.DataSource = ds.Tables(4)

        FormRelatorio.Grafico02BindingSource.DataSource = ds
        FormRelatorio2.Grafico02BindingSource.DataSource = ds
        FormGraficos.Grafico02BindingSource.DataSource = ds

        ' The second correction as a percentage of the first, minus 100. For example, 0.94 / 0.9 ×
        ' 100 − 100 ≈ 4.444, which is not above 30 and so gives "Não".
        Dim diferenca As Double = ((correcao02 / correcao01) * 100) - 100
        Dim diferencaValida As String

        If diferenca > 30 Then
            diferencaValida = "Sim"
        Else
            diferencaValida = "Não"
        End If

        ' The single summary row of table 1 collects the fit, the corrections, the verdicts, tFIT
        ' and the sample and test fields. It reads the text boxes set above, so it must come after
        ' them.
        Dim dadosResultadoTable1 As DataRow = ds.Tables(1).NewRow
        dadosResultadoTable1("CE20") = FormatNumber(ce20, 2)
        dadosResultadoTable1("CE50") = FormatNumber(ce50, 2)
        dadosResultadoTable1("FKT") = correcao
        dadosResultadoTable1("limite") = TextBoxLimite.Text
        dadosResultadoTable1("Correcao01") = FormatNumber(correcao01, 3)
        dadosResultadoTable1("Correcao02") = FormatNumber(correcao02, 3)
        dadosResultadoTable1("Ft") = tFIT
        dadosResultadoTable1("Inclinacao") = FormatNumber(a, 3)
        dadosResultadoTable1("Intercepcao") = FormatNumber(b, 3)
        dadosResultadoTable1("Concentracao") = _ensaioAmostra.concentracao
        dadosResultadoTable1("Unidade") = _ensaioAmostra.unidade
        dadosResultadoTable1("TipodeSerie") = _ensaioAmostra.serieDiluicoes
        dadosResultadoTable1("N_diluicoes") = _ensaioAmostra.numeroDiluicoesBloco
        dadosResultadoTable1("PreDiluicao") = _ensaioAmostra.preDiluicao
        dadosResultadoTable1("Tecnico") = _ensaio.tecnicoResponsavel
        dadosResultadoTable1("TempoIncubacao") = ComboBoxTempoIncubacao.Text
        dadosResultadoTable1("Observacao") = _ensaioAmostra.observacoes
        dadosResultadoTable1("Diferenca") = FormatNumber(diferenca, 3)
        dadosResultadoTable1("DiferencaValida") = diferencaValida
        dadosResultadoTable1("ABNT") = TextBoxABNT.Text
        ' FormatDateTime with ShortDate follows the current culture's short date pattern.
        dadosResultadoTable1("DataRealizacao") = FormatDateTime(_ensaioAmostra.dataEnsaio, DateFormat.ShortDate)
        dadosResultadoTable1("AmostraCodigo") = _ensaioAmostra.Codigo
        dadosResultadoTable1("EnsaioCodigo") = _ensaio.nome
        dadosResultadoTable1("TipoEnsaio") = FormGeral.TipoEnsaio
        dadosResultadoTable1("lote") = _ensaio.numeroLote
        dadosResultadoTable1("ampola") = _ensaio.ampola
        ds.Tables(1).Rows.Add(dadosResultadoTable1)
        FormRelatorio.DataTable1BindingSource.DataSource = ds.Tables(1)
        FormRelatorio2.DataTable1BindingSource.DataSource = ds.Tables(1)
        FormGraficos.DataTable1BindingSource.DataSource = ds.Tables(1)


        ' The single row of table 9 copies the sample's collection, pH, salinity, bacteria and
        ' reference-solution fields, with dates in short form.
        Dim dadosBPL As DataRow = ds.Tables(9).NewRow
        dadosBPL("identificacaoAmostra") = _ensaioAmostra.identificacaoAmostra
        dadosBPL("dataColeta") = FormatDateTime(_ensaioAmostra.dataColeta, DateFormat.ShortDate)
        dadosBPL("dataEnsaio") = FormatDateTime(_ensaioAmostra.dataEnsaio, DateFormat.ShortDate)
        dadosBPL("responsavelColeta") = _ensaioAmostra.responsavelColeta
        dadosBPL("armazenamento") = _ensaioAmostra.armazenamento
        dadosBPL("caracteristicas") = _ensaioAmostra.caracteristicas
        dadosBPL("valorPH") = _ensaioAmostra.valorPH
        dadosBPL("ajustePH") = _ensaioAmostra.ajustePH
        dadosBPL("valorSalinidade") = _ensaioAmostra.valorSalinidade
        dadosBPL("ajusteSalinidade") = _ensaioAmostra.ajusteSalinidade
        dadosBPL("observacoesPreTratamento") = _ensaioAmostra.observacoesPreTratamento
        dadosBPL("bacteriaNome") = _ensaioAmostra.bacteriaNome
        dadosBPL("bacteriaNumeroLote") = _ensaioAmostra.bacteriaNumeroLote
        dadosBPL("dataLote") = FormatDateTime(_ensaioAmostra.dataLote, DateFormat.ShortDate)
        dadosBPL("dataValidade") = FormatDateTime(_ensaioAmostra.dataValidade, DateFormat.ShortDate)
        dadosBPL("bacteriaCondicoesArmazenamento") = _ensaioAmostra.bacteriaCondicoesArmazenamento
        dadosBPL("solucaoZinco") = _ensaioAmostra.solucaoZinco
        dadosBPL("concentracaoZinco") = _ensaioAmostra.concentracaoZinco
        dadosBPL("dataPreparoZinco") = FormatDateTime(_ensaioAmostra.dataPreparoZinco, DateFormat.ShortDate)
        dadosBPL("solucaoFenol") = _ensaioAmostra.solucaoFenol
        dadosBPL("concentracaoFenol") = _ensaioAmostra.concentracaoFenol
        dadosBPL("dataPreparoFenol") = FormatDateTime(_ensaioAmostra.dataPreparoFenol, DateFormat.ShortDate)
        dadosBPL("solucaoCromo") = _ensaioAmostra.solucaoCromo
        dadosBPL("concentracaoCromo") = _ensaioAmostra.concentracaoCromo
        dadosBPL("dataPreparoCromo") = FormatDateTime(_ensaioAmostra.dataPreparoCromo, DateFormat.ShortDate)

        ds.Tables(9).Rows.Add(dadosBPL)
        FormRelatorio.DataBPLBindingSource.DataSource = ds.Tables(9)
        FormRelatorio2.DataTable2BindingSource.DataSource = ds.Tables(9)


        ' The last stage writes one grid row and one table-0 row per reading. It needs every
        ' per-row list to hold at least Count entries in the same row order, which all the stages
        ' above guarantee by appending one entry per row (FD and the concentration lists hold one
        ' more, which goes unused).
        For i = 0 To resultados.Count - 1
            DataGridView1.Rows.Add()

            DataGridView1.Rows(i).Cells(0).Value = Concentracao(i)
            DataGridView1.Rows(i).Cells(1).Value = FD(i)
            DataGridView1.Rows(i).Cells(2).Value = posicoes(i)
            DataGridView1.Rows(i).Cells(3).Value = resultados(i)
            DataGridView1.Rows(i).Cells(4).Value = resultadosFinal(i)

            ' An edited initial reading ("S") is italicised in column 3, and an edited final
            ' reading ("SF") in column 4.
            If dadosAlterados(i) = "S" Then
                DataGridView1.Rows(i).Cells(3).Style.Font = New Font("Arial", 12, FontStyle.Italic)
            End If
            If dadosAlteradosFinal(i) = "SF" Then
                DataGridView1.Rows(i).Cells(4).Style.Font = New Font("Arial", 12, FontStyle.Italic)
            End If

            DataGridView1.Rows(i).Cells(5).Value = ict(i)
            DataGridView1.Rows(i).Cells(6).Value = FormatNumber(inibicao(i), 1)
            DataGridView1.Rows(i).Cells(7).Value = inibicaoMedia(i)
            DataGridView1.Rows(i).Cells(8).Value = valido(i)
            DataGridView1.Rows(i).Cells(9).Value = GammaArray(i)

            DataGridView1.Rows(i).Cells(10).Value = LogGama(i)
            DataGridView1.Rows(i).Cells(11).Value = LogConcetracao(i)
            DataGridView1.Rows(i).Cells(12).Value = RegressaoLinear(i)
            DataGridView1.Rows(i).Cells(13).Value = ctd(i)
            DataGridView1.Rows(i).Cells(14).Value = ctDouted(i)


            Dim dadosResultado As DataRow = ds.Tables(0).NewRow

            dadosResultado("Concentracao") = Concentracao(i)
            dadosResultado("FD") = FD(i)
            dadosResultado("posicoes") = posicoes(i)
            dadosResultado("resultados") = resultados(i)
            dadosResultado("resultadosFinal") = resultadosFinal(i)
            dadosResultado("ict") = FormatNumber(ict(i), 1)
            dadosResultado("inibicao") = FormatNumber(inibicao(i), 1)
            dadosResultado("inibicaoMedia") = inibicaoMedia(i)
            dadosResultado("valido") = valido(i)
            ds.Tables(0).Rows.Add(dadosResultado)

        Next
        FormRelatorio.DataGridResultadoBindingSource.DataSource = ds.Tables(0)
        FormRelatorio2.DataGridResultadoBindingSource.DataSource = ds.Tables(0)
        FormGraficos.DataGridResultadoBindingSource.DataSource = ds.Tables(0)
        ' The DataSet has been filled in place. Assigning it back to FormGeral.dadoRelatorio keeps
        ' the shared reference pointing at the filled object for the next caller.
        FormGeral.dadoRelatorio = ds
    End Sub
End Class
