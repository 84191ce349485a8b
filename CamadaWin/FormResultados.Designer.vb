Partial Class FormResultados
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControlResultado = New System.Windows.Forms.TabControl()
        Me.TabPageAmostra = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gamma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GamaRegre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPageReferencia01 = New System.Windows.Forms.TabPage()
        Me.DataGridViewREF01 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TabPageReferencia02 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.DataGridViewREF02 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TabPageReferencia03 = New System.Windows.Forms.TabPage()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.DataGridViewREF03 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.ButtonGraficos = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBoxABNT = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxTempoIncubacao = New System.Windows.Forms.ComboBox()
        Me.TextBoxCE50 = New System.Windows.Forms.TextBox()
        Me.TextBoxCE20 = New System.Windows.Forms.TextBox()
        Me.TextBoxCorrecao02 = New System.Windows.Forms.TextBox()
        Me.TextBoxLimite = New System.Windows.Forms.TextBox()
        Me.TextBoxFKT = New System.Windows.Forms.TextBox()
        Me.TextBoxCorrecao01 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LabelCorrecao = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBoxUnidade = New System.Windows.Forms.ComboBox()
        Me.TextBoxConcentracao = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboBoxPreDiluicao = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBoxSerieDiluicoes = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBoxIdentificacaoAmostra = New System.Windows.Forms.TextBox()
        Me.TextBoxCodigoAmostra = New System.Windows.Forms.TextBox()
        Me.ComboBoxNumeroDiluicaoBloco = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TextBoxFT = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TabControlResultado.SuspendLayout()
        Me.TabPageAmostra.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageReferencia01.SuspendLayout()
        CType(Me.DataGridViewREF01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPageReferencia02.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.DataGridViewREF02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.TabPageReferencia03.SuspendLayout()
        CType(Me.DataGridViewREF03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlResultado
        '
        Me.TabControlResultado.Controls.Add(Me.TabPageAmostra)
        Me.TabControlResultado.Controls.Add(Me.TabPageReferencia01)
        Me.TabControlResultado.Controls.Add(Me.TabPageReferencia02)
        Me.TabControlResultado.Controls.Add(Me.TabPageReferencia03)
        Me.TabControlResultado.Location = New System.Drawing.Point(12, 133)
        Me.TabControlResultado.Name = "TabControlResultado"
        Me.TabControlResultado.SelectedIndex = 0
        Me.TabControlResultado.Size = New System.Drawing.Size(777, 301)
        Me.TabControlResultado.TabIndex = 0
        '
        'TabPageAmostra
        '
        Me.TabPageAmostra.Controls.Add(Me.DataGridView1)
        Me.TabPageAmostra.Location = New System.Drawing.Point(4, 22)
        Me.TabPageAmostra.Name = "TabPageAmostra"
        Me.TabPageAmostra.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageAmostra.Size = New System.Drawing.Size(769, 275)
        Me.TabPageAmostra.TabIndex = 1
        Me.TabPageAmostra.Text = "Amostra Ensaiada"
        Me.TabPageAmostra.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Gamma, Me.Column10, Me.Column11, Me.Column12, Me.GamaRegre, Me.Column14})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(763, 269)
        Me.DataGridView1.TabIndex = 64
        '
        'Column1
        '
        Me.Column1.HeaderText = "Conc."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Width = 80
        '
        'Column2
        '
        Me.Column2.HeaderText = "FD"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.ToolTipText = "Fator de Diluição"
        Me.Column2.Width = 50
        '
        'Column3
        '
        Me.Column3.HeaderText = "POS."
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 50
        '
        'Column4
        '
        Me.Column4.HeaderText = "T_Inicial"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Column5
        '
        Me.Column5.HeaderText = "T_Final"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 80
        '
        'Column6
        '
        Me.Column6.HeaderText = "ICT"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 80
        '
        'Column7
        '
        Me.Column7.HeaderText = "% inibição"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 90
        '
        'Column8
        '
        Me.Column8.HeaderText = "Média% inib"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 90
        '
        'Column9
        '
        Me.Column9.HeaderText = "Válido"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 90
        '
        'Gamma
        '
        Me.Gamma.HeaderText = "Gamma"
        Me.Gamma.Name = "Gamma"
        Me.Gamma.ReadOnly = True
        '
        'Column10
        '
        Me.Column10.HeaderText = "LogGamma"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'Column11
        '
        Me.Column11.HeaderText = "Log Concentração"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        '
        'Column12
        '
        Me.Column12.HeaderText = "Regressão Linear"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'GamaRegre
        '
        Me.GamaRegre.HeaderText = "Inib_Reg_Linear"
        Me.GamaRegre.Name = "GamaRegre"
        Me.GamaRegre.ReadOnly = True
        '
        'Column14
        '
        Me.Column14.HeaderText = "Gama_Reg_Linear"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        '
        'TabPageReferencia01
        '
        Me.TabPageReferencia01.Controls.Add(Me.DataGridViewREF01)
        Me.TabPageReferencia01.Controls.Add(Me.TextBox8)
        Me.TabPageReferencia01.Controls.Add(Me.TextBox9)
        Me.TabPageReferencia01.Controls.Add(Me.TextBox10)
        Me.TabPageReferencia01.Controls.Add(Me.TextBox11)
        Me.TabPageReferencia01.Controls.Add(Me.TextBox12)
        Me.TabPageReferencia01.Controls.Add(Me.TextBox13)
        Me.TabPageReferencia01.Controls.Add(Me.TextBox14)
        Me.TabPageReferencia01.Controls.Add(Me.GroupBox8)
        Me.TabPageReferencia01.Controls.Add(Me.Button2)
        Me.TabPageReferencia01.Controls.Add(Me.Label34)
        Me.TabPageReferencia01.Controls.Add(Me.Button7)
        Me.TabPageReferencia01.Controls.Add(Me.GroupBox9)
        Me.TabPageReferencia01.Controls.Add(Me.Label35)
        Me.TabPageReferencia01.Controls.Add(Me.Label36)
        Me.TabPageReferencia01.Controls.Add(Me.Label37)
        Me.TabPageReferencia01.Controls.Add(Me.Label38)
        Me.TabPageReferencia01.Controls.Add(Me.Label39)
        Me.TabPageReferencia01.Controls.Add(Me.Label40)
        Me.TabPageReferencia01.Location = New System.Drawing.Point(4, 22)
        Me.TabPageReferencia01.Name = "TabPageReferencia01"
        Me.TabPageReferencia01.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReferencia01.Size = New System.Drawing.Size(769, 275)
        Me.TabPageReferencia01.TabIndex = 2
        Me.TabPageReferencia01.Text = "Referência 01"
        Me.TabPageReferencia01.UseVisualStyleBackColor = True
        '
        'DataGridViewREF01
        '
        Me.DataGridViewREF01.AllowUserToAddRows = False
        Me.DataGridViewREF01.AllowUserToDeleteRows = False
        Me.DataGridViewREF01.AllowUserToResizeColumns = False
        Me.DataGridViewREF01.AllowUserToResizeRows = False
        Me.DataGridViewREF01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridViewREF01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewREF01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewREF01.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewREF01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewREF01.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewREF01.Name = "DataGridViewREF01"
        Me.DataGridViewREF01.Size = New System.Drawing.Size(763, 269)
        Me.DataGridViewREF01.TabIndex = 120
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Referência"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn28.Width = 80
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "Concentração"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn29.ToolTipText = "Fator de Diluição"
        Me.DataGridViewTextBoxColumn29.Width = 80
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "POS."
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 50
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "T0"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 80
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "TF"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 80
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "ICT"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 80
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "% inibição"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 90
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "Média% inib"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 90
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "Válido"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Width = 90
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "Gamma"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "LogGamma"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "Log Concentração"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "Regressão Linear"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Visible = False
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.HeaderText = "Inib_Reg_Linear"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Visible = False
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.HeaderText = "Gama_Reg_Linear"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(128, 442)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(68, 22)
        Me.TextBox8.TabIndex = 118
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(662, 399)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(73, 20)
        Me.TextBox9.TabIndex = 114
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Location = New System.Drawing.Point(662, 374)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(73, 20)
        Me.TextBox10.TabIndex = 113
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(378, 399)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(73, 20)
        Me.TextBox11.TabIndex = 112
        '
        'TextBox12
        '
        Me.TextBox12.Enabled = False
        Me.TextBox12.Location = New System.Drawing.Point(505, 399)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(73, 20)
        Me.TextBox12.TabIndex = 111
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.Location = New System.Drawing.Point(505, 374)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(73, 20)
        Me.TextBox13.TabIndex = 110
        '
        'TextBox14
        '
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(378, 374)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(73, 20)
        Me.TextBox14.TabIndex = 109
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox3)
        Me.GroupBox8.Location = New System.Drawing.Point(18, 370)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(106, 49)
        Me.GroupBox8.TabIndex = 116
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Número do Bloco"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBox3.Location = New System.Drawing.Point(18, 19)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(68, 21)
        Me.ComboBox3.TabIndex = 78
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(466, 439)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 23)
        Me.Button2.TabIndex = 119
        Me.Button2.Text = "Observações"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(15, 442)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(107, 16)
        Me.Label34.TabIndex = 103
        Me.Label34.Text = "ABNT - Válida"
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(605, 439)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(130, 23)
        Me.Button7.TabIndex = 117
        Me.Button7.Text = "Imprimir"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox4)
        Me.GroupBox9.Location = New System.Drawing.Point(168, 370)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(129, 49)
        Me.GroupBox9.TabIndex = 115
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Tempo de Incubação"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"5", "15", "30"})
        Me.ComboBox4.Location = New System.Drawing.Point(23, 19)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4.Size = New System.Drawing.Size(68, 21)
        Me.ComboBox4.TabIndex = 78
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(592, 402)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(36, 13)
        Me.Label35.TabIndex = 108
        Me.Label35.Text = "Válida"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(592, 377)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 13)
        Me.Label36.TabIndex = 107
        Me.Label36.Text = "% Diferença"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(463, 402)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(36, 13)
        Me.Label37.TabIndex = 106
        Me.Label37.Text = "[limite]"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(463, 377)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 13)
        Me.Label38.TabIndex = 105
        Me.Label38.Text = "fKt"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(310, 402)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 13)
        Me.Label39.TabIndex = 104
        Me.Label39.Text = "Correção 02"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(310, 377)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 13)
        Me.Label40.TabIndex = 102
        Me.Label40.Text = "Correção 01"
        '
        'TabPageReferencia02
        '
        Me.TabPageReferencia02.Controls.Add(Me.GroupBox10)
        Me.TabPageReferencia02.Controls.Add(Me.Button10)
        Me.TabPageReferencia02.Controls.Add(Me.TextBox18)
        Me.TabPageReferencia02.Controls.Add(Me.TextBox19)
        Me.TabPageReferencia02.Controls.Add(Me.TextBox20)
        Me.TabPageReferencia02.Controls.Add(Me.TextBox21)
        Me.TabPageReferencia02.Controls.Add(Me.TextBox22)
        Me.TabPageReferencia02.Controls.Add(Me.TextBox23)
        Me.TabPageReferencia02.Controls.Add(Me.TextBox24)
        Me.TabPageReferencia02.Controls.Add(Me.DataGridViewREF02)
        Me.TabPageReferencia02.Controls.Add(Me.Label48)
        Me.TabPageReferencia02.Controls.Add(Me.Button11)
        Me.TabPageReferencia02.Controls.Add(Me.GroupBox11)
        Me.TabPageReferencia02.Controls.Add(Me.Label49)
        Me.TabPageReferencia02.Controls.Add(Me.Label50)
        Me.TabPageReferencia02.Controls.Add(Me.Label51)
        Me.TabPageReferencia02.Controls.Add(Me.Label52)
        Me.TabPageReferencia02.Controls.Add(Me.Label53)
        Me.TabPageReferencia02.Controls.Add(Me.Label54)
        Me.TabPageReferencia02.Location = New System.Drawing.Point(4, 22)
        Me.TabPageReferencia02.Name = "TabPageReferencia02"
        Me.TabPageReferencia02.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReferencia02.Size = New System.Drawing.Size(769, 275)
        Me.TabPageReferencia02.TabIndex = 3
        Me.TabPageReferencia02.Text = "Referência 02"
        Me.TabPageReferencia02.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBox9)
        Me.GroupBox10.Location = New System.Drawing.Point(18, 378)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(106, 49)
        Me.GroupBox10.TabIndex = 116
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Número do Bloco"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBox9.Location = New System.Drawing.Point(18, 19)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(68, 21)
        Me.ComboBox9.TabIndex = 78
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(466, 447)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(130, 23)
        Me.Button10.TabIndex = 119
        Me.Button10.Text = "Observações"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(128, 450)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(68, 22)
        Me.TextBox18.TabIndex = 118
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(662, 407)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(73, 20)
        Me.TextBox19.TabIndex = 114
        '
        'TextBox20
        '
        Me.TextBox20.Enabled = False
        Me.TextBox20.Location = New System.Drawing.Point(662, 382)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(73, 20)
        Me.TextBox20.TabIndex = 113
        '
        'TextBox21
        '
        Me.TextBox21.Enabled = False
        Me.TextBox21.Location = New System.Drawing.Point(378, 407)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(73, 20)
        Me.TextBox21.TabIndex = 112
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Location = New System.Drawing.Point(505, 407)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(73, 20)
        Me.TextBox22.TabIndex = 111
        '
        'TextBox23
        '
        Me.TextBox23.Enabled = False
        Me.TextBox23.Location = New System.Drawing.Point(505, 382)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(73, 20)
        Me.TextBox23.TabIndex = 110
        '
        'TextBox24
        '
        Me.TextBox24.Enabled = False
        Me.TextBox24.Location = New System.Drawing.Point(378, 382)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(73, 20)
        Me.TextBox24.TabIndex = 109
        '
        'DataGridViewREF02
        '
        Me.DataGridViewREF02.AllowUserToAddRows = False
        Me.DataGridViewREF02.AllowUserToDeleteRows = False
        Me.DataGridViewREF02.AllowUserToResizeColumns = False
        Me.DataGridViewREF02.AllowUserToResizeRows = False
        Me.DataGridViewREF02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridViewREF02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewREF02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewREF02.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewREF02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewREF02.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewREF02.Name = "DataGridViewREF02"
        Me.DataGridViewREF02.Size = New System.Drawing.Size(763, 269)
        Me.DataGridViewREF02.TabIndex = 101
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Referência"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Concentração"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn11.ToolTipText = "Fator de Diluição"
        Me.DataGridViewTextBoxColumn11.Width = 90
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "POS."
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "T0"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "TF"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 80
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "ICT"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 80
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "% inibição"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 90
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Média% inib"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 90
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Válido"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 90
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(15, 450)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(107, 16)
        Me.Label48.TabIndex = 103
        Me.Label48.Text = "ABNT - Válida"
        '
        'Button11
        '
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(605, 447)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(130, 23)
        Me.Button11.TabIndex = 117
        Me.Button11.Text = "Imprimir"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ComboBox10)
        Me.GroupBox11.Location = New System.Drawing.Point(168, 378)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(129, 49)
        Me.GroupBox11.TabIndex = 115
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Tempo de Incubação"
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"5", "15", "30"})
        Me.ComboBox10.Location = New System.Drawing.Point(23, 19)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox10.Size = New System.Drawing.Size(68, 21)
        Me.ComboBox10.TabIndex = 78
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(592, 410)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(36, 13)
        Me.Label49.TabIndex = 108
        Me.Label49.Text = "Válida"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(592, 385)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 13)
        Me.Label50.TabIndex = 107
        Me.Label50.Text = "% Diferença"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(463, 410)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(36, 13)
        Me.Label51.TabIndex = 106
        Me.Label51.Text = "[limite]"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(463, 385)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(20, 13)
        Me.Label52.TabIndex = 105
        Me.Label52.Text = "fKt"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(310, 410)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 13)
        Me.Label53.TabIndex = 104
        Me.Label53.Text = "Correção 02"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(310, 385)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(65, 13)
        Me.Label54.TabIndex = 102
        Me.Label54.Text = "Correção 01"
        '
        'TabPageReferencia03
        '
        Me.TabPageReferencia03.Controls.Add(Me.Button14)
        Me.TabPageReferencia03.Controls.Add(Me.TextBox28)
        Me.TabPageReferencia03.Controls.Add(Me.TextBox29)
        Me.TabPageReferencia03.Controls.Add(Me.TextBox30)
        Me.TabPageReferencia03.Controls.Add(Me.TextBox31)
        Me.TabPageReferencia03.Controls.Add(Me.TextBox32)
        Me.TabPageReferencia03.Controls.Add(Me.TextBox33)
        Me.TabPageReferencia03.Controls.Add(Me.TextBox34)
        Me.TabPageReferencia03.Controls.Add(Me.DataGridViewREF03)
        Me.TabPageReferencia03.Controls.Add(Me.Label62)
        Me.TabPageReferencia03.Controls.Add(Me.Button15)
        Me.TabPageReferencia03.Controls.Add(Me.GroupBox13)
        Me.TabPageReferencia03.Controls.Add(Me.Label63)
        Me.TabPageReferencia03.Controls.Add(Me.Label64)
        Me.TabPageReferencia03.Controls.Add(Me.Label65)
        Me.TabPageReferencia03.Controls.Add(Me.Label66)
        Me.TabPageReferencia03.Controls.Add(Me.Label67)
        Me.TabPageReferencia03.Controls.Add(Me.Label68)
        Me.TabPageReferencia03.Location = New System.Drawing.Point(4, 22)
        Me.TabPageReferencia03.Name = "TabPageReferencia03"
        Me.TabPageReferencia03.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageReferencia03.Size = New System.Drawing.Size(769, 275)
        Me.TabPageReferencia03.TabIndex = 4
        Me.TabPageReferencia03.Text = "Referência 03"
        Me.TabPageReferencia03.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button14.Location = New System.Drawing.Point(466, 447)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(130, 23)
        Me.Button14.TabIndex = 119
        Me.Button14.Text = "Observações"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'TextBox28
        '
        Me.TextBox28.Enabled = False
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(128, 450)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(68, 22)
        Me.TextBox28.TabIndex = 118
        '
        'TextBox29
        '
        Me.TextBox29.Enabled = False
        Me.TextBox29.Location = New System.Drawing.Point(662, 407)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(73, 20)
        Me.TextBox29.TabIndex = 114
        '
        'TextBox30
        '
        Me.TextBox30.Enabled = False
        Me.TextBox30.Location = New System.Drawing.Point(662, 382)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(73, 20)
        Me.TextBox30.TabIndex = 113
        '
        'TextBox31
        '
        Me.TextBox31.Enabled = False
        Me.TextBox31.Location = New System.Drawing.Point(378, 407)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(73, 20)
        Me.TextBox31.TabIndex = 112
        '
        'TextBox32
        '
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(505, 407)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(73, 20)
        Me.TextBox32.TabIndex = 111
        '
        'TextBox33
        '
        Me.TextBox33.Enabled = False
        Me.TextBox33.Location = New System.Drawing.Point(505, 382)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(73, 20)
        Me.TextBox33.TabIndex = 110
        '
        'TextBox34
        '
        Me.TextBox34.Enabled = False
        Me.TextBox34.Location = New System.Drawing.Point(378, 382)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(73, 20)
        Me.TextBox34.TabIndex = 109
        '
        'DataGridViewREF03
        '
        Me.DataGridViewREF03.AllowUserToAddRows = False
        Me.DataGridViewREF03.AllowUserToDeleteRows = False
        Me.DataGridViewREF03.AllowUserToResizeColumns = False
        Me.DataGridViewREF03.AllowUserToResizeRows = False
        Me.DataGridViewREF03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridViewREF03.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewREF03.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewREF03.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewREF03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewREF03.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewREF03.Name = "DataGridViewREF03"
        Me.DataGridViewREF03.Size = New System.Drawing.Size(763, 269)
        Me.DataGridViewREF03.TabIndex = 101
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Referência"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn19.Width = 80
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Concentração"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.ToolTipText = "Fator de Diluição"
        Me.DataGridViewTextBoxColumn20.Width = 90
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "POS."
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 50
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "T0"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "TF"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 80
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "ICT"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 80
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "% inibição"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 90
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "Média% inib"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 90
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Válido"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 90
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(15, 450)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(107, 16)
        Me.Label62.TabIndex = 103
        Me.Label62.Text = "ABNT - Válida"
        '
        'Button15
        '
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(605, 447)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(130, 23)
        Me.Button15.TabIndex = 117
        Me.Button15.Text = "Imprimir"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ComboBox16)
        Me.GroupBox13.Location = New System.Drawing.Point(168, 378)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(129, 49)
        Me.GroupBox13.TabIndex = 115
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Tempo de Incubação"
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"5", "15", "30"})
        Me.ComboBox16.Location = New System.Drawing.Point(23, 19)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox16.Size = New System.Drawing.Size(68, 21)
        Me.ComboBox16.TabIndex = 78
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(592, 410)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(36, 13)
        Me.Label63.TabIndex = 108
        Me.Label63.Text = "Válida"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(592, 385)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(64, 13)
        Me.Label64.TabIndex = 107
        Me.Label64.Text = "% Diferença"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(463, 410)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(36, 13)
        Me.Label65.TabIndex = 106
        Me.Label65.Text = "[limite]"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(463, 385)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(20, 13)
        Me.Label66.TabIndex = 105
        Me.Label66.Text = "fKt"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(310, 410)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(65, 13)
        Me.Label67.TabIndex = 104
        Me.Label67.Text = "Correção 02"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(310, 385)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(65, 13)
        Me.Label68.TabIndex = 102
        Me.Label68.Text = "Correção 01"
        '
        'ButtonGraficos
        '
        Me.ButtonGraficos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonGraficos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonGraficos.Location = New System.Drawing.Point(279, 502)
        Me.ButtonGraficos.Name = "ButtonGraficos"
        Me.ButtonGraficos.Size = New System.Drawing.Size(130, 23)
        Me.ButtonGraficos.TabIndex = 85
        Me.ButtonGraficos.Text = "Ver Gráficos"
        Me.ButtonGraficos.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(605, 106)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(177, 23)
        Me.Button1.TabIndex = 84
        Me.Button1.Text = "Observações"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBoxABNT
        '
        Me.TextBoxABNT.Enabled = False
        Me.TextBoxABNT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxABNT.Location = New System.Drawing.Point(683, 441)
        Me.TextBoxABNT.Name = "TextBoxABNT"
        Me.TextBoxABNT.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxABNT.TabIndex = 81
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(628, 444)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 16)
        Me.Label33.TabIndex = 65
        Me.Label33.Text = "ABNT"
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(509, 502)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(130, 23)
        Me.Button6.TabIndex = 81
        Me.Button6.Text = "Relatório"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxTempoIncubacao)
        Me.GroupBox1.Location = New System.Drawing.Point(49, 439)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(129, 49)
        Me.GroupBox1.TabIndex = 79
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tempo de Incubação"
        '
        'ComboBoxTempoIncubacao
        '
        Me.ComboBoxTempoIncubacao.FormattingEnabled = True
        Me.ComboBoxTempoIncubacao.Items.AddRange(New Object() {"5", "15", "30"})
        Me.ComboBoxTempoIncubacao.Location = New System.Drawing.Point(23, 19)
        Me.ComboBoxTempoIncubacao.Name = "ComboBoxTempoIncubacao"
        Me.ComboBoxTempoIncubacao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxTempoIncubacao.Size = New System.Drawing.Size(68, 21)
        Me.ComboBoxTempoIncubacao.TabIndex = 78
        '
        'TextBoxCE50
        '
        Me.TextBoxCE50.Enabled = False
        Me.TextBoxCE50.Location = New System.Drawing.Point(541, 468)
        Me.TextBoxCE50.Name = "TextBoxCE50"
        Me.TextBoxCE50.Size = New System.Drawing.Size(73, 20)
        Me.TextBoxCE50.TabIndex = 76
        '
        'TextBoxCE20
        '
        Me.TextBoxCE20.Enabled = False
        Me.TextBoxCE20.Location = New System.Drawing.Point(541, 443)
        Me.TextBoxCE20.Name = "TextBoxCE20"
        Me.TextBoxCE20.Size = New System.Drawing.Size(73, 20)
        Me.TextBoxCE20.TabIndex = 75
        '
        'TextBoxCorrecao02
        '
        Me.TextBoxCorrecao02.Enabled = False
        Me.TextBoxCorrecao02.Location = New System.Drawing.Point(290, 468)
        Me.TextBoxCorrecao02.Name = "TextBoxCorrecao02"
        Me.TextBoxCorrecao02.Size = New System.Drawing.Size(73, 20)
        Me.TextBoxCorrecao02.TabIndex = 74
        '
        'TextBoxLimite
        '
        Me.TextBoxLimite.Enabled = False
        Me.TextBoxLimite.Location = New System.Drawing.Point(417, 468)
        Me.TextBoxLimite.Name = "TextBoxLimite"
        Me.TextBoxLimite.Size = New System.Drawing.Size(73, 20)
        Me.TextBoxLimite.TabIndex = 73
        '
        'TextBoxFKT
        '
        Me.TextBoxFKT.Enabled = False
        Me.TextBoxFKT.Location = New System.Drawing.Point(417, 443)
        Me.TextBoxFKT.Name = "TextBoxFKT"
        Me.TextBoxFKT.Size = New System.Drawing.Size(73, 20)
        Me.TextBoxFKT.TabIndex = 72
        '
        'TextBoxCorrecao01
        '
        Me.TextBoxCorrecao01.Enabled = False
        Me.TextBoxCorrecao01.Location = New System.Drawing.Point(290, 443)
        Me.TextBoxCorrecao01.Name = "TextBoxCorrecao01"
        Me.TextBoxCorrecao01.Size = New System.Drawing.Size(73, 20)
        Me.TextBoxCorrecao01.TabIndex = 71
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(493, 471)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(36, 13)
        Me.Label31.TabIndex = 70
        Me.Label31.Text = "CE-50"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(493, 446)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(36, 13)
        Me.Label32.TabIndex = 69
        Me.Label32.Text = "CE-20"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(375, 471)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 13)
        Me.Label29.TabIndex = 68
        Me.Label29.Text = "[limite]"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(375, 446)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 13)
        Me.Label30.TabIndex = 67
        Me.Label30.Text = "FC"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(222, 471)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(65, 13)
        Me.Label28.TabIndex = 66
        Me.Label28.Text = "Correção 02"
        '
        'LabelCorrecao
        '
        Me.LabelCorrecao.AutoSize = True
        Me.LabelCorrecao.Location = New System.Drawing.Point(222, 446)
        Me.LabelCorrecao.Name = "LabelCorrecao"
        Me.LabelCorrecao.Size = New System.Drawing.Size(65, 13)
        Me.LabelCorrecao.TabIndex = 65
        Me.LabelCorrecao.Text = "Correção 01"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(605, 58)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(177, 23)
        Me.Button5.TabIndex = 63
        Me.Button5.Text = "Alterar Pré-diluição"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(605, 83)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(177, 23)
        Me.Button4.TabIndex = 62
        Me.Button4.Text = "Alterar Concentração"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(287, 90)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(47, 13)
        Me.Label21.TabIndex = 61
        Me.Label21.Text = "Unidade"
        '
        'ComboBoxUnidade
        '
        Me.ComboBoxUnidade.Enabled = False
        Me.ComboBoxUnidade.FormattingEnabled = True
        Me.ComboBoxUnidade.Items.AddRange(New Object() {"g/L", "mg/L", "%"})
        Me.ComboBoxUnidade.Location = New System.Drawing.Point(417, 87)
        Me.ComboBoxUnidade.Name = "ComboBoxUnidade"
        Me.ComboBoxUnidade.Size = New System.Drawing.Size(73, 21)
        Me.ComboBoxUnidade.TabIndex = 60
        '
        'TextBoxConcentracao
        '
        Me.TextBoxConcentracao.Enabled = False
        Me.TextBoxConcentracao.Location = New System.Drawing.Point(143, 87)
        Me.TextBoxConcentracao.Name = "TextBoxConcentracao"
        Me.TextBoxConcentracao.Size = New System.Drawing.Size(73, 20)
        Me.TextBoxConcentracao.TabIndex = 57
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(13, 90)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(74, 13)
        Me.Label22.TabIndex = 58
        Me.Label22.Text = "Concentração"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(13, 63)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(62, 13)
        Me.Label23.TabIndex = 55
        Me.Label23.Text = "Pré-diluição"
        '
        'ComboBoxPreDiluicao
        '
        Me.ComboBoxPreDiluicao.Enabled = False
        Me.ComboBoxPreDiluicao.FormattingEnabled = True
        Me.ComboBoxPreDiluicao.Items.AddRange(New Object() {"Selecione uma ""Série de Diluições"""})
        Me.ComboBoxPreDiluicao.Location = New System.Drawing.Point(143, 58)
        Me.ComboBoxPreDiluicao.Name = "ComboBoxPreDiluicao"
        Me.ComboBoxPreDiluicao.Size = New System.Drawing.Size(73, 21)
        Me.ComboBoxPreDiluicao.TabIndex = 56
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(416, 35)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 13)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "Série diluições"
        '
        'ComboBoxSerieDiluicoes
        '
        Me.ComboBoxSerieDiluicoes.Enabled = False
        Me.ComboBoxSerieDiluicoes.FormattingEnabled = True
        Me.ComboBoxSerieDiluicoes.Items.AddRange(New Object() {"Geométrica multiplo de 2", "Geométrica multiplo de 1,5", "Livre"})
        Me.ComboBoxSerieDiluicoes.Location = New System.Drawing.Point(497, 32)
        Me.ComboBoxSerieDiluicoes.Name = "ComboBoxSerieDiluicoes"
        Me.ComboBoxSerieDiluicoes.Size = New System.Drawing.Size(285, 21)
        Me.ComboBoxSerieDiluicoes.TabIndex = 54
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(13, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(124, 13)
        Me.Label25.TabIndex = 51
        Me.Label25.Text = "Identificação da Amostra"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(287, 63)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(125, 13)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "Nº de diluições por bloco"
        '
        'TextBoxIdentificacaoAmostra
        '
        Me.TextBoxIdentificacaoAmostra.Enabled = False
        Me.TextBoxIdentificacaoAmostra.Location = New System.Drawing.Point(143, 6)
        Me.TextBoxIdentificacaoAmostra.Name = "TextBoxIdentificacaoAmostra"
        Me.TextBoxIdentificacaoAmostra.Size = New System.Drawing.Size(639, 20)
        Me.TextBoxIdentificacaoAmostra.TabIndex = 50
        '
        'TextBoxCodigoAmostra
        '
        Me.TextBoxCodigoAmostra.Enabled = False
        Me.TextBoxCodigoAmostra.Location = New System.Drawing.Point(143, 32)
        Me.TextBoxCodigoAmostra.Name = "TextBoxCodigoAmostra"
        Me.TextBoxCodigoAmostra.Size = New System.Drawing.Size(177, 20)
        Me.TextBoxCodigoAmostra.TabIndex = 47
        '
        'ComboBoxNumeroDiluicaoBloco
        '
        Me.ComboBoxNumeroDiluicaoBloco.Enabled = False
        Me.ComboBoxNumeroDiluicaoBloco.FormattingEnabled = True
        Me.ComboBoxNumeroDiluicaoBloco.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.ComboBoxNumeroDiluicaoBloco.Location = New System.Drawing.Point(417, 60)
        Me.ComboBoxNumeroDiluicaoBloco.Name = "ComboBoxNumeroDiluicaoBloco"
        Me.ComboBoxNumeroDiluicaoBloco.Size = New System.Drawing.Size(73, 21)
        Me.ComboBoxNumeroDiluicaoBloco.TabIndex = 52
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(13, 36)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 13)
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "Código da Amostra"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(12, 502)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 23)
        Me.Button3.TabIndex = 82
        Me.Button3.Text = "Fechar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(496, 58)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(108, 49)
        Me.Button8.TabIndex = 86
        Me.Button8.Text = "Recalcular"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button9.Location = New System.Drawing.Point(143, 502)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(130, 23)
        Me.Button9.TabIndex = 87
        Me.Button9.Text = "Alterar Gráfico "
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TextBoxFT
        '
        Me.TextBoxFT.Enabled = False
        Me.TextBoxFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFT.Location = New System.Drawing.Point(683, 466)
        Me.TextBoxFT.Name = "TextBoxFT"
        Me.TextBoxFT.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxFT.TabIndex = 88
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(653, 471)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "FT"
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button12.Location = New System.Drawing.Point(652, 502)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(130, 23)
        Me.Button12.TabIndex = 90
        Me.Button12.Text = "Relatório Simples"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'FormResultados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(801, 544)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxFT)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.ButtonGraficos)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TabControlResultado)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ComboBoxUnidade)
        Me.Controls.Add(Me.TextBoxABNT)
        Me.Controls.Add(Me.TextBoxConcentracao)
        Me.Controls.Add(Me.TextBoxCorrecao01)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.LabelCorrecao)
        Me.Controls.Add(Me.ComboBoxPreDiluicao)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.ComboBoxSerieDiluicoes)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBoxIdentificacaoAmostra)
        Me.Controls.Add(Me.TextBoxCE50)
        Me.Controls.Add(Me.TextBoxCodigoAmostra)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.ComboBoxNumeroDiluicaoBloco)
        Me.Controls.Add(Me.TextBoxCE20)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBoxCorrecao02)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TextBoxLimite)
        Me.Controls.Add(Me.TextBoxFKT)
        Me.Name = "FormResultados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RESULTADOS"
        Me.TabControlResultado.ResumeLayout(False)
        Me.TabPageAmostra.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageReferencia01.ResumeLayout(False)
        Me.TabPageReferencia01.PerformLayout()
        CType(Me.DataGridViewREF01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.TabPageReferencia02.ResumeLayout(False)
        Me.TabPageReferencia02.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.DataGridViewREF02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.TabPageReferencia03.ResumeLayout(False)
        Me.TabPageReferencia03.PerformLayout()
        CType(Me.DataGridViewREF03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
