' Lets the user pick one of the assay samples from ListBox1 and shows that sample's child form.
' AtualizaAmostras rebuilds the list from FormGeral's sample count. Each selection change runs
' SalvaAmostraPreSelecionada, which asks the sample currently on screen to save. The change
' handler switches forms only when that save succeeds or the carregou flag is set.
' FormGeral.AmostraSelecionada, salva and carregou carry state between these steps, so the current
' sample is recorded only after a switch is allowed. The remaining buttons set
' FormGeral.TipoEnsaio or open other forms.
Partial Public Class FormConfiguraAmostras
    Inherits System.Windows.Forms.Form

    Public Sub AtualizaAmostras()

        Dim texto As String = ""

        ' A count of zero still lists one sample, so the selection below has an item to land on.
        NumeroItens = FormGeral.numeroAmostrasEnsaio

        If NumeroItens = 0 Then
            NumeroItens = 1
        End If

        ListBox1.Items.Clear()

        For i As Int32 = 1 To NumeroItens

            ' Labels are zero-padded to two digits so they exactly match the Select Case strings
            ' and the If tests in the change handler; for example i = 7 gives "Amostra 07" and i =
            ' 12 gives "Amostra 12".
            If i < 10 Then
                texto = "Amostra 0" & i.ToString
            ElseIf i >= 10 And i < 16 Then
                texto = "Amostra " & i.ToString
            End If

            ListBox1.Items.Add(texto)
        Next

        ' Clear leaves no selection, so setting index 0 raises SelectedIndexChanged, which saves
        ' the previously shown sample and then displays Amostra 01 if that succeeds.
        ListBox1.SelectedIndex = 0

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Dim browseFolder As New FolderBrowserDialog


        If browseFolder.ShowDialog() = Windows.Forms.DialogResult.OK Then


        End If
    End Sub


    ''' <summary>
    ''' Compares the list's new text with FormGeral.AmostraSelecionada, the sample currently on
    ''' screen, and asks that sample's child form to save before the switch. It returns salva; when
    ''' the texts already match, no save runs and salva keeps whatever value it had.
    ''' </summary>
    Public Function SalvaAmostraPreSelecionada()

        Dim amostra As String = FormGeral.AmostraSelecionada

        ' Only a real change of sample triggers a save, which also keeps the reverting assignment
        ' below from saving a second time when it re-raises the change event.
        If ListBox1.Text <> amostra Then

            amostraAnterior = amostra

            Select Case amostra
                ' Novo and an opened assay select no sample: there is none to save, so the list moves.
                Case ""
                    salva = True

                Case "Amostra 01"
                    salva = frmchildAmostra01.SalvaAmostra()

                Case "Amostra 02"
                    salva = frmchildAmostra02.SalvaAmostra()

                Case "Amostra 03"
                    salva = frmchildAmostra03.SalvaAmostra()

                Case "Amostra 04"
                    salva = frmchildAmostra04.SalvaAmostra()

                Case "Amostra 05"
                    salva = frmchildAmostra05.SalvaAmostra()

                Case "Amostra 06"
                    salva = frmchildAmostra06.SalvaAmostra()

                Case "Amostra 07"
                    salva = frmchildAmostra07.SalvaAmostra()

                Case "Amostra 08"
                    salva = frmchildAmostra08.SalvaAmostra()

                Case "Amostra 09"
                    salva = frmchildAmostra09.SalvaAmostra()

                Case "Amostra 10"
                    salva = frmchildAmostra10.SalvaAmostra()

                Case "Amostra 11"
                    salva = frmchildAmostra11.SalvaAmostra()

                Case "Amostra 12"
                    salva = frmchildAmostra12.SalvaAmostra()

                Case "Amostra 13"
                    salva = frmchildAmostra13.SalvaAmostra()

                Case "Amostra 14"
                    salva = frmchildAmostra14.SalvaAmostra()

                Case "Amostra 15"
                    salva = frmchildAmostra15.SalvaAmostra()

            End Select

            ' A failed save puts the list back on the old sample. Setting Text re-raises
            ' SelectedIndexChanged, but in that pass the texts match, so nothing is saved and the
            ' old form stays shown unless carregou is set.
            If salva = False Then
                ListBox1.Text = amostra
            End If

            Return salva

        End If

    End Function


    ''' <summary>
    ''' Runs after every selection change, including the one AtualizaAmostras causes, and shows the
    ''' chosen sample only if the save succeeded or carregou asks for a display without a save.
    ''' </summary>
    Public Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        SalvaAmostraPreSelecionada()

        If salva = True Or carregou = True Then
            ' carregou acts as a one-shot flag: clearing it here makes later changes depend on a
            ' successful save again.
            carregou = False
            ' Recorded only after the switch is allowed, so the next SalvaAmostraPreSelecionada
            ' compares against the sample now on screen.
            FormGeral.AmostraSelecionada = ListBox1.Text

            ' Each branch stores the 1-based sample number, calls EscondeAmostras, then shows the
            ' matching child form and calls PintaBloco on it; for example "Amostra 04" stores 4
            ' and shows frmchildAmostra04.
            If ListBox1.Text = "Amostra 01" Then
                FormGeral.numeroAmostraSelecionada = 1
                EscondeAmostras()
                frmchildAmostra01.Show()
                frmchildAmostra01.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 02" Then
                FormGeral.numeroAmostraSelecionada = 2
                EscondeAmostras()
                ' From sample 02 onward the group box caption is set here to the upper-case label,
                ' while the Amostra 01 branch leaves its caption unchanged.
                frmchildAmostra02.GroupBoxAmostras.Text = "AMOSTRA 02"
                frmchildAmostra02.Show()
                frmchildAmostra02.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 03" Then
                FormGeral.numeroAmostraSelecionada = 3
                EscondeAmostras()
                frmchildAmostra03.GroupBoxAmostras.Text = "AMOSTRA 03"
                frmchildAmostra03.Show()
                frmchildAmostra03.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 04" Then
                FormGeral.numeroAmostraSelecionada = 4
                EscondeAmostras()
                frmchildAmostra04.GroupBoxAmostras.Text = "AMOSTRA 04"
                frmchildAmostra04.Show()
                frmchildAmostra04.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 05" Then
                FormGeral.numeroAmostraSelecionada = 5
                EscondeAmostras()
                frmchildAmostra05.GroupBoxAmostras.Text = "AMOSTRA 05"
                frmchildAmostra05.Show()
                frmchildAmostra05.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 06" Then
                FormGeral.numeroAmostraSelecionada = 6
                EscondeAmostras()
                frmchildAmostra06.GroupBoxAmostras.Text = "AMOSTRA 06"
                frmchildAmostra06.Show()
                frmchildAmostra06.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 07" Then
                FormGeral.numeroAmostraSelecionada = 7
                EscondeAmostras()
                frmchildAmostra07.GroupBoxAmostras.Text = "AMOSTRA 07"
                frmchildAmostra07.Show()
                frmchildAmostra07.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 08" Then
                FormGeral.numeroAmostraSelecionada = 8
                EscondeAmostras()
                frmchildAmostra08.GroupBoxAmostras.Text = "AMOSTRA 08"
                frmchildAmostra08.Show()
                frmchildAmostra08.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 09" Then
                FormGeral.numeroAmostraSelecionada = 9
                EscondeAmostras()
                frmchildAmostra09.GroupBoxAmostras.Text = "AMOSTRA 09"
                frmchildAmostra09.Show()
                frmchildAmostra09.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 10" Then
                FormGeral.numeroAmostraSelecionada = 10
                EscondeAmostras()
                frmchildAmostra10.GroupBoxAmostras.Text = "AMOSTRA 10"
                frmchildAmostra10.Show()
                frmchildAmostra10.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 11" Then
                FormGeral.numeroAmostraSelecionada = 11
                EscondeAmostras()
                frmchildAmostra11.GroupBoxAmostras.Text = "AMOSTRA 11"
                frmchildAmostra11.Show()
                frmchildAmostra11.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 12" Then
                FormGeral.numeroAmostraSelecionada = 12
                EscondeAmostras()
                frmchildAmostra12.GroupBoxAmostras.Text = "AMOSTRA 12"
                frmchildAmostra12.Show()
                frmchildAmostra12.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 13" Then
                FormGeral.numeroAmostraSelecionada = 13
                EscondeAmostras()
                frmchildAmostra13.GroupBoxAmostras.Text = "AMOSTRA 13"
                frmchildAmostra13.Show()
                frmchildAmostra13.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 14" Then
                FormGeral.numeroAmostraSelecionada = 14
                EscondeAmostras()
                frmchildAmostra14.GroupBoxAmostras.Text = "AMOSTRA 14"
                frmchildAmostra14.Show()
                frmchildAmostra14.PintaBloco()
            End If

            If ListBox1.Text = "Amostra 15" Then
                FormGeral.numeroAmostraSelecionada = 15
                EscondeAmostras()
                frmchildAmostra15.GroupBoxAmostras.Text = "AMOSTRA 15"
                frmchildAmostra15.Show()
                frmchildAmostra15.PintaBloco()
            End If
        End If

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        ' The mode is stored on FormGeral before the next form opens, so it is already in place
        ' when that form is shown.
        FormGeral.TipoEnsaio = "Auto"
        FormExecucaoServico.Show()

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs)
        ' Follows the same pattern as Button2_Click, with the "Manual" mode and FormManual.
        FormGeral.TipoEnsaio = "Manual"
        FormManual.Show()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' FormGeral.EscondeForms is called before FormGeral's frmchild3 is shown, so that call
        ' runs first on every click.
        FormGeral.EscondeForms()
        FormGeral.frmchild3.Show()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs)
        FormResultados.Show()
    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
