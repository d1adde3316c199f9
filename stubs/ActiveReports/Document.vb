' Stand-in for the DataDynamics.ActiveReports report engine: the pages that a report's Run produces.
Namespace DataDynamics.ActiveReports.Document

    Public Enum PageOrientation
        Portrait
        Landscape
    End Enum

    Public Class Document
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property Pages As New List(Of Page)
    End Class

    ' Sizes are in inches.
    Public Class Page
        Public Sub New(ByVal width As Single, ByVal height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single
        Public ReadOnly Property Items As New List(Of PageItem)
    End Class

    ' A text placed on a page, its place and width in inches from the page's top left corner.
    Public Class PageItem
        Public Sub New(ByVal left As Single, ByVal top As Single, ByVal width As Single, ByVal text As String, ByVal font As Font)
            Me.Left = left
            Me.Top = top
            Me.Width = width
            Me.Text = text
            Me.Font = font
        End Sub

        Public ReadOnly Property Left As Single
        Public ReadOnly Property Top As Single
        Public ReadOnly Property Width As Single
        Public ReadOnly Property Text As String
        Public ReadOnly Property Font As Font
    End Class

End Namespace
