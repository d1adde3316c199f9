<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintPostcard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintPostcard))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSender = New System.Windows.Forms.TextBox()
        Me.Viewer1 = New DataDynamics.ActiveReports.Viewer.Viewer()
        Me.lblDataFont = New System.Windows.Forms.Label()
        Me.btnFont = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblLeftMargin = New System.Windows.Forms.Label()
        Me.lblTopMargin = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.numTopMargin = New System.Windows.Forms.NumericUpDown()
        Me.numLeftMargin = New System.Windows.Forms.NumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.numTopMarginChamp = New System.Windows.Forms.NumericUpDown()
        Me.numLeftMarginChamp = New System.Windows.Forms.NumericUpDown()
        Me.Viewer2 = New DataDynamics.ActiveReports.Viewer.Viewer()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtChamp = New System.Windows.Forms.TextBox()
        Me.lblDataFontChamp = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnFontChamp = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.itemPreview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.itemClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.itemAbout = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.numTopMargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLeftMargin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.numTopMarginChamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLeftMarginChamp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "พิมพ์ชื่อ - ที่อยู่ผู้ส่ง"
        '
        'txtSender
        '
        Me.txtSender.Location = New System.Drawing.Point(124, 7)
        Me.txtSender.Multiline = True
        Me.txtSender.Name = "txtSender"
        Me.txtSender.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSender.Size = New System.Drawing.Size(290, 93)
        Me.txtSender.TabIndex = 1
        Me.txtSender.Text = "txtSender"
        '
        'Viewer1
        '
        Me.Viewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Viewer1.BackColor = System.Drawing.SystemColors.Control
        Me.Viewer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Viewer1.Document = New DataDynamics.ActiveReports.Document.Document("ARNet Document")
        Me.Viewer1.Location = New System.Drawing.Point(0, 106)
        Me.Viewer1.Name = "Viewer1"
        Me.Viewer1.ReportViewer.CurrentPage = 0
        Me.Viewer1.ReportViewer.MultiplePageCols = 3
        Me.Viewer1.ReportViewer.MultiplePageRows = 2
        Me.Viewer1.ReportViewer.ViewType = DataDynamics.ActiveReports.Viewer.ViewType.Normal
        Me.Viewer1.Size = New System.Drawing.Size(802, 476)
        Me.Viewer1.TabIndex = 5
        Me.Viewer1.TableOfContents.Text = "Table Of Contents"
        Me.Viewer1.TableOfContents.Width = 200
        Me.Viewer1.TabTitleLength = 35
        Me.Viewer1.Toolbar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'lblDataFont
        '
        Me.lblDataFont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDataFont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDataFont.Location = New System.Drawing.Point(426, 70)
        Me.lblDataFont.Name = "lblDataFont"
        Me.lblDataFont.Size = New System.Drawing.Size(339, 30)
        Me.lblDataFont.TabIndex = 8
        Me.lblDataFont.Text = "lblDataFont"
        Me.lblDataFont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFont
        '
        Me.btnFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFont.Image = CType(resources.GetObject("btnFont.Image"), System.Drawing.Image)
        Me.btnFont.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFont.Location = New System.Drawing.Point(766, 69)
        Me.btnFont.Name = "btnFont"
        Me.btnFont.Size = New System.Drawing.Size(32, 32)
        Me.btnFont.TabIndex = 4
        Me.btnFont.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFont.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 672)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(816, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(336, 17)
        Me.ToolStripStatusLabel1.Text = "ผู้พัฒนา : นายสมชาย ตัวอย่าง Visaul Basic 6/Net Software Developer"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.IsLink = True
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(155, 17)
        Me.ToolStripStatusLabel2.Text = "www.facebook.com/exampledeveloper"
        '
        'lblLeftMargin
        '
        Me.lblLeftMargin.AutoSize = True
        Me.lblLeftMargin.Location = New System.Drawing.Point(423, 10)
        Me.lblLeftMargin.Name = "lblLeftMargin"
        Me.lblLeftMargin.Size = New System.Drawing.Size(81, 16)
        Me.lblLeftMargin.TabIndex = 13
        Me.lblLeftMargin.Text = "ระยะขอบซ้าย"
        '
        'lblTopMargin
        '
        Me.lblTopMargin.AutoSize = True
        Me.lblTopMargin.Location = New System.Drawing.Point(430, 36)
        Me.lblTopMargin.Name = "lblTopMargin"
        Me.lblTopMargin.Size = New System.Drawing.Size(74, 16)
        Me.lblTopMargin.TabIndex = 14
        Me.lblTopMargin.Text = "ระยะขอบบน"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(555, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 16)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "มม."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(555, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 16)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "มม."
        '
        'tabMain
        '
        Me.tabMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabMain.Controls.Add(Me.TabPage1)
        Me.tabMain.Controls.Add(Me.TabPage2)
        Me.tabMain.Location = New System.Drawing.Point(4, 55)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(812, 614)
        Me.tabMain.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.numTopMargin)
        Me.TabPage1.Controls.Add(Me.numLeftMargin)
        Me.TabPage1.Controls.Add(Me.Viewer1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtSender)
        Me.TabPage1.Controls.Add(Me.lblDataFont)
        Me.TabPage1.Controls.Add(Me.lblTopMargin)
        Me.TabPage1.Controls.Add(Me.lblLeftMargin)
        Me.TabPage1.Controls.Add(Me.btnFont)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(804, 585)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "พิมพ์ชื่อ-ที่อยู่ผู้ส่ง"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'numTopMargin
        '
        Me.numTopMargin.Location = New System.Drawing.Point(510, 34)
        Me.numTopMargin.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTopMargin.Name = "numTopMargin"
        Me.numTopMargin.Size = New System.Drawing.Size(40, 23)
        Me.numTopMargin.TabIndex = 3
        Me.numTopMargin.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'numLeftMargin
        '
        Me.numLeftMargin.Location = New System.Drawing.Point(510, 8)
        Me.numLeftMargin.Maximum = New Decimal(New Integer() {140, 0, 0, 0})
        Me.numLeftMargin.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLeftMargin.Name = "numLeftMargin"
        Me.numLeftMargin.Size = New System.Drawing.Size(40, 23)
        Me.numLeftMargin.TabIndex = 2
        Me.numLeftMargin.Value = New Decimal(New Integer() {88, 0, 0, 0})
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.numTopMarginChamp)
        Me.TabPage2.Controls.Add(Me.numLeftMarginChamp)
        Me.TabPage2.Controls.Add(Me.Viewer2)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.txtChamp)
        Me.TabPage2.Controls.Add(Me.lblDataFontChamp)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.btnFontChamp)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(804, 602)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "พิมพ์ชื่อแชมป์"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'numTopMarginChamp
        '
        Me.numTopMarginChamp.Location = New System.Drawing.Point(510, 34)
        Me.numTopMarginChamp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numTopMarginChamp.Name = "numTopMarginChamp"
        Me.numTopMarginChamp.Size = New System.Drawing.Size(40, 23)
        Me.numTopMarginChamp.TabIndex = 2
        Me.numTopMarginChamp.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'numLeftMarginChamp
        '
        Me.numLeftMarginChamp.Location = New System.Drawing.Point(510, 8)
        Me.numLeftMarginChamp.Maximum = New Decimal(New Integer() {140, 0, 0, 0})
        Me.numLeftMarginChamp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLeftMarginChamp.Name = "numLeftMarginChamp"
        Me.numLeftMarginChamp.Size = New System.Drawing.Size(40, 23)
        Me.numLeftMarginChamp.TabIndex = 1
        Me.numLeftMarginChamp.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Viewer2
        '
        Me.Viewer2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Viewer2.BackColor = System.Drawing.SystemColors.Control
        Me.Viewer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Viewer2.Document = New DataDynamics.ActiveReports.Document.Document("ARNet Document")
        Me.Viewer2.Location = New System.Drawing.Point(0, 106)
        Me.Viewer2.Name = "Viewer2"
        Me.Viewer2.ReportViewer.CurrentPage = 0
        Me.Viewer2.ReportViewer.MultiplePageCols = 3
        Me.Viewer2.ReportViewer.MultiplePageRows = 2
        Me.Viewer2.ReportViewer.ViewType = DataDynamics.ActiveReports.Viewer.ViewType.Normal
        Me.Viewer2.Size = New System.Drawing.Size(802, 493)
        Me.Viewer2.TabIndex = 4
        Me.Viewer2.TableOfContents.Text = "Table Of Contents"
        Me.Viewer2.TableOfContents.Width = 200
        Me.Viewer2.TabTitleLength = 35
        Me.Viewer2.Toolbar.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(555, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 16)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "มม."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "พิมพ์ชื่อแชมป์"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(555, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 16)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "มม."
        '
        'txtChamp
        '
        Me.txtChamp.Location = New System.Drawing.Point(124, 7)
        Me.txtChamp.Name = "txtChamp"
        Me.txtChamp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtChamp.Size = New System.Drawing.Size(290, 23)
        Me.txtChamp.TabIndex = 0
        Me.txtChamp.Text = "txtChamp"
        '
        'lblDataFontChamp
        '
        Me.lblDataFontChamp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDataFontChamp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDataFontChamp.Location = New System.Drawing.Point(426, 70)
        Me.lblDataFontChamp.Name = "lblDataFontChamp"
        Me.lblDataFontChamp.Size = New System.Drawing.Size(339, 30)
        Me.lblDataFontChamp.TabIndex = 23
        Me.lblDataFontChamp.Text = "lblDataFontChamp"
        Me.lblDataFontChamp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(430, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 16)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "ระยะขอบบน"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(423, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 16)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "ระยะขอบซ้าย"
        '
        'btnFontChamp
        '
        Me.btnFontChamp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFontChamp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFontChamp.Image = CType(resources.GetObject("btnFontChamp.Image"), System.Drawing.Image)
        Me.btnFontChamp.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFontChamp.Location = New System.Drawing.Point(766, 69)
        Me.btnFontChamp.Name = "btnFontChamp"
        Me.btnFontChamp.Size = New System.Drawing.Size(32, 32)
        Me.btnFontChamp.TabIndex = 3
        Me.btnFontChamp.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.itemPreview, Me.ToolStripSeparator1, Me.itemClose, Me.ToolStripSeparator2, Me.itemAbout})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(816, 52)
        Me.ToolStrip1.TabIndex = 11
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'itemPreview
        '
        Me.itemPreview.Image = CType(resources.GetObject("itemPreview.Image"), System.Drawing.Image)
        Me.itemPreview.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.itemPreview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.itemPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.itemPreview.Name = "itemPreview"
        Me.itemPreview.Size = New System.Drawing.Size(99, 49)
        Me.itemPreview.Text = "แสดงผลก่อนพิมพ์ F7"
        Me.itemPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'itemClose
        '
        Me.itemClose.Image = CType(resources.GetObject("itemClose.Image"), System.Drawing.Image)
        Me.itemClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.itemClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.itemClose.Name = "itemClose"
        Me.itemClose.Size = New System.Drawing.Size(80, 49)
        Me.itemClose.Text = "จบโปรแกรม F10"
        Me.itemClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'itemAbout
        '
        Me.itemAbout.Image = CType(resources.GetObject("itemAbout.Image"), System.Drawing.Image)
        Me.itemAbout.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.itemAbout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.itemAbout.Name = "itemAbout"
        Me.itemAbout.Size = New System.Drawing.Size(78, 49)
        Me.itemAbout.Text = "เกี่ยวกับผู้พัฒนา"
        Me.itemAbout.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.IsLink = True
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(190, 17)
        Me.ToolStripStatusLabel3.Text = "เว็บไซต์แจกฟรีโค้ดต้นฉบับ Visual Basic"
        '
        'frmPrintPostcard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 694)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmPrintPostcard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "โปรแกรมพิมพ์ไปรษณียบัตรทายผลฟุตบอลโลก 2018"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.tabMain.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.numTopMargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLeftMargin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.numTopMarginChamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLeftMarginChamp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSender As System.Windows.Forms.TextBox
    Friend WithEvents Viewer1 As DataDynamics.ActiveReports.Viewer.Viewer
    Friend WithEvents btnFont As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblDataFont As System.Windows.Forms.Label
    Friend WithEvents lblLeftMargin As System.Windows.Forms.Label
    Friend WithEvents lblTopMargin As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents numLeftMargin As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTopMargin As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTopMarginChamp As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLeftMarginChamp As System.Windows.Forms.NumericUpDown
    Friend WithEvents Viewer2 As DataDynamics.ActiveReports.Viewer.Viewer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtChamp As System.Windows.Forms.TextBox
    Friend WithEvents lblDataFontChamp As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnFontChamp As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents itemPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents itemClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents itemAbout As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel

End Class
