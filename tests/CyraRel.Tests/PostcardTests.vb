' The main window is the program's default instance of frmPrintPostcard, as the reports read it.
' The settings live in the registry of the tests' own home folder and are cleared before each test.
Public Class PostcardTests
    Implements IDisposable

    ''' <summary>
    ''' SaveSetting and GetSetting keep their values under HKCU\Software\VB and VBA Program
    ''' Settings\&lt;AppName&gt;, so deleting that one subtree clears everything the program saved.
    ''' </summary>
    Private Const AppName As String = "CyraRel"

    Public Sub New()
        ' False lets the delete pass quietly when nothing has been saved yet.
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\VB and VBA Program Settings\" & AppName, False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray copies the list first, because each Close removes its form from OpenForms while
        ' the loop runs.
        For Each openForm In Application.OpenForms.Cast(Of Form).ToArray()
            openForm.Close()
        Next
        ' Closing the main window calls Application.Exit, whose quit message would end the next
        ' modal dialog at once; the program's own message loop ends on it, here DoEvents takes it.
        Application.DoEvents()
    End Sub

    Private Shared Function ShowMainForm() As frmPrintPostcard
        ' The My.Forms property makes a new form once the old one is disposed, so a test that
        ' closes the window and calls this again gets a fresh instance whose Load runs again.
        Dim form = CyraRel.My.MyProject.Forms.frmPrintPostcard
        form.Show()
        Return form
    End Function

    ' Runs click while a timer hands the modal dialog it opens to closeDialog; returns that dialog.
    Private Shared Function WhileDialogOpen(ByVal click As Action, ByVal closeDialog As Action(Of Form)) As Form
        Dim dialog As Form = Nothing
        ' A Windows Forms timer ticks on the UI thread, and the modal ShowDialog inside click
        ' keeps pumping messages, so the ticks keep coming while the dialog is open.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                                   If dialog IsNot Nothing Then
                                       ' Stopping before closeDialog keeps a later tick from
                                       ' handing the same dialog over a second time.
                                       timer.Stop()
                                       closeDialog(dialog)
                                   End If
                               End Sub
        timer.Start()
        click()
        ' If click never opened a modal dialog, the timer is still running here and dialog stays
        ' Nothing; Dispose stops it either way.
        timer.Dispose()
        Return dialog
    End Function

    ' Hands a key press to the control as the system does, through its window procedure.
    Private Shared Sub PressKey(ByVal control As Control, ByVal key As Keys)
        ' &H100 is WM_KEYDOWN, and the Keys value is passed as its virtual-key code.
        Dim keyDown = Message.Create(control.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        ' WndProc is protected, so reflection calls it; it runs the control's own key handling,
        ' through which a parent form with KeyPreview sees the key first.
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(control, New Object() {keyDown})
    End Sub

    Private Shared Function Inches(ByVal millimetres As Double) As Double
        ' There are 25.4 mm to an inch; for example, 148 mm gives about 5.827 inches.
        Return millimetres / 25.4
    End Function

    Private Shared Function OnlyItem(ByVal viewer As DataDynamics.ActiveReports.Viewer.Viewer) As DataDynamics.ActiveReports.Document.PageItem
        ' Each Assert.Single fails unless there is exactly one page and exactly one item on it.
        Return Assert.Single(Assert.Single(viewer.Document.Pages).Items)
    End Function

    <Fact>
    Public Sub Load_ReadsSavedSettings_AndSavesDefaultsWhereNoneIs()
        SaveSetting(AppName, "SetMargin", "LeftMargin", "30")
        SaveSetting(AppName, "SetMargin", "TopMargin", "15")
        SaveSetting(AppName, "SetFont", "FontName", "Loma")
        SaveSetting(AppName, "SetFont", "FontSize", "12")
        SaveSetting(AppName, "SetFont", "FontBold", "True")
        SaveSetting(AppName, "SetFont", "FontUnderline", "True")

        Dim form = ShowMainForm()

        Assert.Equal("30", form.numLeftMargin.Text)
        Assert.Equal("15", form.numTopMargin.Text)
        Assert.Equal("Loma", form.lblDataFont.Font.Name)
        Assert.Equal(12.0F, form.lblDataFont.Font.Size)
        Assert.Equal(FontStyle.Bold Or FontStyle.Underline, form.lblDataFont.Font.Style)
        ' Nothing was saved for the champion tab, so the test expects its defaults of 13 and 38 mm
        ' and a 20-point regular font, and the asserts below check that those defaults were
        ' written back to the registry.
        Assert.Equal("13", form.numLeftMarginChamp.Text)
        Assert.Equal("38", form.numTopMarginChamp.Text)
        Assert.Equal(20.0F, form.lblDataFontChamp.Font.Size)
        Assert.Equal(FontStyle.Regular, form.lblDataFontChamp.Font.Style)
        Assert.Equal("13", GetSetting(AppName, "SetMargin", "LeftMarginChamp"))
        Assert.Equal("38", GetSetting(AppName, "SetMargin", "TopMarginChamp"))
        Assert.Equal("BrowalliaUPC", GetSetting(AppName, "SetFontChamp", "FontName"))
        Assert.Equal("20", GetSetting(AppName, "SetFontChamp", "FontSize"))
        Assert.Equal("False", GetSetting(AppName, "SetFontChamp", "FontBold"))
    End Sub

    <Fact>
    Public Sub Preview_OnFirstTab_PlacesSenderByItsMarginsInItsFont()
        Dim form = ShowMainForm()
        ' A sender made only of spaces is expected to be replaced by the placeholder text, both on
        ' the card and in txtSender itself.
        form.txtSender.Text = "  "

        form.itemPreview.PerformClick()

        Dim page = Assert.Single(form.Viewer1.Document.Pages)
        ' The page is expected to be 148 by 105 mm, compared in inches to three decimal places.
        Assert.Equal(Inches(148), page.Width, 3)
        Assert.Equal(Inches(105), page.Height, 3)
        Dim item = Assert.Single(page.Items)
        Assert.Equal("ชื่อที่อยู่ผู้ส่ง", item.Text)
        ' With the registry cleared, the left and top margins are 42 and 25 mm, and each is added
        ' to a 5 mm page margin.
        Assert.Equal(Inches(5 + 42), item.Left, 3)
        Assert.Equal(Inches(5 + 25), item.Top, 3)
        Assert.Same(form.lblDataFont.Font, item.Font)
        Assert.Equal("ชื่อที่อยู่ผู้ส่ง", form.txtSender.Text)
    End Sub

    <Fact>
    Public Sub Preview_OnSecondTab_PlacesChampionInSecondViewer_AndKeepsTheFirst()
        Dim form = ShowMainForm()
        form.txtSender.Text = "Somchai"
        form.itemPreview.PerformClick()
        Dim firstDocument = form.Viewer1.Document
        form.tabMain.SelectedTab = form.TabPage2
        ' An empty champion field is expected to print the tab's placeholder text instead.
        form.txtChamp.Text = ""

        form.itemPreview.PerformClick()

        Dim item = OnlyItem(form.Viewer2)
        Assert.Equal("แชมป์", item.Text)
        Assert.Equal(Inches(5 + 13), item.Left, 3)
        Assert.Equal(Inches(5 + 38), item.Top, 3)
        Assert.Same(form.lblDataFontChamp.Font, item.Font)
        ' Same checks that the second preview left the first viewer's document object in place,
        ' not merely one with equal content.
        Assert.Same(firstDocument, form.Viewer1.Document)
        Assert.Equal("Somchai", OnlyItem(form.Viewer1).Text)
    End Sub

    <Fact>
    Public Sub FontButtons_SaveTheLabelsFonts_AndTheNextLoadReadsThemBack()
        Dim form = ShowMainForm()
        form.lblDataFont.Font = New Font("Loma", 14, FontStyle.Italic Or FontStyle.Strikeout)
        form.lblDataFontChamp.Font = New Font("Waree", 16, FontStyle.Bold)

        ' The dialog is closed without confirming, yet the asserts expect each label's font to be
        ' saved, italic and strikeout included.
        WhileDialogOpen(AddressOf form.btnFont.PerformClick, Sub(dialog) dialog.Close())
        form.tabMain.SelectedTab = form.TabPage2
        WhileDialogOpen(AddressOf form.btnFontChamp.PerformClick, Sub(dialog) dialog.Close())

        Assert.Equal({"Loma", "14", "False", "True", "False", "True"},
                     {"FontName", "FontSize", "FontBold", "FontItalic", "FontUnderline", "FontStrikeout"}.Select(Function(key) GetSetting(AppName, "SetFont", key)))
        Assert.Equal({"Waree", "16", "True", "False", "False", "False"},
                     {"FontName", "FontSize", "FontBold", "FontItalic", "FontUnderline", "FontStrikeout"}.Select(Function(key) GetSetting(AppName, "SetFontChamp", key)))
        ' Close disposes the window, so the ShowMainForm below builds a new one whose Load reads
        ' the fonts back from the registry.
        form.Close()
        Application.DoEvents() ' takes the quit message, as in Dispose
        form = ShowMainForm()
        ' Font equality compares the name, size, style and unit.
        Assert.Equal(New Font("Loma", 14, FontStyle.Italic Or FontStyle.Strikeout), form.lblDataFont.Font)
        Assert.Equal(New Font("Waree", 16, FontStyle.Bold), form.lblDataFontChamp.Font)
    End Sub

    <Fact>
    Public Sub Closing_SavesTheFourMargins()
        Dim form = ShowMainForm()
        form.numLeftMargin.Value = 50
        form.numTopMargin.Value = 30
        form.numLeftMarginChamp.Value = 20
        form.numTopMarginChamp.Value = 40

        ' Nothing saves the margins before Close, so the values asserted below can come only from
        ' the closing handlers.
        form.Close()

        Assert.Equal({"50", "30", "20", "40"},
                     {"LeftMargin", "TopMargin", "LeftMarginChamp", "TopMarginChamp"}.Select(Function(key) GetSetting(AppName, "SetMargin", key)))
    End Sub

    <Fact>
    Public Sub F7Previews_AndF10Closes_WhicheverControlHasTheFocus()
        Dim form = ShowMainForm()
        form.txtSender.Text = "Somchai"

        PressKey(form.txtSender, Keys.F7)
        Assert.Equal("Somchai", OnlyItem(form.Viewer1).Text)

        PressKey(form.numLeftMargin, Keys.F10)
        ' A window shown without ShowDialog is disposed by Close, so IsDisposed shows that F10
        ' closed it.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutButton_OpensTheAboutDialog_AndItsButtonClosesIt()
        Dim form = ShowMainForm()

        ' btnOK is pressed from the timer while ShowDialog is still running, so WhileDialogOpen
        ' returns only after the dialog has closed.
        Dim dialog = WhileDialogOpen(AddressOf form.itemAbout.PerformClick, Sub(opened) DirectCast(opened, frmAboutMe).btnOK.PerformClick())

        Dim about = Assert.IsType(Of frmAboutMe)(dialog)
        Assert.Equal(form.itemAbout.Text, about.Text)
        Assert.Equal(form.ToolStripStatusLabel1.Text, about.lblDeveloper.Text)
        ' A dialog that ShowDialog has returned from is hidden, not disposed, so its labels can
        ' still be read here.
        Assert.False(about.Visible)
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Public Sub MarginThatIsNotANumber_PlacesTheTextAtThePageMargin()
        Dim form = ShowMainForm()
        ' A margin that is empty or not a number is expected to count as zero, leaving only the 5
        ' mm page margin.
        form.numLeftMargin.Text = ""
        form.numTopMargin.Text = "abc"

        form.itemPreview.PerformClick()

        Dim item = OnlyItem(form.Viewer1)
        Assert.Equal(Inches(5), item.Left, 3)
        Assert.Equal(Inches(5), item.Top, 3)
    End Sub

End Class
