' Main window that embeds six child forms in ToolStripContainer1.ContentPanel and holds the assay
' settings as public fields. The child forms are created once as fields, and Load turns them into
' hidden non-top-level children. Toolbar handlers hide the children and show one of them. The
' new-assay button writes the field defaults back and clears FormEnsaio's inputs. Two helpers lock
' or unlock the fifteen sample panels on frmchild4, leaving each panel's Button5 in the opposite
' state.
Imports System.IO.FileStream
Imports System.IO
Imports System.IO.StreamWriter

Public Class FormGeral

    Dim _ensaioAmostras As List(Of CamadaDTO.EnsaioAmostra)
    Dim _ensaioAmostra As CamadaDTO.EnsaioAmostra
    Dim _ensaio As CamadaDTO.Ensaio
    Dim _ensaios As List(Of CamadaDTO.Ensaio)

    Public numeroEnsaio As Integer = 0
    Public numeroEnsaioAmostra As Integer = 0
    Public dadoRelatorio As New DataSet1
    Public tecnicoLogado As String
    Public numeroTecnicoLogado As Integer


    ''' <summary>
    ''' Load sets this to 1 again, and the new-assay button resets it, so the value here and those
    ''' two places have to agree.
    ''' </summary>
    Public numeroAmostrasEnsaio As Integer = 1  'padrao
    Public numeroPadroesPorBloco As Integer = 0
    Public numeroBlocos As Integer = 1
    Public IntervaloEntreMedicoes As Integer = 10
    Public NumeroMaximoDiluicoes As Integer = 7
    Public TipoEnsaio As String
    Public AmostraSelecionada As String = "Amostra 01"
    ''' <summary>
    ''' Declared as String, so the integer literal is stored as the text "1", and the reset assigns
    ''' it the same way.
    ''' </summary>
    Public numeroAmostraSelecionada As String = 1

    ''' <summary>
    ''' ToolStripButton3_Click writes these same defaults back one slot at a time, so a new slot or
    ''' a changed default must be mirrored there.
    ''' </summary>
    Public numeroDiluicoesPorBlocoA_01 As Integer = 1  'Aparece a primeira diluição
    Public numeroDiluicoesPorBlocoA_02 As Integer = 0
    Public numeroDiluicoesPorBlocoA_03 As Integer = 0
    Public numeroDiluicoesPorBlocoA_04 As Integer = 0
    Public numeroDiluicoesPorBlocoA_05 As Integer = 0
    Public numeroDiluicoesPorBlocoA_06 As Integer = 0
    Public numeroDiluicoesPorBlocoA_07 As Integer = 0
    Public numeroDiluicoesPorBlocoA_08 As Integer = 0
    Public numeroDiluicoesPorBlocoA_09 As Integer = 0
    Public numeroDiluicoesPorBlocoA_10 As Integer = 0
    Public numeroDiluicoesPorBlocoA_11 As Integer = 0
    Public numeroDiluicoesPorBlocoA_12 As Integer = 0
    Public numeroDiluicoesPorBlocoA_13 As Integer = 0
    Public numeroDiluicoesPorBlocoA_14 As Integer = 0
    Public numeroDiluicoesPorBlocoA_15 As Integer = 0

    Public numeroDoBlocoA_01 As Integer = 1
    Public numeroDoBlocoA_02 As Integer = 0
    Public numeroDoBlocoA_03 As Integer = 0
    Public numeroDoBlocoA_04 As Integer = 0
    Public numeroDoBlocoA_05 As Integer = 0
    Public numeroDoBlocoA_06 As Integer = 0
    Public numeroDoBlocoA_07 As Integer = 0
    Public numeroDoBlocoA_08 As Integer = 0
    Public numeroDoBlocoA_09 As Integer = 0
    Public numeroDoBlocoA_10 As Integer = 0
    Public numeroDoBlocoA_11 As Integer = 0
    Public numeroDoBlocoA_12 As Integer = 0
    Public numeroDoBlocoA_13 As Integer = 0
    Public numeroDoBlocoA_14 As Integer = 0
    Public numeroDoBlocoA_15 As Integer = 0

    ''' <summary>
    ''' Also written back to 1 and 0 by ToolStripButton3_Click.
    ''' </summary>
    Public SomaBlocos1 As Integer = 1
    Public SomaBlocos2 As Integer = 0

    ''' <summary>
    ''' Each child is built once with the form and keeps its control values between Hide and Show.
    ''' These are separate objects from the default instances that this class reaches by type name,
    ''' such as FormConfiguracao and FormEnsaio.
    ''' </summary>
    Public frmchild As New FormConfiguracao
    Public frmchild2 As New FormBPL
    Public frmchild3 As New FormEnsaio
    Public frmchild4 As New FormConfiguraAmostras
    Public frmchild5 As New FormListaUsuario
    Public frmchildAbrir As New FormAbrirEnsaio

    Private Sub FormGeral_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        numeroAmostrasEnsaio = 1
        'Ajusta o FORM filho ao Form pai
        frmchild.TopLevel = False
        ' TopLevel must be False before Parent is set, because WinForms rejects adding a top-level
        ' form to a control, so these pairs cannot be swapped.
        frmchild.Parent = Me.ToolStripContainer1.ContentPanel
        'Ajusta o FORM filho ao Form pai
        frmchild2.TopLevel = False
        frmchild2.Parent = Me.ToolStripContainer1.ContentPanel
        'Ajusta o FORM filho ao Form pai
        frmchild3.TopLevel = False
        frmchild3.Parent = Me.ToolStripContainer1.ContentPanel
        'Ajusta o FORM filho ao Form pai
        frmchild4.TopLevel = False
        frmchild4.Parent = Me.ToolStripContainer1.ContentPanel
        'Ajusta o FORM filho ao Form pai
        frmchild5.TopLevel = False
        frmchild5.Parent = Me.ToolStripContainer1.ContentPanel
        'Ajusta o FORM filho ao Form pai
        frmchildAbrir.TopLevel = False
        frmchildAbrir.Parent = Me.ToolStripContainer1.ContentPanel
        ' Called on the FormConfiguraAmostras default instance, not on frmchild4, which
        ' ToolStripButton3_Click uses instead.
        FormConfiguraAmostras.EscondeAmostras()
        frmchild.Hide()
        frmchild2.Hide()
        frmchild3.Hide()
        frmchild4.Hide()
        frmchild5.Hide()
        frmchildAbrir.Hide()
        ' FormLogin is reached through its default instance, so the login window is hidden rather
        ' than closed once the main window has loaded.
        FormLogin.Hide()
    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("Deseja mesmo sair?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then
            ' Application.Exit closes every open form, including the hidden login and the embedded
            ' children.
            Application.Exit()
        End If
    End Sub

    Private Sub AbrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmchildAbrir.Show()
    End Sub

    Private Sub EquipamentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmchild.Show()

    End Sub

    Private Sub SalvarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each filter entry is a "label|pattern" pair, so this string yields three choices in the
        ' dialog.
        SaveFileDialog1.Filter = "JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"
        SaveFileDialog1.Title = "Save an Image File"
        SaveFileDialog1.ShowDialog()

        ' If Pressed not Cancel    

        Dim FileVisualizadoStream As FileStream

        If SaveFileDialog1.FileName <> "" Then

            FileVisualizadoStream = SaveFileDialog1.OpenFile()
            FileVisualizadoStream.Close()

        End If

    End Sub

    ''' <summary>
    ''' Hides only the six embedded children; default instances opened by type name, such as
    ''' FormConfiguracao, stay visible. Callers run this before Show so that only one child is
    ''' visible in the content panel.
    ''' </summary>
    Sub EscondeForms()
        frmchild.Hide()
        frmchild2.Hide()
        frmchild3.Hide()
        frmchild4.Hide()
        frmchild5.Hide()
        frmchildAbrir.Hide()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Uses the default instance instead of frmchild, so it opens as a separate top-level
        ' window and not inside the content panel; Focus brings it to the front if it was already
        ' open.
        FormConfiguracao.Show()
        FormConfiguracao.Focus()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        ' Starts a new assay by putting the shared settings back to their field defaults.
        ' Afterwards one sample, one block, no standards, an interval of 10 and at most 7
        ' dilutions are set. Unlike the initializer, AmostraSelecionada becomes empty here.
        ' The sample panels on screen are hidden first: hiding reloads their sample of the assay left.
        frmchild4.EscondeAmostras()
        numeroAmostrasEnsaio = 1
        numeroEnsaio = 0
        numeroEnsaio = 0
        numeroEnsaioAmostra = 0
        numeroAmostrasEnsaio = 1
        numeroPadroesPorBloco = 0
        numeroBlocos = 1
        IntervaloEntreMedicoes = 10
        NumeroMaximoDiluicoes = 7
        TipoEnsaio = ""
        AmostraSelecionada = ""
        numeroAmostraSelecionada = 1


        numeroDiluicoesPorBlocoA_01 = 1
        numeroDiluicoesPorBlocoA_02 = 0
        numeroDiluicoesPorBlocoA_03 = 0
        numeroDiluicoesPorBlocoA_04 = 0
        numeroDiluicoesPorBlocoA_05 = 0
        numeroDiluicoesPorBlocoA_06 = 0
        numeroDiluicoesPorBlocoA_07 = 0
        numeroDiluicoesPorBlocoA_08 = 0
        numeroDiluicoesPorBlocoA_09 = 0
        numeroDiluicoesPorBlocoA_10 = 0
        numeroDiluicoesPorBlocoA_11 = 0
        numeroDiluicoesPorBlocoA_12 = 0
        numeroDiluicoesPorBlocoA_13 = 0
        numeroDiluicoesPorBlocoA_14 = 0
        numeroDiluicoesPorBlocoA_15 = 0

        numeroDoBlocoA_01 = 1
        numeroDoBlocoA_02 = 0
        numeroDoBlocoA_03 = 0
        numeroDoBlocoA_04 = 0
        numeroDoBlocoA_05 = 0
        numeroDoBlocoA_06 = 0
        numeroDoBlocoA_07 = 0
        numeroDoBlocoA_08 = 0
        numeroDoBlocoA_09 = 0
        numeroDoBlocoA_10 = 0
        numeroDoBlocoA_11 = 0
        numeroDoBlocoA_12 = 0
        numeroDoBlocoA_13 = 0
        numeroDoBlocoA_14 = 0
        numeroDoBlocoA_15 = 0

        SomaBlocos1 = 1
        SomaBlocos2 = 0


        'Ajusta o FORM filho ao Form pai
        frmchild.TopLevel = False
        ' The parenting from Load is applied again for four of the six children; frmchild5 and
        ' frmchildAbrir keep their earlier parent and are only hidden below.
        frmchild.Parent = Me.ToolStripContainer1.ContentPanel
        'Ajusta o FORM filho ao Form pai
        frmchild2.TopLevel = False
        frmchild2.Parent = Me.ToolStripContainer1.ContentPanel
        'Ajusta o FORM filho ao Form pai
        frmchild3.TopLevel = False
        frmchild3.Parent = Me.ToolStripContainer1.ContentPanel
        'Ajusta o FORM filho ao Form pai
        frmchild4.TopLevel = False
        frmchild4.Parent = Me.ToolStripContainer1.ContentPanel
        frmchild.Hide()
        frmchild2.Hide()
        frmchild3.Hide()
        frmchild4.Hide()
        frmchild5.Hide()
        frmchildAbrir.Hide()

        ' ResetText resets the form's own Text, not its text boxes, which is why each input is
        ' cleared one by one below.
        frmchild3.ResetText()
        frmchild3.Refresh()

        frmchild3.TextBoxConcentracao01.Text = ""
        frmchild3.TextBoxConcentracao02.Text = ""
        frmchild3.TextBoxConcentracao03.Text = ""
        frmchild3.TextBoxConcentracao02.Text = ""
        frmchild3.TextBoxNomeEnsaio.Text = ""
        frmchild3.TextBoxNumeroLote.Text = ""
        frmchild3.TextBoxTecnico.Text = ""
        ' SelectedIndex 0 needs at least one item, or WinForms throws ArgumentOutOfRangeException.
        ' The value -1 leaves a combo with no selection. Each change raises SelectedIndexChanged,
        ' so FormEnsaio's handlers can run during this reset.
        frmchild3.ComboBox1aIncubacao.SelectedIndex = 0
        frmchild3.ComboBox2aIncubacao.SelectedIndex = -1
        frmchild3.ComboBox3aIncubacao.SelectedIndex = -1
        frmchild3.ComboBoxIntervaloEntreMedicoes.SelectedIndex = 0
        frmchild3.ComboBoxNumeroAmostra.SelectedIndex = 0
        frmchild3.ComboBoxNumeroBlocos.SelectedIndex = 0
        frmchild3.ComboBoxReferenciasPorBloco.SelectedIndex = 0
        frmchild3.ComboBoxUnidade01.SelectedIndex = -1
        frmchild3.ComboBoxUnidade02.SelectedIndex = -1
        frmchild3.ComboBoxUnidade03.SelectedIndex = -1

        frmchild3.ComboBoxReferencia01.SelectedIndex = -1
        frmchild3.ComboBoxReferencia02.SelectedIndex = -1
        frmchild3.ComboBoxReferencia03.SelectedIndex = -1

        ' Shown only after every field and input has been reset, so the form first appears already
        ' cleared.
        frmchild3.Show()

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clears the panel first and re-parents frmchild4 before showing it. The ordering keeps
        ' the TopLevel-then-Parent rule described for Load.
        EscondeForms()
        'Ajusta o FORM filho ao Form pai
        frmchild4.TopLevel = False
        frmchild4.Parent = Me.ToolStripContainer1.ContentPanel
        frmchild4.Show()
        ' Runs after Show, so the sample list is refreshed while frmchild4 is visible.
        frmchild4.AtualizaAmostras()

    End Sub

    Private Sub Abrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abrir.Click
        EscondeForms()
        frmchildAbrir.Show()

    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub NovoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Opens the FormEnsaio default instance, which is a different object from frmchild3, the
        ' one the new-assay button resets.
        FormEnsaio.Show()
        FormEnsaio.Focus()
    End Sub

    Private Sub ToolStripContainer3_ContentPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripContainer3_TopToolStripPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Same confirmation as btnSair_Click; only a Yes answer ends the application, and No
        ' leaves everything open.
        If MsgBox("Deseja mesmo sair?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Bound to ToolStripButton4 through its Handles clause. It empties the panel and then shows
    ''' the user list in frmchild5.
    ''' </summary>
    Private Sub ToolStripButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        EscondeForms()

        frmchild5.Show()

    End Sub

    Sub desabilita_amostras()
        ' The loop bound comes from frmchildAmostra01 only, so each of the fifteen sample forms
        ' must have at least as many controls. For example, if panel 01 has 12 controls and
        ' another panel has 10, indices 10 and 11 throw on that panel.
        For i = 0 To Me.frmchild4.frmchildAmostra01.Controls.Count - 1
            ' Only direct children are switched off; in WinForms a disabled container also
            ' disables its own children, so nested controls follow their container.
            Me.frmchild4.frmchildAmostra01.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra02.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra03.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra04.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra05.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra06.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra07.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra08.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra09.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra10.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra11.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra12.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra13.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra14.Controls.Item(i).Enabled = False
            Me.frmchild4.frmchildAmostra15.Controls.Item(i).Enabled = False


        Next

        ' Runs after the loop so that Button5 ends enabled whatever the loop did to it. The result
        ' is that Button5 is the only control left active on each panel.
        Me.frmchild4.frmchildAmostra01.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra02.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra03.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra04.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra05.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra06.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra07.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra08.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra09.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra10.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra11.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra12.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra13.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra14.Button5.Enabled = True
        Me.frmchild4.frmchildAmostra15.Button5.Enabled = True

    End Sub

    ''' <summary>
    ''' Inverse of desabilita_amostras: every control on the fifteen panels is enabled, then Button5
    ''' is disabled. The loop bound also comes from panel 01 and needs the same equal layouts.
    ''' </summary>
    Sub Habilita_amostras()

        For i = 0 To Me.frmchild4.frmchildAmostra01.Controls.Count - 1
            Me.frmchild4.frmchildAmostra01.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra02.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra03.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra04.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra05.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra06.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra07.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra08.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra09.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra10.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra11.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra12.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra13.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra14.Controls.Item(i).Enabled = True
            Me.frmchild4.frmchildAmostra15.Controls.Item(i).Enabled = True

        Next

        ' Set after the loop for the same reason as in desabilita_amostras, so Button5 is the one
        ' control that stays locked while everything else is editable.
        Me.frmchild4.frmchildAmostra01.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra02.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra03.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra04.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra05.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra06.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra07.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra08.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra09.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra10.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra11.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra12.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra13.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra14.Button5.Enabled = False
        Me.frmchild4.frmchildAmostra15.Button5.Enabled = False

    End Sub


  
End Class
