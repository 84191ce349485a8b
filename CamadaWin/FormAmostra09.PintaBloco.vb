' Colors sixteen oval shapes, in two groups of eight, according to the current block number, a
' starting position and the text of ComboBoxNumeroDiluicaoBloco. PintaBloco first gets the
' starting position from FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra, using
' NumeroDestaAmostra and FormGeral.numeroDoBlocoA_09, and stores it in the field selecaoIncial. It
' then resets every oval to light gray. FormGeral.numeroDoBlocoA_09 picks which group is painted:
' the A1 to D4 ovals for "1", or the 2A1 to 2D4 ovals for "2". In that group, selecaoIncial sets
' how many beige circles follow the yellow first circle, and the combo text sets how many red
' circles come after the beige ones. Only the first group then turns its trailing circles black,
' based on FormGeral.numeroPadroesPorBloco.
Partial Public Class FormAmostra09
    Inherits Form

    Public Sub PintaBloco() 'é a cor do circula conforme a seleção feita pelo usuário, é o IF que inicia a pintura lá no DGV de código.
        ' selecaoIncial is written here, before any Select reads it, so the branches below always
        ' use the value for the current NumeroDestaAmostra and block. The Case labels below
        ' compare it as text against "1" through "7"; any other value paints no circle in either
        ' group.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_09)
        'colocar todos os cir
        OvalShapeA1.BackColor() = Color.LightGray 'ÉO CÍRCULO A1
        OvalShapeB1.BackColor() = Color.LightGray 'ÉO CÍRCULO B1
        OvalShapeC1.BackColor() = Color.LightGray 'ÉO CÍRCULO C1
        OvalShapeD1.BackColor() = Color.LightGray 'ÉO CÍRCULO D1

        ' A4 through D4 are the second half of the fill order A1, B1, C1, D1, A4, B4, C4, D4. They
        ' are colored only after A1 through D1 are used up.
        OvalShapeA4.BackColor() = Color.LightGray 'ÉO CÍRCULO A4
        OvalShapeB4.BackColor() = Color.LightGray 'ÉO CÍRCULO B4
        OvalShapeC4.BackColor() = Color.LightGray 'ÉO CÍRCULO C4
        OvalShapeD4.BackColor() = Color.LightGray 'ÉO CÍRCULO D4


        ' The 2-prefixed ovals form the second group, which is painted only when the block number
        ' is "2". Both groups are still reset on every call, so switching blocks clears whatever
        ' the other group showed before.
        OvalShape2A1.BackColor() = Color.LightGray 'ÉO CÍRCULO  2A1
        OvalShape2B1.BackColor() = Color.LightGray 'ÉO CÍRCULO 2B1
        OvalShape2C1.BackColor() = Color.LightGray 'ÉO CÍRCULO 2C1
        OvalShape2D1.BackColor() = Color.LightGray 'ÉO CÍRCULO 2D1

        OvalShape2A4.BackColor() = Color.LightGray 'ÉO CÍRCULO 2A4
        OvalShape2B4.BackColor() = Color.LightGray 'ÉO CÍRCULO 2B4
        OvalShape2C4.BackColor() = Color.LightGray 'ÉO CÍRCULO 2C4
        OvalShape2D4.BackColor() = Color.LightGray 'ÉO CÍRCULO 2D4
        ' A block number other than "1" or "2" matches no Case, so all sixteen ovals stay light
        ' gray.
        Select Case FormGeral.numeroDoBlocoA_09
            'ABAIXO ESTÃO AS DILUIÇÕES CORRESPONDENTES À ESTA SELEÇÃO INICIAL(DO BLOCO A)
            'QUE SÃO DETERMINADAS PELA FUNÇÃO DEFINIDA NO FORM CHILD CHAMADA calculaEspacoNoBlocoPorAmostra
            'esta função é executada antes do evento SelectedIndexChanged do DGV com os ANALITOS
            Case "1"
                ' In block "1", the starting position equals the number of beige circles after
                ' yellow A1. For example, selecaoIncial "3" makes B1, C1 and D1 beige, and red
                ' starts at A4. The group has eight circles, so the largest listed count shrinks
                ' as the position grows: from "6" at position "1" down to "1" at positions "6" and
                ' "7".
                Select Case selecaoIncial
                    Case "1"
                        ' The combo text is matched as exact text and gives the number of red
                        ' circles. For example, at position "1" with "4", B1 is beige and C1, D1,
                        ' A4 and B4 turn red, while C4 and D4 stay gray. An unlisted text, such as
                        ' an empty box or "7", leaves the whole group gray, because even yellow A1
                        ' is set only inside each Case.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                ' Every branch below uses the same three colors: yellow for the
                                ' first circle, beige for the positions that selecaoIncial skips,
                                ' and red for as many circles as the combo text gives.
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red

                            Case "3"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                ' From count "3" on at this position, red moves past D1 into the
                                ' A4 row.
                                OvalShapeA4.BackColor = Color.Red


                            Case "4"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                            Case "5"

                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red

                            ' Count "6" reaches D4, the last circle in the group, which is the
                            ' most this starting position allows.
                            Case "6"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Red
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                                OvalShapeD4.BackColor = Color.Red
                                '-------------------
                                '-------------------
                        End Select
                    ' Position "2" makes B1 and C1 beige, so red starts at D1. Only five circles
                    ' remain, and count "5" is the one that reaches D4.
                    Case "2"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red

                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red

                            Case "3"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red

                            Case "4"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red


                            Case "5"

                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Red
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                                OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Position "3" has three beige circles (B1, C1, D1). Red starts at A4, and
                    ' count "4" is the one that reaches D4.
                    Case "3"'3 3 3
                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Red


                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red


                            Case "3"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red


                            Case "4"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Red
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                                OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Position "4" runs beige through A4, so red starts at B4. Count "3" covers
                    ' B4, C4 and D4, and that is the highest count listed here.
                    Case "4"'4 4 4 4
                        Select Case ComboBoxNumeroDiluicaoBloco.Text


                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Red


                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red


                            Case "3"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Red
                                OvalShapeC4.BackColor = Color.Red
                                OvalShapeD4.BackColor = Color.Red

                        End Select

                        '-----------

                    Case "5"'5 5 5 5
                        ' Position "5" runs beige through B4. Only C4 and D4 remain, so "1" and
                        ' "2" are the only counts listed.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Red

                            Case "2"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Red
                                OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Position "6" runs beige from B1 through C4, which leaves D4 as the single
                    ' red circle, so only count "1" is listed.
                    Case "6"'6 6 6 6 6 6
                        '-------------------
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Beige
                                OvalShapeD4.BackColor = Color.Red
                        End Select

                    ' Position "7" paints exactly the same circles as position "6": six beige from
                    ' B1 to C4 and red on D4. The group has no ninth circle for a seventh beige.
                    Case "7"'7 7 7 7
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShapeA1.BackColor = Color.Yellow ' cor1
                                OvalShapeB1.BackColor = Color.Beige
                                OvalShapeC1.BackColor = Color.Beige
                                OvalShapeD1.BackColor = Color.Beige
                                OvalShapeA4.BackColor = Color.Beige
                                OvalShapeB4.BackColor = Color.Beige
                                OvalShapeC4.BackColor = Color.Beige
                                OvalShapeD4.BackColor = Color.Red
                        End Select
                        '-------------------

                End Select

                ' This runs after the beige and red painting, so black overrides whatever those
                ' steps set on the last circles. For example, with numeroPadroesPorBloco "2", C4
                ' and D4 become black even if a count had made them red. It also runs when the
                ' combo text matched nothing, which leaves a gray group with black at its end.
                ' Values other than "1" to "3" add no black.
                Select Case FormGeral.numeroPadroesPorBloco
                    Case "1"
                        ' "1" blackens D4 alone; each higher value adds one more circle, moving
                        ' backward through C4 and B4.
                        OvalShapeD4.BackColor = Color.Black
                    Case "2"
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                    Case "3"
                        OvalShapeB4.BackColor = Color.Black
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                End Select
                '%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
            Case "2"
                ' In block "2", the beige count is one less than the starting position. Position
                ' "1" has no beige at all, so red starts right after yellow 2A1, at 2B1, and
                ' counts up to "7" fit. For example, position "1" with count "3" turns 2B1, 2C1
                ' and 2D1 red and leaves 2A4 onward gray. No black circles are set in this group.
                Select Case selecaoIncial
                    Case "1"
                        ' As in block "1", a combo text outside the listed values leaves the whole
                        ' second group gray, including 2A1.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Red

                            Case "2"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red

                            Case "3"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red

                            Case "4"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red


                            ' Count "5" at position "1" fills through 2B4, which leaves 2C4 and
                            ' 2D4 gray.
                            Case "5"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                            Case "6"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red

                            ' Count "7" fills every circle after 2A1, through 2D4.
                            Case "7"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Red
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red

                        End Select
                    ' Position "2" puts one beige circle at 2B1, so red starts at 2C1 and counts
                    ' "1" to "6" fit. This matches position "1" of block "1", shifted by one
                    ' position.
                    Case "2"'2 2 2 2 2 2
                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red

                            Case "2"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red

                            ' Count "3" here turns 2C1, 2D1 and 2A4 red, and 2B4 onward stays
                            ' gray.
                            Case "3"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red

                            Case "4"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red

                            Case "5"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red

                            Case "6"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Red
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red

                        End Select



                        ' -----------------
                    Case "3"
                        '3 3 3 3
                        Select Case ComboBoxNumeroDiluicaoBloco.Text

                            ' Position "3" makes 2B1 and 2C1 beige, and red starts at 2D1. Count
                            ' "5" is the one that reaches 2D4.
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Red

                            Case "2"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red

                            Case "3"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red


                            Case "4"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red


                            ' Count "5" at position "3" is the largest listed here, because it
                            ' fills every circle from 2D1 to 2D4.
                            Case "5"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Red
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red

                        End Select


                        ' -----------------
                    Case "4"'4 4 4 4 4 4
                        ' Position "4" runs beige through 2D1, so red starts at 2A4 and counts up
                        ' to "4" fit.
                        Select Case ComboBoxNumeroDiluicaoBloco.Text


                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Red

                            Case "2"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red


                            ' Count "3" turns 2A4, 2B4 and 2C4 red and leaves 2D4 gray.
                            Case "3"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red


                            Case "4"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Red
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red

                        End Select
                    ' Position "5" runs beige through 2A4, so red starts at 2B4. Count "3" covers
                    ' the last three circles.
                    Case "5"'5 5 5 5 5 
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Red


                            Case "2"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red


                            Case "3"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Red
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red
                        End Select

                    ' Position "6" runs beige through 2B4, so only 2C4 and 2D4 remain for red, and
                    ' "1" and "2" are the only counts listed.
                    Case "6"
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Beige
                                OvalShape2C4.BackColor = Color.Red

                            Case "2"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
                                OvalShape2B1.BackColor = Color.Beige
                                OvalShape2C1.BackColor = Color.Beige
                                OvalShape2D1.BackColor = Color.Beige
                                OvalShape2A4.BackColor = Color.Beige
                                OvalShape2B4.BackColor = Color.Beige
                                OvalShape2C4.BackColor = Color.Red
                                OvalShape2D4.BackColor = Color.Red
                        End Select

                    ' Position "7" runs beige from 2B1 to 2C4 and puts a single red on 2D4. Unlike
                    ' block "1", this is one beige circle more than position "6", because here the
                    ' beige count lags the position by one.
                    Case "7"'7 7 7 7 7
                        '-------------------
                        Select Case ComboBoxNumeroDiluicaoBloco.Text
                            Case "1"
                                OvalShape2A1.BackColor = Color.Yellow ' cor1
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
