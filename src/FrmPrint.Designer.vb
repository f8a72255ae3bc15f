<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrint
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.DsPrint = New _启新_门诊收费系统.DsPrint
        Me.dtRKTJBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DsPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRKTJBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DsPrint_dtRKTJ"
        ReportDataSource1.Value = Me.dtRKTJBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "_启新_门诊收费系统.RptRKTJ.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(715, 417)
        Me.ReportViewer1.TabIndex = 0
        '
        'DsPrint
        '
        Me.DsPrint.DataSetName = "DsPrint"
        Me.DsPrint.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtRKTJBindingSource
        '
        Me.dtRKTJBindingSource.DataMember = "dtRKTJ"
        Me.dtRKTJBindingSource.DataSource = Me.DsPrint
        '
        'FrmPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(715, 417)
        Me.Controls.Add(Me.ReportViewer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPrint"
        Me.Text = "入库药品统计表"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DsPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRKTJBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtRKTJBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPrint As _启新_门诊收费系统.DsPrint

End Class
