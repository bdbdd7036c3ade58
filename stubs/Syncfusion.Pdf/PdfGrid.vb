' Stand-in for Syncfusion's PDF library (Syncfusion.Pdf.Grid), written from the program's own calls
' and handing the work on to PDFsharp. It is not the vendor's code.
Imports System.Drawing
Imports Syncfusion.Pdf.Graphics

Namespace Syncfusion.Pdf.Grid

    Public Class PdfGridColumn
        ''' <summary>0: share the width left to the right margin.</summary>
        Public Width As Single
    End Class

    Public Class PdfGridRowStyle
        Public BackgroundBrush As PdfBrush
        Public Font As PdfFont
        Public TextBrush As PdfBrush
    End Class

    Public Class PdfGridCell
        ''' <summary>
        ''' Value is Friend and a String here, so cells can only be filled through DataSource.
        ''' Syncfusion's Value is a public Object.
        ''' </summary>
        Friend Value As String
        Public StringFormat As PdfStringFormat
    End Class

    Public Class PdfGridRow
        Public ReadOnly Cells As New List(Of PdfGridCell)
        Public ReadOnly Style As New PdfGridRowStyle
    End Class

    Public Class PdfGridLayoutResult
        Inherits PdfLayoutResult
        Friend Sub New(p As PdfPage, b As RectangleF)
            MyBase.New(p, b)
        End Sub
    End Class

    Public Class PdfGrid
        Public ReadOnly Columns As New List(Of PdfGridColumn)
        Public ReadOnly Headers As New List(Of PdfGridRow)
        Public ReadOnly Rows As New List(Of PdfGridRow)
        Private source As Object

        ''' <summary>A DataTable: its column names make the header row, its rows the body.</summary>
        Public Property DataSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                Columns.Clear() : Headers.Clear() : Rows.Clear()
                ' A value that is not a DataTable fails this conversion, while Syncfusion's grid
                ' also accepts lists and other enumerables.
                Dim t As DataTable = value
                If t Is Nothing Then Return
                Dim head As New PdfGridRow
                For Each c As DataColumn In t.Columns
                    Columns.Add(New PdfGridColumn)
                    head.Cells.Add(New PdfGridCell With {.Value = c.ColumnName})
                Next
                Headers.Add(head)
                For Each r As DataRow In t.Rows
                    Dim row As New PdfGridRow
                    For Each v In r.ItemArray
                        row.Cells.Add(New PdfGridCell With {.Value = Convert.ToString(v)})
                    Next
                    Rows.Add(row)
                Next
            End Set
        End Property

        ''' <summary>Draws header and body rows as a ruled table; Bounds ends below the last row.</summary>
        Public Function Draw(page As PdfPage, location As PointF) As PdfGridLayoutResult
            ' Rows never move to a new page: they run past the bottom, and the result keeps this
            ' page. Syncfusion's grid paginates by default.
            Dim g = page.Graphics
            Dim widths(Columns.Count - 1) As Single
            Dim fixedW As Single = 0, auto = 0
            For Each c In Columns
                fixedW += c.Width
                If c.Width <= 0 Then auto += 1
            Next
            For i = 0 To Columns.Count - 1
                widths(i) = If(Columns(i).Width > 0, Columns(i).Width, (g.ClientSize.Width - location.X - fixedW) / auto)
            Next
            Dim border As New PdfPen(New PdfColor(0, 0, 0), 0.5)
            Dim y = location.Y
            For Each row In Headers.Concat(Rows)
                Dim font = If(row.Style.Font, New PdfStandardFont(PdfFontFamily.Helvetica, 8))
                Dim n = 1
                For i = 0 To Math.Min(row.Cells.Count, widths.Length) - 1
                    n = Math.Max(n, PdfGraphics.Lines(row.Cells(i).Value, font.X, widths(i) - 4).Count)
                Next
                Dim h = CSng(n * font.X.GetHeight() + 4)
                Dim x = location.X
                For i = 0 To widths.Length - 1
                    Dim cell = New RectangleF(x, y, widths(i), h)
                    If row.Style.BackgroundBrush IsNot Nothing Then g.DrawRectangle(row.Style.BackgroundBrush, cell)
                    g.X.DrawRectangle(border.X, cell.X, cell.Y, cell.Width, cell.Height)
                    If i < row.Cells.Count Then g.DrawText(row.Cells(i).Value, font, row.Style.TextBrush, row.Cells(i).StringFormat, New RectangleF(x + 2, y + 2, widths(i) - 4, h - 4))
                    x += widths(i)
                Next
                y += h
            Next
            Return New PdfGridLayoutResult(page, New RectangleF(location.X, location.Y, widths.Sum(), y - location.Y))
        End Function
    End Class

End Namespace
