' Paints this form's sixteen circle shapes to show where the current sample sits inside a block
' and which circles it takes up. PintaBloco asks FormGeral.frmchild4 for a position value for
' NumeroDestaAmostra in the block named by FormGeral.numeroDoBlocoA_08, keeps it in selecaoIncial,
' and then resets every circle to light gray. It then colours only one of two eight-circle groups,
' chosen by the block number, using a fixed table keyed by selecaoIncial and the count in
' ComboBoxNumeroDiluicaoBloco. The method reads shared values from FormGeral, so they need to be
' set before it runs, and it repaints everything from scratch on each call.
Partial Public Class FormAmostra08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the picture in three steps: compute the position, gray out every circle, then paint
    ''' yellow, beige, red and, for block 1 only, black circles. Within each group the circles are
    ''' read in the order A1, B1, C1, D1, A4, B4, C4, D4, so the "1" column is filled before the "4"
    ''' column. A block, position or count outside the handled cases paints nothing, and every
    ''' circle stays gray.
    ''' </summary>
    Public Sub PintaBloco()

        ' The result goes into the form-level selecaoIncial rather than a local, so it is still
        ' available after this call. The same block number passed here also picks the circle group
        ' below, so the position and the group always refer to the same block.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_08)

        ' Every branch below sets only the circles it colours. This reset is what clears colours
        ' left over from an earlier call; without it, a smaller count would leave stale red
        ' circles behind.
        OvalShapeA1.BackColor = Color.LightGray
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray

        ' Second column of the first group, continuing the A1..D1 sequence as positions five to
        ' eight.
        OvalShapeA4.BackColor = Color.LightGray
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray

        ' The second group is cleared too, even though only one group is painted. After switching
        ' from block 2 to block 1, the circles of block 2 therefore go back to gray.
        OvalShape2A1.BackColor = Color.LightGray
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray

        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray

        ' Only the text values "1" and "2" are handled. Any other block number leaves both groups
        ' fully gray after the reset above.
        Select Case FormGeral.numeroDoBlocoA_08

            ' Layout of block 1: A1 is yellow, then selecaoIncial beige circles, then as many red
            ' circles as ComboBoxNumeroDiluicaoBloco states. For example, selecaoIncial 3 with
            ' count 2 gives A1 yellow, B1 C1 D1 beige, A4 B4 red, and C4 D4 left gray for the
            ' black step further down.
            Case "1"

                ' Values 1 to 7 are handled. The largest accepted count is seven minus
                ' selecaoIncial (for example 6 for position 1 and 3 for position 4), because the
                ' red run must fit in the circles left after the beige ones.
                Select Case selecaoIncial

                    Case "1"

                        ' The combo box text is matched literally, so "1" to "6" work here. Any
                        ' other text, including a blank box or a value with spaces, matches no
                        ' case, and all circles stay gray, the yellow A1 included.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                ' Position 1 with count 1: one beige circle (B1), and the single
                                ' red circle lands on the third slot, C1.
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red

                            Case "2"

                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red

                            Case "3"

                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                ' The red run has used C1 and D1, so it wraps to the second column
                                ' and continues with A4.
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

                            Case "6"

                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                                ' Count 6 fills every circle from C1 to D4 with red. This is the
                                ' largest count position 1 accepts in block 1.
                                OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Position 2 adds a second beige circle (C1), so red starts at D1 and at most
                    ' five counts fit.
                    Case "2"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                ' One red circle at D1, the fourth slot: yellow plus two beige
                                ' plus one red.
                                OvalShapeD1.BackColor = Color.Red

                            Case "2"

                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red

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
                                ' Count 5 reaches D4, the last circle, so it is the largest count
                                ' here.
                                OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Position 3 makes B1 to D1 beige, so red starts at A4 and at most four counts
                    ' fit.
                    Case "3"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                ' First red circle on A4: with three beige circles, the red run
                                ' starts on the second column.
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
                                ' Four red circles fill A4 to D4, which exhausts the group.
                                OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Position 4 turns A4 beige as well, so red starts at B4 and at most three
                    ' counts fit.
                    Case "4"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                ' Count 1 places one red circle on B4. For example, if
                                ' numeroPadroesPorBloco is "3", the black step then repaints it,
                                ' leaving no red visible.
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
                                ' Count 3 paints B4, C4 and D4 red, the last three circles of the
                                ' group.
                                OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Position 5 makes five circles beige (B1 to B4), so only C4 and D4 are left
                    ' for red, and counts 1 and 2 are accepted.
                    Case "5"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                ' Count 1 places the single red circle on C4.
                                OvalShapeC4.BackColor = Color.Red

                            Case "2"

                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Red
                                ' Count 2 fills both remaining circles, C4 and D4.
                                OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Position 6 makes six circles beige (B1 to C4), leaving only D4, so count 1
                    ' is the only case handled.
                    Case "6"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Beige
                                ' D4 is the only red circle. A numeroPadroesPorBloco of "1" or
                                ' more repaints it black right after.
                                OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Position 7 paints the same layout as position 6: six beige circles and a
                    ' single red D4 with count 1.
                    Case "7"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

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

                ' Runs after the position table and regardless of which table case matched, so
                ' black overwrites whatever colour the last circles were given. Values "1" to "3"
                ' blacken that many circles, counted back from D4. Any other value leaves the
                ' circles as painted. Only block 1 has this step.
                Select Case FormGeral.numeroPadroesPorBloco

                    Case "1"

                        ' One circle: only D4 is painted black.
                        OvalShapeD4.BackColor = Color.Black

                    Case "2"

                        ' Two circles: C4 and D4 become black, overriding any red or beige set
                        ' above.
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black

                    Case "3"

                        ' Three circles: B4 to D4 become black. With position 1 and count 6, for
                        ' example, only C1 to A4 stay red.
                        OvalShapeB4.BackColor = Color.Black
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black

                End Select

            ' Layout of block 2: A1 is yellow, then selecaoIncial minus one beige circles, then
            ' the red run. Each position therefore starts one circle earlier than in block 1, and
            ' counts one greater are accepted. No black step follows for this group.
            Case "2"
                Select Case selecaoIncial

                    ' Position 1 has no beige circles, so red starts right after the yellow circle
                    ' at 2B1, and counts 1 to 7 are accepted.
                    Case "1"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                OvalShape2A1.BackColor = Color.Yellow
                                ' Count 1 gives a single red circle directly next to the yellow
                                ' one.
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
                                ' Count 4 fills the first column and wraps to 2A4, the first
                                ' circle of the second column.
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


                            ' Count 7 turns all seven circles after the yellow one red, so the
                            ' whole group is yellow and red.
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

                    ' Position 2 makes 2B1 beige, so red starts at 2C1 and counts 1 to 6 are
                    ' accepted.
                    Case "2"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                ' Count 1: yellow, one beige, one red, with the remaining five
                                ' circles left gray.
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
                                ' Count 6 reaches 2D4, the last circle, so it is the largest count
                                ' for this position.
                                OvalShape2D4.BackColor = Color.Red

                        End Select

                    ' Position 3 makes 2B1 and 2C1 beige, so red starts at 2D1 and counts 1 to 5
                    ' are accepted.
                    Case "3"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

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
                                ' Count 2: red on 2D1 and then wraps to 2A4.
                                OvalShape2A4.BackColor = Color.Red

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
                                ' Count 5 runs from 2D1 to 2D4, filling the group.
                                OvalShape2D4.BackColor = Color.Red

                        End Select


                    ' Position 4 makes the whole first column after the yellow circle beige, so
                    ' red starts at 2A4. For example, count 3 gives 2A4, 2B4 and 2C4 red, and 2D4
                    ' stays gray.
                    Case "4"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                ' Count 1 puts the only red circle at the top of the second
                                ' column.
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
                                ' Count 4 makes the whole second column red.
                                OvalShape2D4.BackColor = Color.Red


                        End Select

                    ' Position 5 also turns 2A4 beige, so red starts at 2B4 and counts 1 to 3 are
                    ' accepted.
                    Case "5"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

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
                                ' Count 3 fills 2B4 to 2D4, the remaining circles.
                                OvalShape2D4.BackColor = Color.Red


                        End Select

                    ' Position 6 makes 2B1 to 2B4 beige, leaving 2C4 and 2D4, so counts 1 and 2
                    ' are accepted.
                    Case "6"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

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
                                ' Count 2 takes both remaining circles, 2C4 and 2D4.
                                OvalShape2D4.BackColor = Color.Red


                        End Select


                    ' Position 7 makes six circles beige, leaving only 2D4 for red, so count 1 is
                    ' the only case handled. Any other count leaves the whole group gray.
                    Case "7"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Beige
                                OvalShape2C4.BackColor = Color.Beige
                                ' 2D4 is the final circle of the group, so it is the only place
                                ' the single red circle can go.
                                OvalShape2D4.BackColor = Color.Red


                        End Select

                End Select
        End Select

    End Sub
End Class
