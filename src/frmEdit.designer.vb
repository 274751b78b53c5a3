<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEdit))
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.tcMain = New System.Windows.Forms.TabControl()
        Me.tpEffects = New System.Windows.Forms.TabPage()
        Me.tcEffects = New System.Windows.Forms.TabControl()
        Me.tpText = New System.Windows.Forms.TabPage()
        Me.cmdFooterFont = New System.Windows.Forms.Button()
        Me.cmdLinesFont = New System.Windows.Forms.Button()
        Me.cmdTitleFont = New System.Windows.Forms.Button()
        Me.cbShowKeyChange = New System.Windows.Forms.CheckBox()
        Me.txtFooter = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtLine4 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtLine3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtLine2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtLine1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tpLogo = New System.Windows.Forms.TabPage()
        Me.panelLogoPreview = New System.Windows.Forms.Panel()
        Me.txtLogoPath = New System.Windows.Forms.TextBox()
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.cmdSelectCustomLogo = New System.Windows.Forms.Button()
        Me.cmdSelectGenericLogo = New System.Windows.Forms.Button()
        Me.rbUseLogo = New System.Windows.Forms.RadioButton()
        Me.rbNoLogo = New System.Windows.Forms.RadioButton()
        Me.tpBorder = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbSafetyGap = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ddlBorderStyle = New System.Windows.Forms.ComboBox()
        Me.tpLayout = New System.Windows.Forms.TabPage()
        Me.lblSPP = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.trackbarRows = New System.Windows.Forms.TrackBar()
        Me.trackbarColumns = New System.Windows.Forms.TrackBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.panelLayoutPreview = New System.Windows.Forms.Panel()
        Me.tpPage = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtPageSizeHeight = New System.Windows.Forms.TextBox()
        Me.txtPageSizeWidth = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtPageMarginBottom = New System.Windows.Forms.TextBox()
        Me.txtPageMarginRight = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPageMarginLeft = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtPageMarginTop = New System.Windows.Forms.TextBox()
        Me.cmdRestorePageDefaults = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ofdImage = New System.Windows.Forms.OpenFileDialog()
        Me.tcMain.SuspendLayout()
        Me.tpEffects.SuspendLayout()
        Me.tcEffects.SuspendLayout()
        Me.tpText.SuspendLayout()
        Me.tpLogo.SuspendLayout()
        Me.panelLogoPreview.SuspendLayout()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpBorder.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpLayout.SuspendLayout()
        CType(Me.trackbarRows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackbarColumns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpPage.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(435, 379)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 0
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(354, 379)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'tcMain
        '
        Me.tcMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcMain.Controls.Add(Me.tpEffects)
        Me.tcMain.Controls.Add(Me.tpLayout)
        Me.tcMain.Controls.Add(Me.tpPage)
        Me.tcMain.Location = New System.Drawing.Point(12, 12)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(498, 361)
        Me.tcMain.TabIndex = 2
        '
        'tpEffects
        '
        Me.tpEffects.BackColor = System.Drawing.SystemColors.Control
        Me.tpEffects.Controls.Add(Me.tcEffects)
        Me.tpEffects.Location = New System.Drawing.Point(4, 22)
        Me.tpEffects.Name = "tpEffects"
        Me.tpEffects.Padding = New System.Windows.Forms.Padding(3)
        Me.tpEffects.Size = New System.Drawing.Size(490, 335)
        Me.tpEffects.TabIndex = 0
        Me.tpEffects.Text = "Effects"
        '
        'tcEffects
        '
        Me.tcEffects.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcEffects.Controls.Add(Me.tpText)
        Me.tcEffects.Controls.Add(Me.tpLogo)
        Me.tcEffects.Controls.Add(Me.tpBorder)
        Me.tcEffects.Location = New System.Drawing.Point(6, 6)
        Me.tcEffects.Name = "tcEffects"
        Me.tcEffects.SelectedIndex = 0
        Me.tcEffects.Size = New System.Drawing.Size(478, 323)
        Me.tcEffects.TabIndex = 0
        '
        'tpText
        '
        Me.tpText.Controls.Add(Me.cmdFooterFont)
        Me.tpText.Controls.Add(Me.cmdLinesFont)
        Me.tpText.Controls.Add(Me.cmdTitleFont)
        Me.tpText.Controls.Add(Me.cbShowKeyChange)
        Me.tpText.Controls.Add(Me.txtFooter)
        Me.tpText.Controls.Add(Me.Label9)
        Me.tpText.Controls.Add(Me.txtLine4)
        Me.tpText.Controls.Add(Me.Label8)
        Me.tpText.Controls.Add(Me.txtLine3)
        Me.tpText.Controls.Add(Me.Label7)
        Me.tpText.Controls.Add(Me.txtLine2)
        Me.tpText.Controls.Add(Me.Label6)
        Me.tpText.Controls.Add(Me.txtLine1)
        Me.tpText.Controls.Add(Me.Label5)
        Me.tpText.Controls.Add(Me.txtTitle)
        Me.tpText.Controls.Add(Me.Label4)
        Me.tpText.Location = New System.Drawing.Point(4, 22)
        Me.tpText.Name = "tpText"
        Me.tpText.Padding = New System.Windows.Forms.Padding(3)
        Me.tpText.Size = New System.Drawing.Size(470, 297)
        Me.tpText.TabIndex = 0
        Me.tpText.Text = "Text"
        Me.tpText.UseVisualStyleBackColor = True
        '
        'cmdFooterFont
        '
        Me.cmdFooterFont.Location = New System.Drawing.Point(338, 204)
        Me.cmdFooterFont.Name = "cmdFooterFont"
        Me.cmdFooterFont.Size = New System.Drawing.Size(75, 23)
        Me.cmdFooterFont.TabIndex = 16
        Me.cmdFooterFont.Text = "Footer Font"
        Me.cmdFooterFont.UseVisualStyleBackColor = True
        '
        'cmdLinesFont
        '
        Me.cmdLinesFont.Location = New System.Drawing.Point(338, 56)
        Me.cmdLinesFont.Name = "cmdLinesFont"
        Me.cmdLinesFont.Size = New System.Drawing.Size(75, 23)
        Me.cmdLinesFont.TabIndex = 15
        Me.cmdLinesFont.Text = "Lines Font"
        Me.cmdLinesFont.UseVisualStyleBackColor = True
        '
        'cmdTitleFont
        '
        Me.cmdTitleFont.Location = New System.Drawing.Point(338, 29)
        Me.cmdTitleFont.Name = "cmdTitleFont"
        Me.cmdTitleFont.Size = New System.Drawing.Size(75, 23)
        Me.cmdTitleFont.TabIndex = 14
        Me.cmdTitleFont.Text = "Title Font"
        Me.cmdTitleFont.UseVisualStyleBackColor = True
        '
        'cbShowKeyChange
        '
        Me.cbShowKeyChange.AutoSize = True
        Me.cbShowKeyChange.Location = New System.Drawing.Point(93, 162)
        Me.cbShowKeyChange.Name = "cbShowKeyChange"
        Me.cbShowKeyChange.Size = New System.Drawing.Size(196, 17)
        Me.cbShowKeyChange.TabIndex = 12
        Me.cbShowKeyChange.Text = "Show ""Key +/-"" field at end of line 4"
        Me.cbShowKeyChange.UseVisualStyleBackColor = True
        '
        'txtFooter
        '
        Me.txtFooter.Location = New System.Drawing.Point(93, 207)
        Me.txtFooter.Name = "txtFooter"
        Me.txtFooter.Size = New System.Drawing.Size(205, 20)
        Me.txtFooter.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(34, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Footer"
        '
        'txtLine4
        '
        Me.txtLine4.Location = New System.Drawing.Point(93, 136)
        Me.txtLine4.Name = "txtLine4"
        Me.txtLine4.Size = New System.Drawing.Size(135, 20)
        Me.txtLine4.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(34, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Line 4"
        '
        'txtLine3
        '
        Me.txtLine3.Location = New System.Drawing.Point(93, 110)
        Me.txtLine3.Name = "txtLine3"
        Me.txtLine3.Size = New System.Drawing.Size(135, 20)
        Me.txtLine3.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(34, 113)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Line 3"
        '
        'txtLine2
        '
        Me.txtLine2.Location = New System.Drawing.Point(93, 84)
        Me.txtLine2.Name = "txtLine2"
        Me.txtLine2.Size = New System.Drawing.Size(135, 20)
        Me.txtLine2.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(34, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Line 2"
        '
        'txtLine1
        '
        Me.txtLine1.Location = New System.Drawing.Point(93, 58)
        Me.txtLine1.Name = "txtLine1"
        Me.txtLine1.Size = New System.Drawing.Size(135, 20)
        Me.txtLine1.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(34, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Line 1"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(93, 32)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(205, 20)
        Me.txtTitle.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Slip Title"
        '
        'tpLogo
        '
        Me.tpLogo.Controls.Add(Me.panelLogoPreview)
        Me.tpLogo.Controls.Add(Me.rbUseLogo)
        Me.tpLogo.Controls.Add(Me.rbNoLogo)
        Me.tpLogo.Location = New System.Drawing.Point(4, 22)
        Me.tpLogo.Name = "tpLogo"
        Me.tpLogo.Padding = New System.Windows.Forms.Padding(3)
        Me.tpLogo.Size = New System.Drawing.Size(470, 297)
        Me.tpLogo.TabIndex = 1
        Me.tpLogo.Text = "Logo"
        Me.tpLogo.UseVisualStyleBackColor = True
        '
        'panelLogoPreview
        '
        Me.panelLogoPreview.Controls.Add(Me.txtLogoPath)
        Me.panelLogoPreview.Controls.Add(Me.imgLogo)
        Me.panelLogoPreview.Controls.Add(Me.cmdSelectCustomLogo)
        Me.panelLogoPreview.Controls.Add(Me.cmdSelectGenericLogo)
        Me.panelLogoPreview.Location = New System.Drawing.Point(6, 62)
        Me.panelLogoPreview.Name = "panelLogoPreview"
        Me.panelLogoPreview.Size = New System.Drawing.Size(458, 229)
        Me.panelLogoPreview.TabIndex = 6
        '
        'txtLogoPath
        '
        Me.txtLogoPath.Location = New System.Drawing.Point(16, 15)
        Me.txtLogoPath.Name = "txtLogoPath"
        Me.txtLogoPath.ReadOnly = True
        Me.txtLogoPath.Size = New System.Drawing.Size(30, 20)
        Me.txtLogoPath.TabIndex = 4
        Me.txtLogoPath.Visible = False
        '
        'imgLogo
        '
        Me.imgLogo.Location = New System.Drawing.Point(52, 15)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(191, 203)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgLogo.TabIndex = 5
        Me.imgLogo.TabStop = False
        '
        'cmdSelectCustomLogo
        '
        Me.cmdSelectCustomLogo.Location = New System.Drawing.Point(274, 53)
        Me.cmdSelectCustomLogo.Name = "cmdSelectCustomLogo"
        Me.cmdSelectCustomLogo.Size = New System.Drawing.Size(140, 23)
        Me.cmdSelectCustomLogo.TabIndex = 2
        Me.cmdSelectCustomLogo.Text = "Select Custom Logo"
        Me.cmdSelectCustomLogo.UseVisualStyleBackColor = True
        '
        'cmdSelectGenericLogo
        '
        Me.cmdSelectGenericLogo.Location = New System.Drawing.Point(274, 24)
        Me.cmdSelectGenericLogo.Name = "cmdSelectGenericLogo"
        Me.cmdSelectGenericLogo.Size = New System.Drawing.Size(139, 23)
        Me.cmdSelectGenericLogo.TabIndex = 3
        Me.cmdSelectGenericLogo.Text = "Select Generic Logo"
        Me.cmdSelectGenericLogo.UseVisualStyleBackColor = True
        '
        'rbUseLogo
        '
        Me.rbUseLogo.AutoSize = True
        Me.rbUseLogo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbUseLogo.Location = New System.Drawing.Point(45, 40)
        Me.rbUseLogo.Name = "rbUseLogo"
        Me.rbUseLogo.Size = New System.Drawing.Size(127, 18)
        Me.rbUseLogo.TabIndex = 1
        Me.rbUseLogo.TabStop = True
        Me.rbUseLogo.Text = "Use Selected Image"
        Me.rbUseLogo.UseVisualStyleBackColor = True
        '
        'rbNoLogo
        '
        Me.rbNoLogo.AutoSize = True
        Me.rbNoLogo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbNoLogo.Location = New System.Drawing.Point(45, 16)
        Me.rbNoLogo.Name = "rbNoLogo"
        Me.rbNoLogo.Size = New System.Drawing.Size(72, 18)
        Me.rbNoLogo.TabIndex = 0
        Me.rbNoLogo.TabStop = True
        Me.rbNoLogo.Text = "No Logo"
        Me.rbNoLogo.UseVisualStyleBackColor = True
        '
        'tpBorder
        '
        Me.tpBorder.Controls.Add(Me.GroupBox2)
        Me.tpBorder.Controls.Add(Me.GroupBox1)
        Me.tpBorder.Location = New System.Drawing.Point(4, 22)
        Me.tpBorder.Name = "tpBorder"
        Me.tpBorder.Size = New System.Drawing.Size(470, 297)
        Me.tpBorder.TabIndex = 2
        Me.tpBorder.Text = "Border"
        Me.tpBorder.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbSafetyGap)
        Me.GroupBox2.Location = New System.Drawing.Point(33, 93)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(392, 48)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Safety Gap"
        '
        'cbSafetyGap
        '
        Me.cbSafetyGap.AutoSize = True
        Me.cbSafetyGap.Location = New System.Drawing.Point(31, 19)
        Me.cbSafetyGap.Name = "cbSafetyGap"
        Me.cbSafetyGap.Size = New System.Drawing.Size(291, 17)
        Me.cbSafetyGap.TabIndex = 0
        Me.cbSafetyGap.Text = "Add tenth of an inch gap between slips for easier cutting"
        Me.cbSafetyGap.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ddlBorderStyle)
        Me.GroupBox1.Location = New System.Drawing.Point(33, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 48)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Border Style"
        '
        'ddlBorderStyle
        '
        Me.ddlBorderStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlBorderStyle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ddlBorderStyle.FormattingEnabled = True
        Me.ddlBorderStyle.Items.AddRange(New Object() {"No Border", "Solid Border", "Solid Border with rounded corners", "Light gray dash line for use as a cutting guide"})
        Me.ddlBorderStyle.Location = New System.Drawing.Point(31, 20)
        Me.ddlBorderStyle.Name = "ddlBorderStyle"
        Me.ddlBorderStyle.Size = New System.Drawing.Size(331, 21)
        Me.ddlBorderStyle.TabIndex = 0
        '
        'tpLayout
        '
        Me.tpLayout.BackColor = System.Drawing.SystemColors.Control
        Me.tpLayout.Controls.Add(Me.lblSPP)
        Me.tpLayout.Controls.Add(Me.Label3)
        Me.tpLayout.Controls.Add(Me.trackbarRows)
        Me.tpLayout.Controls.Add(Me.trackbarColumns)
        Me.tpLayout.Controls.Add(Me.Label2)
        Me.tpLayout.Controls.Add(Me.Label1)
        Me.tpLayout.Controls.Add(Me.panelLayoutPreview)
        Me.tpLayout.Location = New System.Drawing.Point(4, 22)
        Me.tpLayout.Name = "tpLayout"
        Me.tpLayout.Padding = New System.Windows.Forms.Padding(3)
        Me.tpLayout.Size = New System.Drawing.Size(490, 335)
        Me.tpLayout.TabIndex = 1
        Me.tpLayout.Text = "Layout"
        '
        'lblSPP
        '
        Me.lblSPP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSPP.Location = New System.Drawing.Point(384, 176)
        Me.lblSPP.Name = "lblSPP"
        Me.lblSPP.Size = New System.Drawing.Size(74, 13)
        Me.lblSPP.TabIndex = 8
        Me.lblSPP.Text = "lblSPP"
        Me.lblSPP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(384, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Slips per page"
        '
        'trackbarRows
        '
        Me.trackbarRows.LargeChange = 2
        Me.trackbarRows.Location = New System.Drawing.Point(97, 90)
        Me.trackbarRows.Maximum = 7
        Me.trackbarRows.Minimum = 4
        Me.trackbarRows.Name = "trackbarRows"
        Me.trackbarRows.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trackbarRows.Size = New System.Drawing.Size(45, 229)
        Me.trackbarRows.TabIndex = 6
        Me.trackbarRows.Value = 4
        '
        'trackbarColumns
        '
        Me.trackbarColumns.LargeChange = 1
        Me.trackbarColumns.Location = New System.Drawing.Point(148, 15)
        Me.trackbarColumns.Maximum = 3
        Me.trackbarColumns.Minimum = 2
        Me.trackbarColumns.Name = "trackbarColumns"
        Me.trackbarColumns.Size = New System.Drawing.Size(200, 45)
        Me.trackbarColumns.TabIndex = 5
        Me.trackbarColumns.Value = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(88, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Rows"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(88, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Columns"
        '
        'panelLayoutPreview
        '
        Me.panelLayoutPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelLayoutPreview.BackColor = System.Drawing.Color.White
        Me.panelLayoutPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelLayoutPreview.Location = New System.Drawing.Point(148, 60)
        Me.panelLayoutPreview.Name = "panelLayoutPreview"
        Me.panelLayoutPreview.Size = New System.Drawing.Size(200, 259)
        Me.panelLayoutPreview.TabIndex = 2
        '
        'tpPage
        '
        Me.tpPage.BackColor = System.Drawing.SystemColors.Control
        Me.tpPage.Controls.Add(Me.GroupBox5)
        Me.tpPage.Location = New System.Drawing.Point(4, 22)
        Me.tpPage.Name = "tpPage"
        Me.tpPage.Size = New System.Drawing.Size(490, 335)
        Me.tpPage.TabIndex = 2
        Me.tpPage.Text = "Page"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.cmdRestorePageDefaults)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox5.Location = New System.Drawing.Point(49, 37)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(392, 229)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Page Setup (in inches)"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.BackColor = System.Drawing.Color.DimGray
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(6, 191)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(232, 32)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "Note: Some printers have margin minimums.  Remember to test print a single page f" & _
            "irst."
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtPageSizeHeight)
        Me.GroupBox7.Controls.Add(Me.txtPageSizeWidth)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(376, 48)
        Me.GroupBox7.TabIndex = 14
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Paper Size"
        '
        'txtPageSizeHeight
        '
        Me.txtPageSizeHeight.Location = New System.Drawing.Point(224, 16)
        Me.txtPageSizeHeight.Name = "txtPageSizeHeight"
        Me.txtPageSizeHeight.Size = New System.Drawing.Size(40, 20)
        Me.txtPageSizeHeight.TabIndex = 2
        '
        'txtPageSizeWidth
        '
        Me.txtPageSizeWidth.Location = New System.Drawing.Point(112, 16)
        Me.txtPageSizeWidth.Name = "txtPageSizeWidth"
        Me.txtPageSizeWidth.Size = New System.Drawing.Size(40, 20)
        Me.txtPageSizeWidth.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(184, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 16)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Height"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(72, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 16)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Width"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtPageMarginBottom)
        Me.GroupBox6.Controls.Add(Me.txtPageMarginRight)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.txtPageMarginLeft)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.txtPageMarginTop)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(376, 104)
        Me.GroupBox6.TabIndex = 13
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Margins"
        '
        'txtPageMarginBottom
        '
        Me.txtPageMarginBottom.Location = New System.Drawing.Point(168, 64)
        Me.txtPageMarginBottom.Name = "txtPageMarginBottom"
        Me.txtPageMarginBottom.Size = New System.Drawing.Size(40, 20)
        Me.txtPageMarginBottom.TabIndex = 6
        '
        'txtPageMarginRight
        '
        Me.txtPageMarginRight.Location = New System.Drawing.Point(232, 40)
        Me.txtPageMarginRight.Name = "txtPageMarginRight"
        Me.txtPageMarginRight.Size = New System.Drawing.Size(40, 20)
        Me.txtPageMarginRight.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(64, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Left"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(272, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Right"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtPageMarginLeft
        '
        Me.txtPageMarginLeft.Location = New System.Drawing.Point(104, 40)
        Me.txtPageMarginLeft.Name = "txtPageMarginLeft"
        Me.txtPageMarginLeft.Size = New System.Drawing.Size(40, 20)
        Me.txtPageMarginLeft.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(128, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 16)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Top"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(128, 64)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 16)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Bottom"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPageMarginTop
        '
        Me.txtPageMarginTop.Location = New System.Drawing.Point(168, 16)
        Me.txtPageMarginTop.Name = "txtPageMarginTop"
        Me.txtPageMarginTop.Size = New System.Drawing.Size(40, 20)
        Me.txtPageMarginTop.TabIndex = 3
        '
        'cmdRestorePageDefaults
        '
        Me.cmdRestorePageDefaults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRestorePageDefaults.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdRestorePageDefaults.Location = New System.Drawing.Point(256, 200)
        Me.cmdRestorePageDefaults.Name = "cmdRestorePageDefaults"
        Me.cmdRestorePageDefaults.Size = New System.Drawing.Size(128, 23)
        Me.cmdRestorePageDefaults.TabIndex = 8
        Me.cmdRestorePageDefaults.Text = "Restore Page Defaults"
        '
        'ofdImage
        '
        Me.ofdImage.Filter = "Image Files (GIF,JPG,PNG)|*.gif;*.jpg;*.png"
        Me.ofdImage.Title = "Open Image File"
        '
        'frmEdit
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(522, 414)
        Me.Controls.Add(Me.tcMain)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Generate / Edit Slips"
        Me.tcMain.ResumeLayout(False)
        Me.tpEffects.ResumeLayout(False)
        Me.tcEffects.ResumeLayout(False)
        Me.tpText.ResumeLayout(False)
        Me.tpText.PerformLayout()
        Me.tpLogo.ResumeLayout(False)
        Me.tpLogo.PerformLayout()
        Me.panelLogoPreview.ResumeLayout(False)
        Me.panelLogoPreview.PerformLayout()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpBorder.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.tpLayout.ResumeLayout(False)
        Me.tpLayout.PerformLayout()
        CType(Me.trackbarRows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackbarColumns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpPage.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents tcMain As System.Windows.Forms.TabControl
    Friend WithEvents tpEffects As System.Windows.Forms.TabPage
    Friend WithEvents tpLayout As System.Windows.Forms.TabPage
    Friend WithEvents tpPage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPageSizeHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtPageSizeWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPageMarginBottom As System.Windows.Forms.TextBox
    Friend WithEvents txtPageMarginRight As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtPageMarginLeft As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtPageMarginTop As System.Windows.Forms.TextBox
    Friend WithEvents cmdRestorePageDefaults As System.Windows.Forms.Button
    Friend WithEvents panelLayoutPreview As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents trackbarRows As System.Windows.Forms.TrackBar
    Friend WithEvents trackbarColumns As System.Windows.Forms.TrackBar
    Friend WithEvents lblSPP As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tcEffects As System.Windows.Forms.TabControl
    Friend WithEvents tpText As System.Windows.Forms.TabPage
    Friend WithEvents tpLogo As System.Windows.Forms.TabPage
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtFooter As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtLine4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtLine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbShowKeyChange As System.Windows.Forms.CheckBox
    Friend WithEvents rbNoLogo As System.Windows.Forms.RadioButton
    Friend WithEvents rbUseLogo As System.Windows.Forms.RadioButton
    Friend WithEvents cmdTitleFont As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents cmdFooterFont As System.Windows.Forms.Button
    Friend WithEvents cmdLinesFont As System.Windows.Forms.Button
    Friend WithEvents txtLogoPath As System.Windows.Forms.TextBox
    Friend WithEvents cmdSelectGenericLogo As System.Windows.Forms.Button
    Friend WithEvents cmdSelectCustomLogo As System.Windows.Forms.Button
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents panelLogoPreview As System.Windows.Forms.Panel
    Friend WithEvents ofdImage As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tpBorder As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbSafetyGap As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ddlBorderStyle As System.Windows.Forms.ComboBox

End Class
