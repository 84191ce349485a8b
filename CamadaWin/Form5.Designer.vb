<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxNumeroAmostra = New System.Windows.Forms.ComboBox()
        Me.ComboBoxPadroesPorBloco = New System.Windows.Forms.ComboBox()
        Me.ComboBoxNumeroBlocos = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBoxIntervaloEntreMedicoes = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxUnidade03 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDilucao03 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBoxReferencia03 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBoxUnidade02 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDilucao02 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBoxReferencia02 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBoxUnidade01 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDilucao01 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBoxReferencia01 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox3aIncubacao = New System.Windows.Forms.ComboBox()
        Me.ComboBox2aIncubacao = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox1aIncubacao = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBoxNomeEnsaio = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxCodigo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxDataEnsaio = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxNumeroLote = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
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
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.ComboBoxNumeroAmostra)
        Me.GroupBox6.Controls.Add(Me.ComboBoxPadroesPorBloco)
        Me.GroupBox6.Controls.Add(Me.ComboBoxNumeroBlocos)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.ComboBoxIntervaloEntreMedicoes)
        Me.GroupBox6.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'ComboBoxNumeroAmostra
        '
        Me.ComboBoxNumeroAmostra.FormattingEnabled = True
        Me.ComboBoxNumeroAmostra.Items.AddRange(New Object() {resources.GetString("ComboBoxNumeroAmostra.Items"), resources.GetString("ComboBoxNumeroAmostra.Items1"), resources.GetString("ComboBoxNumeroAmostra.Items2"), resources.GetString("ComboBoxNumeroAmostra.Items3"), resources.GetString("ComboBoxNumeroAmostra.Items4"), resources.GetString("ComboBoxNumeroAmostra.Items5"), resources.GetString("ComboBoxNumeroAmostra.Items6"), resources.GetString("ComboBoxNumeroAmostra.Items7"), resources.GetString("ComboBoxNumeroAmostra.Items8"), resources.GetString("ComboBoxNumeroAmostra.Items9"), resources.GetString("ComboBoxNumeroAmostra.Items10"), resources.GetString("ComboBoxNumeroAmostra.Items11"), resources.GetString("ComboBoxNumeroAmostra.Items12"), resources.GetString("ComboBoxNumeroAmostra.Items13"), resources.GetString("ComboBoxNumeroAmostra.Items14")})
        resources.ApplyResources(Me.ComboBoxNumeroAmostra, "ComboBoxNumeroAmostra")
        Me.ComboBoxNumeroAmostra.Name = "ComboBoxNumeroAmostra"
        '
        'ComboBoxPadroesPorBloco
        '
        Me.ComboBoxPadroesPorBloco.FormattingEnabled = True
        Me.ComboBoxPadroesPorBloco.Items.AddRange(New Object() {resources.GetString("ComboBoxPadroesPorBloco.Items"), resources.GetString("ComboBoxPadroesPorBloco.Items1"), resources.GetString("ComboBoxPadroesPorBloco.Items2"), resources.GetString("ComboBoxPadroesPorBloco.Items3")})
        resources.ApplyResources(Me.ComboBoxPadroesPorBloco, "ComboBoxPadroesPorBloco")
        Me.ComboBoxPadroesPorBloco.Name = "ComboBoxPadroesPorBloco"
        '
        'ComboBoxNumeroBlocos
        '
        Me.ComboBoxNumeroBlocos.FormattingEnabled = True
        Me.ComboBoxNumeroBlocos.Items.AddRange(New Object() {resources.GetString("ComboBoxNumeroBlocos.Items"), resources.GetString("ComboBoxNumeroBlocos.Items1")})
        resources.ApplyResources(Me.ComboBoxNumeroBlocos, "ComboBoxNumeroBlocos")
        Me.ComboBoxNumeroBlocos.Name = "ComboBoxNumeroBlocos"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'ComboBoxIntervaloEntreMedicoes
        '
        Me.ComboBoxIntervaloEntreMedicoes.FormattingEnabled = True
        Me.ComboBoxIntervaloEntreMedicoes.Items.AddRange(New Object() {resources.GetString("ComboBoxIntervaloEntreMedicoes.Items"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items1"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items2"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items3"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items4"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items5"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items6"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items7"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items8"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items9"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items10"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items11"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items12"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items13"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items14"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items15"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items16"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items17"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items18"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items19"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items20"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items21"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items22"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items23"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items24"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items25"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items26"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items27"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items28"), resources.GetString("ComboBoxIntervaloEntreMedicoes.Items29")})
        resources.ApplyResources(Me.ComboBoxIntervaloEntreMedicoes, "ComboBoxIntervaloEntreMedicoes")
        Me.ComboBoxIntervaloEntreMedicoes.Name = "ComboBoxIntervaloEntreMedicoes"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBoxUnidade03)
        Me.GroupBox4.Controls.Add(Me.ComboBoxDilucao03)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.ComboBoxReferencia03)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.ComboBoxUnidade02)
        Me.GroupBox4.Controls.Add(Me.ComboBoxDilucao02)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.ComboBoxReferencia02)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.ComboBoxUnidade01)
        Me.GroupBox4.Controls.Add(Me.ComboBoxDilucao01)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.ComboBoxReferencia01)
        Me.GroupBox4.Controls.Add(Me.Label10)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'ComboBoxUnidade03
        '
        Me.ComboBoxUnidade03.FormattingEnabled = True
        Me.ComboBoxUnidade03.Items.AddRange(New Object() {resources.GetString("ComboBoxUnidade03.Items"), resources.GetString("ComboBoxUnidade03.Items1"), resources.GetString("ComboBoxUnidade03.Items2")})
        resources.ApplyResources(Me.ComboBoxUnidade03, "ComboBoxUnidade03")
        Me.ComboBoxUnidade03.Name = "ComboBoxUnidade03"
        '
        'ComboBoxDilucao03
        '
        Me.ComboBoxDilucao03.FormattingEnabled = True
        Me.ComboBoxDilucao03.Items.AddRange(New Object() {resources.GetString("ComboBoxDilucao03.Items"), resources.GetString("ComboBoxDilucao03.Items1"), resources.GetString("ComboBoxDilucao03.Items2")})
        resources.ApplyResources(Me.ComboBoxDilucao03, "ComboBoxDilucao03")
        Me.ComboBoxDilucao03.Name = "ComboBoxDilucao03"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'ComboBoxReferencia03
        '
        Me.ComboBoxReferencia03.FormattingEnabled = True
        Me.ComboBoxReferencia03.Items.AddRange(New Object() {resources.GetString("ComboBoxReferencia03.Items"), resources.GetString("ComboBoxReferencia03.Items1"), resources.GetString("ComboBoxReferencia03.Items2")})
        resources.ApplyResources(Me.ComboBoxReferencia03, "ComboBoxReferencia03")
        Me.ComboBoxReferencia03.Name = "ComboBoxReferencia03"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'ComboBoxUnidade02
        '
        Me.ComboBoxUnidade02.FormattingEnabled = True
        Me.ComboBoxUnidade02.Items.AddRange(New Object() {resources.GetString("ComboBoxUnidade02.Items"), resources.GetString("ComboBoxUnidade02.Items1"), resources.GetString("ComboBoxUnidade02.Items2")})
        resources.ApplyResources(Me.ComboBoxUnidade02, "ComboBoxUnidade02")
        Me.ComboBoxUnidade02.Name = "ComboBoxUnidade02"
        '
        'ComboBoxDilucao02
        '
        Me.ComboBoxDilucao02.FormattingEnabled = True
        Me.ComboBoxDilucao02.Items.AddRange(New Object() {resources.GetString("ComboBoxDilucao02.Items"), resources.GetString("ComboBoxDilucao02.Items1"), resources.GetString("ComboBoxDilucao02.Items2")})
        resources.ApplyResources(Me.ComboBoxDilucao02, "ComboBoxDilucao02")
        Me.ComboBoxDilucao02.Name = "ComboBoxDilucao02"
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
        'ComboBoxReferencia02
        '
        Me.ComboBoxReferencia02.FormattingEnabled = True
        Me.ComboBoxReferencia02.Items.AddRange(New Object() {resources.GetString("ComboBoxReferencia02.Items"), resources.GetString("ComboBoxReferencia02.Items1"), resources.GetString("ComboBoxReferencia02.Items2")})
        resources.ApplyResources(Me.ComboBoxReferencia02, "ComboBoxReferencia02")
        Me.ComboBoxReferencia02.Name = "ComboBoxReferencia02"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'ComboBoxUnidade01
        '
        Me.ComboBoxUnidade01.FormattingEnabled = True
        Me.ComboBoxUnidade01.Items.AddRange(New Object() {resources.GetString("ComboBoxUnidade01.Items"), resources.GetString("ComboBoxUnidade01.Items1"), resources.GetString("ComboBoxUnidade01.Items2")})
        resources.ApplyResources(Me.ComboBoxUnidade01, "ComboBoxUnidade01")
        Me.ComboBoxUnidade01.Name = "ComboBoxUnidade01"
        '
        'ComboBoxDilucao01
        '
        Me.ComboBoxDilucao01.FormattingEnabled = True
        Me.ComboBoxDilucao01.Items.AddRange(New Object() {resources.GetString("ComboBoxDilucao01.Items"), resources.GetString("ComboBoxDilucao01.Items1"), resources.GetString("ComboBoxDilucao01.Items2")})
        resources.ApplyResources(Me.ComboBoxDilucao01, "ComboBoxDilucao01")
        Me.ComboBoxDilucao01.Name = "ComboBoxDilucao01"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'ComboBoxReferencia01
        '
        Me.ComboBoxReferencia01.FormattingEnabled = True
        Me.ComboBoxReferencia01.Items.AddRange(New Object() {resources.GetString("ComboBoxReferencia01.Items"), resources.GetString("ComboBoxReferencia01.Items1"), resources.GetString("ComboBoxReferencia01.Items2")})
        resources.ApplyResources(Me.ComboBoxReferencia01, "ComboBoxReferencia01")
        Me.ComboBoxReferencia01.Name = "ComboBoxReferencia01"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox3aIncubacao)
        Me.GroupBox3.Controls.Add(Me.ComboBox2aIncubacao)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.ComboBox1aIncubacao)
        Me.GroupBox3.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'ComboBox3aIncubacao
        '
        Me.ComboBox3aIncubacao.FormattingEnabled = True
        Me.ComboBox3aIncubacao.Items.AddRange(New Object() {resources.GetString("ComboBox3aIncubacao.Items"), resources.GetString("ComboBox3aIncubacao.Items1"), resources.GetString("ComboBox3aIncubacao.Items2"), resources.GetString("ComboBox3aIncubacao.Items3")})
        resources.ApplyResources(Me.ComboBox3aIncubacao, "ComboBox3aIncubacao")
        Me.ComboBox3aIncubacao.Name = "ComboBox3aIncubacao"
        '
        'ComboBox2aIncubacao
        '
        Me.ComboBox2aIncubacao.FormattingEnabled = True
        Me.ComboBox2aIncubacao.Items.AddRange(New Object() {resources.GetString("ComboBox2aIncubacao.Items"), resources.GetString("ComboBox2aIncubacao.Items1"), resources.GetString("ComboBox2aIncubacao.Items2"), resources.GetString("ComboBox2aIncubacao.Items3")})
        resources.ApplyResources(Me.ComboBox2aIncubacao, "ComboBox2aIncubacao")
        Me.ComboBox2aIncubacao.Name = "ComboBox2aIncubacao"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'ComboBox1aIncubacao
        '
        Me.ComboBox1aIncubacao.FormattingEnabled = True
        Me.ComboBox1aIncubacao.Items.AddRange(New Object() {resources.GetString("ComboBox1aIncubacao.Items"), resources.GetString("ComboBox1aIncubacao.Items1"), resources.GetString("ComboBox1aIncubacao.Items2")})
        resources.ApplyResources(Me.ComboBox1aIncubacao, "ComboBox1aIncubacao")
        Me.ComboBox1aIncubacao.Name = "ComboBox1aIncubacao"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.TextBoxNomeEnsaio)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.TextBoxCodigo)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.TextBoxDataEnsaio)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.TextBoxNumeroLote)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'TextBoxNomeEnsaio
        '
        resources.ApplyResources(Me.TextBoxNomeEnsaio, "TextBoxNomeEnsaio")
        Me.TextBoxNomeEnsaio.Name = "TextBoxNomeEnsaio"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'TextBoxCodigo
        '
        resources.ApplyResources(Me.TextBoxCodigo, "TextBoxCodigo")
        Me.TextBoxCodigo.Name = "TextBoxCodigo"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'TextBoxDataEnsaio
        '
        resources.ApplyResources(Me.TextBoxDataEnsaio, "TextBoxDataEnsaio")
        Me.TextBoxDataEnsaio.Name = "TextBoxDataEnsaio"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'TextBoxNumeroLote
        '
        resources.ApplyResources(Me.TextBoxNumeroLote, "TextBoxNumeroLote")
        Me.TextBoxNumeroLote.Name = "TextBoxNumeroLote"
        '
        'Form5
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNomeEnsaio As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCodigo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDataEnsaio As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNumeroLote As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNumeroAmostra As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxPadroesPorBloco As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxIntervaloEntreMedicoes As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxNumeroBlocos As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox3aIncubacao As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2aIncubacao As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1aIncubacao As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxUnidade01 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxDilucao01 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxReferencia01 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUnidade03 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxDilucao03 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxReferencia03 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUnidade02 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxDilucao02 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxReferencia02 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox

End Class
