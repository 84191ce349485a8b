' Colours a two-block grid of sixteen oval shapes on this form, eight per block, using values held
' on FormGeral and the dilution count typed or chosen in ComboBoxNumeroDiluicaoBloco. PintaBloco
' asks FormGeral.frmchild4 for an offset within the selected block and turns every oval light
' gray. For block "1" or block "2" it then colours that block's eight ovals in the order A1, B1,
' C1, D1, A4, B4, C4, D4: the first yellow, then a beige run whose length follows the offset, then
' one red oval per dilution. For block "1" only, a final step blackens the trailing ovals counted
' by FormGeral.numeroPadroesPorBloco, overriding the colours given before it. Every input is read
' at call time, so the FormGeral fields, NumeroDestaAmostra and the combo box must hold their
' current values before the call.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports Microsoft.Reporting.WinForms
Imports CamadaDTO
Imports CamadaBLL

Partial Public Class FormAmostra02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints both blocks from scratch on each call, so it can be called again whenever the
    ''' block, the offset, the dilution count or the pattern count changes. Positions below count A1
    ''' as 1 through D4 as 8. In block "1" the beige run covers positions 2 to offset+1 and the reds
    ''' start at offset+2. In block "2" the beige run covers positions 2 to offset and the reds
    ''' start at offset+1, one slot earlier.
    ''' </summary>
    Sub PintaBloco()

        ' Holds an Integer, but the Select Case blocks below match it against the text labels "1"
        ' to "7", so it is compared by its numeric value. Any offset outside 1 to 7 matches no
        ' label and leaves the block fully gray.
        Dim selecaoIncial As Integer

        ' The offset depends on both this form's NumeroDestaAmostra and the block chosen in
        ' FormGeral.numeroDoBlocoA_02, so the same form can get different offsets in different
        ' blocks.
        selecaoIncial = FormGeral.frmchild4.calculaEspacoNoBlocoPorAmostra(NumeroDestaAmostra, FormGeral.numeroDoBlocoA_02)

        ' The first block's eight ovals are reset before any painting. Without this, reds, beiges
        ' or blacks from an earlier call with a larger count would remain next to the new colours.
        OvalShapeA1.BackColor = Color.LightGray
        OvalShapeB1.BackColor = Color.LightGray
        OvalShapeC1.BackColor = Color.LightGray
        OvalShapeD1.BackColor = Color.LightGray
        OvalShapeA4.BackColor = Color.LightGray
        OvalShapeB4.BackColor = Color.LightGray
        OvalShapeC4.BackColor = Color.LightGray
        OvalShapeD4.BackColor = Color.LightGray

        ' The second block is reset as well, so switching from block "2" to block "1" (or back)
        ' clears the block that is no longer selected instead of leaving its old colours showing.
        OvalShape2A1.BackColor = Color.LightGray
        OvalShape2B1.BackColor = Color.LightGray
        OvalShape2C1.BackColor = Color.LightGray
        OvalShape2D1.BackColor = Color.LightGray
        OvalShape2A4.BackColor = Color.LightGray
        OvalShape2B4.BackColor = Color.LightGray
        OvalShape2C4.BackColor = Color.LightGray
        OvalShape2D4.BackColor = Color.LightGray

        ' The block number is compared as text. Any value other than "1" or "2" skips both
        ' branches and leaves all sixteen ovals gray.
        If FormGeral.numeroDoBlocoA_02 = "1" Then

            ' With offset s and dilution count d, block "1" gets A1 yellow, s beige ovals, then d
            ' reds. The listed counts stop where the reds would pass D4, because s+1+d must not
            ' exceed 8.
            Select Case selecaoIncial
                ' Offset 1 gives a single beige oval at B1, and the reds start at C1.
                Case "1"

                    ' The combo text is read as it stands and is not trimmed or parsed. If it is
                    ' empty or not one of the labels listed below, no inner case runs and even A1
                    ' stays gray.
                    Dim diluicao1Bloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicao1Bloco

                        ' Offset 1 with one dilution paints yellow, beige, red over A1, B1, C1. D1
                        ' through D4 stay gray unless the pattern step later blackens some of
                        ' them.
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

                        ' Six reds run from C1 to D4 and fill the block. This is the largest count
                        ' listed for offset 1, because a seventh red would need a ninth oval.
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

                ' Offset 2 widens the beige run to B1 and C1, so the reds start at D1 and at most
                ' five fit.
                Case "2"

                    Dim diluicao2Bloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicao2Bloco

                        ' Offset 2 with one dilution gives A1 yellow, B1 and C1 beige, D1 red, and
                        ' the whole second row gray.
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

                        ' Five reds from D1 through D4 fill the block.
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

                ' Offset 3 makes B1, C1 and D1 beige. The reds begin on the second row at A4, so
                ' at most four are listed.
                Case "3" 'A1, B1, C1, D1, A4

                    Dim diluicaoBloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicaoBloco

                        ' Worked case: offset 3 and one dilution give yellow A1, beige B1 to D1,
                        ' red A4, and gray B4 to D4.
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

                        ' Four reds cover A4 through D4.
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

                ' Offset 4 adds A4 to the beige run. The reds start at B4, so counts 1 to 3 are
                ' handled.
                Case "4" 'A1, B1, C1, D1, A4, B4

                    Dim diluicaoBloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicaoBloco

                        Case "1"
                            OvalShapeA1.BackColor = Color.Yellow
                            OvalShapeB1.BackColor = Color.Beige
                            OvalShapeC1.BackColor = Color.Beige
                            OvalShapeD1.BackColor = Color.Beige
                            OvalShapeA4.BackColor = Color.Beige
                            OvalShapeB4.BackColor = Color.Red

                        ' Offset 4 with two dilutions gives reds at B4 and C4 and leaves D4 gray.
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

                ' Offset 5 leaves only C4 and D4 free, so just counts 1 and 2 appear.
                Case "5" 'A1, B1, C1, D1, A4, B4, C4

                    Dim diluicaoBloco As String = ComboBoxNumeroDiluicaoBloco.Text()


                    Select Case diluicaoBloco

                        Case "1"
                            OvalShapeA1.BackColor = Color.Yellow
                            OvalShapeB1.BackColor = Color.Beige
                            OvalShapeC1.BackColor = Color.Beige
                            OvalShapeD1.BackColor = Color.Beige
                            OvalShapeA4.BackColor = Color.Beige
                            OvalShapeB4.BackColor = Color.Beige
                            OvalShapeC4.BackColor = Color.Red

                        ' Two reds at C4 and D4 complete the block. A pattern count of "2" or "3"
                        ' later turns both black.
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

                ' Offset 6 leaves only D4 free, so only a single dilution has a case.
                Case "6" 'A1, B1, C1, D1, A4, B4, C4, D4

                    Dim diluicaoBloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicaoBloco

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

                ' Offset 7 paints exactly the same layout as offset 6 in this block: the beige run
                ' still ends at C4 and the one red stays on D4.
                Case "7" 'A1, B1, C1, D1, A4, B4, C4, D4

                    Dim diluicaoBloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicaoBloco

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

            ' Runs after the dilution colouring whatever the offset, so black replaces any red or
            ' beige on the last one, two or three ovals. For example, offset 1 with six dilutions
            ' and pattern count "2" leaves reds on C1, D1, A4 and B4 and blackens C4 and D4.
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

                ' Any other pattern count, including an empty value, blackens nothing. Block "2"
                ' has no pattern step at all.
                Case Else

            End Select

        ElseIf FormGeral.numeroDoBlocoA_02 = "2" Then
            ' Block "2" uses the OvalShape2 set, and its beige run is one oval shorter than in
            ' block "1": offset s gives s-1 beige ovals, and the reds start at position s+1.
            Select Case selecaoIncial
                ' Offset 1 gives no beige at all. The reds begin right after the yellow A1, so
                ' this is the only case in either block that allows seven dilutions.
                Case "1"

                    ' As in block "1", combo text that matches no listed count leaves even
                    ' OvalShape2A1 gray.
                    Dim diluicao1Bloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicao1Bloco

                        ' Offset 1 with one dilution: yellow A1, red B1, and the remaining six
                        ' ovals gray.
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

                        ' Seven reds from B1 through D4 fill the second block.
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

                ' Offset 2 gives one beige oval at B1, and the reds start at C1, for up to six
                ' dilutions. This matches block "1" at offset 1.
                Case "2"

                    Dim diluicao2Bloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicao2Bloco

                        ' Worked case: yellow A1, beige B1, red C1, with D1 and the whole second
                        ' row gray.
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

                        ' Six reds from C1 through D4 complete the block.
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

                ' Offset 3 makes B1 and C1 beige, so the reds start at D1 and counts 1 to 5 are
                ' listed.
                Case "3" 'A1, B1, C1, D1, A4

                    Dim diluicaoBloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicaoBloco

                        ' One dilution colours only D1 red here, while the same offset in block
                        ' "1" places the red at A4.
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

                        ' Five reds from D1 through D4 fill the block.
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

                ' Offset 4 makes B1 to D1 beige. The reds start at A4, so at most four fit.
                Case "4" 'A1, B1, C1, D1, A4, B4

                    Dim diluicaoBloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicaoBloco

                        ' Offset 4 with one dilution: yellow A1, beige B1 to D1, red A4, and gray
                        ' B4 to D4.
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

                ' Offset 5 extends the beige run to A4, leaving B4, C4 and D4 for up to three
                ' reds.
                Case "5" 'A1, B1, C1, D1, A4, B4, C4

                    Dim diluicaoBloco As String = ComboBoxNumeroDiluicaoBloco.Text()


                    Select Case diluicaoBloco

                        ' One dilution colours B4 red and leaves C4 and D4 gray.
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

                ' Offset 6 makes B1 through B4 beige, leaving C4 and D4 for one or two reds.
                Case "6" 'A1, B1, C1, D1, A4, B4, C4, D4

                    Dim diluicaoBloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicaoBloco

                        Case "1"
                            OvalShape2A1.BackColor = Color.Yellow
                            OvalShape2B1.BackColor = Color.Beige
                            OvalShape2C1.BackColor = Color.Beige
                            OvalShape2D1.BackColor = Color.Beige
                            OvalShape2A4.BackColor = Color.Beige
                            OvalShape2B4.BackColor = Color.Beige
                            OvalShape2C4.BackColor = Color.Red

                        ' Two reds on C4 and D4 fill the block.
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

                ' Offset 7 is the longest beige run in block "2", covering B1 to C4, so only D4
                ' can turn red.
                Case "7" 'A1, B1, C1, D1, A4, B4, C4, D4

                    Dim diluicaoBloco As String = ComboBoxNumeroDiluicaoBloco.Text()

                    Select Case diluicaoBloco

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

                ' Any other offset leaves the second block fully gray after the reset.
                Case Else

            End Select


        End If


    End Sub


End Class
