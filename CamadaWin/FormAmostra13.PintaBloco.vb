Partial Public Class FormAmostra13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints where this sample goes on a test plate of two blocks. Each block has eight wells,
    ''' filled in the order A1, B1, C1, D1, A4, B4, C4, D4. A1 is always yellow, the wells before
    ''' this sample's are beige, and one red well is painted per dilution right after them. Only the
    ''' block named by FormGeral.numeroDoBlocoA_13 gets colored, and the other one stays gray.
    ''' </summary>
    Public Sub PintaBloco()
        ' selecaoIncial must be read before any painting, because every branch below picks its
        ' beige and red wells from it. It depends on this sample's number and the chosen block.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_13)
        ' All sixteen wells go back to gray first. Otherwise a repeat call after the block, the
        ' start or the dilution count changes would keep yellow, beige, red or black wells from
        ' the previous call. Both blocks are cleared because only one of them is repainted below.
        OvalShapeA1.BackColor = Color.LightGray
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray

        ' A4 through D4 are positions five to eight of the fill order, so any run that passes D1
        ' continues at A4. On block 1 the standards are also taken from the end of this group.
        OvalShapeA4.BackColor = Color.LightGray
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray

        ' The OvalShape2 wells are block 2's wells, kept in the same A1, B1, C1, D1, A4, B4, C4,
        ' D4 order. Only the Case "2" branch below paints them.
        OvalShape2A1.BackColor = Color.LightGray
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray

        ' Block 2's D4 still has to be cleared even though nothing here ever blackens it, because
        ' an earlier call may have left it red at the end of a long run.
        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray


        ' Any value other than "1" or "2" matches no case, and both blocks stay gray.
        Select Case FormGeral.numeroDoBlocoA_13
            ' Block 1 is the only branch with a standards step, so some of its red wells can end
            ' up covered by black once the sample wells are set.
            Case "1"
                ' On block 1, the selecaoIncial wells after A1 are beige, and the red run starts
                ' at well selecaoIncial + 2 of the fill order. For example, selecaoIncial 2 with 3
                ' dilutions gives A1 yellow, B1 and C1 beige, and D1, A4 and B4 red.
                Select Case selecaoIncial
                    ' After one beige well, up to six dilutions fit, from C1 through D4. Each
                    ' later start lowers that maximum by one, down to a single dilution at start
                    ' 6.
                    Case "1"
                        ' The dilution count is matched as text, so only the exact digits listed
                        ' under each start paint anything. Any other count leaves this block all
                        ' gray with no yellow well, including a count too large to fit after the
                        ' start.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' With one dilution, the single red well is C1. That is position 3 of
                            ' the fill order, or start 1 plus 2. D1 through D4 stay gray unless
                            ' standards take them.
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                            ' Each larger count below repeats the previous case's assignments and
                            ' adds the next well in fill order. So count n at start 1 makes
                            ' positions 3 through n + 2 red, and two dilutions end at D1.
                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                            ' Three dilutions cross from the first column to A4, because A4 is
                            ' position 5 and comes directly after D1.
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
                            ' Five dilutions reach C4, position 7. With two or three standards, C4
                            ' and the wells after it are turned black afterwards.
                            Case "5"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                            ' Six dilutions fill every well after B1, so D4 is red here. Any
                            ' standard count of one or more then turns at least D4 black.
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
                    ' Start 2 has two beige wells, B1 and C1, so red begins at D1, position 4.
                    ' Five is the largest count listed, because D1 through D4 holds five wells.
                    Case "2"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' A single dilution marks only D1 red, which leaves A4 through D4 gray
                            ' until the standards step.
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                            ' Two dilutions give D1 and A4 red. A4 sits in the second group, but
                            ' standards never reach it, so it stays red with any standard count.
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
                            ' Four dilutions end at C4, since D1, A4, B4 and C4 are positions 4
                            ' through 7, and D4 is left gray. One standard would then blacken only
                            ' that gray D4.
                            Case "4"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                            ' Five dilutions use every well from D1 to D4. With three standards,
                            ' B4, C4 and D4 become black, and only D1 and A4 remain red.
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
                    ' Start 3 makes B1, C1 and D1 beige, so red begins at A4, position 5. At most
                    ' four dilutions are listed.
                    Case "3"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' One dilution marks only A4. For example, with one standard the block
                            ' ends as A1 yellow, B1 to D1 beige, A4 red and D4 black.
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Red
                            ' Two dilutions give A4 and B4 red. With two standards the gray C4 and
                            ' D4 turn black, so every well of block 1 ends up colored.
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
                            ' Four dilutions fill A4 through D4, the whole second group. Any
                            ' standard painted afterwards therefore covers a red well.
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
                    ' Start 4 extends the beige run to A4, which leaves B4, C4 and D4 for up to
                    ' three red wells.
                    Case "4"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' With three standards, this single red well at B4 is turned black,
                            ' and the block shows no red well at all.
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Red
                            ' Two dilutions give B4 and C4 red. One standard blackens only the
                            ' gray D4, while two standards also cover C4.
                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                            ' Three dilutions fill B4 to D4, the same three wells that are
                            ' reserved when three standards are chosen.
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
                    ' With five beige wells only C4 and D4 remain, and those are the first wells
                    ' the standards take below. With one or more standards, the red wells here can
                    ' end up black.
                    Case "5"
                        ' Start 5 paints beige through B4, so red begins at C4, position 7, and
                        ' only one or two dilutions are listed.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' One dilution puts red at C4. One standard then blackens D4 only. Two
                            ' or three standards also cover C4, and three cover the beige B4 as
                            ' well.
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Red
                            ' Two dilutions give C4 and D4 red. With one standard, D4 turns black
                            ' and C4 stays the only red well.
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
                    ' Start 6 leaves only D4 after its six beige wells, so one dilution is the
                    ' only count listed.
                    Case "6"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' The single red well is D4, so any standard count of one or more
                            ' turns it black. Three standards also blacken the beige B4 and C4.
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
                    ' Start 7 paints exactly the same wells as start 6: six beige wells from B1 to
                    ' C4, and D4 red.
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

                ' The standards are painted after the sample wells so that black covers any red or
                ' beige already set. They take the last wells of block 1, working back from D4.
                ' For example, start 1 with 6 dilutions and two standards leaves C1 through B4 red
                ' and turns C4 and D4 black. Any other value reserves no well.
                Select Case FormGeral.numeroPadroesPorBloco
                    ' This step runs whatever selecaoIncial and the dilution count were. So when
                    ' no sample case matched, block 1 still shows these black wells even without a
                    ' yellow A1. Black overwrites beige as well as red.
                    Case "1"
                        OvalShapeD4.BackColor = Color.Black
                    ' Two standards take C4 and D4, positions 7 and 8, which leaves positions 1 to
                    ' 6 for yellow, beige and red.
                    Case "2"
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                    ' Three standards take B4, C4 and D4, positions 6 to 8. That leaves at most
                    ' positions 1 to 5 visible as yellow, beige or red.
                    Case "3"
                        OvalShapeB4.BackColor = Color.Black
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black

                End Select


            ' Block 2 has no standards, so nothing is blackened here and the red run may reach D4.
            Case "2"
                ' On block 2 the beige run is one well shorter than on block 1 for the same
                ' selecaoIncial. Here selecaoIncial - 1 wells after A1 are beige, and red starts
                ' at well selecaoIncial + 1 of the fill order. For example, selecaoIncial 3 with 2
                ' dilutions gives A1 yellow, B1 and C1 beige, and D1 and A4 red.
                Select Case selecaoIncial
                    ' With no beige well, red starts at B1 and up to seven dilutions fit. Yellow,
                    ' beige and red together never exceed the eight wells, so the limit drops by
                    ' one per start, down to one dilution at start 7.
                    Case "1"
                        ' Count n at start 1 makes B1 through position n + 1 red. For example,
                        ' four dilutions give B1, C1, D1 and A4.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' One dilution at start 1 leaves block 2 with just A1 yellow and B1
                            ' red. C1 through D4 stay gray.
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
                            ' Four dilutions cross into the second group and end at A4, position
                            ' 5. The same count at start 1 on block 1 ends one well later, at B4.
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
                            ' Seven dilutions paint every well after A1 red. This count appears
                            ' only here, because block 1 never lists more than six.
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
                    ' Start 2 keeps B1 beige and begins red at C1, position 3. These are the same
                    ' wells block 1 paints for start 1 with equal counts.
                    Case "2"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' For example, one dilution here gives A1 yellow, B1 beige and C1 red.
                            ' That matches block 1 at start 1, except that block 2 has no
                            ' standards step afterwards.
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
                            ' Five dilutions run from C1 through C4, positions 3 to 7, and leave
                            ' D4 gray.
                            Case "5"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red
                            ' Six dilutions reach D4. Nothing later recolors it on block 2, so it
                            ' stays red.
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
                    ' Start 3 paints B1 and C1 beige, so red begins at D1, position 4, and up to
                    ' five dilutions fit.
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
                            ' Four dilutions end at C4, since D1, A4, B4 and C4 are positions 4 to
                            ' 7.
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
                    ' Start 4 paints B1 through D1 beige and begins red at A4, position 5. Four
                    ' dilutions fill the second group completely.
                    Case "4"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Red
                            ' Two dilutions, for example, give A4 and B4 red, with C4 and D4 left
                            ' gray.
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
                            ' Four dilutions make all of A4 to D4 red. On block 1 the same start
                            ' would have begun red one well later, at B4.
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
                    ' Start 5 adds A4 to the beige run, so red begins at B4, position 6, with at
                    ' most three dilutions.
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
                            ' Three dilutions fill B4, C4 and D4, the last three wells of the fill
                            ' order.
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
                    ' Start 6 leaves five beige wells, B1 to B4, and red begins at C4, position 7,
                    ' which allows one or two dilutions.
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
                            ' Two dilutions give C4 and D4 red, so every well of block 2 is
                            ' colored.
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
                    ' Start 7 paints B1 through C4 beige and marks only D4 red, so one dilution is
                    ' the only count listed. For example, a count of 2 leaves all of block 2 gray,
                    ' because this block has no standards to paint.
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
