' Recolours two identical grids of oval markers on the service execution form so they reflect the
' current dilution and standard counts; each grid has rows A to D and positions 1 to 6. The single
' routine first resets each grid to its neutral colours. It then paints a yellow start cell and a
' run of red cells sized by that grid's dilution total. Last, it overlays black cells from the end
' of position 4, based on the standards-per-block count read from FormGeral. Because the reset
' always runs first, calling it again after any count changes gives a fresh picture with no
' leftover colours.
Imports CamadaBLL
Imports CamadaDTO
Imports System.Net.Mail
Imports Microsoft
Imports System.Drawing.Printing

Partial Public Class FormExecucaoServico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters: reset, then dilutions, then standards. Black cells are drawn last, so
    ''' they win over red ones on the same oval.
    ''' </summary>
    Private Sub PintaBloco()
        ' Positions 1 and 4 are the only cells that dilutions and standards can recolour, so they
        ' start as light gray. Positions 2, 3, 5 and 6 are never recoloured here and only get the
        ' steel blue base.
        OvalShapeA1.BackColor = Color.LightGray
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray
        OvalShapeA4.BackColor = Color.LightGray
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray
        OvalShapeA2.BackColor = Color.LightSteelBlue
        OvalShapeB2.BackColor = Color.LightSteelBlue
        OvalShapeC2.BackColor = Color.LightSteelBlue
        OvalShapeD2.BackColor = Color.LightSteelBlue
        OvalShapeA3.BackColor = Color.LightSteelBlue
        OvalShapeB3.BackColor = Color.LightSteelBlue
        OvalShapeC3.BackColor = Color.LightSteelBlue
        OvalShapeD3.BackColor = Color.LightSteelBlue
        OvalShapeA5.BackColor = Color.LightSteelBlue
        OvalShapeB5.BackColor = Color.LightSteelBlue
        OvalShapeC5.BackColor = Color.LightSteelBlue
        OvalShapeD5.BackColor = Color.LightSteelBlue
        OvalShapeA6.BackColor = Color.LightSteelBlue
        OvalShapeB6.BackColor = Color.LightSteelBlue
        OvalShapeC6.BackColor = Color.LightSteelBlue
        OvalShapeD6.BackColor = Color.LightSteelBlue
        ' Cell A1 turns yellow and exactly N further cells turn red, filled in the order B1, C1,
        ' D1, A4, B4, C4, D4. For example, a total of 5 gives yellow A1 and red B1, C1, D1, A4 and
        ' B4. Any value outside 1 to 7, including 0 or empty, matches no case and leaves the grid
        ' at its reset colours.
        Select Case totaldeDiluiçoesBloco01
            Case "1"
                OvalShapeA1.BackColor = Color.Yellow
                OvalShapeB1.BackColor = Color.Red
            Case "2"
                OvalShapeA1.BackColor = Color.Yellow
                OvalShapeB1.BackColor = Color.Red
                OvalShapeC1.BackColor = Color.Red
            Case "3"
                OvalShapeA1.BackColor = Color.Yellow
                OvalShapeB1.BackColor = Color.Red
                OvalShapeC1.BackColor = Color.Red
                OvalShapeD1.BackColor = Color.Red
            Case "4"
                OvalShapeA1.BackColor = Color.Yellow
                OvalShapeB1.BackColor = Color.Red
                OvalShapeC1.BackColor = Color.Red
                OvalShapeD1.BackColor = Color.Red
                OvalShapeA4.BackColor = Color.Red
            Case "5"
                OvalShapeA1.BackColor = Color.Yellow
                OvalShapeB1.BackColor = Color.Red
                OvalShapeC1.BackColor = Color.Red
                OvalShapeD1.BackColor = Color.Red
                OvalShapeA4.BackColor = Color.Red
                OvalShapeB4.BackColor = Color.Red
            Case "6"
                OvalShapeA1.BackColor = Color.Yellow
                OvalShapeB1.BackColor = Color.Red
                OvalShapeC1.BackColor = Color.Red
                OvalShapeD1.BackColor = Color.Red
                OvalShapeA4.BackColor = Color.Red
                OvalShapeB4.BackColor = Color.Red
                OvalShapeC4.BackColor = Color.Red
            ' Seven is the largest case because positions 1 and 4 offer only seven cells after A1.
            Case "7"
                OvalShapeA1.BackColor = Color.Yellow
                OvalShapeB1.BackColor = Color.Red
                OvalShapeC1.BackColor = Color.Red
                OvalShapeD1.BackColor = Color.Red
                OvalShapeA4.BackColor = Color.Red
                OvalShapeB4.BackColor = Color.Red
                OvalShapeC4.BackColor = Color.Red
                OvalShapeD4.BackColor = Color.Red

        End Select
        ' The second grid repeats the same reset and fill rules, driven by its own dilution total
        ' and independent of the first grid.
        OvalShape2A1.BackColor = Color.LightGray
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray
        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray
        OvalShape2A2.BackColor = Color.LightSteelBlue
        OvalShape2B2.BackColor = Color.LightSteelBlue
        OvalShape2C2.BackColor = Color.LightSteelBlue
        OvalShape2D2.BackColor = Color.LightSteelBlue
        OvalShape2A3.BackColor = Color.LightSteelBlue
        OvalShape2B3.BackColor = Color.LightSteelBlue
        OvalShape2C3.BackColor = Color.LightSteelBlue
        OvalShape2D3.BackColor = Color.LightSteelBlue
        OvalShape2A5.BackColor = Color.LightSteelBlue
        OvalShape2B5.BackColor = Color.LightSteelBlue
        OvalShape2C5.BackColor = Color.LightSteelBlue
        OvalShape2D5.BackColor = Color.LightSteelBlue
        OvalShape2A6.BackColor = Color.LightSteelBlue
        OvalShape2B6.BackColor = Color.LightSteelBlue
        OvalShape2C6.BackColor = Color.LightSteelBlue
        OvalShape2D6.BackColor = Color.LightSteelBlue
        ' The same example holds here: a total of 2 gives yellow OvalShape2A1 and red OvalShape2B1
        ' and OvalShape2C1.
        Select Case totaldeDiluiçoesBloco02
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
        ' Standards are marked in both grids only when exactly two blocks are in use. Any other
        ' block count marks only the first grid, though the second grid still shows the dilution
        ' colours painted above.
        If NumeroDeBlocos = 2 Then

            ' Black fills position 4 backwards from D4: 1 gives D4, 2 gives D4 and C4, and 3 gives
            ' B4, C4 and D4. With 7 dilutions and 3 standards, B4, C4 and D4 end up black while A4
            ' stays red. Values other than 1 to 3 add no black.
            Select Case FormGeral.numeroPadroesPorBloco
                Case "1"
                    OvalShapeD4.BackColor = Color.Black
                Case "2"
                    OvalShapeD4.BackColor = Color.Black
                    OvalShapeC4.BackColor = Color.Black
                Case "3"
                    OvalShapeB4.BackColor = Color.Black
                    OvalShapeC4.BackColor = Color.Black
                    OvalShapeD4.BackColor = Color.Black
            End Select
            ' The same backward fill is applied to the second grid using the same shared count, so
            ' in the two-block case both grids show the same number of standards.
            Select Case FormGeral.numeroPadroesPorBloco
                Case "1"
                    OvalShape2D4.BackColor = Color.Black
                Case "2"
                    OvalShape2D4.BackColor = Color.Black
                    OvalShape2C4.BackColor = Color.Black
                Case "3"
                    OvalShape2B4.BackColor = Color.Black
                    OvalShape2C4.BackColor = Color.Black
                    OvalShape2D4.BackColor = Color.Black
            End Select
        Else

            ' The single-block path marks only the first grid, using the same mapping as the
            ' two-block path; with a count of 2, D4 and C4 turn black.
            Select Case FormGeral.numeroPadroesPorBloco
                Case "1"
                    OvalShapeD4.BackColor = Color.Black

                Case "2"
                    OvalShapeD4.BackColor = Color.Black
                    OvalShapeC4.BackColor = Color.Black
                Case "3"
                    OvalShapeB4.BackColor = Color.Black
                    OvalShapeC4.BackColor = Color.Black
                    OvalShapeD4.BackColor = Color.Black
            End Select
        End If
    End Sub
End Class
