' Stand-in for the DataDynamics.ActiveReports viewer control: paints a document's current page.
' Its own toolbar, printing among it, is not rebuilt.
Namespace DataDynamics.ActiveReports.Viewer

    ''' <summary>
    ''' Only Centimeters is declared here, unlike ActiveReports, which also offers inches; painting
    ''' never reads ReportViewer.DisplayUnits either way.
    ''' </summary>
    Public Enum DisplayUnits
        Centimeters
    End Enum

    Public Enum ViewType
        Normal
    End Enum

    Public Class Viewer
        Inherits UserControl

        Private mDocument As Global.DataDynamics.ActiveReports.Document.Document

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public ReadOnly Property ReportViewer As New ReportViewer
        Public ReadOnly Property TableOfContents As New TableOfContents
        Public ReadOnly Property Toolbar As New Toolbar
        Public Property TabTitleLength As Integer

        Public Property Document As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return mDocument
            End Get
            Set(ByVal value As Global.DataDynamics.ActiveReports.Document.Document)
                mDocument = value
                Invalidate()
            End Set
        End Property

        ' The current page as a white sheet a quarter inch from the corner, at Zoom, each text in its font.
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If mDocument Is Nothing OrElse ReportViewer.CurrentPage >= mDocument.Pages.Count Then Return
            Dim page = mDocument.Pages(ReportViewer.CurrentPage)
            Dim g = e.Graphics
            Dim dpi = g.DpiX
            g.ScaleTransform(ReportViewer.Zoom, ReportViewer.Zoom)
            g.TranslateTransform(dpi / 4, dpi / 4)
            g.FillRectangle(Brushes.White, 0, 0, page.Width * dpi, page.Height * dpi)
            For Each item In page.Items
                g.DrawString(item.Text, If(item.Font, Font), Brushes.Black, New RectangleF(item.Left * dpi, item.Top * dpi, item.Width * dpi, 0))
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Public Property Zoom As Single = 1
        Public Property DisplayUnits As DisplayUnits
        Public Property CurrentPage As Integer
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType
    End Class

    Public Class TableOfContents
        Public Property Text As String
        Public Property Width As Integer
    End Class

    Public Class Toolbar
        Public Property Font As Font
    End Class

End Namespace
