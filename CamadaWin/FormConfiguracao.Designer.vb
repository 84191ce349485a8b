<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfiguracao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfiguracao))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSonoro = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxNSerie = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxProp = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBoxCom = New System.Windows.Forms.GroupBox()
        Me.TextBoxBaudRate = New System.Windows.Forms.TextBox()
        Me.ComboBoxStopBits = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDataBits = New System.Windows.Forms.ComboBox()
        Me.ComboBoxParity = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBoxSelecionaCOM = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxCom.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBoxSonoro)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'CheckBoxSonoro
        '
        resources.ApplyResources(Me.CheckBoxSonoro, "CheckBoxSonoro")
        Me.CheckBoxSonoro.Name = "CheckBoxSonoro"
        Me.CheckBoxSonoro.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.TextBoxNSerie)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.TextBoxProp)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TextBoxNSerie
        '
        resources.ApplyResources(Me.TextBoxNSerie, "TextBoxNSerie")
        Me.TextBoxNSerie.Name = "TextBoxNSerie"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TextBoxProp
        '
        resources.ApplyResources(Me.TextBoxProp, "TextBoxProp")
        Me.TextBoxProp.Name = "TextBoxProp"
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
        'GroupBoxCom
        '
        Me.GroupBoxCom.Controls.Add(Me.TextBoxBaudRate)
        Me.GroupBoxCom.Controls.Add(Me.ComboBoxStopBits)
        Me.GroupBoxCom.Controls.Add(Me.ComboBoxDataBits)
        Me.GroupBoxCom.Controls.Add(Me.ComboBoxParity)
        Me.GroupBoxCom.Controls.Add(Me.Label7)
        Me.GroupBoxCom.Controls.Add(Me.Label3)
        Me.GroupBoxCom.Controls.Add(Me.Label6)
        Me.GroupBoxCom.Controls.Add(Me.ComboBoxSelecionaCOM)
        Me.GroupBoxCom.Controls.Add(Me.Label5)
        Me.GroupBoxCom.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.GroupBoxCom, "GroupBoxCom")
        Me.GroupBoxCom.Name = "GroupBoxCom"
        Me.GroupBoxCom.TabStop = False
        '
        'TextBoxBaudRate
        '
        resources.ApplyResources(Me.TextBoxBaudRate, "TextBoxBaudRate")
        Me.TextBoxBaudRate.Name = "TextBoxBaudRate"
        '
        'ComboBoxStopBits
        '
        Me.ComboBoxStopBits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStopBits.FormattingEnabled = True
        Me.ComboBoxStopBits.Items.AddRange(New Object() {resources.GetString("ComboBoxStopBits.Items"), resources.GetString("ComboBoxStopBits.Items1")})
        resources.ApplyResources(Me.ComboBoxStopBits, "ComboBoxStopBits")
        Me.ComboBoxStopBits.Name = "ComboBoxStopBits"
        '
        'ComboBoxDataBits
        '
        Me.ComboBoxDataBits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDataBits.FormattingEnabled = True
        Me.ComboBoxDataBits.Items.AddRange(New Object() {resources.GetString("ComboBoxDataBits.Items"), resources.GetString("ComboBoxDataBits.Items1"), resources.GetString("ComboBoxDataBits.Items2"), resources.GetString("ComboBoxDataBits.Items3")})
        resources.ApplyResources(Me.ComboBoxDataBits, "ComboBoxDataBits")
        Me.ComboBoxDataBits.Name = "ComboBoxDataBits"
        '
        'ComboBoxParity
        '
        Me.ComboBoxParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxParity.FormattingEnabled = True
        Me.ComboBoxParity.Items.AddRange(New Object() {resources.GetString("ComboBoxParity.Items"), resources.GetString("ComboBoxParity.Items1"), resources.GetString("ComboBoxParity.Items2")})
        resources.ApplyResources(Me.ComboBoxParity, "ComboBoxParity")
        Me.ComboBoxParity.Name = "ComboBoxParity"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'ComboBoxSelecionaCOM
        '
        Me.ComboBoxSelecionaCOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSelecionaCOM.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBoxSelecionaCOM, "ComboBoxSelecionaCOM")
        Me.ComboBoxSelecionaCOM.Name = "ComboBoxSelecionaCOM"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'FormConfiguracao
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBoxCom)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormConfiguracao"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBoxCom.ResumeLayout(False)
        Me.GroupBoxCom.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSonoro As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNSerie As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxProp As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBoxCom As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSelecionaCOM As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxParity As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBaudRate As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxStopBits As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxDataBits As System.Windows.Forms.ComboBox
End Class
