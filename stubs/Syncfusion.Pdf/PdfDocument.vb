' Stand-in for Syncfusion's PDF library (Syncfusion.Pdf), written from the program's own calls and
' handing the work on to PDFsharp. It is not the vendor's code.
Imports System.Drawing
Imports PdfSharp.Drawing

Namespace Syncfusion.Pdf

    Public Enum PdfPageOrientation
        Portrait
        Landscape
    End Enum

    Public Class PdfMargins
        Public Left, Top, Right, Bottom As Single
    End Class

    ''' <summary>Orientation and margins given to each page when it is added.</summary>
    Public Class PdfPageSettings
        Public Orientation As PdfPageOrientation
        Public ReadOnly Margins As New PdfMargins
    End Class

    Public Class PdfPageCollection
        Friend ReadOnly List As New List(Of PdfPage)
        Private ReadOnly doc As PdfDocument

        Friend Sub New(d As PdfDocument)
            doc = d
        End Sub

        ''' <summary>Adds an A4 page with the document's current orientation and margins.</summary>
        Public Function Add() As PdfPage
            Dim s = doc.PageSettings
            Dim p As New PdfPage(doc.X.AddPage(), s.Orientation = PdfPageOrientation.Landscape, s.Margins)
            List.Add(p)
            Return p
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As PdfPage
            Get
                Return List(index)
            End Get
        End Property
    End Class

    Public Class PdfPage
        Friend ReadOnly X As PdfSharp.Pdf.PdfPage
        Friend ReadOnly Left, Top As Single
        Friend ReadOnly Client As SizeF
        Friend G As Graphics.PdfGraphics

        Friend Sub New(p As PdfSharp.Pdf.PdfPage, landscape As Boolean, m As PdfMargins)
            X = p
            Dim w As Single = 595, h As Single = 842
            If landscape Then w = 842 : h = 595
            p.Width = XUnit.FromPoint(w)
            p.Height = XUnit.FromPoint(h)
            Size = New SizeF(w, h)
            Left = m.Left : Top = m.Top
            Client = New SizeF(w - m.Left - m.Right, h - m.Top - m.Bottom)
        End Sub

        ''' <summary>The whole page in points.</summary>
        Public ReadOnly Property Size As SizeF

        ''' <summary>One graphics per page, its origin at the top left margin.</summary>
        Public ReadOnly Property Graphics As Graphics.PdfGraphics
            Get
                If G Is Nothing Then G = New Graphics.PdfGraphics(Me)
                Return G
            End Get
        End Property
    End Class

    Public Class PdfDocument
        Friend ReadOnly X As New PdfSharp.Pdf.PdfDocument
        Public ReadOnly PageSettings As New PdfPageSettings
        Public ReadOnly Pages As PdfPageCollection

        Public Sub New()
            Pages = New PdfPageCollection(Me)
        End Sub

        Public Sub Save(path As String)
            For Each p In Pages.List
                If p.G IsNot Nothing Then p.G.X.Dispose() : p.G = Nothing
            Next
            X.Save(path)
        End Sub

        Public Sub Close(completely As Boolean)
            X.Dispose()
        End Sub
    End Class

End Namespace
