''' <summary>
''' Prints the sender text on a custom 14.8 by 10.5 cm portrait page, taking its offset and font
''' from frmPrintPostcard at report start and the text itself when the detail section formats.
''' </summary>
Public Class arPrintPostcard

    Private Sub arPrintPostcard_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        With Me.PageSettings
            .Margins.Left = Me.CmToInch(0.5!)
            .Margins.Right = Me.CmToInch(0.5!)
            .Margins.Top = Me.CmToInch(0.5!)
            .Margins.Bottom = Me.CmToInch(0.5!)
            .Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
            .PaperKind = Drawing.Printing.PaperKind.Custom
            .PaperWidth = Me.CmToInch(14.8!)
            .PaperHeight = Me.CmToInch(10.5!)
        End With

        ' The detail band spans the full 10.5 cm paper height.
        Me.Detail1.Height = Me.CmToInch(10.5!)
        Me.txtSender.Top = Me.CmToInch(Val(frmPrintPostcard.numTopMargin.Text) / 10)
        ' Same millimetre reading: an entry of 30 gives 3 cm from the left.
        Me.txtSender.Left = Me.CmToInch(Val(frmPrintPostcard.numLeftMargin.Text) / 10)

        Me.txtSender.Font = frmPrintPostcard.lblDataFont.Font


    End Sub

    Private Sub Detail1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail1.Format
        Me.txtSender.Text = frmPrintPostcard.txtSender.Text
    End Sub

End Class
