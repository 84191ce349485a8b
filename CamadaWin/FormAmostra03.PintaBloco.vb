' Paints two rows of eight oval markers on the form to show where one sample falls within a block.
' It uses three inputs: the block number held in FormGeral, a starting selector obtained from
' FormGeral.frmchild4 for this sample, and the dilution count typed or chosen in
' ComboBoxNumeroDiluicaoBloco. Each call first returns all sixteen ovals to LightGray and then
' recolours only the row for the current block. Yellow marks the first slot, Beige fills the slots
' before the sample's run, and Red marks as many slots as the dilution count. In block 1, Black
' then overwrites one to three trailing slots.
Partial Class FormAmostra03
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The method reads FormGeral.numeroDoBlocoA_03, FormGeral.numeroPadroesPorBloco and the combo
    ''' text at the moment it runs, so it has to be called again after any of them changes for the
    ''' ovals to match. It returns nothing; its only effects are setting selecaoIncial and changing
    ''' BackColor values.
    ''' </summary>
    Public Sub PintaBloco()



        ' selecaoIncial is not declared in this method, so the selector computed here outlives the
        ' call and stays visible wherever that name is in scope. Both the sample number and the
        ' current block number are passed, so the result depends on which block is being painted
        ' as well as on the sample.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_03)
        '///////// ZERA PINTURA DOS NÚMEROS DAS CED
        OvalShapeA1.BackColor = Color.LightGray
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray

        ' The "4" shapes continue the first block after D1. This gives the slot order A1, B1, C1,
        ' D1, A4, B4, C4, D4, which every block 1 case fills from left to right.
        OvalShapeA4.BackColor = Color.LightGray
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray

        ' The "2" shapes are the second block's eight slots, in the same order from 2A1 to 2D4.
        ' They are reset here even though only one block is painted per call, so switching blocks
        ' clears the row painted last time.
        OvalShape2A1.BackColor = Color.LightGray
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray

        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray


        '/////////////////////////////////////////////////

        Select Case FormGeral.numeroDoBlocoA_03
            ' Block 1 rule: slot 1 is always Yellow, slots 2 through selector+1 are Beige, and the
            ' Red run starts at slot selector+2 with a length equal to the dilution count. For
            ' example, selector 3 with 2 dilutions gives Yellow A1, Beige B1 C1 D1, and Red A4 B4.
            ' A block value other than "1" or "2" matches neither branch, so all sixteen ovals
            ' keep the LightGray from the reset.
            Case "1"
                ' For selectors 1 to 6, each selector lists only the counts that fit, at most 7
                ' minus the selector. So selector 1 allows counts 1 to 6, while selector 4 allows
                ' only 1 to 3. A count outside the listed cases paints nothing in this row, not
                ' even the Yellow first slot.
                Select Case selecaoIncial
                    ' With selector 1, B1 is the only Beige slot and the Red run starts at C1.
                    ' Count 6 fills C1 through D4, the whole rest of the row.
                    Case "1"
                        ' The combo's Text is compared as a string against "1", "2" and so on. A
                        ' value such as "01" or one with spaces therefore matches no case and
                        ' leaves the row grey.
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
                            ' Each step up in count adds exactly one more Red slot at the end of
                            ' the run. Every case repeats all of its slots in full instead of
                            ' building on the previous case, so changing one slot's colour means
                            ' editing every case that sets it.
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
                    ' Selector 2 widens the Beige stretch to B1 and C1 and starts Red at D1, so at
                    ' most 5 dilutions fit, ending on D4.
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
                    ' Selector 3 makes B1 through D1 Beige and starts Red at A4. Counts 1 to 4 are
                    ' accepted, and count 4 fills the whole second group A4 to D4.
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
                    ' Selector 4 makes everything from B1 to A4 Beige and starts Red at B4. Counts
                    ' 1 to 3 are accepted, and count 3 ends on D4.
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
                    ' Selector 5 leaves only C4 and D4 for the Red run, so counts 1 and 2 are the
                    ' only values listed.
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
                    ' Selector 6 leaves only D4, so count 1 is the single value that paints
                    ' anything.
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
                    ' Selector 7 paints exactly the same colours as selector 6: Beige through C4
                    ' and a single Red on D4.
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

                '/// TRATAMENTO DOS PADRÕES
                Select Case FormGeral.numeroPadroesPorBloco
                    ' This step runs after the dilution painting and only inside block 1, so Black
                    ' overwrites whatever Red or Beige the tail slots received. For example,
                    ' selector 3 with count 4 gives Red A4 to D4; with 2 standards, C4 and D4 turn
                    ' Black and only A4 and B4 stay Red. Values other than "1" to "3" leave the
                    ' tail as painted.
                    Case "1"
                        ' One standard takes D4. With selector 6 or 7, D4 is also the only Red
                        ' slot, so that combination shows no Red at all.
                        OvalShapeD4.BackColor = Color.Black
                    Case "2"
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                    Case "3"
                        ' Three standards reach back to B4. With selector 4 and count 3, the whole
                        ' Red run B4 to D4 is covered, and A4 stays Beige.
                        OvalShapeB4.BackColor = Color.Black
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                End Select
                '//////////////////////////////

            Case "2"
                ' Block 2 rule: slots 2 through the selector are Beige, and Red starts at slot
                ' selector+1, one slot earlier than block 1 for the same selector. For example,
                ' selector 3 with 2 dilutions gives Yellow 2A1, Beige 2B1 2C1, and Red 2D1 2A4,
                ' whereas block 1 with the same inputs starts Red at A4. This block has no
                ' standards step, so its slots never turn Black.
                Select Case selecaoIncial
                    ' Selector 1 has no Beige slot, so Red begins directly at 2B1. The accepted
                    ' counts reach 8 minus the selector, one more than block 1 allows; here that
                    ' means up to 7.
                    Case "1"
                        ' Count 7 fills every slot after 2A1, ending on 2D4. Any larger count
                        ' matches nothing and leaves the row grey.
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
                    ' Selector 2 puts a single Beige on 2B1 and starts Red at 2C1. These are the
                    ' same positions that block 1 uses for selector 1, and counts 1 to 6 are
                    ' accepted.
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
                    ' Selector 3 makes 2B1 and 2C1 Beige and starts Red at 2D1, allowing counts 1
                    ' to 5.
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
                    ' Selector 4 makes 2B1 to 2D1 Beige and starts Red at 2A4. Counts 1 to 4 are
                    ' accepted, and count 4 fills the whole second group.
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
                    ' Selector 5 extends the Beige stretch to 2A4 and starts Red at 2B4, so counts
                    ' 1 to 3 fit.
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
                    ' Selector 6 leaves 2C4 and 2D4 for the Red run, so at most two dilutions are
                    ' painted.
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
                    ' Selector 7 is the last position listed for block 2: Beige from 2B1 through
                    ' 2C4 and a single Red on 2D4, so only count 1 has a case.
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
