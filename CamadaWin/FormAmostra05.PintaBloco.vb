Imports CamadaBLL
Imports CamadaDTO
Partial Public Class FormAmostra05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints the plate picture for this sample. Yellow marks the first well, beige the wells
    ''' between it and the sample's dilutions, and red the dilution wells. In the first block, black
    ''' marks the wells held for standards. The method reads the chosen block, the standards count
    ''' and the dilution combo box each time it runs, so call it again after any of them changes.
    ''' </summary>
    Sub PintaBloco()
        ' Every colour choice below depends on selecaoIncial. Its cases run from 1 to 7, and any
        ' other value leaves the chosen block gray. The call also takes the block number, so the
        ' block must be chosen before this method runs.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_05)

        ' Both blocks are reset to gray before painting, so no colour from an earlier call or from
        ' the other block survives. Only the wells in columns 1 and 4 are touched; the rest of the
        ' plate keeps whatever colour it already has.
        OvalShapeA1.BackColor = Color.LightGray
        ' Clearing each well matters because the colour cases below write only up to the last red
        ' well. With selecaoIncial 1 and one dilution, D1 through D4 are never written, so without
        ' this step they would keep any red from a larger count on an earlier call.
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray

        ' The four column 4 wells of the first block are also the standard wells, so this reset is
        ' what removes black left by an earlier call. For example, a call with three standards and
        ' then one with one standard leaves only D4 black, not B4 to D4.
        OvalShapeA4.BackColor = Color.LightGray
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray

        ' The second block is cleared on every call, even while block 1 is chosen. The Select
        ' below writes only one block, so this reset is the only place where the other block's
        ' wells change back.
        OvalShape2A1.BackColor = Color.LightGray
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray

        ' Wells 2A4 to 2D4 have no standards step. After this reset they can only turn yellow,
        ' beige or red, and only through the Case 2 branch.
        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray


        ' Only block numbers 1 and 2 paint anything. Any other value leaves all sixteen wells gray
        ' after the reset above.
        Select Case FormGeral.numeroDoBlocoA_05
            ' This branch tests the same FormGeral.numeroDoBlocoA_05 value that was passed to
            ' calculaEspacoNoBlocoPorAmostra above. The position count and the wells painted
            ' therefore refer to the same block.
            Case 1
                ' In the first block the eight wells are read in the order A1, B1, C1, D1, A4, B4,
                ' C4, D4, and A1 is always yellow. For selecaoIncial 1 to 6, positions 2 to
                ' selecaoIncial+1 are beige and the red dilution run starts at position
                ' selecaoIncial+2. For example, selecaoIncial 2 with three dilutions gives A1
                ' yellow, B1 and C1 beige, and D1, A4, B4 red. Each case offers at most 7 -
                ' selecaoIncial dilutions, so the red run never goes past D4.
                Select Case selecaoIncial
                    ' Here B1 is the only beige well. Six dilutions run C1, D1, A4, B4, C4 and D4,
                    ' which are all the wells left after A1 and B1.
                    Case 1
                        ' The combo box text is matched as a string, so only the exact digits
                        ' listed here match. Text such as " 2" or "02", or an empty box, falls
                        ' through. A dilution count with no case here paints nothing, and that
                        ' includes a count too large for the starting position. In that case the
                        ' block stays all gray and even A1 does not turn yellow.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' Visual Basic Select Case does not fall through. Each branch below
                            ' therefore writes A1, B1 and C1 again and adds one more red well per
                            ' extra dilution, instead of building on the branch above it.
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                            ' A4 is the fifth position. After D1 the order jumps from column 1 to
                            ' column 4, so a third dilution lands at the top of column 4 and never
                            ' in columns 2 or 3.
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
                            ' Five dilutions reach C4 and leave D4 gray. If one standard is set,
                            ' D4 then turns black. If two are set, C4 also turns from red to
                            ' black, which leaves four red wells.
                            Case "5"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                            ' Six is the largest count for this start because C1 to D4 are six
                            ' wells. With three standards, B4, C4 and D4 later turn black, so only
                            ' C1, D1 and A4 stay red.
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
                    ' Two beige wells, B1 and C1, put the first red well at D1, position 4. Five
                    ' dilutions then reach D4, so text "6" has no branch here.
                    Case 2
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' One dilution gives red only at D1, which is position selecaoIncial +
                            ' 2 with selecaoIncial 2.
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
                    ' Beige covers all of column 1 below A1, B1 to D1. The red run therefore
                    ' begins at A4, and four dilutions fill column 4 exactly.
                    Case 3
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
                            ' All of column 4 is red here. Any standards count from 1 to 3 later
                            ' blacks out one to three of these red wells, and with three standards
                            ' only A4 remains red.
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
                    ' Beige reaches A4, so red starts at B4. B4 is also the first standard well
                    ' when numeroPadroesPorBloco is 3, and in that case every red well from this
                    ' branch becomes black.
                    Case 4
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
                    ' Red starts at C4, so only C4 and D4 can hold dilutions. Two standards cover
                    ' both of them, and one standard covers D4.
                    Case 5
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
                    ' From selecaoIncial 6 on, only a single dilution fits in the first block, and
                    ' it always lands on D4.
                    Case 6
                        ' D4 is the only red well from this start. Any standards count from 1 to 3
                        ' turns it black, so in the first block no red shows when standards are
                        ' set.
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
                    ' With selecaoIncial 7 only one dilution fits, and the wells end up the same
                    ' as with selecaoIncial 6: B1 through C4 beige and D4 red.
                    Case 7
                        ' The colour writes in this branch match the Case 6 branch write for
                        ' write. Changing one without the other makes selecaoIncial 6 and 7 paint
                        ' differently.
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

                ' This step runs after the dilution colours, so the black standard wells overwrite
                ' any red or beige already painted on B4, C4 or D4. If it ran before the Select on
                ' selecaoIncial, the dilution colours would hide the standards. Any value other
                ' than 1, 2 or 3, including 0, marks no standards. Only the first block gets this
                ' step.
                Select Case FormGeral.numeroPadroesPorBloco
                    ' numeroPadroesPorBloco is read from FormGeral on each call. A change to the
                    ' standards count made elsewhere shows here only when this method runs again.
                    Case 1
                        ' One standard takes D4, the last well. Each further standard claims the
                        ' well before it, so three standards cover B4, C4 and D4.
                        OvalShapeD4.BackColor = Color.Black
                    ' Two standards take C4 and D4. With selecaoIncial 1 and six dilutions, C1,
                    ' D1, A4 and B4 stay red.
                    Case 2
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                    ' Three standards, B4 to D4, are the most this step marks. A count of 4 or
                    ' more matches no branch, and then no well turns black.
                    Case 3
                        OvalShapeB4.BackColor = Color.Black
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                End Select

            ' The second block has no standards step, so all eight of its wells can carry dilution
            ' colours. selecaoIncial 1 with seven dilutions fills 2B1 through 2D4 with red.
            Case 2
                ' The second block uses the same eight-well order with the 2 prefix. Here the red
                ' run starts one well earlier than in the first block: positions 2 to
                ' selecaoIncial are beige and red starts at selecaoIncial+1. For example,
                ' selecaoIncial 2 with three dilutions gives 2A1 yellow, 2B1 beige, and 2C1, 2D1,
                ' 2A4 red. At most 8 - selecaoIncial dilutions fit, so selecaoIncial 1 allows up
                ' to seven.
                Select Case selecaoIncial
                    ' This branch has no beige well, so the number of red wells equals the
                    ' dilution count. For example, text "3" gives 2B1, 2C1 and 2D1.
                    Case 1
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow
                                ' One dilution is 2B1, the well right after yellow 2A1, at
                                ' position selecaoIncial + 1 with selecaoIncial 1.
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
                            ' Seven dilutions occur only in the second block. Every first-block
                            ' branch stops at six or fewer because its red run starts one position
                            ' later.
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


                    ' Block 2 with selecaoIncial 2 gives the same dilution layout as block 1 with
                    ' selecaoIncial 1: one beige well, red from the third position and up to six
                    ' dilutions. The same one-step shift pairs the other starts. For example,
                    ' block 2 start 4 and block 1 start 3 both begin red at the top of column 4.
                    Case 2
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

                    ' Here 2B1 and 2C1 are beige and red begins at 2D1. Five dilutions then run
                    ' 2D1, 2A4, 2B4, 2C4 and 2D4.
                    Case 3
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


                    ' Beige fills the rest of column 1, so red starts at 2A4. From one to four
                    ' dilutions stay inside the second block's column 4.
                    Case 4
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

                    ' Red starts at 2B4. Text "3" fills 2B4, 2C4 and 2D4, and any larger count has
                    ' no branch, so it leaves the block gray.
                    Case 5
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

                    ' Beige runs through 2B4. One dilution makes only 2C4 red, and two dilutions
                    ' make 2C4 and 2D4 red.
                    Case 6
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

                    ' With selecaoIncial 7 only one dilution fits: 2B1 through 2C4 are beige and
                    ' 2D4 is red.
                    Case 7
                        ' Unlike the first block's Case 7, this branch keeps the selecaoIncial + 1
                        ' rule: the red well falls at position 8, which is 2D4, the last well.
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
