<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.grpAlunos = New System.Windows.Forms.GroupBox()
        Me.btnSalvarAluno = New System.Windows.Forms.Button()
        Me.btnSair = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNovoAluno = New System.Windows.Forms.TextBox()
        Me.dgvAlunos = New System.Windows.Forms.DataGridView()
        Me.grpNovaClasse = New System.Windows.Forms.GroupBox()
        Me.btnSalvarClasse = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNovaClasse = New System.Windows.Forms.TextBox()
        Me.btnNovaClasse = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboClasses = New System.Windows.Forms.ComboBox()
        Me.grpAlunos.SuspendLayout()
        CType(Me.dgvAlunos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpNovaClasse.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAlunos
        '
        Me.grpAlunos.Controls.Add(Me.btnSalvarAluno)
        Me.grpAlunos.Controls.Add(Me.btnSair)
        Me.grpAlunos.Controls.Add(Me.Label4)
        Me.grpAlunos.Controls.Add(Me.Label3)
        Me.grpAlunos.Controls.Add(Me.txtNovoAluno)
        Me.grpAlunos.Controls.Add(Me.dgvAlunos)
        Me.grpAlunos.Location = New System.Drawing.Point(194, 201)
        Me.grpAlunos.Margin = New System.Windows.Forms.Padding(2)
        Me.grpAlunos.Name = "grpAlunos"
        Me.grpAlunos.Padding = New System.Windows.Forms.Padding(2)
        Me.grpAlunos.Size = New System.Drawing.Size(392, 260)
        Me.grpAlunos.TabIndex = 3
        Me.grpAlunos.TabStop = False
        Me.grpAlunos.Text = "Alunos"
        '
        'btnSalvarAluno
        '
        Me.btnSalvarAluno.Location = New System.Drawing.Point(309, 222)
        Me.btnSalvarAluno.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSalvarAluno.Name = "btnSalvarAluno"
        Me.btnSalvarAluno.Size = New System.Drawing.Size(67, 20)
        Me.btnSalvarAluno.TabIndex = 4
        Me.btnSalvarAluno.Text = "Salvar"
        Me.btnSalvarAluno.UseVisualStyleBackColor = True
        '
        'btnSair
        '
        Me.btnSair.Location = New System.Drawing.Point(309, 196)
        Me.btnSair.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(67, 21)
        Me.btnSair.TabIndex = 3
        Me.btnSair.Text = "Sair"
        Me.btnSair.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(112, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 205)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Novo Aluno"
        '
        'txtNovoAluno
        '
        Me.txtNovoAluno.Location = New System.Drawing.Point(13, 223)
        Me.txtNovoAluno.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNovoAluno.Name = "txtNovoAluno"
        Me.txtNovoAluno.Size = New System.Drawing.Size(276, 20)
        Me.txtNovoAluno.TabIndex = 1
        '
        'dgvAlunos
        '
        Me.dgvAlunos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvAlunos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAlunos.Location = New System.Drawing.Point(4, 17)
        Me.dgvAlunos.Margin = New System.Windows.Forms.Padding(2)
        Me.dgvAlunos.Name = "dgvAlunos"
        Me.dgvAlunos.RowTemplate.Height = 24
        Me.dgvAlunos.Size = New System.Drawing.Size(382, 167)
        Me.dgvAlunos.TabIndex = 0
        '
        'grpNovaClasse
        '
        Me.grpNovaClasse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grpNovaClasse.Controls.Add(Me.btnSalvarClasse)
        Me.grpNovaClasse.Controls.Add(Me.Label2)
        Me.grpNovaClasse.Controls.Add(Me.txtNovaClasse)
        Me.grpNovaClasse.Controls.Add(Me.btnNovaClasse)
        Me.grpNovaClasse.Controls.Add(Me.Label1)
        Me.grpNovaClasse.Controls.Add(Me.cboClasses)
        Me.grpNovaClasse.Location = New System.Drawing.Point(194, 81)
        Me.grpNovaClasse.Margin = New System.Windows.Forms.Padding(2)
        Me.grpNovaClasse.Name = "grpNovaClasse"
        Me.grpNovaClasse.Padding = New System.Windows.Forms.Padding(2)
        Me.grpNovaClasse.Size = New System.Drawing.Size(392, 115)
        Me.grpNovaClasse.TabIndex = 2
        Me.grpNovaClasse.TabStop = False
        Me.grpNovaClasse.Text = "Classes"
        '
        'btnSalvarClasse
        '
        Me.btnSalvarClasse.Location = New System.Drawing.Point(292, 69)
        Me.btnSalvarClasse.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSalvarClasse.Name = "btnSalvarClasse"
        Me.btnSalvarClasse.Size = New System.Drawing.Size(86, 26)
        Me.btnSalvarClasse.TabIndex = 5
        Me.btnSalvarClasse.Text = "Salvar"
        Me.btnSalvarClasse.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 78)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Nova Classe"
        '
        'txtNovaClasse
        '
        Me.txtNovaClasse.Location = New System.Drawing.Point(88, 74)
        Me.txtNovaClasse.Margin = New System.Windows.Forms.Padding(2)
        Me.txtNovaClasse.Name = "txtNovaClasse"
        Me.txtNovaClasse.Size = New System.Drawing.Size(200, 20)
        Me.txtNovaClasse.TabIndex = 3
        '
        'btnNovaClasse
        '
        Me.btnNovaClasse.Location = New System.Drawing.Point(292, 25)
        Me.btnNovaClasse.Margin = New System.Windows.Forms.Padding(2)
        Me.btnNovaClasse.Name = "btnNovaClasse"
        Me.btnNovaClasse.Size = New System.Drawing.Size(86, 26)
        Me.btnNovaClasse.TabIndex = 2
        Me.btnNovaClasse.Text = "Nova Classe"
        Me.btnNovaClasse.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 37)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Classes"
        '
        'cboClasses
        '
        Me.cboClasses.FormattingEnabled = True
        Me.cboClasses.Location = New System.Drawing.Point(88, 29)
        Me.cboClasses.Margin = New System.Windows.Forms.Padding(2)
        Me.cboClasses.Name = "cboClasses"
        Me.cboClasses.Size = New System.Drawing.Size(200, 21)
        Me.cboClasses.TabIndex = 0
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 542)
        Me.Controls.Add(Me.grpAlunos)
        Me.Controls.Add(Me.grpNovaClasse)
        Me.Name = "Form3"
        Me.Text = "Form3"
        Me.grpAlunos.ResumeLayout(False)
        Me.grpAlunos.PerformLayout()
        CType(Me.dgvAlunos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpNovaClasse.ResumeLayout(False)
        Me.grpNovaClasse.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpAlunos As System.Windows.Forms.GroupBox
    Friend WithEvents btnSalvarAluno As System.Windows.Forms.Button
    Friend WithEvents btnSair As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNovoAluno As System.Windows.Forms.TextBox
    Friend WithEvents dgvAlunos As System.Windows.Forms.DataGridView
    Friend WithEvents grpNovaClasse As System.Windows.Forms.GroupBox
    Friend WithEvents btnSalvarClasse As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNovaClasse As System.Windows.Forms.TextBox
    Friend WithEvents btnNovaClasse As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboClasses As System.Windows.Forms.ComboBox
End Class
