<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormManual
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
        Me.ButtonSalvar = New System.Windows.Forms.Button()
        Me.TextBoxResultado = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelPosicaoMedicaoAtual = New System.Windows.Forms.Label()
        Me.LabelBlocoMedicaoAtual = New System.Windows.Forms.Label()
        Me.LabelAviso = New System.Windows.Forms.Label()
        Me.LabelTempo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ButtonSalvar
        '
        Me.ButtonSalvar.Location = New System.Drawing.Point(12, 134)
        Me.ButtonSalvar.Name = "ButtonSalvar"
        Me.ButtonSalvar.Size = New System.Drawing.Size(156, 36)
        Me.ButtonSalvar.TabIndex = 0
        Me.ButtonSalvar.Text = "SALVAR"
        Me.ButtonSalvar.UseVisualStyleBackColor = True
        '
        'TextBoxResultado
        '
        Me.TextBoxResultado.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxResultado.ForeColor = System.Drawing.Color.Red
        Me.TextBoxResultado.Location = New System.Drawing.Point(12, 93)
        Me.TextBoxResultado.Name = "TextBoxResultado"
        Me.TextBoxResultado.Size = New System.Drawing.Size(156, 35)
        Me.TextBoxResultado.TabIndex = 2
        Me.TextBoxResultado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 18)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Posição"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 18)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Bloco"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 18)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Valor:"
        '
        'LabelPosicaoMedicaoAtual
        '
        Me.LabelPosicaoMedicaoAtual.AutoSize = True
        Me.LabelPosicaoMedicaoAtual.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPosicaoMedicaoAtual.Location = New System.Drawing.Point(87, 49)
        Me.LabelPosicaoMedicaoAtual.Name = "LabelPosicaoMedicaoAtual"
        Me.LabelPosicaoMedicaoAtual.Size = New System.Drawing.Size(13, 18)
        Me.LabelPosicaoMedicaoAtual.TabIndex = 14
        Me.LabelPosicaoMedicaoAtual.Text = "-"
        '
        'LabelBlocoMedicaoAtual
        '
        Me.LabelBlocoMedicaoAtual.AutoSize = True
        Me.LabelBlocoMedicaoAtual.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBlocoMedicaoAtual.Location = New System.Drawing.Point(87, 28)
        Me.LabelBlocoMedicaoAtual.Name = "LabelBlocoMedicaoAtual"
        Me.LabelBlocoMedicaoAtual.Size = New System.Drawing.Size(13, 18)
        Me.LabelBlocoMedicaoAtual.TabIndex = 13
        Me.LabelBlocoMedicaoAtual.Text = "-"
        '
        'LabelAviso
        '
        Me.LabelAviso.AutoSize = True
        Me.LabelAviso.Location = New System.Drawing.Point(52, 76)
        Me.LabelAviso.Name = "LabelAviso"
        Me.LabelAviso.Size = New System.Drawing.Size(10, 13)
        Me.LabelAviso.TabIndex = 15
        Me.LabelAviso.Text = "."
        '
        'LabelTempo
        '
        Me.LabelTempo.AutoSize = True
        Me.LabelTempo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTempo.ForeColor = System.Drawing.Color.Red
        Me.LabelTempo.Location = New System.Drawing.Point(12, 9)
        Me.LabelTempo.Name = "LabelTempo"
        Me.LabelTempo.Size = New System.Drawing.Size(12, 18)
        Me.LabelTempo.TabIndex = 16
        Me.LabelTempo.Text = "."
        '
        'FormManual
        '
        Me.AcceptButton = Me.ButtonSalvar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(175, 182)
        Me.Controls.Add(Me.LabelTempo)
        Me.Controls.Add(Me.LabelAviso)
        Me.Controls.Add(Me.LabelPosicaoMedicaoAtual)
        Me.Controls.Add(Me.LabelBlocoMedicaoAtual)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxResultado)
        Me.Controls.Add(Me.ButtonSalvar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormManual"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Entrada Manual"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSalvar As System.Windows.Forms.Button
    Friend WithEvents TextBoxResultado As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelPosicaoMedicaoAtual As System.Windows.Forms.Label
    Friend WithEvents LabelBlocoMedicaoAtual As System.Windows.Forms.Label
    Friend WithEvents LabelAviso As System.Windows.Forms.Label
    Friend WithEvents LabelTempo As System.Windows.Forms.Label
End Class
