' Stand-in for the DataDynamics.ActiveReports report engine: a named style rule of a report's style sheet.
Namespace DDCssLib

    Public Class StyleSheetRule
        Public Sub New(ByVal rule As String, ByVal name As String, Optional ByVal parent As String = Nothing)
            Me.Rule = rule
            Me.Name = name
            Me.Parent = parent
        End Sub

        Public ReadOnly Property Rule As String
        Public ReadOnly Property Name As String
        Public ReadOnly Property Parent As String
    End Class

End Namespace
