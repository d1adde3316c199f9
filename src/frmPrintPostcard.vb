' Lets the user set margins and fonts for two printouts, a postcard sender block and a second
' "Champ" layout, and preview each as an ActiveReports report. Every setting is kept with the VB
' GetSetting/SaveSetting store, keyed by the application title. Load reads the margins and both
' fonts, and ReadAppRegistry creates any missing value from its default. The font buttons save the
' font settings, and closing the form saves the margins. Preview, by button or F7, runs the report
' for the selected tab into that tab's viewer.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class frmPrintPostcard

    Private Sub frmPrintPostcard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolStrip1.Cursor = Cursors.Hand
        txtSender.Text = ""
        txtChamp.Text = ""

        ' Both viewers open at 100% zoom and measure in centimetres.
        Viewer1.ReportViewer.Zoom = 1.0
        Viewer1.ReportViewer.DisplayUnits = DataDynamics.ActiveReports.Viewer.DisplayUnits.Centimeters

        Viewer2.ReportViewer.Zoom = 1.0
        Viewer2.ReportViewer.DisplayUnits = DataDynamics.ActiveReports.Viewer.DisplayUnits.Centimeters
        ' Keeps the form from being resized smaller than 832 by 733 pixels.
        MinimumSize = New System.Drawing.Size(832, 733)
        '''''''''''''''''''''''''''''''Load''''''''''''''''''''''''''''
        numLeftMargin.Text = ReadAppRegistry("SetMargin", "LeftMargin", "42")
        numTopMargin.Text = ReadAppRegistry("SetMargin", "TopMargin", "25")
        numLeftMarginChamp.Text = ReadAppRegistry("SetMargin", "LeftMarginChamp", "13")
        numTopMarginChamp.Text = ReadAppRegistry("SetMargin", "TopMarginChamp", "38")

        ' The size comes back as a string such as "18" and is converted implicitly to the Single
        ' that the Font constructor needs.
        lblDataFont.Font = New Font(ReadAppRegistry("SetFont", "FontName", "BrowalliaUPC"), _
                            ReadAppRegistry("SetFont", "FontSize", "18"))
        ' These locals are shared by both fonts, and a value of zero adds no style flag.
        Dim lbBold As Byte = 0, _
            lbItalic As Byte = 0, _
        lbUnderline As Byte = 0, lbStrikeout As Byte = 0


        ' The FontStyle flags are Or-ed into the saved style: bold with underline is Bold Or Underline.
        If Convert.ToBoolean(ReadAppRegistry("SetFont", "FontBold", "False")) Then lbBold = FontStyle.Bold
        If Convert.ToBoolean(ReadAppRegistry("SetFont", "FontItalic", "False")) Then lbItalic = FontStyle.Italic
        If Convert.ToBoolean(ReadAppRegistry("SetFont", "FontUnderline", "False")) Then lbUnderline = FontStyle.Underline
        If Convert.ToBoolean(ReadAppRegistry("SetFont", "FontStrikeout", "False")) Then lbStrikeout = FontStyle.Strikeout
        lblDataFont.Font = New Font(lblDataFont.Font, lbBold Or lbItalic Or lbUnderline Or lbStrikeout)
        ' Shows the font as name and size, for example "BrowalliaUPC, 18".
        lblDataFont.Text = lblDataFont.Font.Name & ", " & lblDataFont.Font.Size

        '''''''''''''''''''''''''''''Load'''''''''''''''''''''''''''''

        lblDataFontChamp.Font = New Font(ReadAppRegistry("SetFontChamp", "FontName", "BrowalliaUPC"), _
                            ReadAppRegistry("SetFontChamp", "FontSize", "20"))
        ' Resets the flags so that styles read for the postcard font do not carry over into the
        ' Champ font.
        lbBold = 0
        lbItalic = 0
        lbUnderline = 0
        lbStrikeout = 0


        If Convert.ToBoolean(ReadAppRegistry("SetFontChamp", "FontBold", "False")) Then lbBold = FontStyle.Bold
        If Convert.ToBoolean(ReadAppRegistry("SetFontChamp", "FontItalic", "False")) Then lbItalic = FontStyle.Italic
        If Convert.ToBoolean(ReadAppRegistry("SetFontChamp", "FontUnderline", "False")) Then lbUnderline = FontStyle.Underline
        If Convert.ToBoolean(ReadAppRegistry("SetFontChamp", "FontStrikeout", "False")) Then lbStrikeout = FontStyle.Strikeout
        lblDataFontChamp.Font = New Font(lblDataFontChamp.Font, lbBold Or lbItalic Or lbUnderline Or lbStrikeout)
        lblDataFontChamp.Text = lblDataFontChamp.Font.Name & ", " & lblDataFontChamp.Font.Size

    End Sub
    ''' <summary>
    ''' Returns the stored value for the key. An empty result counts as missing, so KeyValue is
    ''' saved first and then read back. On the first call the default is returned, and later calls
    ''' ignore the default.
    ''' </summary>
    Function ReadAppRegistry(ByVal SectionName As String, ByVal KeyName As String, _
                             ByVal KeyValue As String) As String

        Dim strAppName As String
        Dim strValue As String
        ' Settings are grouped under the assembly title, so a different title reads a separate set
        ' that starts again from the defaults.
        strAppName = My.Application.Info.Title

        strValue = GetSetting(strAppName, SectionName, KeyName) 'read the registry key
        If strValue = "" Then 'if registry key does not exist, write a new key value to the registry
            SaveSetting(strAppName, SectionName, KeyName, KeyValue)
        End If

        Return GetSetting(strAppName, SectionName, KeyName)
    End Function
    ''' <summary>
    ''' Overwrites the key every time, without checking what was there before.
    ''' </summary>
    Sub WriteAppRegistry(ByVal SectionName As String, ByVal KeyName As String, _
                         ByVal KeyValue As String)

        Dim strAppName As String
        strAppName = My.Application.Info.Title

        SaveSetting(strAppName, SectionName, KeyName, KeyValue)
    End Sub

    Private Sub btnFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFont.Click
        Dim fd As New FontDialog
        ' The dialog opens with a copy of the label's current name, size and style.
        fd.Font = New Font(lblDataFont.Font.Name, lblDataFont.Font.Size, lblDataFont.Font.Style)

        If fd.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            lblDataFont.Font = fd.Font
            lblDataFont.Text = lblDataFont.Font.Name & " " & lblDataFont.Font.Size
        End If
        ' These writes run even when the dialog is cancelled, and then they store the label's
        ' current font. Implicit conversion stores the Booleans as "True" or "False", which
        ' Convert.ToBoolean reads back in Load.
        WriteAppRegistry("SetFont", "FontName", lblDataFont.Font.Name())
        WriteAppRegistry("SetFont", "FontSize", lblDataFont.Font.Size())
        WriteAppRegistry("SetFont", "FontBold", lblDataFont.Font.Bold)
        WriteAppRegistry("SetFont", "FontItalic", lblDataFont.Font.Italic)
        WriteAppRegistry("SetFont", "FontStrikeout", lblDataFont.Font.Strikeout)
        WriteAppRegistry("SetFont", "FontUnderline", lblDataFont.Font.Underline)
    End Sub
    ''' <summary>
    ''' Works like btnFont_Click, but uses the Champ label and the SetFontChamp section that Load
    ''' reads.
    ''' </summary>
    Private Sub btnFontChamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFontChamp.Click
        Dim fd As New FontDialog
        fd.Font = New Font(lblDataFontChamp.Font.Name, lblDataFontChamp.Font.Size, lblDataFontChamp.Font.Style)

        If fd.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            lblDataFontChamp.Font = fd.Font
            lblDataFontChamp.Text = lblDataFontChamp.Font.Name & " " & lblDataFontChamp.Font.Size
        End If
        WriteAppRegistry("SetFontChamp", "FontName", lblDataFontChamp.Font.Name())
        WriteAppRegistry("SetFontChamp", "FontSize", lblDataFontChamp.Font.Size())
        WriteAppRegistry("SetFontChamp", "FontBold", lblDataFontChamp.Font.Bold)
        WriteAppRegistry("SetFontChamp", "FontItalic", lblDataFontChamp.Font.Italic)
        WriteAppRegistry("SetFontChamp", "FontStrikeout", lblDataFontChamp.Font.Strikeout)
        WriteAppRegistry("SetFontChamp", "FontUnderline", lblDataFontChamp.Font.Underline)

    End Sub
    Private Sub frmPrintPostcard_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' F7 runs the same code as the Preview item, and F10 runs the same code as Close.
            Case Keys.F7 : itemPreview_Click(sender, New EventArgs)
            Case Keys.F10 : itemClose_Click(sender, New EventArgs)
        End Select
    End Sub
    Private Sub frmPrintPostcard_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '''''''''''''''''''''''''''''''''''''Close'''''''''''''''
        WriteAppRegistry("SetMargin", "LeftMargin", Val(numLeftMargin.Text))
        WriteAppRegistry("SetMargin", "TopMargin", Val(numTopMargin.Text))
        WriteAppRegistry("SetMargin", "LeftMarginChamp", Val(numLeftMarginChamp.Text))
        WriteAppRegistry("SetMargin", "TopMarginChamp", Val(numTopMarginChamp.Text))
        Me.Dispose()
        ' Closing this form ends the whole application.
        Application.Exit()

    End Sub

    Private Sub ToolStripStatusLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel2.Click
        ' Opens a web page in the default browser.
        System.Diagnostics.Process.Start("http://www.facebook.com/exampledeveloper")
    End Sub
    ''' <summary>
    ''' The selected tab decides which report is built and which viewer shows it: TabPage1 uses
    ''' Viewer1, and any other tab uses Viewer2.
    ''' </summary>
    Private Sub itemPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itemPreview.Click
        Dim agPrintPostCard As arPrintPostcard
        Dim agPrintChamp As arPrintChamp
        If tabMain.SelectedTab Is TabPage1 Then
            ' Trim makes a field holding only spaces count as blank, and a blank field gets
            ' placeholder text before the report runs.
            If Trim(txtSender.Text) = "" Then
                txtSender.Text = "ชื่อที่อยู่ผู้ส่ง"
            End If

            agPrintPostCard = New arPrintPostcard()
            ' Run builds the report pages, and only after that is the finished Document given to
            ' the viewer.
            agPrintPostCard.Run()
            Viewer1.Document = agPrintPostCard.Document

        Else

            If Trim(txtChamp.Text) = "" Then
                txtChamp.Text = "แชมป์"
            End If

            agPrintChamp = New arPrintChamp()
            agPrintChamp.Run()
            Viewer2.Document = agPrintChamp.Document
        End If

    End Sub

    Private Sub itemClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itemClose.Click
        ' Closing raises FormClosed, which saves the margins and exits the application.
        Me.Close()
    End Sub

    Private Sub itemAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itemAbout.Click
        ' Shows the About form modally.
        frmAboutMe.ShowDialog()
    End Sub

    Private Sub ToolStripStatusLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel3.Click
        ' Opens a second web page in the default browser.
        System.Diagnostics.Process.Start("http://www.devsite.example/webboard")
    End Sub
End Class
