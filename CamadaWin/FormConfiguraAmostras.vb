' Hosts fifteen sample-entry child forms inside one borderless, maximized window and saves one
' sample's fields through the business layer. On load, every child is hidden, made non-top-level
' and placed inside GroupBox1, and its two optional group boxes are hidden. The first child is
' then shown and painted, and FormGeral records sample 1 as selected. The children are created by
' field initializers, before InitializeComponent builds GroupBox1, so they cannot be parented
' until EscondeAmostras runs. Saving reads the current test number from FormGeral, so that shared
' value must be set before SalvaDadosAmostra is called.
Imports CamadaBLL
Imports CamadaDTO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormConfiguraAmostras
    Inherits System.Windows.Forms.Form

    Dim valorBP As Integer
    ''' <summary>
    ''' Each child form is constructed together with this form and keeps living while it does; they
    ''' are public so other code can reach a given sample's form directly.
    ''' </summary>
    Public frmchildAmostra01 As New FormAmostra01
    Public frmchildAmostra02 As New FormAmostra02
    Public frmchildAmostra03 As New FormAmostra03
    Public frmchildAmostra04 As New FormAmostra04
    Public frmchildAmostra05 As New FormAmostra05
    Public frmchildAmostra06 As New FormAmostra06
    Public frmchildAmostra07 As New FormAmostra07
    Public frmchildAmostra08 As New FormAmostra08
    Public frmchildAmostra09 As New FormAmostra09
    Public frmchildAmostra10 As New FormAmostra10
    Public frmchildAmostra11 As New FormAmostra11
    Public frmchildAmostra12 As New FormAmostra12
    Public frmchildAmostra13 As New FormAmostra13
    Public frmchildAmostra14 As New FormAmostra14
    Public frmchildAmostra15 As New FormAmostra15
    Dim _ensaioAmostra As CamadaDTO.EnsaioAmostra
    Dim NumeroItens As Integer
    Dim carregou As Boolean
    Dim salva As Boolean = False
    Dim amostraAnterior As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form is disposed even if disposing the designer
        ' component container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfiguraAmostras))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Button3)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {resources.GetString("ListBox1.Items"), resources.GetString("ListBox1.Items1")})
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.Name = "ListBox1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'FormConfiguraAmostras
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimizeBox = False
        Me.Name = "FormConfiguraAmostras"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Its two entries are read from the form's resource file rather than written in code, so their
    ''' text is changed there.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Order matters here: the children must be reparented into GroupBox1 before
    ''' frmchildAmostra01.Show. The selected sample is set to 1 before the first child is painted,
    ''' so the number matches the form on screen.
    ''' </summary>
    Private Sub FormConfiguraAmostras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AtualizaAmostras()
        carregou = True
        EscondeAmostras()
        FormGeral.numeroAmostraSelecionada = 1
        ' The second call is harmless. Setting TopLevel and Parent to the same values again leaves
        ' each child in place, and every child ends up hidden either way.
        EscondeAmostras()
        frmchildAmostra01.Show()
        frmchildAmostra01.PintaBloco()
    End Sub

    ''' <summary>
    ''' Writes one sample's identification, dilution, block, concentration, unit, note and fourteen
    ''' free fields for the current test. It then asks the business layer for that sample by test
    ''' and sample number. A sample number of 0 means no sample, and nothing is saved. Example: with
    ''' FormGeral.numeroEnsaio = 7 and numeroAmostra = 3, both business calls receive 7 and 3.
    ''' </summary>
    Sub SalvaDadosAmostra(ByVal numeroAmostra As Integer, ByVal identificacaoAmostra As String, ByVal codigoAmostra As String, ByVal serieDiluicoes As String, ByVal preDiluicaos As String, ByVal numeroDoBloco As String, ByVal numeroDiluicaoBloco As String, ByVal concentracao As String, ByVal unidade As String, ByVal observacao As String, ByVal livre1 As String, ByVal livre2 As String, ByVal livre3 As String, ByVal livre4 As String, ByVal livre5 As String, ByVal livre6 As String, ByVal livre7 As String, ByVal livre8 As String, ByVal livre9 As String, ByVal livre10 As String, ByVal livre11 As String, ByVal livre12 As String, ByVal livre13 As String, ByVal livre14 As String)

        If (numeroAmostra <> 0) Then
            Dim db As New CamadaBLL.EnsaioAmostraBLL
            Dim numeroEnsaio As Integer = FormGeral.numeroEnsaio
            db.SalvarFormAmostras(numeroEnsaio, numeroAmostra, identificacaoAmostra, codigoAmostra, serieDiluicoes, preDiluicaos, numeroDoBloco, numeroDiluicaoBloco, concentracao, unidade, observacao, livre1, livre2, livre3, livre4, livre5, livre6, livre7, livre8, livre9, livre10, livre11, livre12, livre13, livre14)
            db.GetEnsaioAmostrasPorCodigo(numeroEnsaio, numeroAmostra)
        End If
    End Sub

    ''' <summary>
    ''' Puts all fifteen children into a hidden, embedded state. It is the only place in this form
    ''' that sets their parent, so it must run before any child is shown.
    ''' </summary>
    Sub EscondeAmostras()
        'define visibilidade pra amostras
        frmchildAmostra01.Hide()
        frmchildAmostra02.Hide()
        frmchildAmostra03.Hide()
        frmchildAmostra04.Hide()
        frmchildAmostra05.Hide()
        frmchildAmostra06.Hide()
        frmchildAmostra07.Hide()
        frmchildAmostra08.Hide()
        frmchildAmostra09.Hide()
        frmchildAmostra10.Hide()
        frmchildAmostra11.Hide()
        frmchildAmostra12.Hide()
        frmchildAmostra13.Hide()
        frmchildAmostra14.Hide()
        frmchildAmostra15.Hide()

        'define para que os childs não gerem exceção
        frmchildAmostra01.TopLevel = False
        ' A Form added to a control must first have TopLevel set to False. Assigning Parent while
        ' it is still top-level throws an ArgumentException, which is the exception the comment
        ' above refers to.
        frmchildAmostra01.Parent = GroupBox1
        frmchildAmostra02.TopLevel = False
        frmchildAmostra02.Parent = GroupBox1

        frmchildAmostra03.TopLevel = False
        frmchildAmostra03.Parent = GroupBox1
        frmchildAmostra04.TopLevel = False
        frmchildAmostra04.Parent = GroupBox1
        frmchildAmostra05.TopLevel = False
        frmchildAmostra05.Parent = GroupBox1
        frmchildAmostra06.TopLevel = False
        frmchildAmostra06.Parent = GroupBox1
        frmchildAmostra07.TopLevel = False
        frmchildAmostra07.Parent = GroupBox1
        frmchildAmostra08.TopLevel = False
        frmchildAmostra08.Parent = GroupBox1
        frmchildAmostra09.TopLevel = False
        frmchildAmostra09.Parent = GroupBox1
        frmchildAmostra10.TopLevel = False
        frmchildAmostra10.Parent = GroupBox1
        frmchildAmostra11.TopLevel = False
        frmchildAmostra11.Parent = GroupBox1
        frmchildAmostra12.TopLevel = False
        frmchildAmostra12.Parent = GroupBox1
        frmchildAmostra13.TopLevel = False
        frmchildAmostra13.Parent = GroupBox1
        frmchildAmostra14.TopLevel = False
        frmchildAmostra14.Parent = GroupBox1
        frmchildAmostra15.TopLevel = False
        frmchildAmostra15.Parent = GroupBox1
        '**********************************************
        frmchildAmostra01.GroupBoxLivre.Hide()
        frmchildAmostra02.GroupBoxLivre.Hide()
        frmchildAmostra03.GroupBoxLivre.Hide()
        frmchildAmostra04.GroupBoxLivre.Hide()
        frmchildAmostra05.GroupBoxLivre.Hide()
        frmchildAmostra06.GroupBoxLivre.Hide()
        frmchildAmostra07.GroupBoxLivre.Hide()
        frmchildAmostra08.GroupBoxLivre.Hide()
        frmchildAmostra09.GroupBoxLivre.Hide()
        frmchildAmostra10.GroupBoxLivre.Hide()
        frmchildAmostra11.GroupBoxLivre.Hide()
        frmchildAmostra12.GroupBoxLivre.Hide()
        frmchildAmostra13.GroupBoxLivre.Hide()
        frmchildAmostra14.GroupBoxLivre.Hide()
        frmchildAmostra15.GroupBoxLivre.Hide()


        frmchildAmostra01.GroupBoxLivre2.Hide()
        frmchildAmostra02.GroupBoxLivre2.Hide()
        frmchildAmostra03.GroupBoxLivre2.Hide()
        frmchildAmostra04.GroupBoxLivre2.Hide()
        frmchildAmostra05.GroupBoxLivre2.Hide()
        frmchildAmostra06.GroupBoxLivre2.Hide()
        frmchildAmostra07.GroupBoxLivre2.Hide()
        frmchildAmostra08.GroupBoxLivre2.Hide()
        frmchildAmostra09.GroupBoxLivre2.Hide()
        frmchildAmostra10.GroupBoxLivre2.Hide()
        frmchildAmostra11.GroupBoxLivre2.Hide()
        frmchildAmostra12.GroupBoxLivre2.Hide()
        frmchildAmostra13.GroupBoxLivre2.Hide()
        frmchildAmostra14.GroupBoxLivre2.Hide()
        frmchildAmostra15.GroupBoxLivre2.Hide()
    End Sub
End Class
