' Stand-in for Microsoft Excel through Microsoft.Office.Interop.Excel, a host program that cannot
' be had here: the members that the export calls. The cells written are kept in a grid, which a
' plain window shows once the application is made visible.
Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Workbooks As New Workbooks
        Private ReadOnly window As New Form With {.Text = "Excel", .Width = 800, .Height = 500}

        Public Sub New()
            window.Controls.Add(Workbooks.Sheet.Grid)
        End Sub

        Public Property Visible() As Boolean
            Get
                Return window.Visible
            End Get
            Set(ByVal value As Boolean)
                window.Visible = value
            End Set
        End Property
    End Class

    Public Class Workbooks
        Friend ReadOnly Sheet As New Worksheet

        ''' <summary>
        ''' Every Add returns a workbook over the one Sheet, so cells of earlier exports remain;
        ''' Excel opens a new, empty workbook each time.
        ''' </summary>
        Public Function Add() As Workbook
            Return New Workbook With {.ActiveSheet = Sheet}
        End Function
    End Class

    Public Class Workbook
        Public ActiveSheet As Worksheet
    End Class

    Public Class Worksheet
        Friend ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .ColumnHeadersVisible = False}

        ''' <summary>The cell at row and column, counted from 1; the grid grows to hold it.</summary>
        Public ReadOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Range
            Get
                If Grid.ColumnCount < column Then Grid.ColumnCount = column
                If Grid.RowCount < row Then Grid.RowCount = row
                Return New Range(Grid.Rows(row - 1).Cells(column - 1))
            End Get
        End Property

        ''' <summary>
        ''' Excel's Rows(n) is the whole row; here it is only the row's first cell.
        ''' </summary>
        Public ReadOnly Property Rows(ByVal row As Integer) As Range
            Get
                Return Cells(row, 1)
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly cell As DataGridViewCell

        Friend Sub New(ByVal cell As DataGridViewCell)
            Me.cell = cell
        End Sub

        Public Property Value() As Object
            Get
                Return cell.Value
            End Get
            Set(ByVal value As Object)
                cell.Value = value
            End Set
        End Property

        Public ReadOnly Property Font() As Font
            Get
                Return New Font(cell)
            End Get
        End Property

        Public Sub [Select]()
            cell.OwningRow.Selected = True
        End Sub
    End Class

    Public Class Font
        Private ReadOnly cell As DataGridViewCell

        Friend Sub New(ByVal cell As DataGridViewCell)
            Me.cell = cell
        End Sub

        Public Property Bold() As Boolean
            Get
                Return cell.Style.Font IsNot Nothing AndAlso cell.Style.Font.Bold
            End Get
            Set(ByVal value As Boolean)
                cell.Style.Font = New System.Drawing.Font(cell.DataGridView.Font, If(value, Drawing.FontStyle.Bold, Drawing.FontStyle.Regular))
            End Set
        End Property
    End Class
End Namespace
