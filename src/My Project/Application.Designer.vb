Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CyraRel.frmPrintPostcard
        End Sub

    End Class

End Namespace
