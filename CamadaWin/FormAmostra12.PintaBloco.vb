' Paints two sets of eight oval shapes to show where this sample sits in a block. PintaBloco reads
' its inputs at the moment it runs: the offset from
' FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra, the area number FormGeral.numeroDoBlocoA_12,
' the count text in ComboBoxNumeroDiluicaoBloco and, for area 1, FormGeral.numeroPadroesPorBloco.
' It first turns all sixteen shapes light gray. It then colors one area with a yellow first shape,
' a beige run whose length comes from the offset, and a red run whose length is the chosen count.
' In area 1 only, it then paints the last one to three shapes black.
Partial Public Class FormAmostra12
    Inherits Form

    ''' <summary>
    ''' The shapes change only when this method runs, so it has to be called again after the sample
    ''' number, the area number, the pattern count or the combo text changes. It returns nothing. It
    ''' calls calculaEspacoNoBlocoPorAmostra once, with NumeroDestaAmostra and the current area
    ''' number, and stores the result in selecaoIncial. That value and the combo text then pick one
    ''' fixed pattern out of the nested Select Case blocks below. Both areas read the shapes in the
    ''' same order: A1, B1, C1, D1, A4, B4, C4, D4.
    ''' </summary>
    Sub PintaBloco()
        'Pegando as posições iniciais e finais em cada bloco
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_12)

        'Colocando tudo em cinza claro (zero)
        OvalShapeA1.BackColor = Color.LightGray
        ' The reset runs before any branch because each branch colors only the shapes it needs.
        ' Without it, a longer red run from an earlier call would still show after a shorter count
        ' was chosen. For example, six reds followed by two would leave four stale red shapes.
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray
        OvalShapeA4.BackColor = Color.LightGray
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray

        ' The second area is grayed on every call, even when area 1 is painted. Switching
        ' FormGeral.numeroDoBlocoA_12 from 2 to 1 therefore wipes the old area 2 colors, and only
        ' one area is colored at a time.
        OvalShape2A1.BackColor = Color.LightGray
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray
        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray

        ' Only the values 1 and 2 have a branch. Any other area number, including zero, leaves all
        ' sixteen shapes light gray and skips the black step. That black step sits inside the Case
        ' 1 branch.
        Select Case FormGeral.numeroDoBlocoA_12
            'OK
            Case 1

                ' In area 1 the offset s gives s beige shapes from B1 onward, so the first red
                ' shape is at position s+2. The largest count that fits is 7-s. Example: s=3 makes
                ' B1, C1 and D1 beige, and the reds start at A4, so "4" fills A4 through D4. An
                ' offset outside 1 to 7 matches no case and leaves area 1 gray.
                Select Case selecaoIncial 'Tipo de diluição Exemplo 1/1
                    'OK
                    Case 1

                        ' The combo text is matched as an exact string, so it must be a bare digit
                        ' from "1" to "6" here. Empty text, "0", "7" or text with spaces matches
                        ' nothing, and the whole area stays gray, including A1.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text  'PARTE 1
                            'Pintando a área para todas as dispensaçãoes
                            Case "1"
                                ' Every matched case in both areas sets the first shape yellow.
                                ' Here one beige shape at B1 and one red at C1 follow it.
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red

                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red

                            ' Each higher count keeps the same yellow and beige prefix and adds
                            ' the next shape in the row order as red. "3" therefore ends at A4,
                            ' after crossing from the D1 shape to the A4 shape.
                            Case "3"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red

                            Case "4"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red

                            Case "5"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red


                            ' "6" is the largest count for offset 1, because six reds from C1
                            ' reach D4, the last of the eight shapes.
                            Case "6"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                                OvalShapeD4.BackColor = Color.Red


                        End Select
                        'OK
                    Case 2
                        ' With offset 2, B1 and C1 are beige and the reds start at D1. Counts "1"
                        ' to "5" are handled, and "5" ends at D4.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 2
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red

                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red

                            ' Worked case: offset 2 with "3" gives yellow A1, beige B1 and C1, red
                            ' D1, A4 and B4. C4 and D4 stay gray, unless the black step below
                            ' paints them.
                            Case "3"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red

                            Case "4"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red

                            Case "5"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                                OvalShapeD4.BackColor = Color.Red


                        End Select
                        'OK
                    Case 3
                        ' With offset 3, three beige shapes run from B1 to D1 and the reds start
                        ' at A4. Counts "1" to "4" are handled.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 3
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Red

                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red

                            Case "3"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red

                            Case "4"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                                OvalShapeD4.BackColor = Color.Red

                        End Select
                        'OK
                    Case 4
                        ' With offset 4, the beige run reaches A4 and the reds start at B4. Only
                        ' counts "1" to "3" fit in the remaining shapes.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 4
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Red

                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red

                            Case "3"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                                OvalShapeD4.BackColor = Color.Red

                        End Select
                        'OK
                    Case 5
                        ' With offset 5, beige covers B1 through B4 and the reds start at C4. Only
                        ' "1" and "2" are handled.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 5
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Red

                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Red
                                OvalShapeD4.BackColor = Color.Red

                        End Select
                        'OK
                    Case 6
                        ' With offset 6, six beige shapes fill B1 through C4, and only D4 can be
                        ' red. That is why "1" is the only case.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 6
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Beige
                                OvalShapeD4.BackColor = Color.Red


                        End Select
                        'OK
                    Case 7
                        ' Offset 7 paints exactly the same result as offset 6: yellow A1, beige B1
                        ' through C4, and red D4.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 7
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Beige
                                OvalShapeD4.BackColor = Color.Red

                        End Select

                End Select

                ' This runs after the offset and count selection, whether or not a case matched
                ' there. It paints black backwards from D4, one to three shapes, and overwrites
                ' red, beige or gray. Any other pattern count adds no black.
                Select Case FormGeral.numeroPadroesPorBloco
                    'Parte final
                    Case 1
                        OvalShapeD4.BackColor = Color.Black
                    Case 2
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                    ' Worked case: offset 1 with "6" makes C1 through D4 red. A pattern count of 3
                    ' then turns B4, C4 and D4 black, which leaves three red shapes visible.
                    Case 3
                        OvalShapeB4.BackColor = Color.Black
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                End Select

                'SEGUNDA ÁREA
            Case 2
                ' Area 2 uses one fewer beige shape than area 1: offset s gives s-1 beige shapes,
                ' and the first red is at position s+1. The largest count is 8-s. This branch has
                ' no black step, so numeroPadroesPorBloco has no effect here.
                Select Case selecaoIncial 'Tipo de diluição Exemplo 1/1
                    'OK
                    Case 1

                        ' With offset 1 there is no beige at all. The reds start right after the
                        ' yellow A1, so counts "1" to "7" are handled.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 2 no case Area 2
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Red

                            Case "2"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red

                            Case "3"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red

                            Case "4"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red

                            Case "5"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red


                            Case "6"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red

                            ' "7" is the only count in either area that fills every shape after
                            ' the yellow one with red.
                            Case "7"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red

                        End Select
                        'OK
                    Case 2
                        ' With offset 2, one beige shape at B1 is followed by reds from C1. This
                        ' matches the area 1 pattern for offset 1, but here the count runs up to
                        ' "6".
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 2
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red

                            Case "2"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red

                            Case "3"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red

                            Case "4"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red


                            ' The blank line after this Case has no effect. "5" paints reds from
                            ' C1 through C4 and leaves D4 gray.
                            Case "5"

                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red

                            Case "6"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red

                        End Select
                        'OK
                    Case 3
                        ' With offset 3, B1 and C1 are beige and the reds start at D1. Counts "1"
                        ' to "5" are handled, and "5" ends at D4.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 3
                            Case "1"

                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Red

                            Case "2"

                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red

                            ' Worked case: offset 3 with "3" gives yellow 2A1, beige 2B1 and 2C1,
                            ' red 2D1, 2A4 and 2B4. The last two shapes stay gray.
                            Case "3"

                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red


                            Case "4"

                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red


                            Case "5"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red
                        End Select
                    ' With offset 4, beige runs from B1 to D1 and the reds start at A4. Up to four
                    ' reds fit, ending at D4.
                    Case 4
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 4
                            Case "1"

                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Red

                            Case "2"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red


                            Case "3"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red


                            Case "4"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red

                        End Select
                        'OK
                    Case 5
                        ' With offset 5, the beige run also covers A4, and the reds start at B4.
                        ' Counts "1" to "3" are handled.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 5
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Red


                            Case "2"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red


                            Case "3"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red

                        End Select
                        'OK
                    Case 6
                        ' With offset 6, beige fills B1 through B4, and the reds start at C4. Only
                        ' "1" and "2" are handled.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text 'PARTE 6
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Beige
                                OvalShape2C4.BackColor = Color.Red

                            Case "2"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Beige
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red

                        End Select
                        'OK
                    Case 7
                        ' With offset 7, beige fills B1 through C4, and the single red is D4. Any
                        ' count other than "1" leaves area 2 gray.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Beige
                                OvalShape2C4.BackColor = Color.Beige
                                ' This is the last shape in the row order. Because area 2 has no
                                ' black step, it keeps the red set here.
                                OvalShape2D4.BackColor = Color.Red

                        End Select

                End Select


        End Select

    End Sub
End Class
