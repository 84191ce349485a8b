<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabControlAmostras = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBoxNumeroDiluicaoBloco = New System.Windows.Forms.ComboBox()
        Me.TextBoxCodigoAmostra = New System.Windows.Forms.TextBox()
        Me.TextBoxIdentificacaoAmostra = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBoxSerieDiluicoes = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBoxPreDiluicao = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxObservacao = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxConcentracao = New System.Windows.Forms.TextBox()
        Me.ComboBoxUnidade = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShapeA7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeB7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeC7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeD7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeA6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeB6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeC6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeD6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeA5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeB5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeC5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeD5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeA4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeB4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeC4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeD4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeA3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeB3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeC3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeD3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeA2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeB2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeC2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeD2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeB1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeC1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeD1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShapeA1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape9 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape10 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape11 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape12 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape13 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape14 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape15 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape16 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape17 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape18 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape19 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape20 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape21 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape22 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape23 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape24 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape25 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape26 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape27 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape28 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape29 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape30 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape31 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape32 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape33 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape34 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape35 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape36 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape37 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape38 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape39 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape40 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape41 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape42 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape43 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape44 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape45 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape46 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape47 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape48 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape49 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape50 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape51 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape52 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape53 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape54 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape55 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape56 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.TabControlAmostras.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.GroupBox1.Controls.Add(Me.TabControlAmostras)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TabControlAmostras
        '
        Me.TabControlAmostras.Controls.Add(Me.TabPage1)
        Me.TabControlAmostras.Controls.Add(Me.TabPage2)
        Me.TabControlAmostras.Controls.Add(Me.TabPage3)
        Me.TabControlAmostras.Controls.Add(Me.TabPage4)
        Me.TabControlAmostras.Controls.Add(Me.TabPage5)
        Me.TabControlAmostras.Controls.Add(Me.TabPage6)
        Me.TabControlAmostras.Controls.Add(Me.TabPage7)
        Me.TabControlAmostras.Controls.Add(Me.TabPage8)
        Me.TabControlAmostras.Controls.Add(Me.TabPage9)
        Me.TabControlAmostras.Controls.Add(Me.TabPage10)
        Me.TabControlAmostras.Controls.Add(Me.TabPage11)
        Me.TabControlAmostras.Controls.Add(Me.TabPage12)
        Me.TabControlAmostras.Controls.Add(Me.TabPage13)
        Me.TabControlAmostras.Controls.Add(Me.TabPage14)
        Me.TabControlAmostras.Controls.Add(Me.TabPage15)
        resources.ApplyResources(Me.TabControlAmostras, "TabControlAmostras")
        Me.TabControlAmostras.Name = "TabControlAmostras"
        Me.TabControlAmostras.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.ComboBoxUnidade)
        Me.TabPage1.Controls.Add(Me.TextBoxConcentracao)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBoxObservacao)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.ComboBoxPreDiluicao)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.ComboBoxSerieDiluicoes)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TextBoxIdentificacaoAmostra)
        Me.TabPage1.Controls.Add(Me.TextBoxCodigoAmostra)
        Me.TabPage1.Controls.Add(Me.ComboBoxNumeroDiluicaoBloco)
        Me.TabPage1.Controls.Add(Me.Label18)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.ComboBox2)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.ComboBox3)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.ComboBox4)
        Me.TabPage2.Controls.Add(Me.Label38)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.ComboBox5)
        Me.TabPage3.Controls.Add(Me.TextBox5)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.TextBox6)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.ComboBox6)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.ComboBox7)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.TextBox7)
        Me.TabPage3.Controls.Add(Me.TextBox8)
        Me.TabPage3.Controls.Add(Me.ComboBox8)
        Me.TabPage3.Controls.Add(Me.Label57)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'ComboBoxNumeroDiluicaoBloco
        '
        Me.ComboBoxNumeroDiluicaoBloco.FormattingEnabled = True
        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {resources.GetString("ComboBoxNumeroDiluicaoBloco.Items"), resources.GetString("ComboBoxNumeroDiluicaoBloco.Items1"), resources.GetString("ComboBoxNumeroDiluicaoBloco.Items2"), resources.GetString("ComboBoxNumeroDiluicaoBloco.Items3"), resources.GetString("ComboBoxNumeroDiluicaoBloco.Items4"), resources.GetString("ComboBoxNumeroDiluicaoBloco.Items5"), resources.GetString("ComboBoxNumeroDiluicaoBloco.Items6")})
        resources.ApplyResources(Me.ComboBoxNumeroDiluicaoBloco, "ComboBoxNumeroDiluicaoBloco")
        Me.ComboBoxNumeroDiluicaoBloco.Name = "ComboBoxNumeroDiluicaoBloco"
        '
        'TextBoxCodigoAmostra
        '
        resources.ApplyResources(Me.TextBoxCodigoAmostra, "TextBoxCodigoAmostra")
        Me.TextBoxCodigoAmostra.Name = "TextBoxCodigoAmostra"
        '
        'TextBoxIdentificacaoAmostra
        '
        resources.ApplyResources(Me.TextBoxIdentificacaoAmostra, "TextBoxIdentificacaoAmostra")
        Me.TextBoxIdentificacaoAmostra.Name = "TextBoxIdentificacaoAmostra"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'ComboBoxSerieDiluicoes
        '
        Me.ComboBoxSerieDiluicoes.FormattingEnabled = True
        Me.ComboBoxSerieDiluicoes.Items.AddRange(New Object() {resources.GetString("ComboBoxSerieDiluicoes.Items"), resources.GetString("ComboBoxSerieDiluicoes.Items1"), resources.GetString("ComboBoxSerieDiluicoes.Items2")})
        resources.ApplyResources(Me.ComboBoxSerieDiluicoes, "ComboBoxSerieDiluicoes")
        Me.ComboBoxSerieDiluicoes.Name = "ComboBoxSerieDiluicoes"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'ComboBoxPreDiluicao
        '
        Me.ComboBoxPreDiluicao.FormattingEnabled = True
        Me.ComboBoxPreDiluicao.Items.AddRange(New Object() {resources.GetString("ComboBoxPreDiluicao.Items"), resources.GetString("ComboBoxPreDiluicao.Items1"), resources.GetString("ComboBoxPreDiluicao.Items2")})
        resources.ApplyResources(Me.ComboBoxPreDiluicao, "ComboBoxPreDiluicao")
        Me.ComboBoxPreDiluicao.Name = "ComboBoxPreDiluicao"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TextBoxObservacao
        '
        resources.ApplyResources(Me.TextBoxObservacao, "TextBoxObservacao")
        Me.TextBoxObservacao.Name = "TextBoxObservacao"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'TextBoxConcentracao
        '
        resources.ApplyResources(Me.TextBoxConcentracao, "TextBoxConcentracao")
        Me.TextBoxConcentracao.Name = "TextBoxConcentracao"
        '
        'ComboBoxUnidade
        '
        Me.ComboBoxUnidade.FormattingEnabled = True
        Me.ComboBoxUnidade.Items.AddRange(New Object() {resources.GetString("ComboBoxUnidade.Items"), resources.GetString("ComboBoxUnidade.Items1"), resources.GetString("ComboBoxUnidade.Items2")})
        resources.ApplyResources(Me.ComboBoxUnidade, "ComboBoxUnidade")
        Me.ComboBoxUnidade.Name = "ComboBoxUnidade"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'ShapeContainer1
        '
        resources.ApplyResources(Me.ShapeContainer1, "ShapeContainer1")
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShapeA7, Me.OvalShapeB7, Me.OvalShapeC7, Me.OvalShapeD7, Me.OvalShapeA6, Me.OvalShapeB6, Me.OvalShapeC6, Me.OvalShapeD6, Me.OvalShapeA5, Me.OvalShapeB5, Me.OvalShapeC5, Me.OvalShapeD5, Me.OvalShapeA4, Me.OvalShapeB4, Me.OvalShapeC4, Me.OvalShapeD4, Me.OvalShapeA3, Me.OvalShapeB3, Me.OvalShapeC3, Me.OvalShapeD3, Me.OvalShapeA2, Me.OvalShapeB2, Me.OvalShapeC2, Me.OvalShapeD2, Me.OvalShapeB1, Me.OvalShapeC1, Me.OvalShapeD1, Me.OvalShapeA1})
        Me.ShapeContainer1.TabStop = False
        '
        'OvalShapeA7
        '
        resources.ApplyResources(Me.OvalShapeA7, "OvalShapeA7")
        Me.OvalShapeA7.Name = "OvalShapeA7"
        '
        'OvalShapeB7
        '
        resources.ApplyResources(Me.OvalShapeB7, "OvalShapeB7")
        Me.OvalShapeB7.Name = "OvalShapeB7"
        '
        'OvalShapeC7
        '
        resources.ApplyResources(Me.OvalShapeC7, "OvalShapeC7")
        Me.OvalShapeC7.Name = "OvalShapeC7"
        '
        'OvalShapeD7
        '
        resources.ApplyResources(Me.OvalShapeD7, "OvalShapeD7")
        Me.OvalShapeD7.Name = "OvalShapeD7"
        '
        'OvalShapeA6
        '
        Me.OvalShapeA6.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeA6, "OvalShapeA6")
        Me.OvalShapeA6.Name = "OvalShapeA6"
        '
        'OvalShapeB6
        '
        Me.OvalShapeB6.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeB6, "OvalShapeB6")
        Me.OvalShapeB6.Name = "OvalShapeB6"
        '
        'OvalShapeC6
        '
        Me.OvalShapeC6.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeC6, "OvalShapeC6")
        Me.OvalShapeC6.Name = "OvalShapeC6"
        '
        'OvalShapeD6
        '
        Me.OvalShapeD6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.OvalShapeD6, "OvalShapeD6")
        Me.OvalShapeD6.Name = "OvalShapeD6"
        '
        'OvalShapeA5
        '
        Me.OvalShapeA5.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeA5, "OvalShapeA5")
        Me.OvalShapeA5.Name = "OvalShapeA5"
        '
        'OvalShapeB5
        '
        Me.OvalShapeB5.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeB5, "OvalShapeB5")
        Me.OvalShapeB5.Name = "OvalShapeB5"
        '
        'OvalShapeC5
        '
        Me.OvalShapeC5.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeC5, "OvalShapeC5")
        Me.OvalShapeC5.Name = "OvalShapeC5"
        '
        'OvalShapeD5
        '
        Me.OvalShapeD5.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeD5, "OvalShapeD5")
        Me.OvalShapeD5.Name = "OvalShapeD5"
        '
        'OvalShapeA4
        '
        resources.ApplyResources(Me.OvalShapeA4, "OvalShapeA4")
        Me.OvalShapeA4.Name = "OvalShapeA4"
        '
        'OvalShapeB4
        '
        resources.ApplyResources(Me.OvalShapeB4, "OvalShapeB4")
        Me.OvalShapeB4.Name = "OvalShapeB4"
        '
        'OvalShapeC4
        '
        resources.ApplyResources(Me.OvalShapeC4, "OvalShapeC4")
        Me.OvalShapeC4.Name = "OvalShapeC4"
        '
        'OvalShapeD4
        '
        resources.ApplyResources(Me.OvalShapeD4, "OvalShapeD4")
        Me.OvalShapeD4.Name = "OvalShapeD4"
        '
        'OvalShapeA3
        '
        Me.OvalShapeA3.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeA3, "OvalShapeA3")
        Me.OvalShapeA3.Name = "OvalShapeA3"
        '
        'OvalShapeB3
        '
        Me.OvalShapeB3.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeB3, "OvalShapeB3")
        Me.OvalShapeB3.Name = "OvalShapeB3"
        '
        'OvalShapeC3
        '
        Me.OvalShapeC3.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeC3, "OvalShapeC3")
        Me.OvalShapeC3.Name = "OvalShapeC3"
        '
        'OvalShapeD3
        '
        Me.OvalShapeD3.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeD3, "OvalShapeD3")
        Me.OvalShapeD3.Name = "OvalShapeD3"
        '
        'OvalShapeA2
        '
        Me.OvalShapeA2.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeA2, "OvalShapeA2")
        Me.OvalShapeA2.Name = "OvalShapeA2"
        '
        'OvalShapeB2
        '
        Me.OvalShapeB2.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeB2, "OvalShapeB2")
        Me.OvalShapeB2.Name = "OvalShapeB2"
        '
        'OvalShapeC2
        '
        Me.OvalShapeC2.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeC2, "OvalShapeC2")
        Me.OvalShapeC2.Name = "OvalShapeC2"
        '
        'OvalShapeD2
        '
        Me.OvalShapeD2.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShapeD2, "OvalShapeD2")
        Me.OvalShapeD2.Name = "OvalShapeD2"
        '
        'OvalShapeB1
        '
        resources.ApplyResources(Me.OvalShapeB1, "OvalShapeB1")
        Me.OvalShapeB1.Name = "OvalShapeB1"
        '
        'OvalShapeC1
        '
        resources.ApplyResources(Me.OvalShapeC1, "OvalShapeC1")
        Me.OvalShapeC1.Name = "OvalShapeC1"
        '
        'OvalShapeD1
        '
        resources.ApplyResources(Me.OvalShapeD1, "OvalShapeD1")
        Me.OvalShapeD1.Name = "OvalShapeD1"
        '
        'OvalShapeA1
        '
        resources.ApplyResources(Me.OvalShapeA1, "OvalShapeA1")
        Me.OvalShapeA1.Name = "OvalShapeA1"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ShapeContainer1)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.ShapeContainer2)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'ShapeContainer2
        '
        resources.ApplyResources(Me.ShapeContainer2, "ShapeContainer2")
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape1, Me.OvalShape2, Me.OvalShape3, Me.OvalShape4, Me.OvalShape5, Me.OvalShape6, Me.OvalShape7, Me.OvalShape8, Me.OvalShape9, Me.OvalShape10, Me.OvalShape11, Me.OvalShape12, Me.OvalShape13, Me.OvalShape14, Me.OvalShape15, Me.OvalShape16, Me.OvalShape17, Me.OvalShape18, Me.OvalShape19, Me.OvalShape20, Me.OvalShape21, Me.OvalShape22, Me.OvalShape23, Me.OvalShape24, Me.OvalShape25, Me.OvalShape26, Me.OvalShape27, Me.OvalShape28})
        Me.ShapeContainer2.TabStop = False
        '
        'OvalShape1
        '
        resources.ApplyResources(Me.OvalShape1, "OvalShape1")
        Me.OvalShape1.Name = "OvalShapeA7"
        '
        'OvalShape2
        '
        resources.ApplyResources(Me.OvalShape2, "OvalShape2")
        Me.OvalShape2.Name = "OvalShapeB7"
        '
        'OvalShape3
        '
        resources.ApplyResources(Me.OvalShape3, "OvalShape3")
        Me.OvalShape3.Name = "OvalShapeC7"
        '
        'OvalShape4
        '
        resources.ApplyResources(Me.OvalShape4, "OvalShape4")
        Me.OvalShape4.Name = "OvalShapeD7"
        '
        'OvalShape5
        '
        Me.OvalShape5.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape5, "OvalShape5")
        Me.OvalShape5.Name = "OvalShapeA6"
        '
        'OvalShape6
        '
        Me.OvalShape6.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape6, "OvalShape6")
        Me.OvalShape6.Name = "OvalShapeB6"
        '
        'OvalShape7
        '
        Me.OvalShape7.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape7, "OvalShape7")
        Me.OvalShape7.Name = "OvalShapeC6"
        '
        'OvalShape8
        '
        Me.OvalShape8.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.OvalShape8, "OvalShape8")
        Me.OvalShape8.Name = "OvalShapeD6"
        '
        'OvalShape9
        '
        Me.OvalShape9.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape9, "OvalShape9")
        Me.OvalShape9.Name = "OvalShapeA5"
        '
        'OvalShape10
        '
        Me.OvalShape10.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape10, "OvalShape10")
        Me.OvalShape10.Name = "OvalShapeB5"
        '
        'OvalShape11
        '
        Me.OvalShape11.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape11, "OvalShape11")
        Me.OvalShape11.Name = "OvalShapeC5"
        '
        'OvalShape12
        '
        Me.OvalShape12.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape12, "OvalShape12")
        Me.OvalShape12.Name = "OvalShapeD5"
        '
        'OvalShape13
        '
        resources.ApplyResources(Me.OvalShape13, "OvalShape13")
        Me.OvalShape13.Name = "OvalShapeA4"
        '
        'OvalShape14
        '
        resources.ApplyResources(Me.OvalShape14, "OvalShape14")
        Me.OvalShape14.Name = "OvalShapeB4"
        '
        'OvalShape15
        '
        resources.ApplyResources(Me.OvalShape15, "OvalShape15")
        Me.OvalShape15.Name = "OvalShapeC4"
        '
        'OvalShape16
        '
        resources.ApplyResources(Me.OvalShape16, "OvalShape16")
        Me.OvalShape16.Name = "OvalShapeD4"
        '
        'OvalShape17
        '
        Me.OvalShape17.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape17, "OvalShape17")
        Me.OvalShape17.Name = "OvalShapeA3"
        '
        'OvalShape18
        '
        Me.OvalShape18.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape18, "OvalShape18")
        Me.OvalShape18.Name = "OvalShapeB3"
        '
        'OvalShape19
        '
        Me.OvalShape19.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape19, "OvalShape19")
        Me.OvalShape19.Name = "OvalShapeC3"
        '
        'OvalShape20
        '
        Me.OvalShape20.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape20, "OvalShape20")
        Me.OvalShape20.Name = "OvalShapeD3"
        '
        'OvalShape21
        '
        Me.OvalShape21.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape21, "OvalShape21")
        Me.OvalShape21.Name = "OvalShapeA2"
        '
        'OvalShape22
        '
        Me.OvalShape22.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape22, "OvalShape22")
        Me.OvalShape22.Name = "OvalShapeB2"
        '
        'OvalShape23
        '
        Me.OvalShape23.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape23, "OvalShape23")
        Me.OvalShape23.Name = "OvalShapeC2"
        '
        'OvalShape24
        '
        Me.OvalShape24.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape24, "OvalShape24")
        Me.OvalShape24.Name = "OvalShapeD2"
        '
        'OvalShape25
        '
        resources.ApplyResources(Me.OvalShape25, "OvalShape25")
        Me.OvalShape25.Name = "OvalShapeB1"
        '
        'OvalShape26
        '
        resources.ApplyResources(Me.OvalShape26, "OvalShape26")
        Me.OvalShape26.Name = "OvalShapeC1"
        '
        'OvalShape27
        '
        resources.ApplyResources(Me.OvalShape27, "OvalShape27")
        Me.OvalShape27.Name = "OvalShapeD1"
        '
        'OvalShape28
        '
        resources.ApplyResources(Me.OvalShape28, "OvalShape28")
        Me.OvalShape28.Name = "OvalShapeA1"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2")})
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2")})
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1"), resources.GetString("ComboBox3.Items2")})
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1"), resources.GetString("ComboBox4.Items2"), resources.GetString("ComboBox4.Items3"), resources.GetString("ComboBox4.Items4"), resources.GetString("ComboBox4.Items5"), resources.GetString("ComboBox4.Items6")})
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.Name = "ComboBox4"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.ShapeContainer3)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        '
        'ShapeContainer3
        '
        resources.ApplyResources(Me.ShapeContainer3, "ShapeContainer3")
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape29, Me.OvalShape30, Me.OvalShape31, Me.OvalShape32, Me.OvalShape33, Me.OvalShape34, Me.OvalShape35, Me.OvalShape36, Me.OvalShape37, Me.OvalShape38, Me.OvalShape39, Me.OvalShape40, Me.OvalShape41, Me.OvalShape42, Me.OvalShape43, Me.OvalShape44, Me.OvalShape45, Me.OvalShape46, Me.OvalShape47, Me.OvalShape48, Me.OvalShape49, Me.OvalShape50, Me.OvalShape51, Me.OvalShape52, Me.OvalShape53, Me.OvalShape54, Me.OvalShape55, Me.OvalShape56})
        Me.ShapeContainer3.TabStop = False
        '
        'OvalShape29
        '
        resources.ApplyResources(Me.OvalShape29, "OvalShape29")
        Me.OvalShape29.Name = "OvalShapeA7"
        '
        'OvalShape30
        '
        resources.ApplyResources(Me.OvalShape30, "OvalShape30")
        Me.OvalShape30.Name = "OvalShapeB7"
        '
        'OvalShape31
        '
        resources.ApplyResources(Me.OvalShape31, "OvalShape31")
        Me.OvalShape31.Name = "OvalShapeC7"
        '
        'OvalShape32
        '
        resources.ApplyResources(Me.OvalShape32, "OvalShape32")
        Me.OvalShape32.Name = "OvalShapeD7"
        '
        'OvalShape33
        '
        Me.OvalShape33.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape33, "OvalShape33")
        Me.OvalShape33.Name = "OvalShapeA6"
        '
        'OvalShape34
        '
        Me.OvalShape34.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape34, "OvalShape34")
        Me.OvalShape34.Name = "OvalShapeB6"
        '
        'OvalShape35
        '
        Me.OvalShape35.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape35, "OvalShape35")
        Me.OvalShape35.Name = "OvalShapeC6"
        '
        'OvalShape36
        '
        Me.OvalShape36.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.OvalShape36, "OvalShape36")
        Me.OvalShape36.Name = "OvalShapeD6"
        '
        'OvalShape37
        '
        Me.OvalShape37.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape37, "OvalShape37")
        Me.OvalShape37.Name = "OvalShapeA5"
        '
        'OvalShape38
        '
        Me.OvalShape38.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape38, "OvalShape38")
        Me.OvalShape38.Name = "OvalShapeB5"
        '
        'OvalShape39
        '
        Me.OvalShape39.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape39, "OvalShape39")
        Me.OvalShape39.Name = "OvalShapeC5"
        '
        'OvalShape40
        '
        Me.OvalShape40.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape40, "OvalShape40")
        Me.OvalShape40.Name = "OvalShapeD5"
        '
        'OvalShape41
        '
        resources.ApplyResources(Me.OvalShape41, "OvalShape41")
        Me.OvalShape41.Name = "OvalShapeA4"
        '
        'OvalShape42
        '
        resources.ApplyResources(Me.OvalShape42, "OvalShape42")
        Me.OvalShape42.Name = "OvalShapeB4"
        '
        'OvalShape43
        '
        resources.ApplyResources(Me.OvalShape43, "OvalShape43")
        Me.OvalShape43.Name = "OvalShapeC4"
        '
        'OvalShape44
        '
        resources.ApplyResources(Me.OvalShape44, "OvalShape44")
        Me.OvalShape44.Name = "OvalShapeD4"
        '
        'OvalShape45
        '
        Me.OvalShape45.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape45, "OvalShape45")
        Me.OvalShape45.Name = "OvalShapeA3"
        '
        'OvalShape46
        '
        Me.OvalShape46.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape46, "OvalShape46")
        Me.OvalShape46.Name = "OvalShapeB3"
        '
        'OvalShape47
        '
        Me.OvalShape47.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape47, "OvalShape47")
        Me.OvalShape47.Name = "OvalShapeC3"
        '
        'OvalShape48
        '
        Me.OvalShape48.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape48, "OvalShape48")
        Me.OvalShape48.Name = "OvalShapeD3"
        '
        'OvalShape49
        '
        Me.OvalShape49.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape49, "OvalShape49")
        Me.OvalShape49.Name = "OvalShapeA2"
        '
        'OvalShape50
        '
        Me.OvalShape50.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape50, "OvalShape50")
        Me.OvalShape50.Name = "OvalShapeB2"
        '
        'OvalShape51
        '
        Me.OvalShape51.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape51, "OvalShape51")
        Me.OvalShape51.Name = "OvalShapeC2"
        '
        'OvalShape52
        '
        Me.OvalShape52.BackColor = System.Drawing.Color.RoyalBlue
        resources.ApplyResources(Me.OvalShape52, "OvalShape52")
        Me.OvalShape52.Name = "OvalShapeD2"
        '
        'OvalShape53
        '
        resources.ApplyResources(Me.OvalShape53, "OvalShape53")
        Me.OvalShape53.Name = "OvalShapeB1"
        '
        'OvalShape54
        '
        resources.ApplyResources(Me.OvalShape54, "OvalShape54")
        Me.OvalShape54.Name = "OvalShapeC1"
        '
        'OvalShape55
        '
        resources.ApplyResources(Me.OvalShape55, "OvalShape55")
        Me.OvalShape55.Name = "OvalShapeD1"
        '
        'OvalShape56
        '
        resources.ApplyResources(Me.OvalShape56, "OvalShape56")
        Me.OvalShape56.Name = "OvalShapeA1"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2")})
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.Name = "ComboBox5"
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Name = "Label53"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1"), resources.GetString("ComboBox6.Items2")})
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.Name = "ComboBox6"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.Name = "Label54"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {resources.GetString("ComboBox7.Items"), resources.GetString("ComboBox7.Items1"), resources.GetString("ComboBox7.Items2")})
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.Name = "ComboBox7"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBox8
        '
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {resources.GetString("ComboBox8.Items"), resources.GetString("ComboBox8.Items1"), resources.GetString("ComboBox8.Items2"), resources.GetString("ComboBox8.Items3"), resources.GetString("ComboBox8.Items4"), resources.GetString("ComboBox8.Items5"), resources.GetString("ComboBox8.Items6")})
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.Name = "ComboBox8"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        '
        'Form6
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimizeBox = False
        Me.Name = "Form6"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControlAmostras.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControlAmostras As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShapeA7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeB1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeC1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeD1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShapeA1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUnidade As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxConcentracao As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxObservacao As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPreDiluicao As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSerieDiluicoes As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIdentificacaoAmostra As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCodigoAmostra As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxNumeroDiluicaoBloco As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape9 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape10 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape11 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape13 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape14 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape15 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape16 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape17 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape18 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape19 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape20 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape21 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape22 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape23 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape24 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape25 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape26 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape27 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape28 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShape29 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape30 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape31 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape32 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape33 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape34 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape35 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape36 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape37 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape38 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape39 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape40 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape41 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape42 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape43 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape44 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape45 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape46 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape47 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape48 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape49 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape50 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape51 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape52 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape53 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape54 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape55 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape56 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
End Class
