' Computes where a sample starts inside its block by adding up the dilution counts of the
' lower-numbered samples assigned to the same block. The method only reads shared fields on
' FormGeral and never writes them. For each sample 01 to 14 it reads which block the sample is in
' and how many dilutions it has, so those fields must hold the current configuration before any
' call. Block 1 counts from 0 and block 2 counts from 1, so the same preceding dilutions give
' block-2 results one higher than block-1 results. Any other block number returns 0, and a
' sample's own fields never affect its result.
Partial Public Class FormConfiguraAmostras
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both parameters are declared as String but are matched against Integer Case values, so VB
    ''' converts each string to a number before comparing. "4" matches Case 4, while text that
    ''' cannot be read as a number raises a conversion error instead of falling through. The result
    ''' is a base value plus the sum of numeroDiluicoesPorBlocoA_k for every k from 1 to (sample −
    ''' 1) whose numeroDoBlocoA_k equals the requested block. The base is 0 for block 1 and 1 for
    ''' block 2. Example: sample 3 in block 1, with samples 01 and 02 both in block 1 holding 2 and
    ''' 5 dilutions, returns 0 + 2 + 5 = 7.
    ''' </summary>
    Public Function calculaEspacoNoBlocoPorAmostra(ByVal numerodaAmostra As String, ByVal numerodoBlocodaAmostra As String) As Integer
        ' The accumulator starts at zero, and there is no Case Else in either switch. So a block
        ' number other than 1 or 2 returns this 0 unchanged. In block 1, a sample number outside 1
        ' to 15 also leaves it at 0.
        Dim espacoNoBloco As Integer = 0
        ' The outer switch picks the block. Inside each branch, every If compares the
        ' predecessor's block field against that same block number: the literal 1 in the first
        ' branch and 2 in the second. A new block would need a copied branch in which the starting
        ' value and every compared literal are changed together. A mismatch would count samples
        ' from the wrong block.
        Select Case numerodoBlocodaAmostra
            ' Block 1 has no starting offset, so the first position in this block is 0. A sample
            ' with no block-1 predecessors therefore returns 0 here.
            Case 1 ' BLOCO NUMERO 1
                ' The inner switch selects how many predecessors to inspect. Sample n inspects
                ' exactly samples 01 through n−1, in order, and never looks at sample n itself or
                ' any later sample. Order does not change the sum. Only membership in block 1
                ' decides which counts are added.
                Select Case numerodaAmostra ' ESPACO NO BLOCO
                    Case 1
                        ' Sample 1 has no predecessors, so this test cannot change anything.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            ' The self-assignment leaves the value as it was. Sample 1 in block 1
                            ' therefore always returns 0, whatever block sample 01 has been given.
                            espacoNoBloco = espacoNoBloco
                        End If
                    Case 2
                        ' Sample 2 can only be preceded by sample 01. If sample 01 is in block 1
                        ' with 3 dilutions, the result is 3. If sample 01 was placed in block 2,
                        ' nothing is added and the result is 0.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            ' Each matching predecessor contributes its full dilution count, not
                            ' 1. The return value therefore measures positions taken by dilutions
                            ' rather than a count of earlier samples.
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                    Case 3
                        ' The checks for sample 3 are separate Ifs, not ElseIf, so both
                        ' predecessors can add. Example: 01 in block 1 with 4 dilutions and 02 in
                        ' block 1 with 2 dilutions gives 6. If 02 were in block 2 instead, the
                        ' result would be 4.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        ' A predecessor assigned to another block is skipped entirely. The next
                        ' block-1 sample's position closes up behind the last block-1 predecessor
                        ' rather than leaving a gap.
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                    Case 4
                        ' Worked case for sample 4: 01 in block 1 with 3 dilutions, 02 in block 2
                        ' with 2, 03 in block 1 with 4. Only 01 and 03 match, so the result is 0 +
                        ' 3 + 4 = 7. The block-2 sample's 2 dilutions are excluded.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                    Case 5
                        ' Sample 5 inspects samples 01 to 04. If all four are in block 1 with 2
                        ' dilutions each, the result is 8. If none are in block 1, it is 0, the
                        ' same value sample 1 would get.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                    Case 6
                        ' Sample 6 adds up to five predecessor counts. Dilution fields are added
                        ' as they are, with no clamping or validation. A predecessor with zero
                        ' dilutions contributes nothing, even though it is in block 1.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                    Case 7
                        ' Sample 7 repeats the same pattern for 01 through 06. Each case block is
                        ' a full copy of the previous one plus one more If. A change to how a
                        ' predecessor is counted must be made in every case of both block branches
                        ' to stay consistent.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                    Case 8
                        ' Sample 8 inspects 01 through 07. Example: only 05 and 07 are in block 1,
                        ' with 3 and 1 dilutions, so the result is 4, regardless of what the other
                        ' five samples hold.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                    Case 9
                        ' Sample 9 checks eight predecessors. Because the comparison is against
                        ' the literal 1, a predecessor whose block field holds any other value
                        ' adds nothing here, including a value of 0 or a block number above 2.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                    Case 10
                        ' Sample 10 adds the counts of samples 01 to 09 that share block 1. The
                        ' fields are read at call time, so calling again after the configuration
                        ' on FormGeral changes gives an updated position.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                    Case 11
                        ' Sample 11 inspects ten predecessors. The largest possible result for it
                        ' is the sum of all ten dilution counts, which happens when every one of
                        ' them is assigned to block 1.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                        If FormGeral.numeroDoBlocoA_10 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        End If
                    Case 12
                        ' Sample 12 checks 01 through 11. Example: 01 to 11 all in block 1 with 1
                        ' dilution each gives 11, so sample 12 starts right after eleven
                        ' single-dilution samples.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                        If FormGeral.numeroDoBlocoA_10 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        End If
                        If FormGeral.numeroDoBlocoA_11 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        End If
                    Case 13
                        ' Sample 13 inspects predecessors 01 to 12. Each If only reads the two
                        ' fields of one predecessor, so the result is the same whichever order the
                        ' checks run in.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                        If FormGeral.numeroDoBlocoA_10 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        End If
                        If FormGeral.numeroDoBlocoA_11 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        End If
                        If FormGeral.numeroDoBlocoA_12 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        End If
                    Case 14
                        ' Sample 14 inspects predecessors 01 to 13. This is the last case whose
                        ' own fields (numeroDoBlocoA_14 and numeroDiluicoesPorBlocoA_14) are read
                        ' by a later case, namely sample 15.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                        If FormGeral.numeroDoBlocoA_10 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        End If
                        If FormGeral.numeroDoBlocoA_11 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        End If
                        If FormGeral.numeroDoBlocoA_12 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        End If
                        If FormGeral.numeroDoBlocoA_13 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_13
                        End If
                    Case 15
                        ' Sample 15 is the highest sample handled and inspects all fourteen
                        ' predecessors, 01 to 14. There is no field numbered 15 in these sums, so
                        ' sample 15's own dilutions never affect any returned value. Sample
                        ' numbers of 16 or more match no Case and return 0 in block 1.
                        If FormGeral.numeroDoBlocoA_01 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                        If FormGeral.numeroDoBlocoA_10 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        End If
                        If FormGeral.numeroDoBlocoA_11 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        End If
                        If FormGeral.numeroDoBlocoA_12 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        End If
                        If FormGeral.numeroDoBlocoA_13 = 1 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_13
                        End If
                        If FormGeral.numeroDoBlocoA_14 = 1 Then
                            ' The last addition for block 1. After it, control leaves both Select
                            ' blocks and goes straight to the Return, with no further adjustment
                            ' to the accumulated value.
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_14
                        End If
                End Select
            ' The block-2 branch mirrors block 1 case for case. It differs only in its starting
            ' value and in comparing each predecessor's block field against 2. Samples placed in
            ' block 1 are ignored here just as block-2 samples are ignored above.
            Case 2 'BLOCO NUMERO 2
                ' Block 2 counts from 1 instead of 0. With identical predecessor dilutions, a
                ' block-2 result is one higher than the block-1 result would be. Because this is
                ' set before the inner switch, a sample number outside 1 to 15 in block 2 returns
                ' 1, not 0.
                espacoNoBloco = 1
                ' As in block 1, sample n looks only at samples 01 through n−1, and only those
                ' whose block field equals 2 add their dilution counts to the starting 1.
                Select Case numerodaAmostra ' ESPACO NO BLOCO
                    Case 1
                        ' Sample 1 has no predecessors, so this test cannot change anything.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            ' The self-assignment keeps the starting value, so sample 1 in block 2
                            ' always returns 1.
                            espacoNoBloco = espacoNoBloco
                        End If
                    Case 2
                        ' Sample 2 in block 2: if sample 01 is also in block 2 with 3 dilutions,
                        ' the result is 1 + 3 = 4. If 01 is in block 1, the result stays 1.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                    Case 3
                        ' Sample 3 in block 2 adds the counts of whichever of 01 and 02 are in
                        ' block 2. Example: 01 in block 2 with 2 dilutions and 02 in block 1 with
                        ' 5 gives 1 + 2 = 3.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                    Case 4
                        ' Reusing the sample-4 figures from block 1 (01 in block 1 with 3, 02 in
                        ' block 2 with 2, 03 in block 1 with 4), the block-2 result for sample 4
                        ' is 1 + 2 = 3. The block-1 result for the same data is 7.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                    Case 5
                        ' Sample 5 inspects 01 to 04 against block 2. If none of them are in block
                        ' 2, the result is 1, the same as for sample 1 in this block.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                    Case 6
                        ' Sample 6 sums up to five predecessor counts on top of the starting 1.
                        ' Example: 02 and 04 in block 2 with 2 dilutions each gives 1 + 2 + 2 = 5.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                    Case 7
                        ' Sample 7 checks 01 through 06. These comparisons use the literal 2, so
                        ' editing one of them to another value would silently move that
                        ' predecessor into a different block's count.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                    Case 8
                        ' Sample 8 inspects seven predecessors. Dilution counts are added without
                        ' limits, so the result grows with every block-2 predecessor, whatever its
                        ' count.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                    Case 9
                        ' Sample 9 inspects 01 through 08. Example: only 08 is in block 2, with 6
                        ' dilutions, giving 1 + 6 = 7.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                    Case 10
                        ' Sample 10 adds the counts of block-2 samples among 01 to 09. Values are
                        ' read fresh from FormGeral on each call, so nothing is cached between
                        ' calls.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                    Case 11
                        ' Sample 11 checks ten predecessors. The result is at least 1, and at most
                        ' 1 plus the sum of all ten dilution counts when every one is in block 2.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                        If FormGeral.numeroDoBlocoA_10 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        End If
                    Case 12
                        ' Sample 12 inspects 01 through 11. Example: 01 to 11 all in block 2 with
                        ' 1 dilution each gives 1 + 11 = 12, one more than the matching block-1
                        ' figure.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                        If FormGeral.numeroDoBlocoA_10 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        End If
                        If FormGeral.numeroDoBlocoA_11 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        End If
                    Case 13
                        ' Sample 13 inspects predecessors 01 to 12 against block 2. Each check
                        ' reads one predecessor's block field and, on a match, its dilution count.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                        If FormGeral.numeroDoBlocoA_10 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        End If
                        If FormGeral.numeroDoBlocoA_11 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        End If
                        If FormGeral.numeroDoBlocoA_12 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        End If
                    Case 14
                        ' Sample 14 inspects 01 through 13, again reading only predecessors and
                        ' never its own fields.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                        If FormGeral.numeroDoBlocoA_10 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        End If
                        If FormGeral.numeroDoBlocoA_11 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        End If
                        If FormGeral.numeroDoBlocoA_12 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        End If
                        If FormGeral.numeroDoBlocoA_13 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_13
                        End If
                    Case 15
                        ' Sample 15 inspects all fourteen predecessors. Sample numbers above 15
                        ' fall through this switch and return the starting 1.
                        If FormGeral.numeroDoBlocoA_01 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_01
                        End If
                        If FormGeral.numeroDoBlocoA_02 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_02
                        End If
                        If FormGeral.numeroDoBlocoA_03 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_03
                        End If
                        If FormGeral.numeroDoBlocoA_04 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_04
                        End If
                        If FormGeral.numeroDoBlocoA_05 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_05
                        End If
                        If FormGeral.numeroDoBlocoA_06 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_06
                        End If
                        If FormGeral.numeroDoBlocoA_07 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_07
                        End If
                        If FormGeral.numeroDoBlocoA_08 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_08
                        End If
                        If FormGeral.numeroDoBlocoA_09 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_09
                        End If
                        If FormGeral.numeroDoBlocoA_10 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_10
                        End If
                        If FormGeral.numeroDoBlocoA_11 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_11
                        End If
                        If FormGeral.numeroDoBlocoA_12 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_12
                        End If
                        If FormGeral.numeroDoBlocoA_13 = 2 Then
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_13
                        End If
                        If FormGeral.numeroDoBlocoA_14 = 2 Then
                            ' This is the final addition in the method, after which both switches
                            ' end and the accumulated value is returned unchanged.
                            espacoNoBloco = espacoNoBloco + FormGeral.numeroDiluicoesPorBlocoA_14
                        End If
                End Select
        End Select


        ' The value returned is 0 plus block-1 predecessors' dilutions for block 1, 1 plus block-2
        ' predecessors' dilutions for block 2, or 0 for any other block number.
        Return espacoNoBloco
    End Function

End Class
