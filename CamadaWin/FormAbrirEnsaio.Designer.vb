<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAbrirEnsaio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAbrirEnsaio))
        Me.dataGridiEnsaios = New System.Windows.Forms.DataGridView()
        Me.ButtonProcura = New System.Windows.Forms.Button()
        Me.DateTimerInicial = New System.Windows.Forms.DateTimePicker()
        Me.DateTimerFinal = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Abrir = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.dataGridiEnsaios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dataGridiEnsaios
        '
        Me.dataGridiEnsaios.AllowUserToOrderColumns = True
        Me.dataGridiEnsaios.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dataGridiEnsaios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dataGridiEnsaios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Abrir})
        resources.ApplyResources(Me.dataGridiEnsaios, "dataGridiEnsaios")
        Me.dataGridiEnsaios.MultiSelect = False
        Me.dataGridiEnsaios.Name = "dataGridiEnsaios"
        Me.dataGridiEnsaios.RowTemplate.Height = 24
        '
        'ButtonProcura
        '
        resources.ApplyResources(Me.ButtonProcura, "ButtonProcura")
        Me.ButtonProcura.Name = "ButtonProcura"
        Me.ButtonProcura.UseVisualStyleBackColor = True
        '
        'DateTimerInicial
        '
        Me.DateTimerInicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimerInicial, "DateTimerInicial")
        Me.DateTimerInicial.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DateTimerInicial.MinDate = New Date(2013, 1, 1, 0, 0, 0, 0)
        Me.DateTimerInicial.Name = "DateTimerInicial"
        Me.DateTimerInicial.Value = New Date(2013, 4, 16, 0, 0, 0, 0)
        '
        'DateTimerFinal
        '
        Me.DateTimerFinal.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimerFinal, "DateTimerFinal")
        Me.DateTimerFinal.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DateTimerFinal.MinDate = New Date(2013, 1, 1, 0, 0, 0, 0)
        Me.DateTimerFinal.Name = "DateTimerFinal"
        Me.DateTimerFinal.Value = New Date(2013, 4, 16, 0, 0, 0, 0)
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
        'Abrir
        '
        Me.Abrir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        resources.ApplyResources(Me.Abrir, "Abrir")
        Me.Abrir.Name = "Abrir"
        Me.Abrir.Text = ">>"
        Me.Abrir.UseColumnTextForButtonValue = True
        '
        'FormAbrirEnsaio
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimerFinal)
        Me.Controls.Add(Me.DateTimerInicial)
        Me.Controls.Add(Me.ButtonProcura)
        Me.Controls.Add(Me.dataGridiEnsaios)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimizeBox = False
        Me.Name = "FormAbrirEnsaio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dataGridiEnsaios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dataGridiEnsaios As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonProcura As System.Windows.Forms.Button
    Friend WithEvents DateTimerInicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimerFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Abrir As System.Windows.Forms.DataGridViewButtonColumn
End Class
