<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintXSMX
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.销售明细BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPrint = New _启新_门诊收费系统.DsPrint
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        CType(Me.销售明细BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '销售明细BindingSource
        '
        Me.销售明细BindingSource.DataMember = "销售明细"
        Me.销售明细BindingSource.DataSource = Me.DsPrint
        '
        'DsPrint
        '
        Me.DsPrint.DataSetName = "DsPrint"
        Me.DsPrint.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DsPrint_销售明细"
        ReportDataSource1.Value = Me.销售明细BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "_启新_门诊收费系统.RptXSMX.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(727, 437)
        Me.ReportViewer1.TabIndex = 0
        '
        'FrmPrintXSMX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(727, 437)
        Me.Controls.Add(Me.ReportViewer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPrintXSMX"
        Me.Text = "打印销售明细表"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.销售明细BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents 销售明细BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPrint As _启新_门诊收费系统.DsPrint
End Class
