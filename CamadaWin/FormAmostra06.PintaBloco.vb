Partial Public Class FormAmostra06
    Inherits Form

    ''' <summary>
    ''' Paints the wells of the dilution block that this sample uses. Each block is drawn as eight
    ''' wells filled in the order A1, B1, C1, D1, A4, B4, C4, D4. The start well is yellow, the
    ''' slots that follow it are beige, the dilutions are red, and any well not reached stays grey.
    ''' Only the block named by numeroDoBlocoA_06 is coloured; the other block is left grey.
    ''' </summary>
    Public Sub PintaBloco()
        ' The painting below depends only on this slot number, the block number and the dilution
        ' count in the combo box. Each is matched as the text "1", "2" and so on. A value with no
        ' matching Case leaves its wells grey and raises no error.
        selecaoIncial = My.Forms.FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, My.Forms.FormGeral.numeroDoBlocoA_06)

        'Para começar, Despinta todos os padroes para dar como fundo a cor cinza:
        OvalShapeA1.BackColor = Color.LightGray
        ' Every call sets all sixteen wells of both blocks to LightGray, whatever the block, slot
        ' or count, before any Case is tested. Because each layout below sets only the wells it
        ' reaches, any well a layout leaves out keeps this grey.
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray

        ' Row 4 continues row 1 in fill order. When a layout needs more than four wells, it goes
        ' on into A4 to D4 instead of a new row.
        OvalShapeA4.BackColor = Color.LightGray
        ' Only the longer layouts and the standards reach row 4. After a short layout, these four
        ' wells are the ones that normally show grey.
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray

        '----------------------------------

        OvalShape2A1.BackColor = Color.LightGray
        ' The OvalShape2 wells are block 2's copies of the same eight positions. They share block
        ' 1's fill order, so each OvalShape2 well here matches the block-1 well with the same
        ' letter and row.
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray

        ' Row 4 of block 2 is the tail of its fill order. Slot 1 with 4 or more dilutions and
        ' every slot from 4 upward put red wells here.
        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray


        ' Both blocks were greyed above before this point. Without that step, a larger layout
        ' drawn earlier, or one drawn in the other block, would stay visible after the block, slot
        ' or count changes.
        Select Case My.Forms.FormGeral.numeroDoBlocoA_06
            ' In block 1, a start slot of n gives yellow A1, then n beige wells, then one red well
            ' per dilution. So slot plus dilutions can be at most 7. For example, slot 3 with 2
            ' dilutions gives yellow A1, beige B1 C1 D1, red A4 B4, and grey C4 D4.
            Case "1"
                ' Each slot only lists the dilution counts that still fit in the eight wells. A
                ' larger count, such as slot 5 with 3 dilutions, matches no Case, so the sample's
                ' wells stay grey. The standards step below still runs in that case.
                Select Case selecaoIncial
                    ' Slot 1 in block 1 has one beige well, at B1, so the first red well is C1. Up
                    ' to six dilutions fit, with the last one landing on D4.
                    Case "1"
                        ' This is compared with the combo box text exactly. Text such as "01" or "
                        ' 2" matches nothing and leaves the block grey.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' With 1 dilution only three wells change: yellow A1, beige B1 and red
                            ' C1. D1 and all of row 4 keep the grey from the start unless the
                            ' standards step paints them black afterwards.
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                            ' Each higher count repeats the layout of the count before it and adds
                            ' one red well at the next place in fill order. Here that well is D1.
                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                            ' Three dilutions are the first count in this slot to go past D1, so
                            ' the third red well lands on A4 instead of starting a new row.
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
                            ' Five dilutions reach C4 and leave D4 as the only grey well. With one
                            ' or more standards, D4 then turns black.
                            Case "5"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                            ' Six dilutions fill every well of block 1, so slot 1 lists no count
                            ' above 6. With 2 standards, C4 and D4 are then repainted black, which
                            ' leaves four red wells: C1, D1, A4 and B4.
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

                    ' This is one beige well more than slot 1, so every red well moves one place
                    ' along. The largest count that fits drops from 6 to 5.
                    Case "2"
                        ' The red wells here start at D1, because B1 and C1 are both beige. For
                        ' example, 3 dilutions give red D1, A4 and B4 and leave C4 and D4 grey for
                        ' the standards step.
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
                            ' Five dilutions run from D1 to D4 and fill the block. With three
                            ' standards, B4 to D4 then turn black, so only D1 and A4 stay red.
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

                    ' Slot 3 fills row 1 with the start well and three beige wells. So every red
                    ' well in this slot lies in row 4, and at most four dilutions fit.
                    Case "3"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' One dilution here makes A4 red and leaves B4 to D4 grey. Even three
                            ' standards then fit without covering the red well.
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
                            ' Four dilutions take all of row 4, the largest count slot 3 accepts
                            ' in block 1. Any standards will cover some of these red wells.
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

                    ' Slot 4 puts beige on A4 as well, so the red wells start at B4 and the
                    ' largest count listed is 3. For example, 2 dilutions give red B4 and C4, and
                    ' one standard then turns D4 black with no red well covered.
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
                            ' Three dilutions give red B4, C4 and D4. With three standards all
                            ' three are repainted black, so no red well stays visible in block 1.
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

                    ' Here only 1 or 2 dilutions fit: 1 yellow plus 5 beige leaves two wells.
                    Case "5"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' The one dilution lands on C4. With two or three standards, the step
                            ' after this Select paints that well black.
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
                    ' Slot 6 has six beige wells, B1 through C4, so only D4 is free and only a
                    ' count of 1 is listed. Any standard count from 1 to 3 then repaints that D4
                    ' black.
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
                    ' Slot 7 with 1 dilution paints the same wells as slot 6 with 1 dilution. Both
                    ' fill all eight wells of block 1.
                    Case "7"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            ' The single red well is D4, the last well in fill order and the same
                            ' well the first standard takes.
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

                ' This runs after the dilution colours, so black overwrites them. For example,
                ' with 3 standards, slot 1 with 6 dilutions ends with red only on C1, D1 and A4,
                ' and black on B4, C4 and D4. Standards are drawn only in block 1 and always take
                ' the last wells in fill order. A value other than "1", "2" or "3" adds no black
                ' well.
                Select Case My.Forms.FormGeral.numeroPadroesPorBloco
                    ' One standard uses only D4, the last well in fill order.
                    Case "1"
                        ' D4 turns black whatever colour the layout gave it, red or grey.
                        OvalShapeD4.BackColor = Color.Black
                    ' Two standards take C4 and D4, the last two wells in fill order. Any red well
                    ' the layout placed there no longer shows.
                    Case "2"
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black

                    ' Three standards take B4 to D4. For example, slot 1 with 4 dilutions first
                    ' makes C1, D1, A4 and B4 red, then B4 turns black here, so three of the four
                    ' dilution wells stay red.
                    Case "3"
                        OvalShapeB4.BackColor = Color.Black
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                End Select


            ' In block 2, a start slot of n gives yellow A1, then n - 1 beige wells, then the red
            ' dilutions. So (n - 1) plus dilutions can be at most 7. The same slot and count sit
            ' one well earlier than in block 1. For example, slot 3 with 2 dilutions gives yellow
            ' A1, beige B1 C1, and red D1 A4.
            Case "2"
                ' Block 2 has its own slot table, and the standards Select is not repeated after
                ' it, so block 2 shows only yellow, beige, red and grey. A block number other than
                ' "1" or "2" matches neither Case and leaves all sixteen wells grey.
                Select Case selecaoIncial
                    ' With no beige well here, the dilutions start right after A1, so up to 7 of
                    ' them fit. This is one more than slot 1 allows in block 1.
                    Case "1"
                        ' Count 1 here gives only yellow A1 and red B1, followed by six grey
                        ' wells.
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
                            ' Four dilutions are the first count in this slot to reach row 4, so
                            ' the fourth red well lands on A4.
                            Case "4"
                                OvalShape2A1.BackColor = Color.Yellow
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                            ' Five dilutions end at B4 and leave C4 and D4 grey.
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
                            ' Seven dilutions fill all eight wells of block 2. This is the only
                            ' layout in either block with seven red wells.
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

                    ' Block 2 slot 2 gives the same layouts as block 1 slot 1, with the counts 1
                    ' to 6 in the same wells.
                    Case "2"
                        ' Only the controls differ from block 1 slot 1. Each line sets the
                        ' OvalShape2 well where block 1 sets the OvalShape well of the same letter
                        ' and row, and no black wells follow.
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

                    ' Slot 3 in block 2 has two beige wells, B1 and C1, so the red wells start at
                    ' D1 and up to five dilutions fit. Slot 3 in block 1 starts its red wells at
                    ' A4 instead.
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
                            ' Five dilutions run from D1 to D4 and fill the block.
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

                    ' Three beige wells complete row 1, so the red wells begin at A4 and four
                    ' dilutions fill row 4. The wells match block 1 slot 3.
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

                    ' Four beige wells run from B1 to A4, so the red wells start at B4 and at most
                    ' three fit. The wells match block 1 slot 4.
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

                    ' Five beige wells reach B4 and leave C4 and D4 for at most two dilutions. The
                    ' wells match block 1 slot 5.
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

                    ' Slot 7 leaves room for one dilution only, in D4. No standards are painted
                    ' over it in this block.
                    Case "7"
                        ' Six beige wells run from B1 to C4, and D4 is the one red well. The wells
                        ' match block 1 slot 6 and slot 7 with one dilution, apart from the black
                        ' wells that block 1 adds.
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
