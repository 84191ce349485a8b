Partial Class FormAmostra11
    Inherits System.Windows.Forms.Form

    'NOTA: o Designer do Windows Form requer o procedimento a seguir
    'Pode ser modificado usando o Designer do Windows Form.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxAmostras = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ComboBoxNumeroDoBloco = New System.Windows.Forms.ComboBox()
        Me.GroupBoxLivre2 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBoxLivre13 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre12 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre11 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre14 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre10 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre9 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre8 = New System.Windows.Forms.TextBox()
        Me.GroupBoxLivre = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBoxLivre6 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre5 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre4 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre7 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre3 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre2 = New System.Windows.Forms.TextBox()
        Me.TextBoxLivre1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBoxBloco2 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2A6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2B6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2C6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2D6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2A5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2B5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2C5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2D5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2A4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2B4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2C4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2D4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2A3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2B3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2C3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2D3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2A2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2B2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2C2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2D2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2B1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2C1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2D1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2A1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.GroupBoxBloco1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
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
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxUnidade = New System.Windows.Forms.ComboBox()
        Me.TextBoxConcentracao = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxObservacao = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBoxPreDiluicao = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBoxSerieDiluicoes = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxIdentificacaoAmostra = New System.Windows.Forms.TextBox()
        Me.TextBoxCodigoAmostra = New System.Windows.Forms.TextBox()
        Me.ComboBoxNumeroDiluicaoBloco = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBoxAmostras.SuspendLayout()
        Me.GroupBoxLivre2.SuspendLayout()
        Me.GroupBoxLivre.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxBloco2.SuspendLayout()
        Me.GroupBoxBloco1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxAmostras
        '
        Me.GroupBoxAmostras.Controls.Add(Me.Button1)
        Me.GroupBoxAmostras.Controls.Add(Me.Label49)
        Me.GroupBoxAmostras.Controls.Add(Me.ComboBoxNumeroDoBloco)
        Me.GroupBoxAmostras.Controls.Add(Me.GroupBoxLivre2)
        Me.GroupBoxAmostras.Controls.Add(Me.GroupBoxLivre)
        Me.GroupBoxAmostras.Controls.Add(Me.GroupBox3)
        Me.GroupBoxAmostras.Controls.Add(Me.Label4)
        Me.GroupBoxAmostras.Controls.Add(Me.ComboBoxUnidade)
        Me.GroupBoxAmostras.Controls.Add(Me.TextBoxConcentracao)
        Me.GroupBoxAmostras.Controls.Add(Me.Label3)
        Me.GroupBoxAmostras.Controls.Add(Me.Label1)
        Me.GroupBoxAmostras.Controls.Add(Me.TextBoxObservacao)
        Me.GroupBoxAmostras.Controls.Add(Me.Label9)
        Me.GroupBoxAmostras.Controls.Add(Me.ComboBoxPreDiluicao)
        Me.GroupBoxAmostras.Controls.Add(Me.Label8)
        Me.GroupBoxAmostras.Controls.Add(Me.ComboBoxSerieDiluicoes)
        Me.GroupBoxAmostras.Controls.Add(Me.Label20)
        Me.GroupBoxAmostras.Controls.Add(Me.Label2)
        Me.GroupBoxAmostras.Controls.Add(Me.TextBoxIdentificacaoAmostra)
        Me.GroupBoxAmostras.Controls.Add(Me.TextBoxCodigoAmostra)
        Me.GroupBoxAmostras.Controls.Add(Me.ComboBoxNumeroDiluicaoBloco)
        Me.GroupBoxAmostras.Controls.Add(Me.Label18)
        Me.GroupBoxAmostras.Location = New System.Drawing.Point(6, 2)
        Me.GroupBoxAmostras.Name = "GroupBoxAmostras"
        Me.GroupBoxAmostras.Size = New System.Drawing.Size(640, 379)
        Me.GroupBoxAmostras.TabIndex = 6
        Me.GroupBoxAmostras.TabStop = False
        Me.GroupBoxAmostras.Text = "AMOSTRA 11"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(317, 338)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(127, 32)
        Me.Button1.TabIndex = 67
        Me.Button1.Text = "Boas Práticas Lab."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(6, 179)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 13)
        Me.Label49.TabIndex = 65
        Me.Label49.Text = "Nº do Bloco"
        '
        'ComboBoxNumeroDoBloco
        '
        Me.ComboBoxNumeroDoBloco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNumeroDoBloco.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBoxNumeroDoBloco.FormattingEnabled = True
        Me.ComboBoxNumeroDoBloco.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBoxNumeroDoBloco.Location = New System.Drawing.Point(102, 176)
        Me.ComboBoxNumeroDoBloco.Name = "ComboBoxNumeroDoBloco"
        Me.ComboBoxNumeroDoBloco.Size = New System.Drawing.Size(64, 21)
        Me.ComboBoxNumeroDoBloco.TabIndex = 64
        '
        'GroupBoxLivre2
        '
        Me.GroupBoxLivre2.Controls.Add(Me.Label42)
        Me.GroupBoxLivre2.Controls.Add(Me.Label43)
        Me.GroupBoxLivre2.Controls.Add(Me.Label44)
        Me.GroupBoxLivre2.Controls.Add(Me.Label45)
        Me.GroupBoxLivre2.Controls.Add(Me.Label46)
        Me.GroupBoxLivre2.Controls.Add(Me.Label47)
        Me.GroupBoxLivre2.Controls.Add(Me.Label48)
        Me.GroupBoxLivre2.Controls.Add(Me.TextBoxLivre13)
        Me.GroupBoxLivre2.Controls.Add(Me.TextBoxLivre12)
        Me.GroupBoxLivre2.Controls.Add(Me.TextBoxLivre11)
        Me.GroupBoxLivre2.Controls.Add(Me.TextBoxLivre14)
        Me.GroupBoxLivre2.Controls.Add(Me.TextBoxLivre10)
        Me.GroupBoxLivre2.Controls.Add(Me.TextBoxLivre9)
        Me.GroupBoxLivre2.Controls.Add(Me.TextBoxLivre8)
        Me.GroupBoxLivre2.Location = New System.Drawing.Point(317, 201)
        Me.GroupBoxLivre2.Name = "GroupBoxLivre2"
        Me.GroupBoxLivre2.Size = New System.Drawing.Size(127, 131)
        Me.GroupBoxLivre2.TabIndex = 63
        Me.GroupBoxLivre2.TabStop = False
        Me.GroupBoxLivre2.Text = "Pré Diluição Bloco 02"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(65, 22)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(20, 13)
        Me.Label42.TabIndex = 62
        Me.Label42.Text = "A4"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(65, 73)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(20, 13)
        Me.Label43.TabIndex = 61
        Me.Label43.Text = "C4"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(65, 48)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(20, 13)
        Me.Label44.TabIndex = 60
        Me.Label44.Text = "B4"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(65, 100)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(21, 13)
        Me.Label45.TabIndex = 59
        Me.Label45.Text = "D4"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(3, 100)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(21, 13)
        Me.Label46.TabIndex = 58
        Me.Label46.Text = "D1"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(3, 73)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(20, 13)
        Me.Label47.TabIndex = 57
        Me.Label47.Text = "C1"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(3, 48)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(20, 13)
        Me.Label48.TabIndex = 56
        Me.Label48.Text = "B1"
        '
        'TextBoxLivre13
        '
        Me.TextBoxLivre13.Location = New System.Drawing.Point(88, 71)
        Me.TextBoxLivre13.Name = "TextBoxLivre13"
        Me.TextBoxLivre13.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxLivre13.TabIndex = 55
        '
        'TextBoxLivre12
        '
        Me.TextBoxLivre12.Location = New System.Drawing.Point(88, 45)
        Me.TextBoxLivre12.Name = "TextBoxLivre12"
        Me.TextBoxLivre12.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxLivre12.TabIndex = 54
        '
        'TextBoxLivre11
        '
        Me.TextBoxLivre11.Location = New System.Drawing.Point(88, 19)
        Me.TextBoxLivre11.Name = "TextBoxLivre11"
        Me.TextBoxLivre11.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxLivre11.TabIndex = 53
        '
        'TextBoxLivre14
        '
        Me.TextBoxLivre14.Location = New System.Drawing.Point(88, 97)
        Me.TextBoxLivre14.Name = "TextBoxLivre14"
        Me.TextBoxLivre14.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxLivre14.TabIndex = 52
        '
        'TextBoxLivre10
        '
        Me.TextBoxLivre10.Location = New System.Drawing.Point(26, 95)
        Me.TextBoxLivre10.Name = "TextBoxLivre10"
        Me.TextBoxLivre10.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxLivre10.TabIndex = 51
        Me.TextBoxLivre10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLivre9
        '
        Me.TextBoxLivre9.Location = New System.Drawing.Point(26, 69)
        Me.TextBoxLivre9.Name = "TextBoxLivre9"
        Me.TextBoxLivre9.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxLivre9.TabIndex = 50
        Me.TextBoxLivre9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLivre8
        '
        Me.TextBoxLivre8.Location = New System.Drawing.Point(26, 43)
        Me.TextBoxLivre8.Name = "TextBoxLivre8"
        Me.TextBoxLivre8.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxLivre8.TabIndex = 49
        Me.TextBoxLivre8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxLivre
        '
        Me.GroupBoxLivre.Controls.Add(Me.Label30)
        Me.GroupBoxLivre.Controls.Add(Me.Label28)
        Me.GroupBoxLivre.Controls.Add(Me.Label29)
        Me.GroupBoxLivre.Controls.Add(Me.Label27)
        Me.GroupBoxLivre.Controls.Add(Me.Label26)
        Me.GroupBoxLivre.Controls.Add(Me.Label25)
        Me.GroupBoxLivre.Controls.Add(Me.Label24)
        Me.GroupBoxLivre.Controls.Add(Me.TextBoxLivre6)
        Me.GroupBoxLivre.Controls.Add(Me.TextBoxLivre5)
        Me.GroupBoxLivre.Controls.Add(Me.TextBoxLivre4)
        Me.GroupBoxLivre.Controls.Add(Me.TextBoxLivre7)
        Me.GroupBoxLivre.Controls.Add(Me.TextBoxLivre3)
        Me.GroupBoxLivre.Controls.Add(Me.TextBoxLivre2)
        Me.GroupBoxLivre.Controls.Add(Me.TextBoxLivre1)
        Me.GroupBoxLivre.Location = New System.Drawing.Point(317, 68)
        Me.GroupBoxLivre.Name = "GroupBoxLivre"
        Me.GroupBoxLivre.Size = New System.Drawing.Size(127, 127)
        Me.GroupBoxLivre.TabIndex = 48
        Me.GroupBoxLivre.TabStop = False
        Me.GroupBoxLivre.Text = "Pré Diluição Bloco 01"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(65, 22)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 13)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "A4"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(65, 73)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 13)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "C4"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(65, 48)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 13)
        Me.Label29.TabIndex = 60
        Me.Label29.Text = "B4"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(65, 100)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(21, 13)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "D4"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 100)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(21, 13)
        Me.Label26.TabIndex = 58
        Me.Label26.Text = "D1"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(3, 73)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 13)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "C1"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(3, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 13)
        Me.Label24.TabIndex = 56
        Me.Label24.Text = "B1"
        '
        'TextBoxLivre6
        '
        Me.TextBoxLivre6.Location = New System.Drawing.Point(88, 71)
        Me.TextBoxLivre6.Name = "TextBoxLivre6"
        Me.TextBoxLivre6.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxLivre6.TabIndex = 55
        '
        'TextBoxLivre5
        '
        Me.TextBoxLivre5.Location = New System.Drawing.Point(88, 45)
        Me.TextBoxLivre5.Name = "TextBoxLivre5"
        Me.TextBoxLivre5.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxLivre5.TabIndex = 54
        '
        'TextBoxLivre4
        '
        Me.TextBoxLivre4.Location = New System.Drawing.Point(88, 19)
        Me.TextBoxLivre4.Name = "TextBoxLivre4"
        Me.TextBoxLivre4.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxLivre4.TabIndex = 53
        '
        'TextBoxLivre7
        '
        Me.TextBoxLivre7.Location = New System.Drawing.Point(88, 97)
        Me.TextBoxLivre7.Name = "TextBoxLivre7"
        Me.TextBoxLivre7.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxLivre7.TabIndex = 52
        '
        'TextBoxLivre3
        '
        Me.TextBoxLivre3.Location = New System.Drawing.Point(26, 95)
        Me.TextBoxLivre3.Name = "TextBoxLivre3"
        Me.TextBoxLivre3.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxLivre3.TabIndex = 51
        Me.TextBoxLivre3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLivre2
        '
        Me.TextBoxLivre2.Location = New System.Drawing.Point(26, 69)
        Me.TextBoxLivre2.Name = "TextBoxLivre2"
        Me.TextBoxLivre2.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxLivre2.TabIndex = 50
        Me.TextBoxLivre2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxLivre1
        '
        Me.TextBoxLivre1.Location = New System.Drawing.Point(26, 43)
        Me.TextBoxLivre1.Name = "TextBoxLivre1"
        Me.TextBoxLivre1.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxLivre1.TabIndex = 49
        Me.TextBoxLivre1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBoxBloco2)
        Me.GroupBox3.Controls.Add(Me.GroupBoxBloco1)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox3.Location = New System.Drawing.Point(450, 60)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(185, 313)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "BLOCOS"
        '
        'GroupBoxBloco2
        '
        Me.GroupBoxBloco2.Controls.Add(Me.Label31)
        Me.GroupBoxBloco2.Controls.Add(Me.Label32)
        Me.GroupBoxBloco2.Controls.Add(Me.Label33)
        Me.GroupBoxBloco2.Controls.Add(Me.Label34)
        Me.GroupBoxBloco2.Controls.Add(Me.Label35)
        Me.GroupBoxBloco2.Controls.Add(Me.Label36)
        Me.GroupBoxBloco2.Controls.Add(Me.Label37)
        Me.GroupBoxBloco2.Controls.Add(Me.Label38)
        Me.GroupBoxBloco2.Controls.Add(Me.Label39)
        Me.GroupBoxBloco2.Controls.Add(Me.Label40)
        Me.GroupBoxBloco2.Controls.Add(Me.Label41)
        Me.GroupBoxBloco2.Controls.Add(Me.ShapeContainer3)
        Me.GroupBoxBloco2.Location = New System.Drawing.Point(6, 148)
        Me.GroupBoxBloco2.Name = "GroupBoxBloco2"
        Me.GroupBoxBloco2.Size = New System.Drawing.Size(177, 121)
        Me.GroupBoxBloco2.TabIndex = 65
        Me.GroupBoxBloco2.TabStop = False
        Me.GroupBoxBloco2.Text = "Bloco 02"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(6, 53)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(14, 13)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "B"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(6, 31)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(14, 13)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "A"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(6, 74)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(14, 13)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "C"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(6, 93)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(15, 13)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "D"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(44, 16)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 13)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "2"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(25, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(13, 13)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "1"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(66, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(13, 13)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "3"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(85, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(13, 13)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "4"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(150, 16)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(13, 13)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "7"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(109, 16)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(13, 13)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "5"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(129, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(13, 13)
        Me.Label41.TabIndex = 11
        Me.Label41.Text = "6"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape5, Me.OvalShape6, Me.OvalShape7, Me.OvalShape8, Me.OvalShape2A6, Me.OvalShape2B6, Me.OvalShape2C6, Me.OvalShape2D6, Me.OvalShape2A5, Me.OvalShape2B5, Me.OvalShape2C5, Me.OvalShape2D5, Me.OvalShape2A4, Me.OvalShape2B4, Me.OvalShape2C4, Me.OvalShape2D4, Me.OvalShape2A3, Me.OvalShape2B3, Me.OvalShape2C3, Me.OvalShape2D3, Me.OvalShape2A2, Me.OvalShape2B2, Me.OvalShape2C2, Me.OvalShape2D2, Me.OvalShape2B1, Me.OvalShape2C1, Me.OvalShape2D1, Me.OvalShape2A1})
        Me.ShapeContainer3.Size = New System.Drawing.Size(171, 102)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'OvalShape5
        '
        Me.OvalShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape5.Location = New System.Drawing.Point(146, 15)
        Me.OvalShape5.Name = "OvalShapeA7"
        Me.OvalShape5.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape6
        '
        Me.OvalShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape6.Location = New System.Drawing.Point(146, 37)
        Me.OvalShape6.Name = "OvalShapeB7"
        Me.OvalShape6.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape7
        '
        Me.OvalShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape7.Location = New System.Drawing.Point(146, 58)
        Me.OvalShape7.Name = "OvalShapeC7"
        Me.OvalShape7.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape8
        '
        Me.OvalShape8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape8.Location = New System.Drawing.Point(146, 77)
        Me.OvalShape8.Name = "OvalShapeD7"
        Me.OvalShape8.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2A6
        '
        Me.OvalShape2A6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2A6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A6.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2A6.Location = New System.Drawing.Point(124, 15)
        Me.OvalShape2A6.Name = "OvalShape2A6"
        Me.OvalShape2A6.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2B6
        '
        Me.OvalShape2B6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2B6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B6.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2B6.Location = New System.Drawing.Point(124, 37)
        Me.OvalShape2B6.Name = "OvalShape2B6"
        Me.OvalShape2B6.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2C6
        '
        Me.OvalShape2C6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2C6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C6.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2C6.Location = New System.Drawing.Point(124, 58)
        Me.OvalShape2C6.Name = "OvalShape2C6"
        Me.OvalShape2C6.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2D6
        '
        Me.OvalShape2D6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2D6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D6.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2D6.Location = New System.Drawing.Point(124, 77)
        Me.OvalShape2D6.Name = "OvalShape2D6"
        Me.OvalShape2D6.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2A5
        '
        Me.OvalShape2A5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2A5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A5.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2A5.Location = New System.Drawing.Point(102, 15)
        Me.OvalShape2A5.Name = "OvalShape2A5"
        Me.OvalShape2A5.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2B5
        '
        Me.OvalShape2B5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2B5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B5.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2B5.Location = New System.Drawing.Point(102, 37)
        Me.OvalShape2B5.Name = "OvalShape2B5"
        Me.OvalShape2B5.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2C5
        '
        Me.OvalShape2C5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2C5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C5.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2C5.Location = New System.Drawing.Point(102, 58)
        Me.OvalShape2C5.Name = "OvalShape2C5"
        Me.OvalShape2C5.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2D5
        '
        Me.OvalShape2D5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2D5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D5.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2D5.Location = New System.Drawing.Point(102, 77)
        Me.OvalShape2D5.Name = "OvalShape2D5"
        Me.OvalShape2D5.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2A4
        '
        Me.OvalShape2A4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A4.Location = New System.Drawing.Point(81, 15)
        Me.OvalShape2A4.Name = "OvalShape2A4"
        Me.OvalShape2A4.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2B4
        '
        Me.OvalShape2B4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B4.Location = New System.Drawing.Point(81, 37)
        Me.OvalShape2B4.Name = "OvalShape2B4"
        Me.OvalShape2B4.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2C4
        '
        Me.OvalShape2C4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C4.Location = New System.Drawing.Point(81, 58)
        Me.OvalShape2C4.Name = "OvalShape2C4"
        Me.OvalShape2C4.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2D4
        '
        Me.OvalShape2D4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D4.Location = New System.Drawing.Point(81, 77)
        Me.OvalShape2D4.Name = "OvalShape2D4"
        Me.OvalShape2D4.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2A3
        '
        Me.OvalShape2A3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2A3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A3.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2A3.Location = New System.Drawing.Point(62, 15)
        Me.OvalShape2A3.Name = "OvalShape2A3"
        Me.OvalShape2A3.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2B3
        '
        Me.OvalShape2B3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2B3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B3.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2B3.Location = New System.Drawing.Point(62, 37)
        Me.OvalShape2B3.Name = "OvalShape2B3"
        Me.OvalShape2B3.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2C3
        '
        Me.OvalShape2C3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2C3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C3.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2C3.Location = New System.Drawing.Point(62, 58)
        Me.OvalShape2C3.Name = "OvalShape2C3"
        Me.OvalShape2C3.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2D3
        '
        Me.OvalShape2D3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2D3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D3.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2D3.Location = New System.Drawing.Point(62, 77)
        Me.OvalShape2D3.Name = "OvalShape2D3"
        Me.OvalShape2D3.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2A2
        '
        Me.OvalShape2A2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2A2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A2.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2A2.Location = New System.Drawing.Point(40, 15)
        Me.OvalShape2A2.Name = "OvalShape2A2"
        Me.OvalShape2A2.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2B2
        '
        Me.OvalShape2B2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2B2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B2.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2B2.Location = New System.Drawing.Point(40, 37)
        Me.OvalShape2B2.Name = "OvalShape2B2"
        Me.OvalShape2B2.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2C2
        '
        Me.OvalShape2C2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2C2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C2.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2C2.Location = New System.Drawing.Point(40, 58)
        Me.OvalShape2C2.Name = "OvalShape2C2"
        Me.OvalShape2C2.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2D2
        '
        Me.OvalShape2D2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2D2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D2.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2D2.Location = New System.Drawing.Point(40, 77)
        Me.OvalShape2D2.Name = "OvalShape2D2"
        Me.OvalShape2D2.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2B1
        '
        Me.OvalShape2B1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B1.Location = New System.Drawing.Point(18, 37)
        Me.OvalShape2B1.Name = "OvalShape2B1"
        Me.OvalShape2B1.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2C1
        '
        Me.OvalShape2C1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C1.Location = New System.Drawing.Point(18, 58)
        Me.OvalShape2C1.Name = "OvalShape2C1"
        Me.OvalShape2C1.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2D1
        '
        Me.OvalShape2D1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D1.Location = New System.Drawing.Point(18, 77)
        Me.OvalShape2D1.Name = "OvalShape2D1"
        Me.OvalShape2D1.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShape2A1
        '
        Me.OvalShape2A1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A1.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape2A1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape2A1.Location = New System.Drawing.Point(18, 15)
        Me.OvalShape2A1.Name = "OvalShape2A1"
        Me.OvalShape2A1.Size = New System.Drawing.Size(15, 15)
        '
        'GroupBoxBloco1
        '
        Me.GroupBoxBloco1.Controls.Add(Me.Label6)
        Me.GroupBoxBloco1.Controls.Add(Me.Label5)
        Me.GroupBoxBloco1.Controls.Add(Me.Label7)
        Me.GroupBoxBloco1.Controls.Add(Me.Label10)
        Me.GroupBoxBloco1.Controls.Add(Me.Label12)
        Me.GroupBoxBloco1.Controls.Add(Me.Label11)
        Me.GroupBoxBloco1.Controls.Add(Me.Label13)
        Me.GroupBoxBloco1.Controls.Add(Me.Label14)
        Me.GroupBoxBloco1.Controls.Add(Me.Label15)
        Me.GroupBoxBloco1.Controls.Add(Me.Label16)
        Me.GroupBoxBloco1.Controls.Add(Me.Label17)
        Me.GroupBoxBloco1.Controls.Add(Me.ShapeContainer2)
        Me.GroupBoxBloco1.Location = New System.Drawing.Point(6, 19)
        Me.GroupBoxBloco1.Name = "GroupBoxBloco1"
        Me.GroupBoxBloco1.Size = New System.Drawing.Size(177, 121)
        Me.GroupBoxBloco1.TabIndex = 64
        Me.GroupBoxBloco1.TabStop = False
        Me.GroupBoxBloco1.Text = "Bloco 01"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(6, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "B"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(6, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "A"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(6, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "C"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(6, 93)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "D"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(44, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(25, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(66, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(85, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "4"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(150, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "7"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(109, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "5"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(129, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "6"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShapeA7, Me.OvalShapeB7, Me.OvalShapeC7, Me.OvalShapeD7, Me.OvalShapeA6, Me.OvalShapeB6, Me.OvalShapeC6, Me.OvalShapeD6, Me.OvalShapeA5, Me.OvalShapeB5, Me.OvalShapeC5, Me.OvalShapeD5, Me.OvalShapeA4, Me.OvalShapeB4, Me.OvalShapeC4, Me.OvalShapeD4, Me.OvalShapeA3, Me.OvalShapeB3, Me.OvalShapeC3, Me.OvalShapeD3, Me.OvalShapeA2, Me.OvalShapeB2, Me.OvalShapeC2, Me.OvalShapeD2, Me.OvalShapeB1, Me.OvalShapeC1, Me.OvalShapeD1, Me.OvalShapeA1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(171, 102)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'OvalShapeA7
        '
        Me.OvalShapeA7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA7.Location = New System.Drawing.Point(146, 15)
        Me.OvalShapeA7.Name = "OvalShapeA7"
        Me.OvalShapeA7.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeB7
        '
        Me.OvalShapeB7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB7.Location = New System.Drawing.Point(146, 37)
        Me.OvalShapeB7.Name = "OvalShapeB7"
        Me.OvalShapeB7.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeC7
        '
        Me.OvalShapeC7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC7.Location = New System.Drawing.Point(146, 58)
        Me.OvalShapeC7.Name = "OvalShapeC7"
        Me.OvalShapeC7.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeD7
        '
        Me.OvalShapeD7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD7.Location = New System.Drawing.Point(146, 77)
        Me.OvalShapeD7.Name = "OvalShapeD7"
        Me.OvalShapeD7.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeA6
        '
        Me.OvalShapeA6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeA6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA6.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeA6.Location = New System.Drawing.Point(124, 15)
        Me.OvalShapeA6.Name = "OvalShapeA6"
        Me.OvalShapeA6.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeB6
        '
        Me.OvalShapeB6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeB6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB6.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeB6.Location = New System.Drawing.Point(124, 37)
        Me.OvalShapeB6.Name = "OvalShapeB6"
        Me.OvalShapeB6.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeC6
        '
        Me.OvalShapeC6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeC6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC6.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeC6.Location = New System.Drawing.Point(124, 58)
        Me.OvalShapeC6.Name = "OvalShapeC6"
        Me.OvalShapeC6.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeD6
        '
        Me.OvalShapeD6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeD6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD6.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeD6.Location = New System.Drawing.Point(124, 77)
        Me.OvalShapeD6.Name = "OvalShapeD6"
        Me.OvalShapeD6.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeA5
        '
        Me.OvalShapeA5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeA5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA5.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeA5.Location = New System.Drawing.Point(102, 15)
        Me.OvalShapeA5.Name = "OvalShapeA5"
        Me.OvalShapeA5.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeB5
        '
        Me.OvalShapeB5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeB5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB5.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeB5.Location = New System.Drawing.Point(102, 37)
        Me.OvalShapeB5.Name = "OvalShapeB5"
        Me.OvalShapeB5.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeC5
        '
        Me.OvalShapeC5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeC5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC5.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeC5.Location = New System.Drawing.Point(102, 58)
        Me.OvalShapeC5.Name = "OvalShapeC5"
        Me.OvalShapeC5.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeD5
        '
        Me.OvalShapeD5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeD5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD5.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeD5.Location = New System.Drawing.Point(102, 77)
        Me.OvalShapeD5.Name = "OvalShapeD5"
        Me.OvalShapeD5.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeA4
        '
        Me.OvalShapeA4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA4.Location = New System.Drawing.Point(81, 15)
        Me.OvalShapeA4.Name = "OvalShapeA4"
        Me.OvalShapeA4.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeB4
        '
        Me.OvalShapeB4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB4.Location = New System.Drawing.Point(81, 37)
        Me.OvalShapeB4.Name = "OvalShapeB4"
        Me.OvalShapeB4.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeC4
        '
        Me.OvalShapeC4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC4.Location = New System.Drawing.Point(81, 58)
        Me.OvalShapeC4.Name = "OvalShapeC4"
        Me.OvalShapeC4.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeD4
        '
        Me.OvalShapeD4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD4.Location = New System.Drawing.Point(81, 77)
        Me.OvalShapeD4.Name = "OvalShapeD4"
        Me.OvalShapeD4.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeA3
        '
        Me.OvalShapeA3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeA3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA3.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeA3.Location = New System.Drawing.Point(62, 15)
        Me.OvalShapeA3.Name = "OvalShapeA3"
        Me.OvalShapeA3.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeB3
        '
        Me.OvalShapeB3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeB3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB3.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeB3.Location = New System.Drawing.Point(62, 37)
        Me.OvalShapeB3.Name = "OvalShapeB3"
        Me.OvalShapeB3.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeC3
        '
        Me.OvalShapeC3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeC3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC3.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeC3.Location = New System.Drawing.Point(62, 58)
        Me.OvalShapeC3.Name = "OvalShapeC3"
        Me.OvalShapeC3.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeD3
        '
        Me.OvalShapeD3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeD3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD3.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeD3.Location = New System.Drawing.Point(62, 77)
        Me.OvalShapeD3.Name = "OvalShapeD3"
        Me.OvalShapeD3.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeA2
        '
        Me.OvalShapeA2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeA2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA2.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeA2.Location = New System.Drawing.Point(40, 15)
        Me.OvalShapeA2.Name = "OvalShapeA2"
        Me.OvalShapeA2.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeB2
        '
        Me.OvalShapeB2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeB2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB2.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeB2.Location = New System.Drawing.Point(40, 37)
        Me.OvalShapeB2.Name = "OvalShapeB2"
        Me.OvalShapeB2.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeC2
        '
        Me.OvalShapeC2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeC2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC2.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeC2.Location = New System.Drawing.Point(40, 58)
        Me.OvalShapeC2.Name = "OvalShapeC2"
        Me.OvalShapeC2.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeD2
        '
        Me.OvalShapeD2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeD2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD2.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeD2.Location = New System.Drawing.Point(40, 77)
        Me.OvalShapeD2.Name = "OvalShapeD2"
        Me.OvalShapeD2.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeB1
        '
        Me.OvalShapeB1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB1.Location = New System.Drawing.Point(18, 37)
        Me.OvalShapeB1.Name = "OvalShapeB1"
        Me.OvalShapeB1.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeC1
        '
        Me.OvalShapeC1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC1.Location = New System.Drawing.Point(18, 58)
        Me.OvalShapeC1.Name = "OvalShapeC1"
        Me.OvalShapeC1.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeD1
        '
        Me.OvalShapeD1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD1.Location = New System.Drawing.Point(18, 77)
        Me.OvalShapeD1.Name = "OvalShapeD1"
        Me.OvalShapeD1.Size = New System.Drawing.Size(15, 15)
        '
        'OvalShapeA1
        '
        Me.OvalShapeA1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA1.FillColor = System.Drawing.Color.Yellow
        Me.OvalShapeA1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShapeA1.Location = New System.Drawing.Point(18, 15)
        Me.OvalShapeA1.Name = "OvalShapeA1"
        Me.OvalShapeA1.Size = New System.Drawing.Size(15, 15)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(124, 293)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 13)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Referência"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(32, 293)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Diluição"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(124, 272)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "Duplicata"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(32, 272)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 13)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Controle"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape4, Me.OvalShape3, Me.OvalShape2, Me.OvalShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(179, 294)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'OvalShape4
        '
        Me.OvalShape4.BackColor = System.Drawing.Color.RoyalBlue
        Me.OvalShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape4.FillColor = System.Drawing.Color.Black
        Me.OvalShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape4.Location = New System.Drawing.Point(107, 276)
        Me.OvalShape4.Name = "OvalShape4"
        Me.OvalShape4.Size = New System.Drawing.Size(12, 12)
        '
        'OvalShape3
        '
        Me.OvalShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape3.FillColor = System.Drawing.Color.Red
        Me.OvalShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape3.Location = New System.Drawing.Point(16, 277)
        Me.OvalShape3.Name = "OvalShape3"
        Me.OvalShape3.Size = New System.Drawing.Size(12, 12)
        '
        'OvalShape2
        '
        Me.OvalShape2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2.Location = New System.Drawing.Point(107, 256)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(12, 12)
        '
        'OvalShape1
        '
        Me.OvalShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape1.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape1.Location = New System.Drawing.Point(15, 255)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(12, 12)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(175, 253)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "Unidade"
        '
        'ComboBoxUnidade
        '
        Me.ComboBoxUnidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUnidade.FormattingEnabled = True
        Me.ComboBoxUnidade.Items.AddRange(New Object() {"g/L", "mg/L", "%"})
        Me.ComboBoxUnidade.Location = New System.Drawing.Point(228, 249)
        Me.ComboBoxUnidade.Name = "ComboBoxUnidade"
        Me.ComboBoxUnidade.Size = New System.Drawing.Size(64, 21)
        Me.ComboBoxUnidade.TabIndex = 46
        '
        'TextBoxConcentracao
        '
        Me.TextBoxConcentracao.Location = New System.Drawing.Point(102, 248)
        Me.TextBoxConcentracao.Name = "TextBoxConcentracao"
        Me.TextBoxConcentracao.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxConcentracao.TabIndex = 43
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(6, 252)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Concentração"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(6, 288)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Observações"
        '
        'TextBoxObservacao
        '
        Me.TextBoxObservacao.Location = New System.Drawing.Point(102, 285)
        Me.TextBoxObservacao.Multiline = True
        Me.TextBoxObservacao.Name = "TextBoxObservacao"
        Me.TextBoxObservacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxObservacao.Size = New System.Drawing.Size(191, 85)
        Me.TextBoxObservacao.TabIndex = 41
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(6, 141)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Pré diluição"
        '
        'ComboBoxPreDiluicao
        '
        Me.ComboBoxPreDiluicao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPreDiluicao.FormattingEnabled = True
        Me.ComboBoxPreDiluicao.Items.AddRange(New Object() {"Selecione uma ""Série de Diluições"""})
        Me.ComboBoxPreDiluicao.Location = New System.Drawing.Point(102, 136)
        Me.ComboBoxPreDiluicao.Name = "ComboBoxPreDiluicao"
        Me.ComboBoxPreDiluicao.Size = New System.Drawing.Size(64, 21)
        Me.ComboBoxPreDiluicao.TabIndex = 40
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(6, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Série diluições"
        '
        'ComboBoxSerieDiluicoes
        '
        Me.ComboBoxSerieDiluicoes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSerieDiluicoes.FormattingEnabled = True
        Me.ComboBoxSerieDiluicoes.Items.AddRange(New Object() {"Geométrica multiplo de 2", "Geométrica multiplo de 1,5", "Livre"})
        Me.ComboBoxSerieDiluicoes.Location = New System.Drawing.Point(102, 100)
        Me.ComboBoxSerieDiluicoes.Name = "ComboBoxSerieDiluicoes"
        Me.ComboBoxSerieDiluicoes.Size = New System.Drawing.Size(177, 21)
        Me.ComboBoxSerieDiluicoes.TabIndex = 38
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(6, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(68, 13)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "Identificação"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(6, 217)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Nº de diluições "
        '
        'TextBoxIdentificacaoAmostra
        '
        Me.TextBoxIdentificacaoAmostra.Location = New System.Drawing.Point(102, 28)
        Me.TextBoxIdentificacaoAmostra.Name = "TextBoxIdentificacaoAmostra"
        Me.TextBoxIdentificacaoAmostra.Size = New System.Drawing.Size(515, 20)
        Me.TextBoxIdentificacaoAmostra.TabIndex = 34
        '
        'TextBoxCodigoAmostra
        '
        Me.TextBoxCodigoAmostra.Location = New System.Drawing.Point(102, 64)
        Me.TextBoxCodigoAmostra.Name = "TextBoxCodigoAmostra"
        Me.TextBoxCodigoAmostra.Size = New System.Drawing.Size(177, 20)
        Me.TextBoxCodigoAmostra.TabIndex = 31
        '
        'ComboBoxNumeroDiluicaoBloco
        '
        Me.ComboBoxNumeroDiluicaoBloco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNumeroDiluicaoBloco.FormattingEnabled = True
        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {"0"})
        Me.ComboBoxNumeroDiluicaoBloco.Location = New System.Drawing.Point(102, 213)
        Me.ComboBoxNumeroDiluicaoBloco.Name = "ComboBoxNumeroDiluicaoBloco"
        Me.ComboBoxNumeroDiluicaoBloco.Size = New System.Drawing.Size(64, 21)
        Me.ComboBoxNumeroDiluicaoBloco.TabIndex = 36
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(6, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Código"
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(399, 387)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(115, 23)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "Ensaio Manual"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(520, 387)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(126, 23)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Ensaio Semiautomático"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(171, 387)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(222, 23)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Resultados da Amostra Selecionda"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'FormAmostra11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 431)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBoxAmostras)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(105, 35)
        Me.Name = "FormAmostra11"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form7"
        Me.GroupBoxAmostras.ResumeLayout(False)
        Me.GroupBoxAmostras.PerformLayout()
        Me.GroupBoxLivre2.ResumeLayout(False)
        Me.GroupBoxLivre2.PerformLayout()
        Me.GroupBoxLivre.ResumeLayout(False)
        Me.GroupBoxLivre.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBoxBloco2.ResumeLayout(False)
        Me.GroupBoxBloco2.PerformLayout()
        Me.GroupBoxBloco1.ResumeLayout(False)
        Me.GroupBoxBloco1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
