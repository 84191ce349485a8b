' Loads one of fourteen numbered samples into this results form, based on which sample the main
' form FormGeral has selected. PegaAmostraSelecionada turns the selection text into a number from
' 1 to 14, stores it in estaAmostra and passes it to pegaResultados. It then copies the
' identification, code, dilution settings, concentration and unit from the matching child form
' under FormGeral.frmchild4 into this form's controls of the same names. Data is read from
' FormGeral's selection and child forms, and written to estaAmostra and this form's controls.
Partial Public Class FormResultados2
    Inherits System.Windows.Forms.Form

#Region "Metodos Privados"

    ''' <summary>
    ''' Takes no parameters and returns nothing. Its result is the new value of estaAmostra,
    ''' whatever pegaResultados does, and the text of seven controls. Every branch follows the same
    ''' order: set the number, call pegaResultados, copy the fields. A change to how one sample is
    ''' handled usually has to be repeated in all fourteen branches to keep them in step.
    ''' </summary>
    Private Sub PegaAmostraSelecionada()
        ' The selection is compared as text, so only the exact strings "Amostra 01" through
        ' "Amostra 14", with a two-digit zero-padded number, are recognised. Other text, such as
        ' "Amostra 1" or "Amostra 15", matches no Case, and there is no Case Else. In that case
        ' the method returns without touching estaAmostra or any control, and the form keeps
        ' showing the previously loaded sample. If AmostraSelecionada is Nothing, calling ToString
        ' on it throws a NullReferenceException before any branch runs.
        Select Case FormGeral.AmostraSelecionada.ToString
            ' Case labels are tested in order and the first match wins. All fourteen labels are
            ' different, so at most one branch runs per call.
            Case "Amostra 01"
                ' The number written here is the same one passed to pegaResultados on the next
                ' line, and it matches the two-digit suffix in both the Case label and the child
                ' form name. For example, "Amostra 07" gives estaAmostra = 7, calls
                ' pegaResultados(7) and reads from frmchildAmostra07. Setting estaAmostra first
                ' means any code that reads it during the pegaResultados call already sees the new
                ' sample, not the previous one.
                estaAmostra = 1
                ' pegaResultados runs before the field copies below. If it writes to any of the
                ' same controls, the values copied from the child form replace what it wrote.
                pegaResultados(1)
                ' From here on, values move as plain text from the child form's control to this
                ' form's control of the same name, with no parsing or validation. An empty box in
                ' the child form becomes an empty box here. Each assignment that changes a
                ' control's Text raises that control's TextChanged event, so any handlers on this
                ' form run in the order of these lines.
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra01.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra01.TextBoxCodigoAmostra.Text
                ' The three dilution combo boxes receive the child form's displayed text, not its
                ' selected index.
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra01.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra01.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra01.ComboBoxNumeroDiluicaoBloco.Text
                ' The concentration is copied as a string, so its number format and decimal
                ' separator are whatever the child form holds. No conversion to a numeric value
                ' happens here.
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra01.TextBoxConcentracao.Text
                ' The unit is copied separately from the concentration. The two match only because
                ' both come from the same child form in the same branch.
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra01.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra01.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra01.TextBoxConcentracao.Text
            ' Same sequence as the first branch, with sample number 2 and frmchildAmostra02 as the
            ' source. Each branch differs only in that number and in the child form it reads.
            Case "Amostra 02"
                estaAmostra = 2
                pegaResultados(2)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra02.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra02.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra02.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra02.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra02.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra02.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra02.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra02.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra02.TextBoxConcentracao.Text
            Case "Amostra 03"
                estaAmostra = 3
                pegaResultados(3)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra03.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra03.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra03.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra03.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra03.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra03.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra03.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra03.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra03.TextBoxConcentracao.Text
            ' Sample 4 reads every value from frmchildAmostra04. If a new field is added to the
            ' sample forms, it must be copied here and in every other branch for all samples to
            ' show it.
            Case "Amostra 04"
                estaAmostra = 4
                pegaResultados(4)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra04.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra04.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra04.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra04.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra04.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra04.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra04.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra04.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra04.TextBoxConcentracao.Text
            Case "Amostra 05"
                estaAmostra = 5
                pegaResultados(5)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra05.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra05.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra05.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra05.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra05.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra05.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra05.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra05.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra05.TextBoxConcentracao.Text
            Case "Amostra 06"
                estaAmostra = 6
                pegaResultados(6)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra06.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra06.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra06.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra06.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra06.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra06.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra06.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra06.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra06.TextBoxConcentracao.Text
            Case "Amostra 07"
                estaAmostra = 7
                pegaResultados(7)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra07.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra07.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra07.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra07.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra07.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra07.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra07.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra07.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra07.TextBoxConcentracao.Text
            ' For "Amostra 08", the number 8 goes to estaAmostra and pegaResultados, and
            ' frmchildAmostra08 is the only child form read. The other thirteen child forms are
            ' not touched by this call.
            Case "Amostra 08"
                estaAmostra = 8
                pegaResultados(8)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra08.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra08.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra08.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra08.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra08.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra08.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra08.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra08.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra08.TextBoxConcentracao.Text
            Case "Amostra 09"
                estaAmostra = 9
                pegaResultados(9)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra09.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra09.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra09.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra09.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra09.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra09.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra09.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra09.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra09.TextBoxConcentracao.Text
            ' Samples numbered ten and above follow the same pattern. The label "Amostra 10" has
            ' no extra padding, and it maps to estaAmostra = 10 and frmchildAmostra10.
            Case "Amostra 10"
                estaAmostra = 10
                pegaResultados(10)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra10.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra10.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra10.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra10.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra10.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra10.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra10.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra10.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra10.TextBoxConcentracao.Text
            Case "Amostra 11"
                estaAmostra = 11
                pegaResultados(11)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra11.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra11.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra11.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra11.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra11.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra11.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra11.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra11.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra11.TextBoxConcentracao.Text
            ' Sample 12 relies on frmchildAmostra12 existing under frmchild4. If that child form
            ' or frmchild4 is Nothing, the first field read in this branch throws. By then,
            ' estaAmostra and pegaResultados have already been updated for sample 12, so the form
            ' is left partly loaded.
            Case "Amostra 12"
                estaAmostra = 12
                pegaResultados(12)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra12.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra12.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra12.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra12.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra12.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra12.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra12.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra12.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra12.TextBoxConcentracao.Text
            Case "Amostra 13"
                estaAmostra = 13
                pegaResultados(13)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra13.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra13.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra13.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra13.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra13.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra13.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra13.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra13.TextBoxConcentracao.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra13.TextBoxConcentracao.Text
            ' This is the last recognised sample. Fourteen is the upper bound of this method, so a
            ' selection for any higher sample number falls through the Select Case with no effect.
            Case "Amostra 14"
                estaAmostra = 14
                pegaResultados(14)
                TextBoxIdentificacaoAmostra.Text = FormGeral.frmchild4.frmchildAmostra14.TextBoxIdentificacaoAmostra.Text
                TextBoxCodigoAmostra.Text = FormGeral.frmchild4.frmchildAmostra14.TextBoxCodigoAmostra.Text
                ComboBoxSerieDiluicoes.Text = FormGeral.frmchild4.frmchildAmostra14.ComboBoxSerieDiluicoes.Text
                ComboBoxPreDiluicao.Text = FormGeral.frmchild4.frmchildAmostra14.ComboBoxPreDiluicao.Text
                ComboBoxNumeroDiluicaoBloco.Text = FormGeral.frmchild4.frmchildAmostra14.ComboBoxNumeroDiluicaoBloco.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra14.TextBoxConcentracao.Text
                ComboBoxUnidade.Text = FormGeral.frmchild4.frmchildAmostra14.ComboBoxUnidade.Text
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra14.TextBoxConcentracao.Text
                ' After this copy the branch ends and the method returns. The values shown are
                ' exactly those the child form held at the moment of the call, and later edits in
                ' that child form do not reach this form until the method runs again.
                TextBoxConcentracao.Text = FormGeral.frmchild4.frmchildAmostra14.TextBoxConcentracao.Text
        End Select
    End Sub

#End Region

End Class
