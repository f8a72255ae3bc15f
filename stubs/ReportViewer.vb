' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer that draws an embedded .rdlc), a
' renderer that cannot be had here: the members that the print forms call. RefreshReport shows
' plainly, as text, the parameters it was given and the rows of its data sources.
Imports System.ComponentModel

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportParameter
        Public Name As String
        Public Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Name As String
        Public Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly DataSources As New List(Of ReportDataSource)
        Public ReadOnly Parameters As New List(Of ReportParameter)
        Public ReportEmbeddedResource As String
        Public DisplayName As String

        ' A parameter set again keeps its place and takes the new value.
        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                Dim i As Integer = Me.Parameters.FindIndex(Function(q) q.Name = p.Name)
                If i >= 0 Then Me.Parameters(i) = p Else Me.Parameters.Add(p)
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl
        Public ReadOnly LocalReport As New LocalReport
        Public ShowPageNavigationControls As Boolean = True
        Private ReadOnly page As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .BackColor = Drawing.Color.White}

        Public Sub New()
            Controls.Add(page)
        End Sub

        ''' <summary>The report as shown: the display name, each parameter, then each source's rows.</summary>
        Public Sub RefreshReport()
            Dim lines As New List(Of String) From {LocalReport.DisplayName}
            For Each p As ReportParameter In LocalReport.Parameters
                lines.Add(p.Name + "：" + p.Value)
            Next
            For Each source As ReportDataSource In LocalReport.DataSources
                Dim list As IList = If(TypeOf source.Value Is DataTable, CType(source.Value, DataTable).DefaultView, TryCast(source.Value, IList))
                Dim columns As PropertyDescriptorCollection = If(TypeOf list Is ITypedList, CType(list, ITypedList).GetItemProperties(Nothing), Nothing)
                lines.Add("")
                lines.Add("[" + source.Name + "]")
                If list Is Nothing OrElse columns Is Nothing Then Continue For
                lines.Add(String.Join(vbTab, columns.Cast(Of PropertyDescriptor).Select(Function(c) c.Name)))
                For Each item As Object In list
                    lines.Add(String.Join(vbTab, columns.Cast(Of PropertyDescriptor).Select(Function(c) Convert.ToString(c.GetValue(item)))))
                Next
            Next
            page.Text = String.Join(vbCrLf, lines)
            page.Select(0, 0)
        End Sub
    End Class
End Namespace
