Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class FormConfiguraAmostras
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the upstream and downstream position totals from the sample settings held in
    ''' FormGeral and overwrites SomaBlocos1 and SomaBlocos2. The result reflects those fields as
    ''' they are at the moment of the call. A later change to the sample count, a block choice or a
    ''' dilution count needs another call before the two totals match it again.
    ''' </summary>
    Public Sub calculaEspacoNoBloco()

        ' Both totals start from zero on every call, so running the method again replaces the
        ' earlier result instead of adding to it.
        Dim posicoesMontante As Integer = 0
        ' Collects the dilution counts of samples whose block number is 2. When no sample in range
        ' has block 2, for example two samples both in block 1, it stays 0 and SomaBlocos2 becomes
        ' numeroPadroesPorBloco alone.
        Dim posicoesJusante As Integer = 0

        ' Only samples 01 up to numeroAmostrasEnsaio are looked at. The fields of higher-numbered
        ' samples are skipped even if they still hold values. A sample count outside 1 to 15
        ' matches no Case, so posicoesMontante stays 0 and SomaBlocos1 ends up as
        ' numeroPadroesPorBloco alone.
        Select Case FormGeral.numeroAmostrasEnsaio
            ' Each Case repeats the lines of the Case before it and adds one more sample, so Case
            ' N covers samples 01 through N. Raising the sample limit means adding a Case here, a
            ' matching Case in the downstream Select, and the numeroDoBlocoA and
            ' numeroDiluicoesPorBlocoA fields for the new sample.
            Case 1  'Montante
                ' The dilution count is added as stored, and a zero adds nothing. With Visual
                ' Basic's default integer overflow checking, a sum beyond Integer.MaxValue throws
                ' OverflowException instead of wrapping.
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
            ' With two samples both lines run, because each test is a separate If and not an
            ' ElseIf chain. Example: blocks 1 and 1 with dilutions 3 and 4 give posicoesMontante =
            ' 3 + 4 = 7. Blocks 1 and 2 give 3 here and leave the 4 for the downstream Select.
            Case 2  'Montante
                ' The sample 01 test is copied into all 15 Cases of this Select and all 15 of the
                ' downstream one, 30 copies in all. Changing how sample 01 is counted means
                ' editing every copy alike, or the result will depend on the sample count.
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                ' The block number is compared for exact equality with 1, so sample 02 with block
                ' 0, 2 or 3 adds nothing to this total. Only a block of 2 sends its dilutions to
                ' the downstream total later.
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
            ' Three samples all placed in block 2 make every test in this Case false.
            ' posicoesMontante stays 0, and SomaBlocos1 comes out as numeroPadroesPorBloco even
            ' though three samples exist.
            Case 3  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                ' Sample 03 appears in Cases 3 to 15, so there are thirteen copies here and
                ' thirteen in the downstream Select. In general, sample k has 16 - k copies in
                ' each Select.
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
            ' Integer addition gives the same total whatever the order of the lines, so the
            ' upstream sum depends only on which samples have block 1. Example with four samples:
            ' blocks 1, 1, 2, 1 and dilutions 1, 2, 3, 4 give 1 + 2 + 4 = 7.
            Case 4  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                ' Sample 04's fields are read only when the count is 4 or more. With a count of 3
                ' this line sits in a Case that does not run, so any value left in sample 04 has
                ' no effect.
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
            ' For five samples, the upstream total is the sum of numeroDiluicoesPorBlocoA_01 to
            ' _05 over those samples whose block number is 1. Example: all five in block 1 with 2
            ' dilutions each give 10.
            Case 5  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
                ' A negative dilution count on a block-1 sample is added as stored and lowers the
                ' total. Block-1 samples with dilutions 4 and -1 sum to 3.
                If FormGeral.numeroDoBlocoA_05 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_05
            ' Case 6 tests six block numbers. It reads a dilution count only for the samples that
            ' pass, so samples in other blocks contribute only their block test.
            Case 6  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_06
            ' Example for seven samples: blocks 1, 2, 1, 2, 1, 2, 1 with dilutions 1 to 7 in order
            ' give posicoesMontante = 1 + 3 + 5 + 7 = 16. The downstream Select later collects 2 +
            ' 4 + 6 = 12.
            Case 7  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_07
            ' Case 8 matches only when numeroAmostrasEnsaio equals exactly 8. Visual Basic's
            ' Select Case has no fall-through from Case 7, so each Case must list all of its
            ' samples itself.
            Case 8  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_08
            ' Nine samples all in block 1 with 3 dilutions each give posicoesMontante = 27. With 2
            ' standards per block, SomaBlocos1 becomes 29.
            Case 9  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_09
            ' From Case 10 on, the field names reach two-digit suffixes. The suffix always has two
            ' digits, _01 to _15, so any new line must follow the same _NN pattern.
            Case 10  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_09
                ' Sample 10's block and dilution fields are first read here. In Cases 1 to 9 they
                ' are never touched.
                If FormGeral.numeroDoBlocoA_10 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_10
            ' Take eleven samples where only sample 11 has block 1, with 5 dilutions. They give
            ' posicoesMontante = 5, since the other ten lines of this Case still run but add
            ' nothing.
            Case 11  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_09
                If FormGeral.numeroDoBlocoA_10 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_10
                If FormGeral.numeroDoBlocoA_11 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_11
            ' Case 12 differs from Case 11 only by the sample 12 line at its end. Keeping every
            ' Case a strict extension of the one before is what makes the total for N samples
            ' include exactly samples 01 to N.
            Case 12  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_09
                If FormGeral.numeroDoBlocoA_10 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_10
                If FormGeral.numeroDoBlocoA_11 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_11
                If FormGeral.numeroDoBlocoA_12 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_12
            ' With thirteen samples the upstream total can take any block-1 subset of them. The
            ' thirteen tests are made one by one, and no test stops the others from running.
            Case 13  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_09
                If FormGeral.numeroDoBlocoA_10 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_10
                If FormGeral.numeroDoBlocoA_11 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_11
                If FormGeral.numeroDoBlocoA_12 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_12
                If FormGeral.numeroDoBlocoA_13 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_13
            ' Example for fourteen samples: samples 01 to 07 are in block 1 with 1 dilution each,
            ' and samples 08 to 14 are in block 2. Then posicoesMontante = 7, and the downstream
            ' total receives the other seven counts.
            Case 14  'Montante
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_09
                If FormGeral.numeroDoBlocoA_10 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_10
                If FormGeral.numeroDoBlocoA_11 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_11
                If FormGeral.numeroDoBlocoA_12 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_12
                If FormGeral.numeroDoBlocoA_13 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_13
                ' Sample 14 is the last one read for a count of 14. A fifteenth sample's fields
                ' are ignored until the count is 15.
                If FormGeral.numeroDoBlocoA_14 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_14
            ' Case 15 is the largest sample count handled. A sixteenth sample would be ignored by
            ' both Selects until a Case is written for it in each.
            Case 15  'Montante
                ' Case 15 runs all fifteen upstream tests. Fifteen block-1 samples with 4
                ' dilutions each give posicoesMontante = 60.
                If FormGeral.numeroDoBlocoA_01 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_09
                If FormGeral.numeroDoBlocoA_10 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_10
                If FormGeral.numeroDoBlocoA_11 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_11
                If FormGeral.numeroDoBlocoA_12 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_12
                If FormGeral.numeroDoBlocoA_13 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_13
                If FormGeral.numeroDoBlocoA_14 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_14
                ' After this last upstream line, posicoesMontante is complete for the chosen
                ' count. It does not yet include numeroPadroesPorBloco, which is added only when
                ' SomaBlocos1 is written.
                If FormGeral.numeroDoBlocoA_15 = 1 Then posicoesMontante += FormGeral.numeroDiluicoesPorBlocoA_15
        End Select


        ' This Select must keep the same Case list as the one above, testing for 2 where that one
        ' tests for 1. Both read the same numeroDoBlocoA field, so a sample lands in at most one
        ' of the two totals. A block number other than 1 or 2 leaves the sample out of both
        ' totals.
        Select Case FormGeral.numeroAmostrasEnsaio
            ' Take one sample with block 2 and 6 dilutions. Upstream Case 1 added nothing, and
            ' this Case makes posicoesJusante = 6, so SomaBlocos2 = 6 + numeroPadroesPorBloco.
            Case 1  'Jusante
                ' Sample 01 counts toward the downstream total only when its block number is 2,
                ' mirroring the upstream test for 1.
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
            ' Two samples with blocks 2 and 2 and dilutions 3 and 4 give posicoesJusante = 7 and
            ' leave posicoesMontante at 0. This mirrors the upstream Case 2 example.
            Case 2  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                ' Each downstream test must use the same field pair as the upstream test for that
                ' sample. Pairing sample 02's block number with another sample's dilution count
                ' would add positions that belong to a different sample.
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
            ' For three samples, blocks 1, 2, 2 with dilutions 4, 5, 6 give posicoesJusante = 5 +
            ' 6 = 11, while upstream received 4.
            Case 3  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
            ' Each sample lands in at most one total. So when the dilution counts are
            ' non-negative, posicoesMontante + posicoesJusante never exceeds the sum of all
            ' dilution counts of samples 01 to N. For example, four samples with 2 each cap the
            ' pair at 8.
            Case 4  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
            ' Five samples with none in block 2 make this Case add nothing, so SomaBlocos2 equals
            ' numeroPadroesPorBloco, for example 2.
            Case 5  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_05
            Case 6  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_06
            ' Case 7 here must list the same seven samples as upstream Case 7. If one Select had a
            ' sample line that the other lacks, that sample could be counted in only one of the
            ' two blocks.
            Case 7  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_07
            Case 8  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_08
            ' Nine samples in block 2 with 3 dilutions each give posicoesJusante = 27. With 2
            ' standards, SomaBlocos2 becomes 29, the same figures the upstream Case 9 example
            ' gives for block 1.
            Case 9  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_09
            ' As upstream, this Case runs only when the count is exactly 10. A count of 0 or 16
            ' skips this whole Select, and SomaBlocos2 gets only the standards count.
            Case 10  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_09
                If FormGeral.numeroDoBlocoA_10 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_10
            ' Eleven samples all in block 1 make every test here false. posicoesJusante stays 0
            ' even though the upstream total holds all eleven dilution counts.
            Case 11  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_09
                If FormGeral.numeroDoBlocoA_10 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_10
                If FormGeral.numeroDoBlocoA_11 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_11
            ' With twelve samples, moving one sample from block 1 to block 2 moves its whole
            ' dilution count from SomaBlocos1 to SomaBlocos2 on the next call. For example, 5
            ' dilutions lower the first total by 5 and raise the second by 5.
            Case 12  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_09
                If FormGeral.numeroDoBlocoA_10 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_10
                If FormGeral.numeroDoBlocoA_11 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_11
                If FormGeral.numeroDoBlocoA_12 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_12
            ' The downstream checks run only after every upstream check has finished. This method
            ' writes no FormGeral field between the two Selects, so both read the same sample
            ' values.
            Case 13  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_09
                If FormGeral.numeroDoBlocoA_10 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_10
                If FormGeral.numeroDoBlocoA_11 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_11
                If FormGeral.numeroDoBlocoA_12 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_12
                If FormGeral.numeroDoBlocoA_13 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_13
            ' Fourteen samples split seven and seven between blocks 1 and 2, with 1 dilution each,
            ' give posicoesJusante = 7. This matches the upstream Case 14 example.
            Case 14  'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_09
                If FormGeral.numeroDoBlocoA_10 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_10
                If FormGeral.numeroDoBlocoA_11 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_11
                If FormGeral.numeroDoBlocoA_12 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_12
                If FormGeral.numeroDoBlocoA_13 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_13
                If FormGeral.numeroDoBlocoA_14 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_14
            ' Case 15 runs all fifteen downstream tests. Together with upstream Case 15, this is
            ' the largest set of samples whose fields the method ever reads.
            Case 15 'Jusante
                If FormGeral.numeroDoBlocoA_01 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_01
                If FormGeral.numeroDoBlocoA_02 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_02
                If FormGeral.numeroDoBlocoA_03 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_03
                If FormGeral.numeroDoBlocoA_04 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_04
                If FormGeral.numeroDoBlocoA_05 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_05
                If FormGeral.numeroDoBlocoA_06 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_06
                If FormGeral.numeroDoBlocoA_07 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_07
                If FormGeral.numeroDoBlocoA_08 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_08
                If FormGeral.numeroDoBlocoA_09 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_09
                If FormGeral.numeroDoBlocoA_10 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_10
                If FormGeral.numeroDoBlocoA_11 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_11
                If FormGeral.numeroDoBlocoA_12 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_12
                If FormGeral.numeroDoBlocoA_13 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_13
                If FormGeral.numeroDoBlocoA_14 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_14
                ' After this last line posicoesJusante is complete. Example: fifteen samples all
                ' in block 2 with 8 dilutions each give 120. With 2 standards per block,
                ' SomaBlocos2 = 122 while SomaBlocos1 = 2.
                If FormGeral.numeroDoBlocoA_15 = 2 Then posicoesJusante += FormGeral.numeroDiluicoesPorBlocoA_15
        End Select

        ' numeroPadroesPorBloco is added to both totals whether or not a block holds any sample,
        ' so an empty block still reports its standards. Example: 3 samples with blocks 1, 2, 1
        ' and dilutions 4, 5, 6, plus 2 standards per block, give SomaBlocos1 = 4 + 6 + 2 = 12 and
        ' SomaBlocos2 = 5 + 2 = 7.
        FormGeral.SomaBlocos1 = posicoesMontante + FormGeral.numeroPadroesPorBloco
        ' Both totals take the same standards count, so they differ only by the dilution positions
        ' each block received.
        FormGeral.SomaBlocos2 = posicoesJusante + FormGeral.numeroPadroesPorBloco

    End Sub


End Class
