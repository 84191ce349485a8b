<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRelatorio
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DataGridResultadoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New CamadaWin.DataSet1()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Grafico01BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Grafico02BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DadosInvisiveisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridResultadoref01BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridResultadoref02BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridResultadoref03BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CEs = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataBPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet11 = New CamadaWin.DataSet1()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataTableCESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EnsaioAmostraBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.EnsaioAmostraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MelriZoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MelriZoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataGridResultadoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grafico01BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grafico02BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DadosInvisiveisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResultadoref01BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResultadoref02BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResultadoref03BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CEs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableCESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnsaioAmostraBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnsaioAmostraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MelriZoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MelriZoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridResultadoBindingSource
        '
        Me.DataGridResultadoBindingSource.DataMember = "DataGridResultado"
        Me.DataGridResultadoBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = GetType(CamadaWin.DataSet1)
        '
        'Grafico01BindingSource
        '
        Me.Grafico01BindingSource.DataMember = "Grafico01"
        Me.Grafico01BindingSource.DataSource = Me.DataSet1
        '
        'Grafico02BindingSource
        '
        Me.Grafico02BindingSource.DataMember = "Grafico02"
        Me.Grafico02BindingSource.DataSource = Me.DataSet1
        '
        'DadosInvisiveisBindingSource
        '
        Me.DadosInvisiveisBindingSource.DataMember = "DadosInvisiveis"
        Me.DadosInvisiveisBindingSource.DataSource = Me.DataSet1
        '
        'DataGridResultadoref01BindingSource
        '
        Me.DataGridResultadoref01BindingSource.DataSource = Me.DataSet1
        Me.DataGridResultadoref01BindingSource.Position = 0
        '
        'DataGridResultadoref02BindingSource
        '
        Me.DataGridResultadoref02BindingSource.DataMember = "DataGridResultadoref02"
        Me.DataGridResultadoref02BindingSource.DataSource = Me.DataSet1
        '
        'DataGridResultadoref03BindingSource
        '
        Me.DataGridResultadoref03BindingSource.DataMember = "DataGridResultadoref03"
        Me.DataGridResultadoref03BindingSource.DataSource = Me.DataSet1
        '
        'CEs
        '
        Me.CEs.DataMember = "DataTableCES"
        Me.CEs.DataSource = GetType(CamadaWin.DataSet1)
        '
        'DataBPLBindingSource
        '
        Me.DataBPLBindingSource.DataMember = "DataTable2"
        Me.DataBPLBindingSource.DataSource = Me.DataSet1
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSetResultadosTabela"
        ReportDataSource1.Value = Me.DataGridResultadoBindingSource
        ReportDataSource2.Name = "DataSet1"
        ReportDataSource2.Value = Me.DataTable1BindingSource
        ReportDataSource3.Name = "DataSetGrafico01"
        ReportDataSource3.Value = Me.Grafico01BindingSource
        ReportDataSource4.Name = "DataSetGrafico02"
        ReportDataSource4.Value = Me.Grafico02BindingSource
        ReportDataSource5.Name = "DataSetDadosInvisiveis"
        ReportDataSource5.Value = Me.DadosInvisiveisBindingSource
        ReportDataSource6.Name = "DataSet_REFERENCIA01"
        ReportDataSource6.Value = Me.DataGridResultadoref01BindingSource
        ReportDataSource7.Name = "DataSetREFERENCIA02"
        ReportDataSource7.Value = Me.DataGridResultadoref02BindingSource
        ReportDataSource8.Name = "DataSetREFERENCIA03"
        ReportDataSource8.Value = Me.DataGridResultadoref03BindingSource
        ReportDataSource9.Name = "DataSetCES"
        ReportDataSource9.Value = Me.CEs
        ReportDataSource10.Name = "DataSet2"
        ReportDataSource10.Value = Me.DataBPLBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "CamadaWin.Report3.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(834, 560)
        Me.ReportViewer1.TabIndex = 0
        '
        'DataTableCESBindingSource
        '
        Me.DataTableCESBindingSource.DataMember = "DataTableCES"
        Me.DataTableCESBindingSource.DataSource = Me.DataSet1
        '
        'EnsaioAmostraBindingSource1
        '
        Me.EnsaioAmostraBindingSource1.DataSource = GetType(CamadaDTO.EnsaioAmostra)
        '
        'EnsaioAmostraBindingSource
        '
        Me.EnsaioAmostraBindingSource.DataSource = GetType(CamadaDTO.EnsaioAmostra)
        '
        'MelriZoBindingSource1
        '
        Me.MelriZoBindingSource1.DataSource = GetType(CamadaDTO.EnsaioAmostra)
        '
        'MelriZoBindingSource
        '
        Me.MelriZoBindingSource.DataSource = GetType(CamadaDAL.melriZo)
        '
        'FormRelatorio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 560)
        Me.Controls.Add(Me.ReportViewer1)
        Me.MaximizeBox = False
        Me.Name = "FormRelatorio"
        Me.Text = "Relatório Simples"
        CType(Me.DataGridResultadoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grafico01BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grafico02BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DadosInvisiveisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResultadoref01BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResultadoref02BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResultadoref03BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CEs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTableCESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnsaioAmostraBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnsaioAmostraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MelriZoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MelriZoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DataGridResultadoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As CamadaWin.DataSet1
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Grafico01BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Grafico02BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DadosInvisiveisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet11 As CamadaWin.DataSet1
    Friend WithEvents DataGridResultadoref01BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridResultadoref02BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridResultadoref03BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CEs As System.Windows.Forms.BindingSource
    Friend WithEvents EnsaioAmostraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MelriZoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EnsaioAmostraBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MelriZoBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataTableCESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataBPLBindingSource As System.Windows.Forms.BindingSource


End Class
