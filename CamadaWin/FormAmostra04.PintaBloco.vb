' Paints the oval shapes of two blocks on this form so that one block shows which of its eight
' positions come before this sample and which ones this sample fills. PintaBloco first asks
' FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra for a starting slot, using NumeroDestaAmostra
' and the block number in FormGeral.numeroDoBlocoA_04, and stores it in selecaoIncial. It then
' greys all sixteen ovals and picks the colours by three nested lookups: the block number, the
' starting slot, and the text of ComboBoxNumeroDiluicaoBloco. For block 1 only,
' FormGeral.numeroPadroesPorBloco then paints the last one to three ovals black over whatever
' colour they already had. The method reads FormGeral state and the combo box, and writes only the
' BackColor of the ovals.
Imports CamadaBLL
Imports CamadaDTO
Partial Public Class FormAmostra04
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Colours come from fixed case tables rather than arithmetic, but every table follows one
    ''' rule. In both blocks the ovals are read in the order A1, B1, C1, D1, A4, B4, C4, D4, and A1
    ''' turns yellow whenever a case matches. For block 1, with starting slot s and combo count n,
    ''' ovals 2 through s+1 are beige and the next n are red. So s=2, n=3 gives B1 and C1 beige and
    ''' D1, A4, B4 red. Block 2 uses a beige run one shorter, covering ovals 2 through s, so red
    ''' starts at oval s+1. Cases stop where red would pass the eighth oval, so the largest n is 7-s
    ''' in block 1 and 8-s in block 2.
    ''' </summary>
    Public Sub PintaBloco()

        ' Holds the number of standards for block 1. It is only assigned and read inside the block
        ' 1 branch.
        Dim IndexPadrões As Integer
        ' selecaoIncial is not declared in this method, and each call overwrites it, so any other
        ' reader sees the slot from the latest paint. Its value selects one of the case groups "1"
        ' to "7" below. Any other value matches no group and leaves the ovals grey, apart from the
        ' black standards in block 1.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_04)

        ' Every oval of both blocks is reset to LightGray before anything is painted. A later call
        ' with a smaller count or another block would otherwise leave red or beige ovals from an
        ' earlier call on screen. Because of this reset, only the selected block is ever coloured.
        OvalShapeA1.BackColor = Color.LightGray
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray


        OvalShapeA4.BackColor = Color.LightGray
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray


        ' The ovals whose names start with OvalShape2 belong to block 2. They are greyed here even
        ' when block 1 is painted, so switching blocks clears the other block.
        OvalShape2A1.BackColor = Color.LightGray
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray

        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray

        ' The block number is matched against the string labels "1" and "2". Any other value
        ' leaves all sixteen ovals LightGray.
        Select Case FormGeral.numeroDoBlocoA_04
            Case "1"
                ' Block 1: selecaoIncial picks the table. Each table below marks s beige ovals
                ' after the yellow A1, then counts reds from oval s+2.
                Select Case selecaoIncial

                    ' s=1: only B1 is beige, and red starts at C1. Counts "1" to "6" are accepted;
                    ' "6" turns every remaining oval red, from C1 through D4. Example: "3" gives
                    ' C1, D1 and A4 red, while B4, C4 and D4 stay grey.
                    Case "1"
                        ' The combo text must match exactly. Empty text or any label outside the
                        ' listed ones matches no case, so even A1 stays grey.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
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
                                OvalShapeD4.BackColor = Color.Red
                        End Select

                    ' s=2: B1 and C1 are beige, and red starts at D1. At most five reds fit, so
                    ' "5" reaches D4. Example: "2" gives D1 and A4 red, and B4 through D4 stay
                    ' grey.
                    Case "2"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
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


                    ' s=3: B1 through D1 are beige, and red starts at A4. Counts "1" to "4" are
                    ' listed. Example: "2" gives A4 and B4 red, with C4 and D4 left grey.
                    Case "3"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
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


                    ' s=4: the beige run reaches A4, and red starts at B4. Only three ovals
                    ' remain, so counts go up to "3".
                    Case "4"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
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
                    ' s=5: beige runs through B4, and red starts at C4. Only counts "1" and "2"
                    ' fit.
                    Case "5"

                        Select Case ComboBoxNumeroDiluicaoBloco.Text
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


                    ' s=6: beige runs through C4, and only D4 can be red, so only count "1" is
                    ' listed.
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
                                OvalShapeD4.BackColor = Color.Red
                        End Select

                    ' s=7 paints exactly what s=6 with count "1" paints: beige from B1 through C4
                    ' and D4 red. The beige run stops at C4 here instead of growing, because D4 is
                    ' the last oval.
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

                ' The standards count is read only for block 1. Block 2 has no matching step.
                IndexPadrões = FormGeral.numeroPadroesPorBloco

                ' Black is applied after the red and beige, so it overrides them on the same
                ' ovals. The ovals are counted back from D4. Example: s=5 with count "2" first
                ' makes C4 and D4 red; two standards then turn both black. The Integer is compared
                ' with the string labels; the strings are converted for the comparison. Values
                ' other than 1, 2 or 3 leave the earlier colours unchanged.
                Select Case IndexPadrões


                    ' One standard takes only the last oval, D4.
                    Case "1"

                        OvalShapeD4.BackColor = Color.Black

                    ' Two standards take C4 and D4.
                    Case "2"
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black

                    ' Three standards take B4, C4 and D4, the last three positions of block 1.
                    Case "3"
                        OvalShapeB4.BackColor = Color.Black
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black

                End Select

            ' Block 2 paints only yellow, beige and red, with no black standards step. The block 1
            ' ovals keep the LightGray set at the top.
            Case "2"
                ' Block 2: after the yellow 2A1, s-1 ovals are beige, and red starts at oval s+1.
                ' This layout runs one beige oval shorter than block 1 for the same slot.
                Select Case selecaoIncial

                    ' s=1: there is no beige oval, and red starts right after 2A1 at 2B1. Counts
                    ' "1" to "7" are accepted; "7" fills 2B1 through 2D4.
                    Case "1"
                        ' As in block 1, combo text outside the listed labels leaves every block 2
                        ' oval grey, including 2A1.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text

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


                    ' s=2: only 2B1 is beige, and red starts at 2C1, with up to six reds. Example:
                    ' "4" gives 2C1, 2D1, 2A4 and 2B4 red, with 2C4 and 2D4 left grey.
                    Case "2"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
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


                    ' s=3: 2B1 and 2C1 are beige, and red starts at 2D1. Counts "1" to "5" are
                    ' listed, and "5" reaches 2D4.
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
                                OvalShape2D4.BackColor = Color.Red
                        End Select

                    ' s=4: beige covers 2B1 through 2D1, and red starts at 2A4. Up to four reds
                    ' fill the 4-column ovals.
                    Case "4"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text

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

                    ' s=5: beige reaches 2A4, and red starts at 2B4. Counts go up to "3", which
                    ' ends at 2D4.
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
                                OvalShape2D4.BackColor = Color.Red

                        End Select

                    ' s=6: beige reaches 2B4, and red starts at 2C4. Only counts "1" and "2" fit.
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
                                OvalShape2D4.BackColor = Color.Red

                        End Select

                    ' s=7: beige runs from 2B1 through 2C4, and only 2D4 can be red, so count "1"
                    ' is the sole case. Block 2 therefore has a distinct layout for every slot
                    ' from 1 to 7, unlike block 1.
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

                                OvalShape2D4.BackColor = Color.Red

                        End Select
                End Select

        End Select

    End Sub

End Class
