<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormListaUsuario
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
        Me.dataGridiUsuario = New System.Windows.Forms.DataGridView()
        Me.ButtonAbreEnsaio = New System.Windows.Forms.Button()
        Me.ButtonProcura = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxNome = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.dataGridiUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dataGridiUsuario
        '
        Me.dataGridiUsuario.AllowUserToOrderColumns = True
        Me.dataGridiUsuario.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dataGridiUsuario.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.dataGridiUsuario.Location = New System.Drawing.Point(11, 75)
        Me.dataGridiUsuario.Margin = New System.Windows.Forms.Padding(2)
        Me.dataGridiUsuario.MultiSelect = False
        Me.dataGridiUsuario.Name = "dataGridiUsuario"
        Me.dataGridiUsuario.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToFirstHeader
        Me.dataGridiUsuario.RowTemplate.Height = 24
        Me.dataGridiUsuario.Size = New System.Drawing.Size(736, 325)
        Me.dataGridiUsuario.TabIndex = 0
        '
        'ButtonAbreEnsaio
        '
        Me.ButtonAbreEnsaio.Location = New System.Drawing.Point(284, 417)
        Me.ButtonAbreEnsaio.Name = "ButtonAbreEnsaio"
        Me.ButtonAbreEnsaio.Size = New System.Drawing.Size(221, 36)
        Me.ButtonAbreEnsaio.TabIndex = 1
        Me.ButtonAbreEnsaio.Text = "Altera Dados do Usuário Selecionado"
        Me.ButtonAbreEnsaio.UseVisualStyleBackColor = True
        '
        'ButtonProcura
        '
        Me.ButtonProcura.Location = New System.Drawing.Point(591, 31)
        Me.ButtonProcura.Name = "ButtonProcura"
        Me.ButtonProcura.Size = New System.Drawing.Size(110, 23)
        Me.ButtonProcura.TabIndex = 2
        Me.ButtonProcura.Text = "Procura "
        Me.ButtonProcura.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(40, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Nome do Técnico"
        '
        'TextBoxNome
        '
        Me.TextBoxNome.Location = New System.Drawing.Point(148, 31)
        Me.TextBoxNome.Name = "TextBoxNome"
        Me.TextBoxNome.Size = New System.Drawing.Size(418, 20)
        Me.TextBoxNome.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(11, 417)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(211, 35)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Novo Usuário"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxNome)
        Me.GroupBox1.Controls.Add(Me.ButtonProcura)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(736, 66)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtro"
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(536, 417)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(211, 35)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Exclui Usuário"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FormListaUsuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(782, 487)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonAbreEnsaio)
        Me.Controls.Add(Me.dataGridiUsuario)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormListaUsuario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Abrir"
        CType(Me.dataGridiUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dataGridiUsuario As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonAbreEnsaio As System.Windows.Forms.Button
    Friend WithEvents ButtonProcura As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNome As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
