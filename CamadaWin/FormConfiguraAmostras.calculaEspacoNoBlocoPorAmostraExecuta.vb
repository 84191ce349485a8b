' Adds up, for one chosen block and one chosen sample position, the numeroDiluicoesPorBlocoA_
' values of that position and of every lower-numbered position whose numeroDoBlocoA_ field names
' the same block. Every input value is read from fields on FormGeral, so those fields must already
' hold current values when the function is called, and nothing is written back. An outer Select
' picks block 1 or block 2, an inner Select picks sample 1 to 15, and each inner case tests slots
' 01 up to the sample number in order. Any other block or sample number falls through every Case
' and yields 0.
Imports CamadaDTO
Imports CamadaBLL
Imports System.Data.SqlClient

Partial Public Class FormConfiguraAmostras
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns a running total, not a single slot's value: for block b and sample n it adds
    ''' numeroDiluicoesPorBlocoA_k for each k from 1 to n where numeroDoBlocoA_k equals b. Both
    ''' arguments are Strings but are matched against Integer Case labels, so Visual Basic converts
    ''' each to a number before comparing, and "3" and "03" both reach Case 3. The function has no
    ''' side effects, so repeated calls with unchanged FormGeral values give the same answer.
    ''' </summary>
    Function calculaEspacoNoBlocoPorAmostraExecuta(ByVal numerodaAmostra As String, ByVal numerodoBlocodaAmostra As String) As Integer

        ' The accumulator starts at 0 and only changes through the additions below, each of which
        ' runs at most once per call. A call takes exactly one outer branch and at most one inner
        ' branch, so the returned value is either 0 or the sum of the matching slots for that
        ' single branch. A negative slot value would be added as it stands, since no range check
        ' is made on the values read.
        Dim somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco As Integer = 0

        ' The block number decides which literal, 1 or 2, the numeroDoBlocoA_ fields are compared
        ' with. Only 1 and 2 have branches; a block number of 0, 3 or any other numeric value runs
        ' no addition and the function returns 0. Text that cannot be converted to a number cannot
        ' be compared with the Integer labels, so such an argument raises an InvalidCastException
        ' instead of returning a total.
        Select Case numerodoBlocodaAmostra

            ' Block 1 branch: only slots whose numeroDoBlocoA_ field equals 1 are counted. A slot
            ' set to 2 is skipped here and is counted only by the block 2 branch below, and a slot
            ' set to any other value is skipped by both branches.
            Case 1

                ' The sample number fixes how many slots are inspected: Case n tests slots 01
                ' through n and none above. The total therefore covers the requested position
                ' together with all earlier positions in the same block, and a later slot never
                ' affects the answer for an earlier sample; asking for sample 2 ignores slot 03
                ' even when numeroDoBlocoA_03 is 1.
                Select Case numerodaAmostra

                    ' Sample 1 looks at slot 01 alone, so the result is either
                    ' numeroDiluicoesPorBlocoA_01 or 0. Example: with numeroDoBlocoA_01 = 1 and
                    ' numeroDiluicoesPorBlocoA_01 = 4, the call with ("1", "1") returns 4; with
                    ' numeroDoBlocoA_01 = 2 the same call returns 0.
                    Case 1 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01

                    ' Sample 2 tests slot 01 and slot 02 independently; each If stands alone, so
                    ' one slot belonging to another block does not stop the other from counting.
                    ' Example: numeroDoBlocoA_01 = 2, numeroDoBlocoA_02 = 1 and
                    ' numeroDiluicoesPorBlocoA_02 = 3 give 0 + 3 = 3.
                    Case 2 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        ' A single-line If with no Else leaves the total unchanged when its test
                        ' fails, and only the sum is kept, so the tests inside one case can be
                        ' reordered without changing the result.
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02

                    ' Sample 3 covers slots 01 to 03. Example: slot 01 in block 1 with 2, slot 02
                    ' in block 2 with 4, slot 03 in block 1 with 3; the first If adds 2, the
                    ' second is skipped, the third adds 3, and the call with ("3", "1") returns 5.
                    Case 3 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        ' In every case the slot whose index equals the sample number is the last
                        ' If, so the requested sample's own value is included whenever that sample
                        ' is itself assigned to block 1.
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03

                    ' Sample 4 repeats the pattern over slots 01 to 04. If all four are in block 1
                    ' with a value of 1 each, the result is 4; if only slot 04 is in block 1, the
                    ' result equals numeroDiluicoesPorBlocoA_04 alone.
                    Case 4 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        ' Slot 04 is checked last here; any value of numeroDoBlocoA_04 other than
                        ' 1 leaves the total at whatever slots 01 to 03 contributed.
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04

                    ' Sample 5 covers slots 01 to 05. Each case builds its sum from the start
                    ' instead of reusing the result for the sample below, because only one Case
                    ' runs per call; a slot added to the scheme therefore needs its own If in
                    ' every case at or above that slot's index, in both branches.
                    Case 5 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        ' With slots 01 to 05 all in block 1 holding 1, 2, 3, 4 and 5, the five
                        ' Ifs take the total through 1, 3, 6, 10 and finally 15.
                        If FormGeral.numeroDoBlocoA_05 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05

                    ' Sample 6 covers slots 01 to 06. Example: slots 01, 03 and 06 in block 1 with
                    ' values 2, 2 and 5, and the rest in block 2, give 2 + 2 + 5 = 9.
                    Case 6 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06

                    ' Sample 7 covers slots 01 to 07. For fixed FormGeral values the result never
                    ' falls as the sample number rises only while every counted value is zero or
                    ' more, since a negative value would lower the total.
                    Case 7 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        ' Slot 07 is added last; when numeroDoBlocoA_07 is not 1, the block 1
                        ' result for sample 7 is identical to the result for sample 6.
                        If FormGeral.numeroDoBlocoA_07 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07

                    ' Sample 8 covers slots 01 to 08. For a fixed set of FormGeral values, the
                    ' result for sample 8 equals the result for sample 7 plus
                    ' numeroDiluicoesPorBlocoA_08 when numeroDoBlocoA_08 is 1, and equals it
                    ' exactly otherwise.
                    Case 8 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08

                    ' Sample 9 covers slots 01 to 09. Example: if every slot from 01 to 09 is in
                    ' block 1 with a value of 1, each of the nine Ifs adds 1 and the result is 9.
                    Case 9 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        ' numeroDoBlocoA_09 and numeroDiluicoesPorBlocoA_09 are read only from
                        ' Case 9 upward, so changing them cannot alter any block 1 result for
                        ' samples 1 to 8.
                        If FormGeral.numeroDoBlocoA_09 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09

                    ' Sample 10 covers slots 01 to 10. Because the sample argument is compared as
                    ' a number, "10" reaches this case and not Case 1, even though its text begins
                    ' with the character 1.
                    Case 10 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10

                    ' Sample 11 covers slots 01 to 11. The eleven tests run one after another
                    ' without early exit, so the case always reads all eleven numeroDoBlocoA_
                    ' fields even when the first ones already match.
                    Case 11 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        If FormGeral.numeroDoBlocoA_11 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11

                    ' Sample 12 covers slots 01 to 12. Example: slots 01 to 06 in block 1 with 2
                    ' each and slots 07 to 12 in block 2 give 12 here, while the block 2 branch
                    ' would instead sum slots 07 to 12.
                    Case 12 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        If FormGeral.numeroDoBlocoA_11 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        If FormGeral.numeroDoBlocoA_12 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12

                    ' Sample 13 covers slots 01 to 13; slots 14 and 15 are ignored even when they
                    ' are in block 1, in keeping with the rule that only positions up to the
                    ' requested one count.
                    Case 13 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        If FormGeral.numeroDoBlocoA_11 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        If FormGeral.numeroDoBlocoA_12 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        If FormGeral.numeroDoBlocoA_13 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_13

                    ' Sample 14 covers slots 01 to 14. The additions use the field values as they
                    ' are at the moment of the call, and the result is a plain Integer, so
                    ' changing a FormGeral field afterwards does not alter a total already
                    ' returned.
                    Case 14 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        If FormGeral.numeroDoBlocoA_11 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        If FormGeral.numeroDoBlocoA_12 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        If FormGeral.numeroDoBlocoA_13 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_13
                        If FormGeral.numeroDoBlocoA_14 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_14

                    ' Sample 15 is the highest numbered case and inspects all fifteen slots,
                    ' giving the block 1 total across every position. A sample number of 16 or
                    ' more, or of 0 or less, matches no case in this inner Select and leaves the
                    ' total at 0.
                    Case 15 : If FormGeral.numeroDoBlocoA_01 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        If FormGeral.numeroDoBlocoA_11 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        If FormGeral.numeroDoBlocoA_12 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        If FormGeral.numeroDoBlocoA_13 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_13
                        If FormGeral.numeroDoBlocoA_14 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_14
                        ' Slot 15 is read only in this case, so numeroDoBlocoA_15 and
                        ' numeroDiluicoesPorBlocoA_15 affect the block 1 result only when the
                        ' sample number is 15.
                        If FormGeral.numeroDoBlocoA_15 = 1 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_15
                End Select
                'frmGeral bloco1 fim

            Case 2

                ' Sets the accumulator to 0 at the start of the block 2 branch, so the block 2
                ' total is built only from the additions inside this branch.
                somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = 0

                ' Same layout as the block 1 branch, with each test comparing against 2 instead of
                ' 1; Case n again covers slots 01 through n. An edit to one branch's slot list
                ' needs the same edit in the other, or the two blocks would count different slot
                ' ranges for the same sample number.
                Select Case numerodaAmostra

                    ' Sample 1 in block 2 returns numeroDiluicoesPorBlocoA_01 when
                    ' numeroDoBlocoA_01 is 2, and 0 otherwise. A slot's value is never counted for
                    ' both blocks, because its numeroDoBlocoA_ field cannot equal 1 and 2 at once.
                    Case 1 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01

                    ' Sample 2 in block 2. Example: slot 01 in block 2 with 5 and slot 02 in block
                    ' 2 with 1 give 6; moving slot 02 to block 1 drops the result to 5.
                    Case 2 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02

                    ' Sample 3 in block 2, with slot 01 in block 1 holding 2, slot 02 in block 2
                    ' holding 4 and slot 03 in block 1 holding 3: only the second If adds, so the
                    ' call with ("3", "2") returns 4, and together with the block 1 result of 5
                    ' this accounts for all three slots, 9 in total.
                    Case 3 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03

                    ' Sample 4 in block 2 covers slots 01 to 04. A slot whose numeroDoBlocoA_ is 0
                    ' or any value besides 1 and 2 is counted by neither branch, so the block 1
                    ' and block 2 totals for sample 4 then add up to less than the sum of all four
                    ' values.
                    Case 4 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04

                    ' Sample 5 in block 2 covers slots 01 to 05. Example: with only slot 05 in
                    ' block 2 holding 7, this case returns 7, while the call with ("4", "2") under
                    ' the same values returns 0 because slot 05 lies outside Case 4.
                    Case 5 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05

                    ' Sample 6 in block 2 covers slots 01 to 06. A slot whose test succeeds adds
                    ' its full numeroDiluicoesPorBlocoA_ value; there is no partial, scaled or
                    ' capped contribution.
                    Case 6 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06

                    ' Sample 7 in block 2 covers slots 01 to 07. Example: slots 02, 04 and 07 in
                    ' block 2 with 1, 3 and 2 give 1 + 3 + 2 = 6, and every other slot adds
                    ' nothing.
                    Case 7 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07

                    ' Sample 8 in block 2 covers slots 01 to 08; the result equals the block 2
                    ' result for sample 7 plus slot 08's value when numeroDoBlocoA_08 is 2, and
                    ' equals it exactly otherwise.
                    Case 8 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08

                    ' Sample 9 in block 2 covers slots 01 to 09. If no slot from 01 to 09 is in
                    ' block 2, every If fails and the result is 0, the same value returned for an
                    ' unmatched block or sample number, so the result alone does not tell those
                    ' situations apart.
                    Case 9 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09

                    ' Sample 10 in block 2 covers slots 01 to 10. The block argument is converted
                    ' the same way as the sample argument, so "02" selects this branch just as "2"
                    ' does.
                    Case 10 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10

                    ' Sample 11 in block 2 covers slots 01 to 11. Example: all eleven slots in
                    ' block 2 with 2 each give 22, and the matching block 1 call returns 0.
                    Case 11 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        If FormGeral.numeroDoBlocoA_11 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11

                    ' Sample 12 in block 2 covers slots 01 to 12; any slot from 13 upward is left
                    ' out however its fields are set.
                    Case 12 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        If FormGeral.numeroDoBlocoA_11 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        If FormGeral.numeroDoBlocoA_12 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12

                    ' Sample 13 in block 2 covers slots 01 to 13; slots 14 and 15 are not read by
                    ' this case.
                    Case 13 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        If FormGeral.numeroDoBlocoA_11 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        If FormGeral.numeroDoBlocoA_12 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        If FormGeral.numeroDoBlocoA_13 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_13

                    ' Sample 14 in block 2 covers slots 01 to 14; its only difference from Case 13
                    ' is the extra test on slot 14.
                    Case 14 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        If FormGeral.numeroDoBlocoA_11 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        If FormGeral.numeroDoBlocoA_12 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        If FormGeral.numeroDoBlocoA_13 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_13
                        If FormGeral.numeroDoBlocoA_14 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_14

                    ' Highest case for block 2, covering all fifteen slots. Added to the block 1
                    ' result for sample 15 under the same FormGeral values, it gives the sum of
                    ' every slot whose numeroDoBlocoA_ is 1 or 2; for example, ten slots in block
                    ' 1 with 1 each and five in block 2 with 3 each give 10 and 15.
                    Case 15 : If FormGeral.numeroDoBlocoA_01 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        If FormGeral.numeroDoBlocoA_02 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        If FormGeral.numeroDoBlocoA_03 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        If FormGeral.numeroDoBlocoA_04 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        If FormGeral.numeroDoBlocoA_05 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        If FormGeral.numeroDoBlocoA_06 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        If FormGeral.numeroDoBlocoA_07 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        If FormGeral.numeroDoBlocoA_08 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        If FormGeral.numeroDoBlocoA_09 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        If FormGeral.numeroDoBlocoA_10 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        If FormGeral.numeroDoBlocoA_11 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        If FormGeral.numeroDoBlocoA_12 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        If FormGeral.numeroDoBlocoA_13 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_13
                        If FormGeral.numeroDoBlocoA_14 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_14
                        ' Last test of the block 2 branch; after it, control leaves both Select
                        ' blocks and reaches the Return.
                        If FormGeral.numeroDoBlocoA_15 = 2 Then somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco = somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco + FormGeral.numeroDiluicoesPorBlocoA_15
                End Select
                'frmGeral bloco2

        End Select

        ' Returns the accumulated total: 0 when the block or sample number matched no Case or when
        ' no inspected slot belonged to the requested block. This value is the function's only
        ' output, since no field on FormGeral or on this form is changed.
        Return somadoEspacoOcupadoPorAmostraNoBlocoParaSabeSeCabeNoBloco

    End Function

End Class
