' Colours two rows of eight oval shapes on the form so that one block shows where this sample's
' positions fall. PintaBloco first gets a starting value for this sample and block from
' FormGeral.frmchild4 and stores it in selecaoIncial. It then turns all sixteen shapes light grey
' and repaints a single row. FormGeral.numeroDoBlocoA_11 picks the row, selecaoIncial sets how
' many leading positions are skipped, and the text of ComboBoxNumeroDiluicaoBloco sets how many
' red positions follow. Block 1 then also blacks out trailing positions according to
' FormGeral.numeroPadroesPorBloco.
Imports CamadaDTO
Imports CamadaBLL
Imports System.Math

Partial Public Class FormAmostra11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the whole colouring from scratch on every call, using the combo text and shared
    ''' values as they stand at that moment. Nothing here reacts to later changes, so it has to be
    ''' called again whenever the block, the sample or the combo selection changes. Each row is read
    ''' in the fixed order A1, B1, C1, D1, A4, B4, C4, D4 (with a 2 prefix for block 2), and every
    ''' branch paints one unbroken run along that order.
    ''' </summary>
    Public Sub PintaBloco()

        'encontra os limites do bloco que a amostra está armazenada e se devem ser pintados até ON separado para cada bloco
        'Adiciana cores diferentes para demonstrar o espaço final reservado para pinturas de Islets até o final do transplante - A partir dali é plasma pino

        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_11)


        'Form11
        'Diluícição Simples

        Me.OvalShapeA1.BackColor = Color.LightGray
        ' Every shape starts light grey because each branch below paints only the shapes it needs.
        ' Without this reset, a shorter run drawn after a longer one would leave stale yellow,
        ' beige, red or black from the earlier call on the trailing shapes.
        Me.OvalShapeB1.BackColor = Color.LightGray
        Me.OvalShapeC1.BackColor = Color.LightGray
        Me.OvalShapeD1.BackColor = Color.LightGray
        ' A4 to D4 are positions five to eight of the same sequence that begins at A1, not a
        ' separate group; runs move straight from D1 on to A4.
        Me.OvalShapeA4.BackColor = Color.LightGray
        Me.OvalShapeB4.BackColor = Color.LightGray
        Me.OvalShapeC4.BackColor = Color.LightGray
        Me.OvalShapeD4.BackColor = Color.LightGray


        'Diluição A Partir Segundo Pino
        Me.OvalShape2A1.BackColor = Color.LightGray
        ' The block-2 row is reset even when block 1 is the one painted, so switching from block 2
        ' to block 1 leaves no colour behind on the other row.
        Me.OvalShape2B1.BackColor = Color.LightGray
        Me.OvalShape2C1.BackColor = Color.LightGray
        Me.OvalShape2D1.BackColor = Color.LightGray

        Me.OvalShape2A4.BackColor = Color.LightGray
        Me.OvalShape2B4.BackColor = Color.LightGray
        Me.OvalShape2C4.BackColor = Color.LightGray
        Me.OvalShape2D4.BackColor = Color.LightGray

        Dim corReservadoPinos As Color

        ' Only the literal block values "1" and "2" are handled. The two arms paint disjoint sets
        ' of shapes, so at most one row carries colour after a call, and any other block value
        ' leaves both rows grey.
        Select Case FormGeral.numeroDoBlocoA_11

            Case "1"

                ' In block 1 every painted run is A1 yellow, then selecaoIncial shapes in beige,
                ' then as many red shapes as the combo number. For selecaoIncial "2" and combo
                ' "3", A1 is yellow, B1 and C1 are beige, D1, A4 and B4 are red, and C4 and D4
                ' stay grey. For selections "1" to "6", each case lists only the combo values for
                ' which 1 + selecaoIncial + combo stays at or below 8, the number of shapes in the
                ' row.
                Select Case selecaoIncial

                    ' With selection "1" only B1 is beige, so the reds start at C1 and combo "6"
                    ' is the largest value, ending exactly on D4.
                    Case "1"

                        ' The combo is matched by its Text, so any text outside the listed cases
                        ' paints nothing at all in this row, not even the yellow A1.
                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                ' A1 is yellow in every painted case of both blocks and marks
                                ' position one of the sequence. It is painted only when the combo
                                ' text matches a case.
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Red


                            ' Each higher combo case repeats the one before it and adds one more
                            ' red at the next position; here that position is D1.
                            Case "2"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Red
                                Me.OvalShapeD1.BackColor = Color.Red

                            Case "3"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Red
                                Me.OvalShapeD1.BackColor = Color.Red
                                Me.OvalShapeA4.BackColor = Color.Red

                            Case "4"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Red
                                Me.OvalShapeD1.BackColor = Color.Red
                                Me.OvalShapeA4.BackColor = Color.Red
                                Me.OvalShapeB4.BackColor = Color.Red


                            Case "5"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Red
                                Me.OvalShapeD1.BackColor = Color.Red
                                Me.OvalShapeA4.BackColor = Color.Red
                                Me.OvalShapeB4.BackColor = Color.Red
                                Me.OvalShapeC4.BackColor = Color.Red

                            Case "6"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Red
                                Me.OvalShapeD1.BackColor = Color.Red
                                Me.OvalShapeA4.BackColor = Color.Red
                                Me.OvalShapeB4.BackColor = Color.Red
                                Me.OvalShapeC4.BackColor = Color.Red
                                Me.OvalShapeD4.BackColor = Color.Red

                        End Select


                    ' Two beige shapes, B1 and C1, move the first red to D1. The combo list stops
                    ' at "5" because D1 plus four more reds ends on D4.
                    Case "2"

                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Red

                            Case "2"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Red
                                Me.OvalShapeA4.BackColor = Color.Red

                            Case "3"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Red
                                Me.OvalShapeA4.BackColor = Color.Red
                                Me.OvalShapeB4.BackColor = Color.Red

                            Case "4"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Red
                                Me.OvalShapeA4.BackColor = Color.Red
                                Me.OvalShapeB4.BackColor = Color.Red
                                Me.OvalShapeC4.BackColor = Color.Red


                            Case "5"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Red
                                Me.OvalShapeA4.BackColor = Color.Red
                                Me.OvalShapeB4.BackColor = Color.Red
                                Me.OvalShapeC4.BackColor = Color.Red
                                Me.OvalShapeD4.BackColor = Color.Red


                        End Select

                    ' Three beige shapes, B1 to D1, so the red run starts on A4, the first shape
                    ' of the second half. Combo "4" fills A4 to D4.
                    Case "3"


                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Beige
                                Me.OvalShapeA4.BackColor = Color.Red


                            Case "2"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Beige
                                Me.OvalShapeA4.BackColor = Color.Red
                                Me.OvalShapeB4.BackColor = Color.Red


                            Case "3"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Beige
                                Me.OvalShapeA4.BackColor = Color.Red
                                Me.OvalShapeB4.BackColor = Color.Red
                                Me.OvalShapeC4.BackColor = Color.Red

                            Case "4"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Beige
                                Me.OvalShapeA4.BackColor = Color.Red
                                Me.OvalShapeB4.BackColor = Color.Red
                                Me.OvalShapeC4.BackColor = Color.Red
                                Me.OvalShapeD4.BackColor = Color.Red


                        End Select

                    ' Four beige shapes end on A4 and the reds begin at B4, leaving room for at
                    ' most three reds, so only combo cases "1" to "3" exist.
                    Case "4"

                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Beige
                                Me.OvalShapeA4.BackColor = Color.Beige
                                Me.OvalShapeB4.BackColor = Color.Red

                            Case "2"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Beige
                                Me.OvalShapeA4.BackColor = Color.Beige
                                Me.OvalShapeB4.BackColor = Color.Red
                                Me.OvalShapeC4.BackColor = Color.Red

                            Case "3"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Beige
                                Me.OvalShapeA4.BackColor = Color.Beige
                                Me.OvalShapeB4.BackColor = Color.Red
                                Me.OvalShapeC4.BackColor = Color.Red
                                Me.OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Five beige shapes through B4 leave only C4 and D4 for reds, so only combo
                    ' "1" and "2" are painted.
                    Case "5"


                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Beige
                                Me.OvalShapeA4.BackColor = Color.Beige
                                Me.OvalShapeB4.BackColor = Color.Beige
                                Me.OvalShapeC4.BackColor = Color.Red

                            Case "2"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Beige
                                Me.OvalShapeA4.BackColor = Color.Beige
                                Me.OvalShapeB4.BackColor = Color.Beige
                                Me.OvalShapeC4.BackColor = Color.Red
                                Me.OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Six beige shapes through C4 leave D4 as the single red, so only combo "1" is
                    ' handled.
                    Case "6"
                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Beige
                                Me.OvalShapeA4.BackColor = Color.Beige
                                Me.OvalShapeB4.BackColor = Color.Beige
                                Me.OvalShapeC4.BackColor = Color.Beige
                                Me.OvalShapeD4.BackColor = Color.Red

                        End Select

                    ' Selection "7" paints exactly the same pattern as "6": beige still stops at
                    ' C4 and D4 is red. The row has no ninth shape, so the run cannot move any
                    ' further.
                    Case "7"
                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                Me.OvalShapeA1.BackColor = Color.Yellow
                                Me.OvalShapeB1.BackColor = Color.Beige
                                Me.OvalShapeC1.BackColor = Color.Beige
                                Me.OvalShapeD1.BackColor = Color.Beige
                                Me.OvalShapeA4.BackColor = Color.Beige
                                Me.OvalShapeB4.BackColor = Color.Beige
                                Me.OvalShapeC4.BackColor = Color.Beige
                                Me.OvalShapeD4.BackColor = Color.Red

                        End Select
                End Select

                ' This second Select runs after the sample colouring and only in block 1, so its
                ' black replaces any yellow, beige or red on the last one to three shapes. For
                ' example, numeroPadroesPorBloco "2" with selection "1" and combo "6" first paints
                ' C4 and D4 red, then turns them black. Values other than "1" to "3" add no black.
                Select Case FormGeral.numeroPadroesPorBloco

                    ' The black run always ends on D4 and grows backwards: one shape means D4, two
                    ' mean C4 and D4, three mean B4 to D4.
                    Case "1"

                        Me.OvalShapeD4.BackColor = Color.Black

                    Case "2"
                        Me.OvalShapeC4.BackColor = Color.Black
                        Me.OvalShapeD4.BackColor = Color.Black


                    Case "3"
                        Me.OvalShapeB4.BackColor = Color.Black
                        Me.OvalShapeC4.BackColor = Color.Black
                        Me.OvalShapeD4.BackColor = Color.Black

                End Select


            ' Block 2 uses the 2-prefixed shapes and never reads numeroPadroesPorBloco, so no
            ' black is painted in this row.
            Case "2"

                ' Here the beige count is one less than selecaoIncial: 2A1 yellow, then
                ' selecaoIncial minus 1 beige shapes, then the red run. The last red therefore
                ' lands on position selecaoIncial + combo, and each case stops its combo list
                ' where that sum reaches 8. For selection "3" and combo "2", 2A1 is yellow, 2B1
                ' and 2C1 are beige, and 2D1 and 2A4 are red.
                Select Case selecaoIncial

                    ' Selection "1" has no beige at all: the reds start right after the yellow
                    ' 2A1, allowing up to seven reds with combo "7", one more than the largest
                    ' combo for the same selection in block 1.
                    Case "1"

                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Red


                            Case "2"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Red
                                Me.OvalShape2C1.BackColor = Color.Red

                            Case "3"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Red
                                Me.OvalShape2C1.BackColor = Color.Red
                                Me.OvalShape2D1.BackColor = Color.Red


                            ' Combo "4" carries the run past 2D1 onto 2A4, the first shape of the
                            ' second half of the row.
                            Case "4"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Red
                                Me.OvalShape2C1.BackColor = Color.Red
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red


                            Case "5"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Red
                                Me.OvalShape2C1.BackColor = Color.Red
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red

                            Case "6"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Red
                                Me.OvalShape2C1.BackColor = Color.Red
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red
                                Me.OvalShape2C4.BackColor = Color.Red

                            Case "7"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Red
                                Me.OvalShape2C1.BackColor = Color.Red
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red
                                Me.OvalShape2C4.BackColor = Color.Red
                                Me.OvalShape2D4.BackColor = Color.Red

                        End Select


                    ' One beige shape, 2B1, with reds from 2C1, so combo "6" is the largest value
                    ' that ends on 2D4.
                    Case "2"

                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"

                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Red

                            Case "2"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Red
                                Me.OvalShape2D1.BackColor = Color.Red

                            Case "3"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Red
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red

                            Case "4"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Red
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red

                            Case "5"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Red
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red
                                Me.OvalShape2C4.BackColor = Color.Red


                            Case "6"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Red
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red
                                Me.OvalShape2C4.BackColor = Color.Red
                                Me.OvalShape2D4.BackColor = Color.Red


                        End Select

                    ' Two beige shapes, 2B1 and 2C1, put the first red on 2D1, which allows up to
                    ' combo "5".
                    Case "3"

                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Red

                            Case "2"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red

                            Case "3"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red

                            Case "4"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red
                                Me.OvalShape2C4.BackColor = Color.Red

                            Case "5"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Red
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red
                                Me.OvalShape2C4.BackColor = Color.Red
                                Me.OvalShape2D4.BackColor = Color.Red

                        End Select


                    ' Three beige shapes through 2D1, so the red run begins on 2A4 and can reach
                    ' combo "4".
                    Case "4"

                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Beige
                                Me.OvalShape2A4.BackColor = Color.Red

                            Case "2"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Beige
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red

                            Case "3"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Beige
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red
                                Me.OvalShape2C4.BackColor = Color.Red

                            Case "4"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Beige
                                Me.OvalShape2A4.BackColor = Color.Red
                                Me.OvalShape2B4.BackColor = Color.Red
                                Me.OvalShape2C4.BackColor = Color.Red
                                Me.OvalShape2D4.BackColor = Color.Red


                        End Select

                    ' Four beige shapes through 2A4, with reds from 2B4, so only combo "1" to "3"
                    ' are handled.
                    Case "5"
                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Beige
                                Me.OvalShape2A4.BackColor = Color.Beige
                                Me.OvalShape2B4.BackColor = Color.Red

                            Case "2"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Beige
                                Me.OvalShape2A4.BackColor = Color.Beige
                                Me.OvalShape2B4.BackColor = Color.Red
                                Me.OvalShape2C4.BackColor = Color.Red

                            Case "3"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Beige
                                Me.OvalShape2A4.BackColor = Color.Beige
                                Me.OvalShape2B4.BackColor = Color.Red
                                Me.OvalShape2C4.BackColor = Color.Red
                                Me.OvalShape2D4.BackColor = Color.Red

                        End Select
                    ' Five beige shapes through 2B4 leave 2C4 and 2D4 as the only positions for
                    ' reds.
                    Case "6"
                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Beige
                                Me.OvalShape2A4.BackColor = Color.Beige
                                Me.OvalShape2B4.BackColor = Color.Beige

                                Me.OvalShape2C4.BackColor = Color.Red


                            Case "2"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Beige
                                Me.OvalShape2A4.BackColor = Color.Beige
                                Me.OvalShape2B4.BackColor = Color.Beige
                                Me.OvalShape2C4.BackColor = Color.Red
                                Me.OvalShape2D4.BackColor = Color.Red

                        End Select

                    ' Six beige shapes through 2C4 leave 2D4 as the only red. In this block
                    ' selection "7" differs from "6" by one extra beige shape, unlike block 1,
                    ' where the two give the same pattern.
                    Case "7"
                        Select Case Me.ComboBoxNumeroDiluicaoBloco.Text

                            Case "1"
                                Me.OvalShape2A1.BackColor = Color.Yellow
                                Me.OvalShape2B1.BackColor = Color.Beige
                                Me.OvalShape2C1.BackColor = Color.Beige
                                Me.OvalShape2D1.BackColor = Color.Beige
                                Me.OvalShape2A4.BackColor = Color.Beige
                                Me.OvalShape2B4.BackColor = Color.Beige
                                Me.OvalShape2C4.BackColor = Color.Beige
                                Me.OvalShape2D4.BackColor = Color.Red

                        End Select

                End Select
        End Select
    End Sub

End Class
