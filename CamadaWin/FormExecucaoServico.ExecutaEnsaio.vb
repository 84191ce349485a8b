' Advances a cuvette counter and updates the measurement screen for an automatic run. It shows the
' block and grid position of the last, current and next measurement, and colours the oval shape
' for each grid position. ExecutaEnsaio branches first on the current block (1 or 2), then on
' whether the reference or the auxiliary points are being run, then on the reference count and the
' counter. Both blocks share the same position labels but use separate shapes: those named
' OvalShape for block 1 and OvalShape2 for block 2. Each call turns the previous position green
' and the current one orange, so calls must come once per cuvette, in order, starting with the
' counter at zero.
Imports CamadaBLL
Imports CamadaDTO

Partial Public Class FormExecucaoServico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Executa selects the branch: the exact text "referenciais" runs the reference sequence and
    ''' any other value runs the auxiliary sequence. If EnsaioAutoManual is not exactly "Auto", or
    ''' NumeroBlocoAtual is neither 1 nor 2, only the counter increment happens and the screen is
    ''' left as it was. Every Select below tests CubetaAtual minus one after the increment, so the
    ''' case numbers are 0-based, and a sequence must start with CubetaAtual at 0 for its first call
    ''' to reach Case 0.
    ''' </summary>
    Private Sub ExecutaEnsaio(ByVal Executa As String)
        'Adiciona mais 01 
        CubetaAtual = CubetaAtual + 1
        'Verifica se é Auto
        If EnsaioAutoManual = "Auto" And NumeroBlocoAtual = 1 Then 'Se Ensaio for Automático e for 1 bloco
            ' All three block labels are reset to 1 on every block-1 call. When a second block
            ' follows, the cases that end block 1 overwrite only the next-block label after this
            ' reset.
            LabelBlocoUltimaMedicao.Text = 1
            LabelBlocoMedicaoAtual.Text = 1
            LabelBlocoProximaMedicao.Text = 1

            'Verifica se Executa se referencia ou auxiliar
            If Executa = "referenciais" Then 'Executa as referenciais
                ' The reference sequence length depends on numeroReferenciais: n points give 2 ×
                ' (n − 1) cuvettes, so 2 gives 2, 3 gives 4 and 4 gives 6. Larger counts start
                ' higher on the grid (D5, C5 or B5) and then walk the same tail ending at D6. Any
                ' other count matches no case and leaves the screen unchanged. posicaoBloco is not
                ' updated on this path.
                Select Case numeroReferenciais - 1
                    Case 0 'Bloco com 2 pontos referenciais, só tem 2 cubetas
                        ' Worked example with 2 points: the first call moves CubetaAtual from 0 to
                        ' 1 and reaches Case 0, showing D5 as current and D6 as next. The second
                        ' call moves it from 1 to 2 and reaches Case 1, where D5 turns green and
                        ' D6 orange.
                        Select Case CubetaAtual - 1
                            ' The first cuvette has no previous position, so the last-measurement
                            ' label is not written here and keeps whatever text it held before
                            ' this call.
                            Case 0 'CubetaAtual é Primeira, não tem igual
                                LabelPosicaoMedicaoAtual.Text = "D5"
                                LabelPosicaoProximaMedicao.Text = "D6"
                                OvalShapeD5.BackColor = Color.Orange
                            Case 1 'CubetaAtual é a Segunda, maior que 1, então tem anterior
                                ' On this final cuvette of the 2-point sequence the next-position
                                ' label is not written, so it still shows D6 from the first call.
                                LabelPosicaoUltimaMedicao.Text = "D5"
                                LabelPosicaoMedicaoAtual.Text = "D6"
                                OvalShapeD5.BackColor = Color.Green
                                OvalShapeD6.BackColor = Color.Orange
                        End Select
                    Case 1 'Bloco com 3 pontos referenciais, só tem 4 cubetas
                        Select Case CubetaAtual - 1
                            Case 0 'CubetaAtual é Primeira, não tem igual
                                LabelPosicaoMedicaoAtual.Text = "C5"
                                LabelPosicaoProximaMedicao.Text = "C6"
                                OvalShapeC5.BackColor = Color.Orange
                            Case 1 'CubetaAtual é a Segunda
                                LabelPosicaoUltimaMedicao.Text = "C5"
                                LabelPosicaoMedicaoAtual.Text = "C6"
                                LabelPosicaoProximaMedicao.Text = "D5"
                                OvalShapeC5.BackColor = Color.Green
                                OvalShapeC6.BackColor = Color.Orange
                            ' Worked example with 3 points: the third call raises CubetaAtual from
                            ' 2 to 3 and lands on Case 2. It shows C6 as last, D5 as current and
                            ' D6 as next, and recolours C6 green and D5 orange.
                            Case 2 'CubetaAtual é a Terceira, temos anterior
                                LabelPosicaoUltimaMedicao.Text = "C6"
                                LabelPosicaoMedicaoAtual.Text = "D5"
                                LabelPosicaoProximaMedicao.Text = "D6"
                                OvalShapeC6.BackColor = Color.Green
                                OvalShapeD5.BackColor = Color.Orange
                            Case 3 'CubetaAtual é a última 2
                                LabelPosicaoUltimaMedicao.Text = "D5"
                                LabelPosicaoMedicaoAtual.Text = "D6"
                                OvalShapeD5.BackColor = Color.Green
                                OvalShapeD6.BackColor = Color.Orange
                        End Select
                    ' The 4-point sequence runs B5, B6, C5, C6, D5, D6. From Case 3 on, its label
                    ' and colour steps are the same as the 3-point cases numbered two lower.
                    Case 2 'Bloco com 4 pontos referenciais, só tem 6 cubetas
                        Select Case CubetaAtual - 1
                            Case 0 'CubetaAtual é Primeira, não tem igual
                                LabelPosicaoMedicaoAtual.Text = "B5"
                                LabelPosicaoProximaMedicao.Text = "B6"
                                OvalShapeB5.BackColor = Color.Orange
                            Case 1 'CubetaAtual é a Segunda
                                LabelPosicaoUltimaMedicao.Text = "B5"
                                LabelPosicaoMedicaoAtual.Text = "B6"
                                LabelPosicaoProximaMedicao.Text = "C5"
                                OvalShapeB5.BackColor = Color.Green
                                OvalShapeB6.BackColor = Color.Orange
                            Case 2 'CubetaAtual é a Terceira, temos anterior
                                LabelPosicaoUltimaMedicao.Text = "B6"
                                LabelPosicaoMedicaoAtual.Text = "C5"
                                LabelPosicaoProximaMedicao.Text = "C6"
                                OvalShapeB6.BackColor = Color.Green
                                OvalShapeC5.BackColor = Color.Orange
                            Case 3 'CubetaAtual é a quarta
                                LabelPosicaoUltimaMedicao.Text = "C5"
                                LabelPosicaoMedicaoAtual.Text = "C6"
                                LabelPosicaoProximaMedicao.Text = "D5"
                                OvalShapeC5.BackColor = Color.Green
                                OvalShapeC6.BackColor = Color.Orange
                            Case 4 'CubetaAtual é a 5
                                LabelPosicaoUltimaMedicao.Text = "C6"
                                LabelPosicaoMedicaoAtual.Text = "D5"
                                LabelPosicaoProximaMedicao.Text = "D6"
                                OvalShapeC6.BackColor = Color.Green
                                OvalShapeD5.BackColor = Color.Orange
                            ' As in the shorter sequences, the last reference case does not write
                            ' the next-position label, so it keeps D6 from the previous call.
                            Case 5 'CubetaAtual é a última 2
                                LabelPosicaoUltimaMedicao.Text = "D5"
                                LabelPosicaoMedicaoAtual.Text = "D6"
                                OvalShapeD5.BackColor = Color.Green
                                OvalShapeD6.BackColor = Color.Orange
                        End Select
                End Select
            Else 'Executa as auxiliares

                ' The auxiliary sequence covers up to 16 cuvettes in a fixed order: A2, A3, B2,
                ' B3, C2, C3, D2, D3, A5, A6, B5, B6, C5, C6, D5, D6. Where block 1 ends is
                ' decided only inside the even-numbered cases, by testing TotalCubetasBloco01. A
                ' counter above 16 matches no case, so nothing on screen changes, but posicaoBloco
                ' is still rewritten below.
                Select Case CubetaAtual - 1
                    ' Only the current and next labels are written for the first cuvette; the
                    ' last-measurement label keeps the text it held before this call.
                    Case 0 'CubetaAtual é 1, não tem igual
                        OvalShapeA2.BackColor = Color.Orange
                        LabelPosicaoMedicaoAtual.Text = "A2"
                        LabelPosicaoProximaMedicao.Text = "A3"

                    ' From the second cuvette on, each case writes the previous position into the
                    ' last label and recolours its shape green, while the current shape turns
                    ' orange. Green therefore marks a visited position and orange the current one,
                    ' and shapes not yet reached keep their colour.
                    Case 1 'CubetaAtual é 2, então existe anterior.
                        LabelPosicaoUltimaMedicao.Text = "A2"
                        LabelPosicaoMedicaoAtual.Text = "A3"
                        LabelPosicaoProximaMedicao.Text = "B2"

                        OvalShapeA2.BackColor = Color.Green
                        OvalShapeA3.BackColor = Color.Orange

                    Case 2 'CubetaAtual é 3
                        LabelPosicaoUltimaMedicao.Text = "A3"
                        LabelPosicaoMedicaoAtual.Text = "B2"
                        LabelPosicaoProximaMedicao.Text = "B3"

                        OvalShapeA3.BackColor = Color.Green
                        OvalShapeB2.BackColor = Color.Orange

                    Case 3 'CubetaAtual é 4
                        LabelPosicaoUltimaMedicao.Text = "B2"
                        LabelPosicaoMedicaoAtual.Text = "B3"

                        LabelPosicaoProximaMedicao.Text = "C2"

                        OvalShapeB2.BackColor = Color.Green
                        OvalShapeB3.BackColor = Color.Orange

                        ' The end of block 1 is only tested at even counts (4, 6 … 16). With any
                        ' other TotalCubetasBloco01 value no end is marked, and the next label
                        ' keeps the in-grid position. Example: with TotalCubetasBloco01 = 4 and
                        ' NumeroDeBlocos = 2, the fourth cuvette (B3) shows the next measurement
                        ' as block 2, position A2. With one block it shows "-".
                        If TotalCubetasBloco01 = 4 And NumeroDeBlocos = 2 Then
                            LabelBlocoProximaMedicao.Text = "2"
                            LabelPosicaoProximaMedicao.Text = "A2"
                        ElseIf TotalCubetasBloco01 = 4 And NumeroDeBlocos = 1 Then
                            LabelPosicaoProximaMedicao.Text = "-"
                        End If

                    Case 4 'CubetaAtual é 5
                        LabelPosicaoUltimaMedicao.Text = "B3"
                        LabelPosicaoMedicaoAtual.Text = "C2"
                        LabelPosicaoProximaMedicao.Text = "C3"

                        OvalShapeB3.BackColor = Color.Green
                        OvalShapeC2.BackColor = Color.Orange
                    ' Case 5 is the sixth cuvette, position C3. It ends block 1 only when
                    ' TotalCubetasBloco01 is 6.
                    Case 5
                        LabelPosicaoUltimaMedicao.Text = "C2"
                        LabelPosicaoMedicaoAtual.Text = "C3"

                        LabelPosicaoProximaMedicao.Text = "D2"

                        OvalShapeC2.BackColor = Color.Green
                        OvalShapeC3.BackColor = Color.Orange

                        If TotalCubetasBloco01 = 6 And NumeroDeBlocos = 2 Then 'Então Próximo = Bloco 2
                            LabelBlocoProximaMedicao.Text = "2"
                            LabelPosicaoProximaMedicao.Text = "A2"
                        ElseIf TotalCubetasBloco01 = 6 And NumeroDeBlocos = 1 Then
                            LabelPosicaoProximaMedicao.Text = "-"
                        End If

                    Case 6 'CubetaAtual é 7
                        LabelPosicaoUltimaMedicao.Text = "C3"
                        LabelPosicaoMedicaoAtual.Text = "D2"
                        LabelPosicaoProximaMedicao.Text = "D3"

                        OvalShapeC3.BackColor = Color.Green
                        OvalShapeD2.BackColor = Color.Orange
                    Case 7 'CubetaAtual é 8
                        LabelPosicaoUltimaMedicao.Text = "D2"
                        LabelPosicaoMedicaoAtual.Text = "D3"
                        ' After D3 the sequence continues at A5, so no position numbered 4 is
                        ' visited.
                        LabelPosicaoProximaMedicao.Text = "A5"

                        OvalShapeD2.BackColor = Color.Green
                        OvalShapeD3.BackColor = Color.Orange

                        ' When NumeroDeBlocos is neither 1 nor 2, neither branch matches, and the
                        ' next label keeps A5 even if this is the last cuvette of block 1.
                        If TotalCubetasBloco01 = 8 And NumeroDeBlocos = 2 Then 'Então Próximo = Bloco 2
                            LabelBlocoProximaMedicao.Text = "2"
                            LabelPosicaoProximaMedicao.Text = "A2"
                        ElseIf TotalCubetasBloco01 = 8 And NumeroDeBlocos = 1 Then
                            LabelPosicaoProximaMedicao.Text = "-"
                        End If

                    Case 8 'CubetaAtual é 9
                        LabelPosicaoUltimaMedicao.Text = "D3"
                        LabelPosicaoMedicaoAtual.Text = "A5"
                        LabelPosicaoProximaMedicao.Text = "A6"

                        OvalShapeD3.BackColor = Color.Green
                        OvalShapeA5.BackColor = Color.Orange

                    Case 9 'CubetaAtual é 10
                        LabelPosicaoUltimaMedicao.Text = "A5"
                        LabelPosicaoMedicaoAtual.Text = "A6"
                        LabelPosicaoProximaMedicao.Text = "B5"

                        OvalShapeA5.BackColor = Color.Green
                        OvalShapeA6.BackColor = Color.Orange

                        ' Example: with TotalCubetasBloco01 = 10 and two blocks, the tenth cuvette
                        ' (A6) ends block 1. The next label shows block 2, position A2, instead of
                        ' B5.
                        If TotalCubetasBloco01 = 10 And NumeroDeBlocos = 2 Then 'Então Próximo = Bloco 2
                            LabelBlocoProximaMedicao.Text = "2"
                            LabelPosicaoProximaMedicao.Text = "A2"
                        ElseIf TotalCubetasBloco01 = 10 And NumeroDeBlocos = 1 Then
                            LabelPosicaoProximaMedicao.Text = "-"
                        End If

                    Case 10 'CubetaAtual é 11
                        LabelPosicaoUltimaMedicao.Text = "A6"
                        LabelPosicaoMedicaoAtual.Text = "B5"
                        LabelPosicaoProximaMedicao.Text = "B6"

                        OvalShapeA6.BackColor = Color.Green
                        OvalShapeB5.BackColor = Color.Orange

                    Case 11 'CubetaAtual é 12
                        LabelPosicaoUltimaMedicao.Text = "B5"
                        LabelPosicaoMedicaoAtual.Text = "B6"
                        LabelPosicaoProximaMedicao.Text = "C5"

                        OvalShapeB5.BackColor = Color.Green
                        OvalShapeB6.BackColor = Color.Orange

                        ' The same end-of-block test repeats here for a 12-cuvette block 1,
                        ' replacing C5 as the next position.
                        If TotalCubetasBloco01 = 12 And NumeroDeBlocos = 2 Then 'Então Próximo = Bloco 2
                            LabelBlocoProximaMedicao.Text = "2"
                            LabelPosicaoProximaMedicao.Text = "A2"
                        ElseIf TotalCubetasBloco01 = 12 And NumeroDeBlocos = 1 Then
                            LabelPosicaoProximaMedicao.Text = "-"
                        End If

                    Case 12 'CubetaAtual é 13
                        LabelPosicaoUltimaMedicao.Text = "B6"
                        LabelPosicaoMedicaoAtual.Text = "C5"
                        LabelPosicaoProximaMedicao.Text = "C6"

                        OvalShapeB6.BackColor = Color.Green
                        OvalShapeC5.BackColor = Color.Orange

                    Case 13 'CubetaAtual é 14
                        LabelPosicaoUltimaMedicao.Text = "C5"
                        LabelPosicaoMedicaoAtual.Text = "C6"
                        LabelPosicaoProximaMedicao.Text = "D5"

                        OvalShapeC5.BackColor = Color.Green
                        OvalShapeC6.BackColor = Color.Orange

                        If TotalCubetasBloco01 = 14 And NumeroDeBlocos = 2 Then 'Então Próximo = Bloco 2
                            LabelBlocoProximaMedicao.Text = "2"
                            LabelPosicaoProximaMedicao.Text = "A2"
                        ElseIf TotalCubetasBloco01 = 14 And NumeroDeBlocos = 1 Then
                            LabelPosicaoProximaMedicao.Text = "-"
                        End If

                    Case 14 'CubetaAtual é 15
                        LabelPosicaoUltimaMedicao.Text = "C6"
                        LabelPosicaoMedicaoAtual.Text = "D5"
                        LabelPosicaoProximaMedicao.Text = "D6"

                        OvalShapeC6.BackColor = Color.Green
                        OvalShapeD5.BackColor = Color.Orange

                    ' The sixteenth cuvette is the last grid position, so the next label is set to
                    ' "-" before the test. The test below can still redirect it to block 2, A2.
                    Case 15
                        LabelPosicaoUltimaMedicao.Text = "D5"
                        LabelPosicaoMedicaoAtual.Text = "D6"
                        LabelPosicaoProximaMedicao.Text = "-"

                        OvalShapeD5.BackColor = Color.Green
                        OvalShapeD6.BackColor = Color.Orange

                        If TotalCubetasBloco01 = 16 And NumeroDeBlocos = 2 Then 'Então Próximo = Bloco 2
                            LabelBlocoProximaMedicao.Text = "2"
                            LabelPosicaoProximaMedicao.Text = "A2"
                        ElseIf TotalCubetasBloco01 = 16 And NumeroDeBlocos = 1 Then
                            LabelPosicaoProximaMedicao.Text = "-"
                        End If

                End Select
                'Salva a Medição atual em global para colocar visto quando emite a impressão das informações dos reservatórios
                posicaoBloco = LabelPosicaoMedicaoAtual.Text
            End If
        Else 'Se Ensaio for Automático e for 2 blocos
            ' Reached only when the block-1 test fails. It repeats the same sequences for block 2
            ' on the OvalShape2 shapes, and does nothing further when the run is not automatic or
            ' NumeroBlocoAtual is not 2.
            If EnsaioAutoManual = "Auto" And NumeroBlocoAtual = 2 Then
                ' All three block labels show 2 on every block-2 call. Only the first auxiliary
                ' cuvette then changes the last-block label back to 1.
                LabelBlocoUltimaMedicao.Text = 2
                LabelBlocoMedicaoAtual.Text = 2
                LabelBlocoProximaMedicao.Text = 2

                'Verifica se Executa se referencia ou auxiliar
                If Executa = "referenciais" Then
                    'Executa as referenciais

                    Select Case numeroReferenciais - 1
                        ' The block-2 reference cases match block 1 position for position and
                        ' differ only in the shapes they recolour. Like block 1, they leave
                        ' posicaoBloco unchanged.
                        Case 0 'Bloco com 2 pontos referenciais, só tem 2 cubetas
                            Select Case CubetaAtual - 1
                                Case 0 'CubetaAtual é Primeira, não tem igual
                                    LabelPosicaoMedicaoAtual.Text = "D5"
                                    LabelPosicaoProximaMedicao.Text = "D6"
                                    OvalShape2D5.BackColor = Color.Orange
                                Case 1 'CubetaAtual é a Segunda, maior que 1, então tem anterior
                                    LabelPosicaoUltimaMedicao.Text = "D5"
                                    LabelPosicaoMedicaoAtual.Text = "D6"
                                    OvalShape2D5.BackColor = Color.Green
                                    OvalShape2D6.BackColor = Color.Orange
                            End Select
                        Case 1 'Bloco com 3 pontos referenciais, só tem 4 cubetas
                            Select Case CubetaAtual - 1
                                Case 0 'CubetaAtual é Primeira, não tem igual
                                    LabelPosicaoMedicaoAtual.Text = "C5"
                                    LabelPosicaoProximaMedicao.Text = "C6"
                                    OvalShape2C5.BackColor = Color.Orange
                                Case 1 'CubetaAtual é a Segunda
                                    LabelPosicaoUltimaMedicao.Text = "C5"
                                    LabelPosicaoMedicaoAtual.Text = "C6"
                                    LabelPosicaoProximaMedicao.Text = "D5"
                                    OvalShape2C5.BackColor = Color.Green
                                    OvalShape2C6.BackColor = Color.Orange
                                Case 2 'CubetaAtual é a Terceira, temos anterior
                                    LabelPosicaoUltimaMedicao.Text = "C6"
                                    LabelPosicaoMedicaoAtual.Text = "D5"
                                    LabelPosicaoProximaMedicao.Text = "D6"
                                    OvalShape2C6.BackColor = Color.Green
                                    OvalShape2D5.BackColor = Color.Orange
                                Case 3 'CubetaAtual é a última 2
                                    LabelPosicaoUltimaMedicao.Text = "D5"
                                    LabelPosicaoMedicaoAtual.Text = "D6"
                                    OvalShape2D5.BackColor = Color.Green
                                    OvalShape2D6.BackColor = Color.Orange
                            End Select

                        ' The 4-point walk for block 2 again starts at B5 and ends at D6,
                        ' recolouring only OvalShape2 shapes.
                        Case 2 'Bloco com 4 pontos referenciais, só tem 6 cubetas
                            Select Case CubetaAtual - 1
                                Case 0 'CubetaAtual é Primeira, não tem igual
                                    LabelPosicaoMedicaoAtual.Text = "B5"
                                    LabelPosicaoProximaMedicao.Text = "B6"
                                    OvalShape2B5.BackColor = Color.Orange
                                Case 1 'CubetaAtual é a Segunda
                                    LabelPosicaoUltimaMedicao.Text = "B5"
                                    LabelPosicaoMedicaoAtual.Text = "B6"
                                    LabelPosicaoProximaMedicao.Text = "C5"
                                    OvalShape2B5.BackColor = Color.Green
                                    OvalShape2B6.BackColor = Color.Orange
                                Case 2 'CubetaAtual é a Terceira, temos anterior
                                    LabelPosicaoUltimaMedicao.Text = "B6"
                                    LabelPosicaoMedicaoAtual.Text = "C5"
                                    LabelPosicaoProximaMedicao.Text = "C6"
                                    OvalShape2B6.BackColor = Color.Green
                                    OvalShape2C5.BackColor = Color.Orange
                                Case 3 'CubetaAtual é a quarta
                                    LabelPosicaoUltimaMedicao.Text = "C5"
                                    LabelPosicaoMedicaoAtual.Text = "C6"
                                    LabelPosicaoProximaMedicao.Text = "D5"
                                    OvalShape2C5.BackColor = Color.Green
                                    OvalShape2C6.BackColor = Color.Orange
                                Case 4 'CubetaAtual é a 5
                                    LabelPosicaoUltimaMedicao.Text = "C6"
                                    LabelPosicaoMedicaoAtual.Text = "D5"
                                    LabelPosicaoProximaMedicao.Text = "D6"
                                    OvalShape2C6.BackColor = Color.Green
                                    OvalShape2D5.BackColor = Color.Orange
                                Case 5 'CubetaAtual é a última 2
                                    LabelPosicaoUltimaMedicao.Text = "D5"
                                    LabelPosicaoMedicaoAtual.Text = "D6"
                                    OvalShape2D5.BackColor = Color.Green
                                    OvalShape2D6.BackColor = Color.Orange
                            End Select
                    End Select
                Else 'Executa as auxiliares
                    ' Unlike block 1, the block-2 auxiliaries never test TotalCubetasBloco01 or
                    ' NumeroDeBlocos. The next label becomes "-" only at the sixteenth cuvette, so
                    ' a shorter block 2 ends with a grid position still shown as next.
                    Select Case CubetaAtual - 1
                        Case 0 'CubetaAtual é 1, não tem igual
                            ' The first cuvette of block 2 follows the last one of block 1, so the
                            ' last-block label is set back to 1. The last-position label is not
                            ' written and keeps the text from the previous call, so the pair reads
                            ' as the block-1 position just measured.
                            LabelBlocoUltimaMedicao.Text = 1
                            OvalShape2A2.BackColor = Color.Orange
                            LabelPosicaoMedicaoAtual.Text = "A2"
                            LabelPosicaoProximaMedicao.Text = "A3"

                        Case 1 'CubetaAtual é 2, então existe anterior.
                            LabelPosicaoUltimaMedicao.Text = "A2"
                            LabelPosicaoMedicaoAtual.Text = "A3"
                            LabelPosicaoProximaMedicao.Text = "B2"

                            OvalShape2A2.BackColor = Color.Green
                            OvalShape2A3.BackColor = Color.Orange

                        Case 2 'CubetaAtual é 3
                            LabelPosicaoUltimaMedicao.Text = "A3"
                            LabelPosicaoMedicaoAtual.Text = "B2"
                            LabelPosicaoProximaMedicao.Text = "B3"

                            OvalShape2A3.BackColor = Color.Green
                            OvalShape2B2.BackColor = Color.Orange

                        Case 3 'CubetaAtual é 4
                            LabelPosicaoUltimaMedicao.Text = "B2"
                            LabelPosicaoMedicaoAtual.Text = "B3"
                            LabelPosicaoProximaMedicao.Text = "C2"

                            OvalShape2B2.BackColor = Color.Green
                            OvalShape2B3.BackColor = Color.Orange

                        Case 4 'CubetaAtual é 5
                            LabelPosicaoUltimaMedicao.Text = "B3"
                            LabelPosicaoMedicaoAtual.Text = "C2"
                            LabelPosicaoProximaMedicao.Text = "C3"

                            OvalShape2B3.BackColor = Color.Green
                            OvalShape2C2.BackColor = Color.Orange
                        Case 5
                            LabelPosicaoUltimaMedicao.Text = "C2"
                            LabelPosicaoMedicaoAtual.Text = "C3"
                            LabelPosicaoProximaMedicao.Text = "D2"

                            OvalShape2C2.BackColor = Color.Green
                            OvalShape2C3.BackColor = Color.Orange

                        Case 6 'CubetaAtual é 7
                            LabelPosicaoUltimaMedicao.Text = "C3"
                            LabelPosicaoMedicaoAtual.Text = "D2"
                            LabelPosicaoProximaMedicao.Text = "D3"

                            OvalShape2C3.BackColor = Color.Green
                            OvalShape2D2.BackColor = Color.Orange
                        Case 7 'CubetaAtual é 8
                            LabelPosicaoUltimaMedicao.Text = "D2"
                            LabelPosicaoMedicaoAtual.Text = "D3"
                            LabelPosicaoProximaMedicao.Text = "A5"

                            OvalShape2D2.BackColor = Color.Green
                            OvalShape2D3.BackColor = Color.Orange

                        ' The block-2 walk crosses from D3 to A5 exactly as block 1 does,
                        ' recolouring OvalShape2D3 green and OvalShape2A5 orange.
                        Case 8 'CubetaAtual é 9
                            LabelPosicaoUltimaMedicao.Text = "D3"
                            LabelPosicaoMedicaoAtual.Text = "A5"
                            LabelPosicaoProximaMedicao.Text = "A6"

                            OvalShape2D3.BackColor = Color.Green
                            OvalShape2A5.BackColor = Color.Orange

                        Case 9 'CubetaAtual é 10
                            LabelPosicaoUltimaMedicao.Text = "A5"
                            LabelPosicaoMedicaoAtual.Text = "A6"
                            LabelPosicaoProximaMedicao.Text = "B5"

                            OvalShape2A5.BackColor = Color.Green
                            OvalShape2A6.BackColor = Color.Orange

                        Case 10 'CubetaAtual é 11
                            LabelPosicaoUltimaMedicao.Text = "A6"
                            LabelPosicaoMedicaoAtual.Text = "B5"
                            LabelPosicaoProximaMedicao.Text = "B6"

                            OvalShape2A6.BackColor = Color.Green
                            OvalShape2B5.BackColor = Color.Orange

                        Case 11 'CubetaAtual é 12
                            LabelPosicaoUltimaMedicao.Text = "B5"
                            LabelPosicaoMedicaoAtual.Text = "B6"
                            LabelPosicaoProximaMedicao.Text = "C5"

                            OvalShape2B5.BackColor = Color.Green
                            OvalShape2B6.BackColor = Color.Orange

                        Case 12 'CubetaAtual é 13
                            LabelPosicaoUltimaMedicao.Text = "B6"
                            LabelPosicaoMedicaoAtual.Text = "C5"
                            LabelPosicaoProximaMedicao.Text = "C6"

                            OvalShape2B6.BackColor = Color.Green
                            OvalShape2C5.BackColor = Color.Orange

                        Case 13 'CubetaAtual é 14
                            LabelPosicaoUltimaMedicao.Text = "C5"
                            LabelPosicaoMedicaoAtual.Text = "C6"
                            LabelPosicaoProximaMedicao.Text = "D5"

                            OvalShape2C5.BackColor = Color.Green
                            OvalShape2C6.BackColor = Color.Orange

                        Case 14 'CubetaAtual é 15
                            LabelPosicaoUltimaMedicao.Text = "C6"
                            LabelPosicaoMedicaoAtual.Text = "D5"
                            LabelPosicaoProximaMedicao.Text = "D6"

                            OvalShape2C6.BackColor = Color.Green
                            OvalShape2D5.BackColor = Color.Orange

                        ' At the sixteenth cuvette the grid is exhausted, so "-" marks that no
                        ' further position follows in block 2.
                        Case 15
                            LabelPosicaoUltimaMedicao.Text = "D5"
                            LabelPosicaoMedicaoAtual.Text = "D6"
                            LabelPosicaoProximaMedicao.Text = "-"

                            OvalShape2D5.BackColor = Color.Green
                            OvalShape2D6.BackColor = Color.Orange
                    End Select
                    ' The position is stored with a "2" prefix, so block-2 position B3 becomes
                    ' "2B3", while block 1 stores the bare position; the prefix keeps the two
                    ' blocks apart in posicaoBloco. The value is also written when no case
                    ' matched, in which case it repeats the label's earlier text.
                    posicaoBloco = "2" + LabelPosicaoMedicaoAtual.Text
                End If
            End If
        End If
    End Sub
End Class
