' Stand-in for the DataDynamics.ActiveReports report engine: lays a report's sections out on one page.
Namespace DataDynamics.ActiveReports

    Public Class ActiveReport
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Event ReportStart(ByVal sender As Object, ByVal e As EventArgs)

        Public Property MasterReport As Boolean
        Public Property PrintWidth As Single
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property Sections As New List(Of Section)
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        Public ReadOnly Property Document As New Global.DataDynamics.ActiveReports.Document.Document("ARNet Document")

        Public Function CmToInch(ByVal cm As Single) As Single
            Return cm / 2.54!
        End Function

        ' Places every section one under the other from the top margin, each control at the left
        ' margin plus its Left and at the section's top plus its Top, on a single page.
        Public Sub Run()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            Dim page As New Global.DataDynamics.ActiveReports.Document.Page(PageSettings.PaperWidth, PageSettings.PaperHeight)
            Dim sectionTop As Single = PageSettings.Margins.Top
            For Each s As Section In Sections
                s.RaiseFormat()
                ' Every control in Controls is cast to TextBox, and only Text and Font reach the
                ' page, so a TextBox's Style and the report's StyleSheet are never applied, unlike
                ' ActiveReports, which renders other control kinds and applies both.
                For Each c As TextBox In s.Controls
                    page.Items.Add(New Global.DataDynamics.ActiveReports.Document.PageItem(
                        PageSettings.Margins.Left + c.Left, sectionTop + c.Top, c.Width, c.Text, c.Font))
                Next
                sectionTop += s.Height
            Next
            Document.Pages.Clear()
            Document.Pages.Add(page)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' Sizes are in inches.
    Public Class PageSettings
        Public ReadOnly Property Margins As New Margins
        Public Property Orientation As Global.DataDynamics.ActiveReports.Document.PageOrientation
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property PaperWidth As Single
        Public Property PaperHeight As Single
    End Class

    Public Class Margins
        Public Property Left As Single
        Public Property Right As Single
        Public Property Top As Single
        Public Property Bottom As Single
    End Class

    Public Class Section
        Public Event Format(ByVal sender As Object, ByVal e As EventArgs)

        Public Property Height As Single
        Public Property Name As String
        Public ReadOnly Property Controls As New List(Of ARControl)

        Friend Sub RaiseFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section

        Public Property CanGrow As Boolean
        Public Property CanShrink As Boolean
        Public Property ColumnSpacing As Single
    End Class

    Public MustInherit Class ARControl
        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    Public Class TextBox
        Inherits ARControl
        Implements System.ComponentModel.ISupportInitialize

        Public Property Text As String
        Public Property Style As String
        Public Property Font As Font

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
