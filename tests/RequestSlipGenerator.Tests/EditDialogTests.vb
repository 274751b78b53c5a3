Public Class EditDialogTests
    Private ReadOnly settings As MySettings = FreshSettings()

    Private Shared Function ShowEdit() As frmEdit
        Dim dialog As New frmEdit
        dialog.Show()
        Return dialog
    End Function

    <Fact>
    Public Sub LoadFillsEveryTabFromTheSettings()
        settings.PageSizeWidth = 11 : settings.PageSizeHeight = 17
        settings.PageMarginTop = 0.5 : settings.PageMarginBottom = 0.4
        settings.PageMarginLeft = 0.3 : settings.PageMarginRight = 0.2
        settings.ColumnCount = 3 : settings.RowCount = 6
        settings.TextTitle = "T" : settings.Text1 = "A" : settings.Text2 = "B" : settings.Text3 = "C" : settings.Text4 = "D"
        settings.TextFooter = "F" : settings.ShowKeyChange = False
        settings.LogoPath = MakeImage(20, 10)
        settings.BorderStyle = 2 : settings.UseSafetyGap = True

        Using dialog As frmEdit = ShowEdit()
            Assert.Equal({"11", "17", "0.5", "0.4", "0.3", "0.2"},
                         {dialog.txtPageSizeWidth.Text, dialog.txtPageSizeHeight.Text, dialog.txtPageMarginTop.Text,
                          dialog.txtPageMarginBottom.Text, dialog.txtPageMarginLeft.Text, dialog.txtPageMarginRight.Text})
            Assert.Equal(3, dialog.trackbarColumns.Value)
            Assert.Equal(6, dialog.trackbarRows.Value)
            Assert.Equal({"T", "A", "B", "C", "D", "F"},
                         {dialog.txtTitle.Text, dialog.txtLine1.Text, dialog.txtLine2.Text, dialog.txtLine3.Text,
                          dialog.txtLine4.Text, dialog.txtFooter.Text})
            Assert.False(dialog.cbShowKeyChange.Checked)
            Assert.True(dialog.rbUseLogo.Checked)
            Assert.Equal(settings.LogoPath, dialog.txtLogoPath.Text)
            Assert.Equal(2, dialog.ddlBorderStyle.SelectedIndex)
            Assert.True(dialog.cbSafetyGap.Checked)
        End Using
    End Sub

    Private Shared Sub EditEveryTab(ByVal dialog As frmEdit)
        dialog.txtPageSizeHeight.Text = "14"
        dialog.txtPageMarginLeft.Text = "0.5"
        dialog.trackbarColumns.Value = 3
        dialog.trackbarRows.Value = 7
        dialog.txtTitle.Text = "New title"
        dialog.txtLine2.Text = "New line"
        dialog.cbShowKeyChange.Checked = False
        dialog.rbUseLogo.Checked = True
        dialog.txtLogoPath.Text = "logo.png"
        dialog.ddlBorderStyle.SelectedIndex = 1
        dialog.cbSafetyGap.Checked = True
    End Sub

    <Fact>
    Public Sub OkWritesTheEditedControlsBackAndCancelWritesNothing()
        Dim cancelled As frmEdit = ShowEdit()
        EditEveryTab(cancelled)
        cancelled.cmdCancel.PerformClick()

        Assert.True(cancelled.IsDisposed)
        Assert.Equal(11.0F, settings.PageSizeHeight)
        Assert.Equal(2, settings.ColumnCount)
        Assert.Equal("SONG REQUEST", settings.TextTitle)
        Assert.Equal("", settings.LogoPath)

        Dim accepted As frmEdit = ShowEdit()
        EditEveryTab(accepted)
        accepted.cmdOK.PerformClick()

        Assert.True(accepted.IsDisposed)
        Assert.Equal(14.0F, settings.PageSizeHeight)
        Assert.Equal(0.5F, settings.PageMarginLeft)
        Assert.Equal(3, settings.ColumnCount)
        Assert.Equal(7, settings.RowCount)
        Assert.Equal("New title", settings.TextTitle)
        Assert.Equal("New line", settings.Text2)
        Assert.False(settings.ShowKeyChange)
        Assert.Equal("logo.png", settings.LogoPath)
        Assert.Equal(1, settings.BorderStyle)
        Assert.True(settings.UseSafetyGap)
    End Sub

    <Fact>
    Public Sub RestorePageDefaultsPutsLetterSizeAndQuarterInchMarginsInTheFields()
        settings.PageSizeWidth = 5 : settings.PageSizeHeight = 7 : settings.PageMarginTop = 1

        Using dialog As frmEdit = ShowEdit()
            dialog.tcMain.SelectedTab = dialog.tpPage
            dialog.cmdRestorePageDefaults.PerformClick()

            Assert.Equal({"8.5", "11", "0.25", "0.25", "0.25", "0.25"},
                         {dialog.txtPageSizeWidth.Text, dialog.txtPageSizeHeight.Text, dialog.txtPageMarginTop.Text,
                          dialog.txtPageMarginBottom.Text, dialog.txtPageMarginLeft.Text, dialog.txtPageMarginRight.Text})
        End Using
    End Sub

    <Fact>
    Public Sub NoLogoStoresAnEmptyPathEvenWhenAPathWasChosen()
        settings.LogoPath = MakeImage(20, 10)

        Dim dialog As frmEdit = ShowEdit()
        dialog.rbNoLogo.Checked = True
        dialog.cmdOK.PerformClick()

        Assert.Equal("", settings.LogoPath)
    End Sub

    <Fact>
    Public Sub LayoutTabShowsRowsTimesColumnsSlipsPerPage()
        Using dialog As frmEdit = ShowEdit()
            dialog.trackbarColumns.Value = 3
            dialog.trackbarRows.Value = 5
            dialog.tcMain.SelectedIndex = 1

            Assert.Equal("15", dialog.lblSPP.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FooterFontIsDisabledInTheUnlicensedEdition()
        Using dialog As frmEdit = ShowEdit()
            Assert.False(dialog.cmdFooterFont.Enabled)
            Assert.True(dialog.cmdTitleFont.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Using about As New frmAbout
            about.Show()

            Dim version = GetType(frmAbout).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyInformationalVersionAttribute), False)
            Assert.Equal("Version " & CType(version(0), Reflection.AssemblyInformationalVersionAttribute).InformationalVersion, about.lblVersion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutOkFromTheMainMenuLeavesTheMainWindowEnabled()
        Using main As New frmMain
            main.Show()

            AnswerNextDialog(Of frmAbout)(Sub(about) about.cmdOK.PerformClick())
            main.mnuAbout.PerformClick()
            Assert.True(main.Enabled)
        End Using
    End Sub
End Class
