' Main window for managing classes and their students through CamadaBLL. It loads the classes into
' cboClasses and shows the selected class's students in dgvAlunos. The Nova Classe button switches
' between new-class mode and cancel, and SalvarClasse reads the combo's selection to choose
' between insert and update. A one-second timer counts Label4 down from 15:00 to 00:00. Five child
' forms are embedded in the ToolStripContainer's content panel at load, and each toolbar or menu
' handler hides them all through EscondeForms before showing one.
Imports CamadaBLL
Imports CamadaDTO

Public Class Form1
    Private _alunos As List(Of Aluno)

    Private _aluno As Aluno
    Private _classe As Classe
    ''' <summary>
    ''' List bound to cboClasses; SalvarClasse refetches it after an update and Refresh rebinds it.
    ''' </summary>
    Private _classes As List(Of Classe)

    Public numeroAmostrasEnsaio As Integer

    ''' <summary>
    ''' Each child form is created once with Form1 and only hidden or shown afterwards, so its state
    ''' survives switching between views.
    ''' </summary>
    Dim frmchild As New FormConfiguracao
    Dim frmchild1 As New Form3
    Dim frmchild2 As New FormBPL
    Dim frmchild3 As New Form5
    Dim frmchild4 As New Form6

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        numeroAmostrasEnsaio = 1

        ' carregaCombo must run first, because carregaGrid is given cboClasses.SelectedValue,
        ' which only holds a ClasseId once the combo is bound.
        carregaCombo()
        carregaGrid(cboClasses.SelectedValue)

        Dim lbl As Date
        ' A time-only string gives 00:15:00 on the minimum date; formatted as "mm:ss" it shows
        ' "15:00", the countdown's starting value.
        lbl = CDate("00:15:00")
        Label4.Text = lbl.ToString("mm:ss")

        Timer1.Interval = 1000
        Timer1.Enabled = True


        ' A Form must stop being top-level before it can be parented to another control; setting
        ' Parent on a top-level form throws.
        frmchild.TopLevel = False
        frmchild.Parent = Me.ToolStripContainer1.ContentPanel

        frmchild1.TopLevel = False
        frmchild1.Parent = Me.ToolStripContainer1.ContentPanel

        frmchild2.TopLevel = False
        frmchild2.Parent = Me.ToolStripContainer1.ContentPanel

        frmchild3.TopLevel = False
        frmchild3.Parent = Me.ToolStripContainer1.ContentPanel

        frmchild4.TopLevel = False
        frmchild4.Parent = Me.ToolStripContainer1.ContentPanel

        ' Everything starts hidden; later handlers show one child at a time.
        Panel1.Hide()
        frmchild.Hide()
        frmchild1.Hide()
        frmchild2.Hide()
        frmchild3.Hide()
        frmchild4.Hide()
    End Sub
    Public Sub carregaCombo()
        Dim classebll As New ClasseBLL
        _classes = classebll.GetTodasClasses()

        With cboClasses
            .DataSource = _classes
            ' These are property names of Classe, so SelectedValue returns the ClasseId that
            ' carregaGrid and SalvarClasse rely on.
            .DisplayMember = "NomeClasse"
            .ValueMember = "ClasseId"
        End With
    End Sub
    ''' <summary>
    ''' Replaces the grid's data with the students of the given class. The column lookups below
    ''' assume Aluno exposes ClasseId, AlunoId, NomeAluno and Acao; if a name is missing, Columns
    ''' returns Nothing and setting its property throws.
    ''' </summary>
    Sub carregaGrid(ByVal classeID As Integer)
        Dim alunobll As New AlunosBLL
        _alunos = alunobll.GetAlunosPorClasse(classeID)

        With dgvAlunos
            .DataSource = _alunos
            .ColumnHeadersVisible = True
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.BurlyWood


            ' ClasseId is the same on every row, and Acao is the operation code sent to the BLL,
            ' so neither is shown.
            .Columns("ClasseId").Visible = False
            .Columns("AlunoId").HeaderText = "Codigo do Aluno"
            .Columns("NomeAluno").HeaderText = "Nome do Aluno"
            .Columns("Acao").Visible = False


        End With

    End Sub
    Private Sub cboClasses_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClasses.SelectedIndexChanged

        'Se o combo estiver vazio, sai do procedimento
        If cboClasses.SelectedIndex = -1 Then Exit Sub

        Dim classeBLL As New ClasseBLL
        ' The class is reloaded from the BLL by the selected item's id; the grid and text box
        ' change only if that lookup returns an object.
        Dim classe As Classe = classeBLL.GetClassePorCodigo(CType(cboClasses.SelectedItem, Classe).ClasseId)

        If Not IsNothing(classe) Then
            carregaGrid(classe.ClasseId)

            ' Filling the text box with the current name means saving now renames this class (Acao
            ' 2 in SalvarClasse).
            txtNovaClasse.Text = classe.NomeClasse
        End If
    End Sub
    Private Sub btnNovaClasse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovaClasse.Click
        ' The button's caption doubles as its state, so both branches depend on these exact
        ' literals.
        If btnNovaClasse.Text = "Nova Classe" Then

            btnNovaClasse.Text = "Cancelar"
            btnSalvarClasse.Enabled = True
            txtNovaClasse.Text = ""
            ' SelectedIndex -1 is the marker SalvarClasse uses to insert rather than update; the
            ' resulting SelectedIndexChanged exits early at -1.
            cboClasses.SelectedIndex = -1

            grpNovaClasse.Text = "Informe uma nova Classe"
            grpNovaClasse.BackColor = Color.MintCream

            grpAlunos.Visible = True
            grpAlunos.Enabled = False

            txtNovaClasse.Focus()
        ElseIf btnNovaClasse.Text = "Cancelar" Then
            grpNovaClasse.BackColor = Color.Pink
            ' Reselecting the first class reloads its students through SelectedIndexChanged; with
            ' no classes there is nothing to save, so saving is disabled.
            If cboClasses.Items.Count > 0 Then
                cboClasses.SelectedIndex = 0
            Else
                btnSalvarClasse.Enabled = False
            End If
            grpAlunos.Visible = True
            grpAlunos.Enabled = True
            btnNovaClasse.Text = "Nova Classe"
        End If
    End Sub
    Private Sub btnSalvarClasse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvarClasse.Click
        SalvarClasse()
    End Sub
    Public Sub SalvarClasse()
        Dim objClasseBLL As New ClasseBLL
        Dim objClasseDTO As New Classe
        Dim returnQuery As Boolean

        ' Length is measured after Trim, so surrounding spaces do not count toward the five characters.
        If txtNovaClasse.Text.Trim() = String.Empty Or txtNovaClasse.Text.Trim().Length < 5 Then
            MsgBox("Informe o nome da nova classe (minímo 5 caracteres).")
            txtNovaClasse.Focus()
        Else

            'Popular o Objeto, como nome da classe que iremos enviar para alterar.
            objClasseDTO.NomeClasse = txtNovaClasse.Text.Trim()

            'Verificar se é para atualizar ou cadastrar uma nova classe
            If cboClasses.SelectedIndex = -1 Then
                ' Acao 1 asks the BLL to insert; Acao 2 updates the class whose ClasseId comes
                ' from the combo's SelectedValue.
                objClasseDTO.Acao = 1
            Else
                objClasseDTO.ClasseId = cboClasses.SelectedValue
                objClasseDTO.Acao = 2
            End If

            'Enviar atualização na tabela através da camada BLL
            returnQuery = objClasseBLL.Salvar(objClasseDTO)

            If returnQuery = True Then
                MessageBox.Show("Dados Atualizados com sucesso !")

                ' After an insert the combo is still at -1, so it is rebuilt and the first class
                ' selected; after an update only _classes is refetched, and Refresh rebinds it.
                If cboClasses.SelectedIndex = -1 Then
                    carregaCombo()
                    cboClasses.SelectedIndex = 0
                Else
                    _classes = objClasseBLL.GetTodasClasses()
                End If

                'Atualizar o Grid
                Me.Refresh(cboClasses.SelectedIndex)

                grpNovaClasse.Visible = True
                grpAlunos.Enabled = True
                btnSalvarClasse.Enabled = False
            Else
                MessageBox.Show("Ocorreu um erro ao atualizar os dados !!")
                btnSalvarClasse.Enabled = False
            End If

        End If
    End Sub
    ''' <summary>
    ''' Overloads the control's Refresh with an index parameter. It rebinds cboClasses to _classes
    ''' and sets the selection to intID, so after renaming the third class (index 2) the combo
    ''' returns to it.
    ''' </summary>
    Public Sub Refresh(ByVal intID As Integer)

        cboClasses.DataSource = _classes
        cboClasses.Refresh()
        cboClasses.SelectedIndex = intID

    End Sub
    Private Sub btnSalvarAluno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvarAluno.Click
        ' Clearing first leaves only the current problem marked; the checks run in order, class
        ' before name.
        ErrorProvider1.Clear()

        If cboClasses.SelectedIndex = -1 Then
            ErrorProvider1.SetError(cboClasses, "Selecione uma Classe!!")
        ElseIf txtNovoAluno.Text.Trim = "" Then
            ErrorProvider1.SetError(txtNovoAluno, "Informe o nome do Aluno !!")
        Else
            SalvarAluno()
        End If
    End Sub
    ''' <summary>
    ''' Adds a student (Acao 1) to the selected class, then reloads the grid so the new row shows.
    ''' </summary>
    Public Sub SalvarAluno()
        Dim alunoBLL As New AlunosBLL
        Dim alunoDTO As New Aluno

        Dim classeDTO As New Classe
        Dim classeBLL As New ClasseBLL

        ' Any failure, including a Nothing result from GetClassePorCodigo when ClasseId is read,
        ' is caught and shown as a message.
        Try
            'Obter o codigo da classe a partir do ID
            classeDTO = classeBLL.GetClassePorCodigo(CType(cboClasses.SelectedItem, Classe).ClasseId)

            'Popular o objeto que será enviado para atualizar a tabela 
            alunoDTO.ClasseId = classeDTO.ClasseId
            alunoDTO.NomeAluno = txtNovoAluno.Text
            alunoDTO.Acao = 1
            'Atualizar a tabela através da camada BLL 
            alunoBLL.SalvaAluno(alunoDTO)
            carregaGrid(alunoDTO.ClasseId)
            MessageBox.Show("Dados do aluno atualizado com sucesso !!")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' "00:" is prefixed so the "mm:ss" label parses as hh:mm:ss. For example, "15:00" becomes
    ''' 00:15:00, which minus one second gives "14:59". After 900 ticks the label reads "00:00" and
    ''' the timer stops.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim lbl As DateTime
        lbl = DateTime.Parse("00:" & Label4.Text)
        Label4.Text = lbl.AddSeconds(-1).ToString("mm:ss")
        If Label4.Text = "00:00" Then
            Timer1.Enabled = False
            MsgBox("Fim")
        End If
    End Sub

    Private Sub AbrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripMenuItem.Click

        Dim openFile As New OpenFileDialog

        openFile.Filter = "Cursor Files|*.txt"
        openFile.Title = "Selecione a Base de dados"

        If openFile.ShowDialog() = DialogResult.OK Then
        End If


    End Sub


    ''' <summary>
    ''' Unlike the toolbar buttons, the menu path also hides Panel1 before showing the child.
    ''' </summary>
    Private Sub EquipamentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquipamentoToolStripMenuItem.Click
        Panel1.Hide()
        EscondeForms()
        frmchild.Show()


    End Sub

    ''' <summary>
    ''' Writes the image of SairToolStripMenuItem to the chosen file, in the format given by
    ''' FilterIndex: 1 is JPEG, 2 is BMP, 3 is GIF.
    ''' </summary>
    Private Sub SalvarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalvarToolStripMenuItem.Click

        SaveFileDialog1.Filter = _
           "JPeg Image|*.jpg|Bitmap Image|*.bmp|Gif Image|*.gif"

        SaveFileDialog1.Title = "Save an Image File"
        Dim resultado As DialogResult = SaveFileDialog1.ShowDialog()

        Dim fs As System.IO.FileStream
        Dim intOpcaoSalvar As Integer

        If resultado = DialogResult.OK AndAlso SaveFileDialog1.FileName <> "" Then
            fs = SaveFileDialog1.OpenFile()
            ' Saves the Image in the appropriate ImageFormat based upon the
            ' File type selected in the dialog box.
            ' NOTE that the FilterIndex property is one-based.
            intOpcaoSalvar = SaveFileDialog1.FilterIndex

            Try
                Select Case intOpcaoSalvar
                    Case 1
                        SairToolStripMenuItem.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Case 2
                        SairToolStripMenuItem.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Bmp)
                    Case 3
                        SairToolStripMenuItem.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Gif)
                End Select

            Finally
                ' Finally closes the stream even when Image.Save throws.
                fs.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Hides all five children, so whichever form is shown next is the only one visible.
    ''' </summary>
    Public Sub EscondeForms()
        frmchild.Hide()
        frmchild1.Hide()
        frmchild2.Hide()
        frmchild3.Hide()
        frmchild4.Hide()
    End Sub
    Private Sub SobreEcoSoftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreEcoSoftToolStripMenuItem.Click

        ' Show is modeless, so the main window stays usable while the about box is open.
        AboutBox2.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        EscondeForms()
        frmchild2.Show()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        EscondeForms()
        frmchild.Show()
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        EscondeForms()
        frmchild3.Show()
    End Sub

    ''' <summary>
    ''' Same pattern as the other toolbar buttons, followed by a call into Form6.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        EscondeForms()
        frmchild4.Show()
        Form6.InserirRetirarTab()


    End Sub
End Class
