Partial Public Class FormAmostra14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints the wells of both blocks for the current sample. Wells are read in the order A1,
    ''' B1, C1, D1, A4, B4, C4, D4. In every painted pattern A1 is yellow, beige marks the wells
    ''' between A1 and the first dilution, and red marks one well per dilution. Only the block,
    ''' start and dilution combinations listed below are painted; any other combination leaves the
    ''' wells grey.
    ''' </summary>
    Public Sub PintaBloco()

        ' The result is matched as text against "1" to "7". A value outside that range matches no
        ' case, so no sample wells are coloured in either block.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_14)

        'F- limpa as corres da linha
        OvalShapeA1.BackColor = Color.LightGray
        ' The rest of the first column is reset well by well because the branches below write only
        ' the wells their pattern reaches. Without this, choosing 2 dilutions after 6 at block 1
        ' start 1 would leave A4 to D4 still red from the earlier call.
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray
        ' A4 to D4 are also the wells the standards step paints black. Resetting them here lets a
        ' smaller standards count take effect: going from 3 standards to 1 returns B4 and C4 to
        ' grey before D4 is blackened again.
        OvalShapeA4.BackColor = Color.LightGray
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray

        ' Both blocks are reset on every call, not only the chosen one. A sample moved from one
        ' block to the other therefore leaves no old colours behind in the block it left.
        OvalShape2A1.BackColor = Color.LightGray
        ' Every branch treats grey as unused. After the call, any grey well in block 2 is one the
        ' chosen start and dilution count do not reach, and the whole block stays grey when block
        ' 1 is selected.
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray
        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray


        ' Only "1" and "2" are handled; any other block number leaves all sixteen wells grey.
        Select Case FormGeral.numeroDoBlocoA_14

            ' In block 1 the first red well sits two positions after the start value, one later
            ' than in block 2. For example, start 3 with 2 dilutions gives A1 yellow, B1 to D1
            ' beige, and A4 and B4 red. The run must end by D4, so for starts 1 to 6 at most 7
            ' minus the start dilutions are drawn: start 1 allows 6 and start 5 allows 2.
            Case "1"

                ' The inner selects compare the combo box text. An empty box, or a count larger
                ' than fits after the start, matches no case, and the wells stay grey apart from
                ' any standards.
                Select Case selecaoIncial

                    ' Even at start 1, B1 stays beige in this block. The first dilution lands in
                    ' C1, and 6 dilutions fill C1 through D4.
                    Case "1"
                        ' Visual Basic Select Case does not fall through, so each count below
                        ' lists its whole pattern rather than adding to the previous one. The
                        ' labels are text, so a box value such as "02" or " 2" does not equal "2"
                        ' and paints nothing.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' With 1 dilution only A1, B1 and C1 are written. D1 through D4 keep
                            ' the grey from the reset above, unless standards later turn the last
                            ' of them black.
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                            ' Each higher count repeats the lower count's wells and adds the next
                            ' well in the A1, B1, C1, D1, A4, B4, C4, D4 order. So count n here
                            ' makes C1 and the following n minus 1 wells red.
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
                            ' At 4 dilutions the red run is C1, D1, A4 and B4, leaving C4 and D4
                            ' grey. With 2 standards those two grey wells turn black and no red
                            ' well is lost.
                            Case "4"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                            ' Five dilutions reach C4. One standard then blackens only D4, which
                            ' was still grey. Two standards also cover C4 and shorten the visible
                            ' red run to C1 through B4.
                            Case "5"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                            ' This is the only count at start 1 that writes D4. Here any standards
                            ' count from "1" to "3" replaces at least one red well with black.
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
                    ' Start 2 moves the first dilution to D1, and 5 dilutions reach D4.
                    Case "2"

                        ' Beige now covers B1 and C1, the wells between A1 and the start-plus-two
                        ' position. Block 2 draws the same well pattern at start 3, one start
                        ' value higher, on the OvalShape2 wells.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                ' One dilution makes D1 the only red well. The whole second column
                                ' stays grey unless standards blacken its tail.
                                OvalShapeD1.BackColor = Color.Red
                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                            ' Three dilutions end at B4, so even 2 standards touch only C4 and D4
                            ' and leave every red well in place.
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
                            ' The run covers positions four to eight of the order, D1 through D4.
                            ' This count is the upper limit for start 2, and any standards
                            ' overwrite red wells.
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

                    ' Start 3 puts the first dilution in A4, the first well of the second column,
                    ' and 4 dilutions reach D4.
                    Case "3"

                        ' The whole first column below A1 is beige here. The red run is therefore
                        ' confined to the second column, and its length equals the dilution count,
                        ' counted from A4 downward.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Red
                            ' Two dilutions fill A4 and B4. With 3 standards B4 turns black, so
                            ' only A4 remains red.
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
                            ' Four dilutions make the whole second column red. Standards, counted
                            ' from the bottom, then replace D4, C4 and B4 in that order as their
                            ' count rises, and 3 standards leave A4 as the only red well.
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

                    ' Start 4 puts the first dilution in B4, leaving room for 3.
                    Case "4"
                        ' A4 joins the beige run here, so beige spans B1 to A4 and red begins at
                        ' B4, the sixth position of the order.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Red
                            ' Two dilutions colour B4 and C4. D4 is left grey, or black if one or
                            ' more standards are set.
                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                            ' Three dilutions reach D4, so 3 standards would blacken every red
                            ' well of this pattern.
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

                    ' Start 5 puts the first dilution in C4, leaving room for 2.
                    Case "5"

                        ' Beige now runs over five wells, B1 to B4, and red begins at C4, the
                        ' seventh position.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Red
                            ' Both C4 and D4 turn red, but the standards step afterwards can cover
                            ' them. One standard leaves C4 red, while 2 or 3 standards blacken
                            ' both, so no dilution stays visible.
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

                    ' Start 6 leaves only D4, so one dilution is the only count drawn.
                    Case "6"

                        ' The single red well is D4, the last position, with beige over B1 to C4.
                        ' This is the same set of wells that start 7 draws below.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Beige
                                ' D4 is the well that every standards count from "1" to "3" turns
                                ' black. This red well is therefore overwritten whenever standards
                                ' are set.
                                OvalShapeD4.BackColor = Color.Red
                        End Select

                    ' Start 7 also puts its single dilution in D4, with every well from B1 to C4
                    ' beige.
                    Case "7"

                        ' These assignments are identical to start 6 with one dilution, so in
                        ' block 1 the two start values cannot be told apart on screen.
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

                ' This runs after the sample colours, so black standards overwrite any red or
                ' beige in the last wells. With 2 standards and a sample at start 1 with 6
                ' dilutions, C4 and D4 turn black and only C1 to B4 stay red. Only "1" to "3"
                ' reserve wells; any other value reserves none. Standards are marked only in this
                ' block, never in block 2.
                Select Case FormGeral.numeroPadroesPorBloco
                    ' Standards are counted back from D4, the end of the well order, so each extra
                    ' standard claims the well just before the previous one. The value is matched
                    ' as text, like the other selects, and the single-line form for "1" behaves
                    ' the same as the multi-line cases.
                    Case "1" : OvalShapeD4.BackColor = Color.Black
                    Case "2"
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                    ' Three standards take B4, C4 and D4. Any sample pattern whose red run starts
                    ' at B4 or later, such as start 4 with 1 dilution, then shows no red well at
                    ' all.
                    Case "3"
                        OvalShapeB4.BackColor = Color.Black
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                End Select

            ' In block 2 the first red well sits one position after the start value, so start 1
            ' puts the first dilution in B1 with no beige well. Up to 8 minus the start dilutions
            ' fit. For example, start 4 allows 4, drawn in A4 to D4 after B1 to D1 in beige.
            Case "2"

                ' Unlike block 1, no standards step follows this select. Whatever red the pattern
                ' writes into the second column stays on screen after the call.
                Select Case selecaoIncial

                    ' Start 1 is the only start that allows 7 dilutions, filling every well after
                    ' A1.
                    Case "1"
                        ' Start 1 here has no beige well at all. Red begins right after the yellow
                        ' A1, and n dilutions colour the first n wells after it.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow
                                ' A single dilution writes only A1 and B1; C1 through D4 keep
                                ' their reset grey.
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
                            ' Four dilutions fill B1, C1 and D1 and cross into the second column
                            ' at A4.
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
                            ' Seven is the largest count any branch in this method accepts. Every
                            ' other start in this block limits the count to eight minus the start
                            ' value.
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

                    ' Start 2 leaves B1 beige and puts the first dilution in C1, with room for 6.
                    Case "2"
                        ' The wells written for each count here match block 1 start 1 well for
                        ' well, only on the OvalShape2 controls. In general, block 2 start s draws
                        ' what block 1 start s minus 1 draws.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                            ' Two dilutions give C1 and D1, so the red run stays in the first
                            ' column and the second column remains grey.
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
                            ' Six dilutions reach D4, the largest count start 2 allows. A 7 in the
                            ' combo box matches nothing and leaves this block grey.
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

                    ' Start 3 puts the first dilution in D1, with room for 5.
                    Case "3"
                        ' Beige spans B1 and C1, matching block 1 start 2, and red starts in D1,
                        ' one position after the start value.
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
                            ' Three dilutions end at B4. C4 and D4 stay grey because block 2
                            ' reserves no wells for standards.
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
                            ' Five dilutions run from D1 to D4, the same positions block 1 reaches
                            ' at start 2 with 5.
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

                    ' Start 4 begins the red run at A4, the first well of the second column.
                    Case "4"
                        ' B1 to D1 are beige, so start 4 here draws the same wells as block 1
                        ' start 3.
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
                            ' Four dilutions fill the whole second column with red. In block 2
                            ' none of these wells are later blackened.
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

                    ' Start 5 puts the first dilution in B4, with room for 3.
                    Case "5"
                        ' Beige reaches A4, so red starts at B4, the sixth position, one after the
                        ' start value. This matches block 1 start 4.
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
                            ' Three dilutions, B4 to D4, are the upper limit for start 5. A count
                            ' of 4 or more leaves the block grey.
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

                    ' Start 6 puts the first dilution in C4, with room for 2.
                    Case "6"
                        ' Beige covers B1 through B4 and red begins at C4, the same pattern block
                        ' 1 draws at start 5.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Beige
                                OvalShape2C4.BackColor = Color.Red
                            ' Two dilutions fill C4 and D4, the last two wells. In block 1, 2
                            ' standards would turn both black, but here both stay red.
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

                    ' Start 7 leaves only D4, so one dilution is the only count drawn.
                    Case "7"
                        ' One position after start 7 is position eight, the last, so only D4 can
                        ' be red. This matches block 1 at both start 6 and start 7.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Beige
                                OvalShape2C4.BackColor = Color.Beige
                                ' D4 is the only red well in this pattern. Block 2 has no
                                ' standards step, so it keeps its red colour.
                                OvalShape2D4.BackColor = Color.Red
                        End Select

                End Select

        End Select

    End Sub

End Class
