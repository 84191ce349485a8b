Partial Public Class FormAmostra07
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Colours the plate diagram for this sample in the block held in FormGeral.numeroDoBlocoA_07:
    ''' A1 yellow, the wells taken before this sample beige, its dilutions red, the standards black.
    ''' </summary>
    Public Sub PintaBloco()
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_07)
        OvalShapeA1.BackColor = Color.LightGray
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray
        OvalShapeA4.BackColor = Color.LightGray
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray
        OvalShape2A1.BackColor = Color.LightGray
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray
        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray
        Select Case FormGeral.numeroDoBlocoA_07
            Case "1"
                Select Case selecaoIncial
                    Case "1"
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
                Select Case FormGeral.numeroPadroesPorBloco
                    Case "1"
                        OvalShapeD4.BackColor = Color.Black
                    Case "2"
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                    Case "3"
                        OvalShapeB4.BackColor = Color.Black
                        OvalShapeC4.BackColor = Color.Black
                        OvalShapeD4.BackColor = Color.Black
                End Select
            Case "2"
                Select Case selecaoIncial
                    Case "1"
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
