Partial Class FormExecucaoServico
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBoxAmostras = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelPosicaoMedicaoAtual = New System.Windows.Forms.Label()
        Me.LabelBlocoMedicaoAtual = New System.Windows.Forms.Label()
        Me.TextBoxValorAtual = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupBoxProximaMedicao = New System.Windows.Forms.GroupBox()
        Me.LabelPosicaoProximaMedicao = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelBlocoProximaMedicao = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBoxUltimaMedicao = New System.Windows.Forms.GroupBox()
        Me.LabelValorUltimaMedicao = New System.Windows.Forms.Label()
        Me.LabelPosicaoUltimaMedicao = New System.Windows.Forms.Label()
        Me.LabelBlocoUltimaMedicao = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonFechar = New System.Windows.Forms.Button()
        Me.ButtonInciciar = New System.Windows.Forms.Button()
        Me.ButtonParar = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBoxINC03 = New System.Windows.Forms.GroupBox()
        Me.LabelTimer4 = New System.Windows.Forms.Label()
        Me.GroupBoxINC02 = New System.Windows.Forms.GroupBox()
        Me.LabelTimer3 = New System.Windows.Forms.Label()
        Me.GroupBoxINC01 = New System.Windows.Forms.GroupBox()
        Me.LabelTimer2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelTimer1 = New System.Windows.Forms.Label()
        Me.GroupBoxBloco2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape5 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape6 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape7 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape8 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape9 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape10 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape11 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape12 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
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
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape4 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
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
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape15 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.OvalShape14 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.OvalShape13 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBoxAmostras.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxProximaMedicao.SuspendLayout()
        Me.GroupBoxUltimaMedicao.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBoxINC03.SuspendLayout()
        Me.GroupBoxINC02.SuspendLayout()
        Me.GroupBoxINC01.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxBloco2.SuspendLayout()
        Me.GroupBoxBloco1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxAmostras
        '
        Me.GroupBoxAmostras.Controls.Add(Me.Label39)
        Me.GroupBoxAmostras.Controls.Add(Me.GroupBox2)
        Me.GroupBoxAmostras.Controls.Add(Me.GroupBoxProximaMedicao)
        Me.GroupBoxAmostras.Controls.Add(Me.GroupBoxUltimaMedicao)
        Me.GroupBoxAmostras.Controls.Add(Me.ButtonFechar)
        Me.GroupBoxAmostras.Controls.Add(Me.ButtonInciciar)
        Me.GroupBoxAmostras.Controls.Add(Me.ButtonParar)
        Me.GroupBoxAmostras.Controls.Add(Me.Panel1)
        Me.GroupBoxAmostras.Controls.Add(Me.GroupBoxBloco2)
        Me.GroupBoxAmostras.Controls.Add(Me.GroupBoxBloco1)
        Me.GroupBoxAmostras.Controls.Add(Me.ShapeContainer3)
        Me.GroupBoxAmostras.Location = New System.Drawing.Point(3, 2)
        Me.GroupBoxAmostras.Name = "GroupBoxAmostras"
        Me.GroupBoxAmostras.Size = New System.Drawing.Size(660, 526)
        Me.GroupBoxAmostras.TabIndex = 6
        Me.GroupBoxAmostras.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(378, 455)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(142, 48)
        Me.Label39.TabIndex = 54
        Me.Label39.Text = "Cubeta:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "50mm altura x13mm diâmetro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "25mm devem estar inse" & _
            "ridas na" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "profundidade do bloco de alu" & _
            "mínio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelPosicaoMedicaoAtual)
        Me.GroupBox2.Controls.Add(Me.LabelBlocoMedicaoAtual)
        Me.GroupBox2.Controls.Add(Me.TextBoxValorAtual)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Location = New System.Drawing.Point(205, 366)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(167, 154)
        Me.GroupBox2.TabIndex = 53
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Medição Atual"
        '
        'LabelPosicaoMedicaoAtual
        '
        Me.LabelPosicaoMedicaoAtual.AutoSize = True
        Me.LabelPosicaoMedicaoAtual.Location = New System.Drawing.Point(57, 40)
        Me.LabelPosicaoMedicaoAtual.Name = "LabelPosicaoMedicaoAtual"
        Me.LabelPosicaoMedicaoAtual.Size = New System.Drawing.Size(10, 13)
        Me.LabelPosicaoMedicaoAtual.TabIndex = 7
        Me.LabelPosicaoMedicaoAtual.Text = "-"
        '
        'LabelBlocoMedicaoAtual
        '
        Me.LabelBlocoMedicaoAtual.AutoSize = True
        Me.LabelBlocoMedicaoAtual.Location = New System.Drawing.Point(56, 20)
        Me.LabelBlocoMedicaoAtual.Name = "LabelBlocoMedicaoAtual"
        Me.LabelBlocoMedicaoAtual.Size = New System.Drawing.Size(10, 13)
        Me.LabelBlocoMedicaoAtual.TabIndex = 6
        Me.LabelBlocoMedicaoAtual.Text = "-"
        '
        'TextBoxValorAtual
        '
        Me.TextBoxValorAtual.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValorAtual.Location = New System.Drawing.Point(40, 61)
        Me.TextBoxValorAtual.Name = "TextBoxValorAtual"
        Me.TextBoxValorAtual.Size = New System.Drawing.Size(121, 38)
        Me.TextBoxValorAtual.TabIndex = 6
        Me.TextBoxValorAtual.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 61)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(31, 13)
        Me.Label38.TabIndex = 3
        Me.Label38.Text = "Valor"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Posição"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(34, 13)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "Bloco"
        '
        'GroupBoxProximaMedicao
        '
        Me.GroupBoxProximaMedicao.Controls.Add(Me.LabelPosicaoProximaMedicao)
        Me.GroupBoxProximaMedicao.Controls.Add(Me.Label4)
        Me.GroupBoxProximaMedicao.Controls.Add(Me.LabelBlocoProximaMedicao)
        Me.GroupBoxProximaMedicao.Controls.Add(Me.Label8)
        Me.GroupBoxProximaMedicao.Location = New System.Drawing.Point(30, 455)
        Me.GroupBoxProximaMedicao.Name = "GroupBoxProximaMedicao"
        Me.GroupBoxProximaMedicao.Size = New System.Drawing.Size(158, 61)
        Me.GroupBoxProximaMedicao.TabIndex = 53
        Me.GroupBoxProximaMedicao.TabStop = False
        Me.GroupBoxProximaMedicao.Text = "Próxima Medição"
        '
        'LabelPosicaoProximaMedicao
        '
        Me.LabelPosicaoProximaMedicao.AutoSize = True
        Me.LabelPosicaoProximaMedicao.Location = New System.Drawing.Point(62, 40)
        Me.LabelPosicaoProximaMedicao.Name = "LabelPosicaoProximaMedicao"
        Me.LabelPosicaoProximaMedicao.Size = New System.Drawing.Size(10, 13)
        Me.LabelPosicaoProximaMedicao.TabIndex = 7
        Me.LabelPosicaoProximaMedicao.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Posição"
        '
        'LabelBlocoProximaMedicao
        '
        Me.LabelBlocoProximaMedicao.AutoSize = True
        Me.LabelBlocoProximaMedicao.Location = New System.Drawing.Point(62, 20)
        Me.LabelBlocoProximaMedicao.Name = "LabelBlocoProximaMedicao"
        Me.LabelBlocoProximaMedicao.Size = New System.Drawing.Size(10, 13)
        Me.LabelBlocoProximaMedicao.TabIndex = 6
        Me.LabelBlocoProximaMedicao.Text = "-"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Bloco"
        '
        'GroupBoxUltimaMedicao
        '
        Me.GroupBoxUltimaMedicao.Controls.Add(Me.LabelValorUltimaMedicao)
        Me.GroupBoxUltimaMedicao.Controls.Add(Me.LabelPosicaoUltimaMedicao)
        Me.GroupBoxUltimaMedicao.Controls.Add(Me.LabelBlocoUltimaMedicao)
        Me.GroupBoxUltimaMedicao.Controls.Add(Me.Label9)
        Me.GroupBoxUltimaMedicao.Controls.Add(Me.Label3)
        Me.GroupBoxUltimaMedicao.Controls.Add(Me.Label2)
        Me.GroupBoxUltimaMedicao.Location = New System.Drawing.Point(27, 366)
        Me.GroupBoxUltimaMedicao.Name = "GroupBoxUltimaMedicao"
        Me.GroupBoxUltimaMedicao.Size = New System.Drawing.Size(161, 83)
        Me.GroupBoxUltimaMedicao.TabIndex = 52
        Me.GroupBoxUltimaMedicao.TabStop = False
        Me.GroupBoxUltimaMedicao.Text = "Última Medição"
        '
        'LabelValorUltimaMedicao
        '
        Me.LabelValorUltimaMedicao.AutoSize = True
        Me.LabelValorUltimaMedicao.Location = New System.Drawing.Point(68, 61)
        Me.LabelValorUltimaMedicao.Name = "LabelValorUltimaMedicao"
        Me.LabelValorUltimaMedicao.Size = New System.Drawing.Size(10, 13)
        Me.LabelValorUltimaMedicao.TabIndex = 5
        Me.LabelValorUltimaMedicao.Text = "-"
        '
        'LabelPosicaoUltimaMedicao
        '
        Me.LabelPosicaoUltimaMedicao.AutoSize = True
        Me.LabelPosicaoUltimaMedicao.Location = New System.Drawing.Point(68, 40)
        Me.LabelPosicaoUltimaMedicao.Name = "LabelPosicaoUltimaMedicao"
        Me.LabelPosicaoUltimaMedicao.Size = New System.Drawing.Size(10, 13)
        Me.LabelPosicaoUltimaMedicao.TabIndex = 4
        Me.LabelPosicaoUltimaMedicao.Text = "-"
        '
        'LabelBlocoUltimaMedicao
        '
        Me.LabelBlocoUltimaMedicao.AutoSize = True
        Me.LabelBlocoUltimaMedicao.Location = New System.Drawing.Point(68, 20)
        Me.LabelBlocoUltimaMedicao.Name = "LabelBlocoUltimaMedicao"
        Me.LabelBlocoUltimaMedicao.Size = New System.Drawing.Size(10, 13)
        Me.LabelBlocoUltimaMedicao.TabIndex = 3
        Me.LabelBlocoUltimaMedicao.Text = "-"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(17, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Valor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Posição"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Bloco"
        '
        'ButtonFechar
        '
        Me.ButtonFechar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonFechar.Location = New System.Drawing.Point(536, 463)
        Me.ButtonFechar.Name = "ButtonFechar"
        Me.ButtonFechar.Size = New System.Drawing.Size(104, 47)
        Me.ButtonFechar.TabIndex = 51
        Me.ButtonFechar.Text = "SAIR"
        Me.ButtonFechar.UseVisualStyleBackColor = True
        '
        'ButtonInciciar
        '
        Me.ButtonInciciar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonInciciar.Location = New System.Drawing.Point(536, 357)
        Me.ButtonInciciar.Name = "ButtonInciciar"
        Me.ButtonInciciar.Size = New System.Drawing.Size(104, 47)
        Me.ButtonInciciar.TabIndex = 50
        Me.ButtonInciciar.Text = "INICIAR"
        Me.ButtonInciciar.UseVisualStyleBackColor = True
        '
        'ButtonParar
        '
        Me.ButtonParar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonParar.Location = New System.Drawing.Point(536, 410)
        Me.ButtonParar.Name = "ButtonParar"
        Me.ButtonParar.Size = New System.Drawing.Size(104, 47)
        Me.ButtonParar.TabIndex = 49
        Me.ButtonParar.Text = "PAUSAR"
        Me.ButtonParar.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.GroupBoxINC03)
        Me.Panel1.Controls.Add(Me.GroupBoxINC02)
        Me.Panel1.Controls.Add(Me.GroupBoxINC01)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(27, 19)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(619, 105)
        Me.Panel1.TabIndex = 16
        '
        'GroupBoxINC03
        '
        Me.GroupBoxINC03.Controls.Add(Me.LabelTimer4)
        Me.GroupBoxINC03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxINC03.ForeColor = System.Drawing.Color.White
        Me.GroupBoxINC03.Location = New System.Drawing.Point(477, 3)
        Me.GroupBoxINC03.Name = "GroupBoxINC03"
        Me.GroupBoxINC03.Size = New System.Drawing.Size(118, 61)
        Me.GroupBoxINC03.TabIndex = 3
        Me.GroupBoxINC03.TabStop = False
        Me.GroupBoxINC03.Text = " Incubação 03"
        '
        'LabelTimer4
        '
        Me.LabelTimer4.AutoSize = True
        Me.LabelTimer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimer4.ForeColor = System.Drawing.Color.Lime
        Me.LabelTimer4.Location = New System.Drawing.Point(16, 16)
        Me.LabelTimer4.Name = "LabelTimer4"
        Me.LabelTimer4.Size = New System.Drawing.Size(80, 37)
        Me.LabelTimer4.TabIndex = 0
        Me.LabelTimer4.Text = "0:00"
        '
        'GroupBoxINC02
        '
        Me.GroupBoxINC02.Controls.Add(Me.LabelTimer3)
        Me.GroupBoxINC02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxINC02.ForeColor = System.Drawing.Color.White
        Me.GroupBoxINC02.Location = New System.Drawing.Point(339, 3)
        Me.GroupBoxINC02.Name = "GroupBoxINC02"
        Me.GroupBoxINC02.Size = New System.Drawing.Size(120, 61)
        Me.GroupBoxINC02.TabIndex = 3
        Me.GroupBoxINC02.TabStop = False
        Me.GroupBoxINC02.Text = " Incubação 02"
        '
        'LabelTimer3
        '
        Me.LabelTimer3.AutoSize = True
        Me.LabelTimer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimer3.ForeColor = System.Drawing.Color.Lime
        Me.LabelTimer3.Location = New System.Drawing.Point(16, 16)
        Me.LabelTimer3.Name = "LabelTimer3"
        Me.LabelTimer3.Size = New System.Drawing.Size(80, 37)
        Me.LabelTimer3.TabIndex = 0
        Me.LabelTimer3.Text = "0:00"
        '
        'GroupBoxINC01
        '
        Me.GroupBoxINC01.Controls.Add(Me.LabelTimer2)
        Me.GroupBoxINC01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxINC01.ForeColor = System.Drawing.Color.White
        Me.GroupBoxINC01.Location = New System.Drawing.Point(192, 3)
        Me.GroupBoxINC01.Name = "GroupBoxINC01"
        Me.GroupBoxINC01.Size = New System.Drawing.Size(118, 61)
        Me.GroupBoxINC01.TabIndex = 2
        Me.GroupBoxINC01.TabStop = False
        Me.GroupBoxINC01.Text = " Incubação 01"
        '
        'LabelTimer2
        '
        Me.LabelTimer2.AutoSize = True
        Me.LabelTimer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimer2.ForeColor = System.Drawing.Color.Lime
        Me.LabelTimer2.Location = New System.Drawing.Point(16, 16)
        Me.LabelTimer2.Name = "LabelTimer2"
        Me.LabelTimer2.Size = New System.Drawing.Size(80, 37)
        Me.LabelTimer2.TabIndex = 0
        Me.LabelTimer2.Text = "0:00"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelTimer1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(6, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 97)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Intervalo entre amostras"
        '
        'LabelTimer1
        '
        Me.LabelTimer1.AutoSize = True
        Me.LabelTimer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTimer1.ForeColor = System.Drawing.Color.Lime
        Me.LabelTimer1.Location = New System.Drawing.Point(3, 31)
        Me.LabelTimer1.Name = "LabelTimer1"
        Me.LabelTimer1.Size = New System.Drawing.Size(118, 55)
        Me.LabelTimer1.TabIndex = 0
        Me.LabelTimer1.Text = "0:00"
        '
        'GroupBoxBloco2
        '
        Me.GroupBoxBloco2.Controls.Add(Me.Label1)
        Me.GroupBoxBloco2.Controls.Add(Me.Label20)
        Me.GroupBoxBloco2.Controls.Add(Me.Label24)
        Me.GroupBoxBloco2.Controls.Add(Me.Label25)
        Me.GroupBoxBloco2.Controls.Add(Me.Label26)
        Me.GroupBoxBloco2.Controls.Add(Me.Label27)
        Me.GroupBoxBloco2.Controls.Add(Me.Label28)
        Me.GroupBoxBloco2.Controls.Add(Me.Label29)
        Me.GroupBoxBloco2.Controls.Add(Me.Label30)
        Me.GroupBoxBloco2.Controls.Add(Me.Label31)
        Me.GroupBoxBloco2.Controls.Add(Me.Label32)
        Me.GroupBoxBloco2.Controls.Add(Me.Label33)
        Me.GroupBoxBloco2.Controls.Add(Me.Label34)
        Me.GroupBoxBloco2.Controls.Add(Me.Label35)
        Me.GroupBoxBloco2.Controls.Add(Me.Label36)
        Me.GroupBoxBloco2.Controls.Add(Me.ShapeContainer2)
        Me.GroupBoxBloco2.Location = New System.Drawing.Point(366, 141)
        Me.GroupBoxBloco2.Name = "GroupBoxBloco2"
        Me.GroupBoxBloco2.Size = New System.Drawing.Size(277, 208)
        Me.GroupBoxBloco2.TabIndex = 48
        Me.GroupBoxBloco2.TabStop = False
        Me.GroupBoxBloco2.Text = "BLOCO 02"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(215, 187)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Referência"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(154, 186)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "Diluição"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(85, 185)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 13)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "Duplicata"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(23, 185)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 13)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "Controle"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(210, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "6"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(176, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "5"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(243, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "7"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(141, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 8
        Me.Label29.Text = "4"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(107, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(13, 13)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "3"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(71, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 13)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "2"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(34, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 13)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "1"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(6, 153)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(15, 13)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "D"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(6, 117)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(14, 13)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "C"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(6, 80)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(14, 13)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "B"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(6, 43)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(14, 13)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "A"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape5, Me.OvalShape6, Me.OvalShape7, Me.OvalShape8, Me.OvalShape9, Me.OvalShape10, Me.OvalShape11, Me.OvalShape12, Me.OvalShape2A6, Me.OvalShape2B6, Me.OvalShape2C6, Me.OvalShape2D6, Me.OvalShape2A5, Me.OvalShape2B5, Me.OvalShape2C5, Me.OvalShape2D5, Me.OvalShape2A4, Me.OvalShape2B4, Me.OvalShape2C4, Me.OvalShape2D4, Me.OvalShape2A3, Me.OvalShape2B3, Me.OvalShape2C3, Me.OvalShape2D3, Me.OvalShape2A2, Me.OvalShape2B2, Me.OvalShape2C2, Me.OvalShape2D2, Me.OvalShape2B1, Me.OvalShape2C1, Me.OvalShape2D1, Me.OvalShape2A1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(271, 189)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'OvalShape5
        '
        Me.OvalShape5.BackColor = System.Drawing.Color.RoyalBlue
        Me.OvalShape5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape5.FillColor = System.Drawing.Color.Black
        Me.OvalShape5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape5.Location = New System.Drawing.Point(197, 170)
        Me.OvalShape5.Name = "OvalShape4"
        Me.OvalShape5.Size = New System.Drawing.Size(13, 13)
        '
        'OvalShape6
        '
        Me.OvalShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape6.FillColor = System.Drawing.Color.Red
        Me.OvalShape6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape6.Location = New System.Drawing.Point(135, 168)
        Me.OvalShape6.Name = "OvalShape3"
        Me.OvalShape6.Size = New System.Drawing.Size(14, 14)
        '
        'OvalShape7
        '
        Me.OvalShape7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape7.FillColor = System.Drawing.Color.Blue
        Me.OvalShape7.Location = New System.Drawing.Point(68, 168)
        Me.OvalShape7.Name = "OvalShape2"
        Me.OvalShape7.Size = New System.Drawing.Size(13, 13)
        '
        'OvalShape8
        '
        Me.OvalShape8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape8.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape8.Location = New System.Drawing.Point(5, 168)
        Me.OvalShape8.Name = "OvalShape1"
        Me.OvalShape8.Size = New System.Drawing.Size(14, 14)
        '
        'OvalShape9
        '
        Me.OvalShape9.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape9.Location = New System.Drawing.Point(234, 20)
        Me.OvalShape9.Name = "OvalShapeA7"
        Me.OvalShape9.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape10
        '
        Me.OvalShape10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape10.Location = New System.Drawing.Point(234, 56)
        Me.OvalShape10.Name = "OvalShapeB7"
        Me.OvalShape10.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape11
        '
        Me.OvalShape11.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape11.Location = New System.Drawing.Point(234, 92)
        Me.OvalShape11.Name = "OvalShapeC7"
        Me.OvalShape11.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape12
        '
        Me.OvalShape12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape12.Location = New System.Drawing.Point(234, 128)
        Me.OvalShape12.Name = "OvalShapeD7"
        Me.OvalShape12.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2A6
        '
        Me.OvalShape2A6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2A6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A6.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2A6.Location = New System.Drawing.Point(201, 20)
        Me.OvalShape2A6.Name = "OvalShape2A6"
        Me.OvalShape2A6.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2B6
        '
        Me.OvalShape2B6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2B6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B6.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2B6.Location = New System.Drawing.Point(201, 56)
        Me.OvalShape2B6.Name = "OvalShape2B6"
        Me.OvalShape2B6.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2C6
        '
        Me.OvalShape2C6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2C6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C6.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2C6.Location = New System.Drawing.Point(201, 92)
        Me.OvalShape2C6.Name = "OvalShape2C6"
        Me.OvalShape2C6.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2D6
        '
        Me.OvalShape2D6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2D6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D6.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2D6.Location = New System.Drawing.Point(201, 128)
        Me.OvalShape2D6.Name = "OvalShape2D6"
        Me.OvalShape2D6.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2A5
        '
        Me.OvalShape2A5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2A5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A5.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2A5.Location = New System.Drawing.Point(167, 20)
        Me.OvalShape2A5.Name = "OvalShape2A5"
        Me.OvalShape2A5.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2B5
        '
        Me.OvalShape2B5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2B5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B5.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2B5.Location = New System.Drawing.Point(167, 56)
        Me.OvalShape2B5.Name = "OvalShape2B5"
        Me.OvalShape2B5.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2C5
        '
        Me.OvalShape2C5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2C5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C5.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2C5.Location = New System.Drawing.Point(167, 92)
        Me.OvalShape2C5.Name = "OvalShape2C5"
        Me.OvalShape2C5.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2D5
        '
        Me.OvalShape2D5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2D5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D5.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2D5.Location = New System.Drawing.Point(167, 128)
        Me.OvalShape2D5.Name = "OvalShape2D5"
        Me.OvalShape2D5.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2A4
        '
        Me.OvalShape2A4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A4.Location = New System.Drawing.Point(132, 20)
        Me.OvalShape2A4.Name = "OvalShape2A4"
        Me.OvalShape2A4.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2B4
        '
        Me.OvalShape2B4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B4.Location = New System.Drawing.Point(132, 56)
        Me.OvalShape2B4.Name = "OvalShape2B4"
        Me.OvalShape2B4.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2C4
        '
        Me.OvalShape2C4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C4.Location = New System.Drawing.Point(132, 92)
        Me.OvalShape2C4.Name = "OvalShape2C4"
        Me.OvalShape2C4.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2D4
        '
        Me.OvalShape2D4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D4.Location = New System.Drawing.Point(132, 128)
        Me.OvalShape2D4.Name = "OvalShape2D4"
        Me.OvalShape2D4.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2A3
        '
        Me.OvalShape2A3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2A3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A3.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2A3.Location = New System.Drawing.Point(98, 20)
        Me.OvalShape2A3.Name = "OvalShape2A3"
        Me.OvalShape2A3.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2B3
        '
        Me.OvalShape2B3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2B3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B3.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2B3.Location = New System.Drawing.Point(98, 56)
        Me.OvalShape2B3.Name = "OvalShape2B3"
        Me.OvalShape2B3.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2C3
        '
        Me.OvalShape2C3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2C3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C3.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2C3.Location = New System.Drawing.Point(98, 92)
        Me.OvalShape2C3.Name = "OvalShape2C3"
        Me.OvalShape2C3.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2D3
        '
        Me.OvalShape2D3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2D3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D3.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2D3.Location = New System.Drawing.Point(98, 128)
        Me.OvalShape2D3.Name = "OvalShape2D3"
        Me.OvalShape2D3.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2A2
        '
        Me.OvalShape2A2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2A2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A2.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2A2.Location = New System.Drawing.Point(62, 20)
        Me.OvalShape2A2.Name = "OvalShape2A2"
        Me.OvalShape2A2.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2B2
        '
        Me.OvalShape2B2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2B2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B2.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2B2.Location = New System.Drawing.Point(62, 56)
        Me.OvalShape2B2.Name = "OvalShape2B2"
        Me.OvalShape2B2.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2C2
        '
        Me.OvalShape2C2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2C2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C2.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2C2.Location = New System.Drawing.Point(62, 92)
        Me.OvalShape2C2.Name = "OvalShape2C2"
        Me.OvalShape2C2.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2D2
        '
        Me.OvalShape2D2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2D2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D2.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2D2.Location = New System.Drawing.Point(62, 128)
        Me.OvalShape2D2.Name = "OvalShape2D2"
        Me.OvalShape2D2.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2B1
        '
        Me.OvalShape2B1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2B1.Location = New System.Drawing.Point(25, 56)
        Me.OvalShape2B1.Name = "OvalShape2B1"
        Me.OvalShape2B1.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2C1
        '
        Me.OvalShape2C1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2C1.Location = New System.Drawing.Point(25, 92)
        Me.OvalShape2C1.Name = "OvalShape2C1"
        Me.OvalShape2C1.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2D1
        '
        Me.OvalShape2D1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2D1.Location = New System.Drawing.Point(25, 128)
        Me.OvalShape2D1.Name = "OvalShape2D1"
        Me.OvalShape2D1.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShape2A1
        '
        Me.OvalShape2A1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2A1.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape2A1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape2A1.Location = New System.Drawing.Point(25, 20)
        Me.OvalShape2A1.Name = "OvalShape2A1"
        Me.OvalShape2A1.Size = New System.Drawing.Size(25, 25)
        '
        'GroupBoxBloco1
        '
        Me.GroupBoxBloco1.Controls.Add(Me.Label22)
        Me.GroupBoxBloco1.Controls.Add(Me.Label23)
        Me.GroupBoxBloco1.Controls.Add(Me.Label21)
        Me.GroupBoxBloco1.Controls.Add(Me.Label19)
        Me.GroupBoxBloco1.Controls.Add(Me.Label17)
        Me.GroupBoxBloco1.Controls.Add(Me.Label16)
        Me.GroupBoxBloco1.Controls.Add(Me.Label15)
        Me.GroupBoxBloco1.Controls.Add(Me.Label14)
        Me.GroupBoxBloco1.Controls.Add(Me.Label13)
        Me.GroupBoxBloco1.Controls.Add(Me.Label12)
        Me.GroupBoxBloco1.Controls.Add(Me.Label11)
        Me.GroupBoxBloco1.Controls.Add(Me.Label10)
        Me.GroupBoxBloco1.Controls.Add(Me.Label7)
        Me.GroupBoxBloco1.Controls.Add(Me.Label6)
        Me.GroupBoxBloco1.Controls.Add(Me.Label5)
        Me.GroupBoxBloco1.Controls.Add(Me.ShapeContainer1)
        Me.GroupBoxBloco1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBoxBloco1.Location = New System.Drawing.Point(27, 141)
        Me.GroupBoxBloco1.Name = "GroupBoxBloco1"
        Me.GroupBoxBloco1.Size = New System.Drawing.Size(277, 208)
        Me.GroupBoxBloco1.TabIndex = 47
        Me.GroupBoxBloco1.TabStop = False
        Me.GroupBoxBloco1.Text = "BLOCO 01"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(215, 187)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 13)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Referência"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(154, 186)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Diluição"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(85, 185)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "Duplicata"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(23, 185)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 13)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Controle"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(210, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "6"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(176, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "5"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(243, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "7"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(141, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "4"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(107, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "3"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(71, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(34, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(6, 153)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "D"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(6, 117)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "C"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(6, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "B"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(6, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "A"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape4, Me.OvalShape3, Me.OvalShape2, Me.OvalShape1, Me.OvalShapeA7, Me.OvalShapeB7, Me.OvalShapeC7, Me.OvalShapeD7, Me.OvalShapeA6, Me.OvalShapeB6, Me.OvalShapeC6, Me.OvalShapeD6, Me.OvalShapeA5, Me.OvalShapeB5, Me.OvalShapeC5, Me.OvalShapeD5, Me.OvalShapeA4, Me.OvalShapeB4, Me.OvalShapeC4, Me.OvalShapeD4, Me.OvalShapeA3, Me.OvalShapeB3, Me.OvalShapeC3, Me.OvalShapeD3, Me.OvalShapeA2, Me.OvalShapeB2, Me.OvalShapeC2, Me.OvalShapeD2, Me.OvalShapeB1, Me.OvalShapeC1, Me.OvalShapeD1, Me.OvalShapeA1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(271, 189)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'OvalShape4
        '
        Me.OvalShape4.BackColor = System.Drawing.Color.RoyalBlue
        Me.OvalShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape4.FillColor = System.Drawing.Color.Black
        Me.OvalShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape4.Location = New System.Drawing.Point(197, 170)
        Me.OvalShape4.Name = "OvalShape4"
        Me.OvalShape4.Size = New System.Drawing.Size(13, 13)
        '
        'OvalShape3
        '
        Me.OvalShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape3.FillColor = System.Drawing.Color.Red
        Me.OvalShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape3.Location = New System.Drawing.Point(135, 168)
        Me.OvalShape3.Name = "OvalShape3"
        Me.OvalShape3.Size = New System.Drawing.Size(14, 14)
        '
        'OvalShape2
        '
        Me.OvalShape2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape2.FillColor = System.Drawing.Color.Blue
        Me.OvalShape2.Location = New System.Drawing.Point(68, 168)
        Me.OvalShape2.Name = "OvalShape2"
        Me.OvalShape2.Size = New System.Drawing.Size(13, 13)
        '
        'OvalShape1
        '
        Me.OvalShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape1.FillColor = System.Drawing.Color.Yellow
        Me.OvalShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape1.Location = New System.Drawing.Point(5, 168)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(14, 14)
        '
        'OvalShapeA7
        '
        Me.OvalShapeA7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA7.Location = New System.Drawing.Point(234, 20)
        Me.OvalShapeA7.Name = "OvalShapeA7"
        Me.OvalShapeA7.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeB7
        '
        Me.OvalShapeB7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB7.Location = New System.Drawing.Point(234, 56)
        Me.OvalShapeB7.Name = "OvalShapeB7"
        Me.OvalShapeB7.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeC7
        '
        Me.OvalShapeC7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC7.Location = New System.Drawing.Point(234, 92)
        Me.OvalShapeC7.Name = "OvalShapeC7"
        Me.OvalShapeC7.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeD7
        '
        Me.OvalShapeD7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD7.Location = New System.Drawing.Point(234, 128)
        Me.OvalShapeD7.Name = "OvalShapeD7"
        Me.OvalShapeD7.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeA6
        '
        Me.OvalShapeA6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeA6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA6.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeA6.Location = New System.Drawing.Point(201, 20)
        Me.OvalShapeA6.Name = "OvalShapeA6"
        Me.OvalShapeA6.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeB6
        '
        Me.OvalShapeB6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeB6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB6.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeB6.Location = New System.Drawing.Point(201, 56)
        Me.OvalShapeB6.Name = "OvalShapeB6"
        Me.OvalShapeB6.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeC6
        '
        Me.OvalShapeC6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeC6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC6.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeC6.Location = New System.Drawing.Point(201, 92)
        Me.OvalShapeC6.Name = "OvalShapeC6"
        Me.OvalShapeC6.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeD6
        '
        Me.OvalShapeD6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeD6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD6.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeD6.Location = New System.Drawing.Point(201, 128)
        Me.OvalShapeD6.Name = "OvalShapeD6"
        Me.OvalShapeD6.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeA5
        '
        Me.OvalShapeA5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeA5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA5.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeA5.Location = New System.Drawing.Point(167, 20)
        Me.OvalShapeA5.Name = "OvalShapeA5"
        Me.OvalShapeA5.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeB5
        '
        Me.OvalShapeB5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeB5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB5.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeB5.Location = New System.Drawing.Point(167, 56)
        Me.OvalShapeB5.Name = "OvalShapeB5"
        Me.OvalShapeB5.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeC5
        '
        Me.OvalShapeC5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeC5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC5.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeC5.Location = New System.Drawing.Point(167, 92)
        Me.OvalShapeC5.Name = "OvalShapeC5"
        Me.OvalShapeC5.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeD5
        '
        Me.OvalShapeD5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeD5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD5.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeD5.Location = New System.Drawing.Point(167, 128)
        Me.OvalShapeD5.Name = "OvalShapeD5"
        Me.OvalShapeD5.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeA4
        '
        Me.OvalShapeA4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA4.Location = New System.Drawing.Point(132, 20)
        Me.OvalShapeA4.Name = "OvalShapeA4"
        Me.OvalShapeA4.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeB4
        '
        Me.OvalShapeB4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB4.Location = New System.Drawing.Point(132, 56)
        Me.OvalShapeB4.Name = "OvalShapeB4"
        Me.OvalShapeB4.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeC4
        '
        Me.OvalShapeC4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC4.Location = New System.Drawing.Point(132, 92)
        Me.OvalShapeC4.Name = "OvalShapeC4"
        Me.OvalShapeC4.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeD4
        '
        Me.OvalShapeD4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD4.Location = New System.Drawing.Point(132, 128)
        Me.OvalShapeD4.Name = "OvalShapeD4"
        Me.OvalShapeD4.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeA3
        '
        Me.OvalShapeA3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeA3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA3.FillColor = System.Drawing.Color.RoyalBlue
        Me.OvalShapeA3.Location = New System.Drawing.Point(98, 20)
        Me.OvalShapeA3.Name = "OvalShapeA3"
        Me.OvalShapeA3.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeB3
        '
        Me.OvalShapeB3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeB3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB3.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeB3.Location = New System.Drawing.Point(98, 56)
        Me.OvalShapeB3.Name = "OvalShapeB3"
        Me.OvalShapeB3.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeC3
        '
        Me.OvalShapeC3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeC3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC3.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeC3.Location = New System.Drawing.Point(98, 92)
        Me.OvalShapeC3.Name = "OvalShapeC3"
        Me.OvalShapeC3.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeD3
        '
        Me.OvalShapeD3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeD3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD3.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeD3.Location = New System.Drawing.Point(98, 128)
        Me.OvalShapeD3.Name = "OvalShapeD3"
        Me.OvalShapeD3.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeA2
        '
        Me.OvalShapeA2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeA2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA2.FillColor = System.Drawing.Color.RoyalBlue
        Me.OvalShapeA2.Location = New System.Drawing.Point(62, 20)
        Me.OvalShapeA2.Name = "OvalShapeA2"
        Me.OvalShapeA2.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeB2
        '
        Me.OvalShapeB2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeB2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB2.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeB2.Location = New System.Drawing.Point(62, 56)
        Me.OvalShapeB2.Name = "OvalShapeB2"
        Me.OvalShapeB2.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeC2
        '
        Me.OvalShapeC2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeC2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC2.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeC2.Location = New System.Drawing.Point(62, 92)
        Me.OvalShapeC2.Name = "OvalShapeC2"
        Me.OvalShapeC2.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeD2
        '
        Me.OvalShapeD2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.OvalShapeD2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD2.FillColor = System.Drawing.Color.Blue
        Me.OvalShapeD2.Location = New System.Drawing.Point(62, 128)
        Me.OvalShapeD2.Name = "OvalShapeD2"
        Me.OvalShapeD2.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeB1
        '
        Me.OvalShapeB1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeB1.Location = New System.Drawing.Point(25, 56)
        Me.OvalShapeB1.Name = "OvalShapeB1"
        Me.OvalShapeB1.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeC1
        '
        Me.OvalShapeC1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeC1.Location = New System.Drawing.Point(25, 92)
        Me.OvalShapeC1.Name = "OvalShapeC1"
        Me.OvalShapeC1.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeD1
        '
        Me.OvalShapeD1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeD1.Location = New System.Drawing.Point(25, 128)
        Me.OvalShapeD1.Name = "OvalShapeD1"
        Me.OvalShapeD1.Size = New System.Drawing.Size(25, 25)
        '
        'OvalShapeA1
        '
        Me.OvalShapeA1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShapeA1.FillColor = System.Drawing.Color.Yellow
        Me.OvalShapeA1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShapeA1.Location = New System.Drawing.Point(25, 20)
        Me.OvalShapeA1.Name = "OvalShapeA1"
        Me.OvalShapeA1.Size = New System.Drawing.Size(25, 25)
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape15, Me.RectangleShape1, Me.LineShape2, Me.LineShape1, Me.OvalShape14, Me.OvalShape13})
        Me.ShapeContainer3.Size = New System.Drawing.Size(654, 507)
        Me.ShapeContainer3.TabIndex = 55
        Me.ShapeContainer3.TabStop = False
        '
        'OvalShape15
        '
        Me.OvalShape15.BackColor = System.Drawing.Color.SteelBlue
        Me.OvalShape15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape15.Location = New System.Drawing.Point(425, 391)
        Me.OvalShape15.Name = "OvalShape15"
        Me.OvalShape15.Size = New System.Drawing.Size(30, 12)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.SteelBlue
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.SteelBlue
        Me.RectangleShape1.Location = New System.Drawing.Point(425, 397)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(30, 30)
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 456
        Me.LineShape2.X2 = 455
        Me.LineShape2.Y1 = 371
        Me.LineShape2.Y2 = 429
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 425
        Me.LineShape1.X2 = 424
        Me.LineShape1.Y1 = 369
        Me.LineShape1.Y2 = 427
        '
        'OvalShape14
        '
        Me.OvalShape14.Location = New System.Drawing.Point(425, 364)
        Me.OvalShape14.Name = "OvalShape14"
        Me.OvalShape14.Size = New System.Drawing.Size(30, 12)
        '
        'OvalShape13
        '
        Me.OvalShape13.BackColor = System.Drawing.Color.SteelBlue
        Me.OvalShape13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.OvalShape13.Location = New System.Drawing.Point(425, 421)
        Me.OvalShape13.Name = "OvalShape13"
        Me.OvalShape13.Size = New System.Drawing.Size(30, 12)
        '
        'FormExecucaoServico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 538)
        Me.Controls.Add(Me.GroupBoxAmostras)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(90, 40)
        Me.Name = "FormExecucaoServico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ENSAIO ECOTOX"
        Me.GroupBoxAmostras.ResumeLayout(False)
        Me.GroupBoxAmostras.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBoxProximaMedicao.ResumeLayout(False)
        Me.GroupBoxProximaMedicao.PerformLayout()
        Me.GroupBoxUltimaMedicao.ResumeLayout(False)
        Me.GroupBoxUltimaMedicao.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBoxINC03.ResumeLayout(False)
        Me.GroupBoxINC03.PerformLayout()
        Me.GroupBoxINC02.ResumeLayout(False)
        Me.GroupBoxINC02.PerformLayout()
        Me.GroupBoxINC01.ResumeLayout(False)
        Me.GroupBoxINC01.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBoxBloco2.ResumeLayout(False)
        Me.GroupBoxBloco2.PerformLayout()
        Me.GroupBoxBloco1.ResumeLayout(False)
        Me.GroupBoxBloco1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
