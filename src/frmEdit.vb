Public Class frmEdit

    ''' <summary>
    ''' Fonts picked in the dialog are kept here, not in My.Settings, until OK copies them in
    ''' SaveToSettings, so Cancel leaves the saved fonts as they were.
    ''' </summary>
    Dim fontTitle As Font, fontLines As Font, fontFooter As Font

    ''' <summary>
    ''' Fills every tab's controls from My.Settings. The trackbars take only 2 to 3 columns and 4 to
    ''' 7 rows, and the TrackBar throws if a stored count falls outside those ranges.
    ''' </summary>
    Private Sub frmEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Page tab
        txtPageMarginBottom.Text = My.Settings.PageMarginBottom
        txtPageMarginLeft.Text = My.Settings.PageMarginLeft
        txtPageMarginRight.Text = My.Settings.PageMarginRight
        txtPageMarginTop.Text = My.Settings.PageMarginTop
        txtPageSizeHeight.Text = My.Settings.PageSizeHeight
        txtPageSizeWidth.Text = My.Settings.PageSizeWidth

        'Layout tab
        trackbarColumns.Value = My.Settings.ColumnCount
        trackbarRows.Value = My.Settings.RowCount

        'Text tab
        txtTitle.Text = My.Settings.TextTitle
        txtLine1.Text = My.Settings.Text1
        txtLine2.Text = My.Settings.Text2
        txtLine3.Text = My.Settings.Text3
        txtLine4.Text = My.Settings.Text4
        cbShowKeyChange.Checked = My.Settings.ShowKeyChange
        txtFooter.Text = My.Settings.TextFooter
        cmdFooterFont.Enabled = Licensed 'Footer font chooser only avilable in licensed edition

        fontTitle = My.Settings.fontTitle
        fontLines = My.Settings.fontLines
        fontFooter = My.Settings.fontFooter

        'Logos tab
        rbNoLogo.Checked = (My.Settings.LogoPath = "")
        rbUseLogo.Checked = (My.Settings.LogoPath <> "")
        panelLogoPreview.Visible = (My.Settings.LogoPath <> "")
        txtLogoPath.Text = My.Settings.LogoPath
        ' The preview loads from the stored path, whether or not the panel is visible.
        ShowLogo()

        'Border tab
        ddlBorderStyle.SelectedIndex = My.Settings.BorderStyle
        cbSafetyGap.Checked = My.Settings.UseSafetyGap

    End Sub


    ''' <summary>
    ''' The three font buttons share FontDialog1 and seed it with the current font. Choosing Cancel
    ''' in the dialog keeps the previous font.
    ''' </summary>
    Private Sub cmdTitleFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTitleFont.Click
        FontDialog1.Font = fontTitle
        If FontDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            fontTitle = FontDialog1.Font
        End If
    End Sub
    Private Sub cmdLinesFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLinesFont.Click
        FontDialog1.Font = fontLines
        If FontDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            fontLines = FontDialog1.Font
        End If
    End Sub
    Private Sub cmdFooterFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFooterFont.Click
        FontDialog1.Font = fontFooter
        If FontDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            fontFooter = FontDialog1.Font
        End If
    End Sub

    ''' <summary>
    ''' Only rbNoLogo drives the preview panel. Because the two buttons are exclusive, this handler
    ''' also runs when rbUseLogo is picked.
    ''' </summary>
    Private Sub rbNoLogo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNoLogo.CheckedChanged
        If rbNoLogo.Checked Then
            panelLogoPreview.Visible = False
        Else
            panelLogoPreview.Visible = True
        End If
    End Sub
    Private Sub rbUseLogo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbUseLogo.CheckedChanged

    End Sub
    ''' <summary>
    ''' Opens the picker in the Generic Logos folder under the program's start folder. The custom
    ''' button uses the same dialog but starts in My Pictures.
    ''' </summary>
    Private Sub cmdSelectGenericLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectGenericLogo.Click
        ofdImage.InitialDirectory = IO.Path.Combine(Application.StartupPath, "Generic Logos")
        If ofdImage.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            txtLogoPath.Text = ofdImage.FileName
            ShowLogo()
        End If
    End Sub
    Private Sub cmdSelectCustomLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectCustomLogo.Click
        ofdImage.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        If ofdImage.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            txtLogoPath.Text = ofdImage.FileName
            ShowLogo()
        End If
    End Sub
    ''' <summary>
    ''' The PictureBox loads the image itself from the path in the hidden txtLogoPath, which is the
    ''' only place the chosen path is kept.
    ''' </summary>
    Private Sub ShowLogo()
        imgLogo.ImageLocation = txtLogoPath.Text
    End Sub

    Private Sub trackbarColumns_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trackbarColumns.Scroll
        LayoutPreview()
    End Sub
    Private Sub trackbarRows_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trackbarRows.Scroll
        LayoutPreview()
    End Sub

    ''' <summary>
    ''' Draws a grid on the preview panel and shows the slip count. For 5 rows and 3 columns on the
    ''' 200 by 259 panel, cellheight is Int(259/5)=51 and cellwidth is Int(200/3)=66. That gives
    ''' rows at 51, 102, 153 and 204, columns at 66 and 132, and a label of 15.
    ''' </summary>
    Private Sub LayoutPreview()
        'Gui for showing slips per page
        Dim rows As Integer = trackbarRows.Value
        Dim columns As Integer = trackbarColumns.Value
        Dim cellheight As Integer = Int(panelLayoutPreview.Height / rows)
        Dim cellwidth As Integer = Int(panelLayoutPreview.Width / columns)
        ' Drawing goes straight to the screen through CreateGraphics, so the grid is redrawn on
        ' every scroll and whenever the Layout tab is selected.
        Using g As Graphics = panelLayoutPreview.CreateGraphics, pen As New Pen(Color.DarkGray, 1)
            g.Clear(Color.White)
            Dim i As Integer
            For i = 1 To rows - 1
                g.DrawLine(pen, 0, i * cellheight, panelLayoutPreview.Width, i * cellheight)
            Next
            For i = 1 To columns - 1
                g.DrawLine(pen, i * cellwidth, 0, i * cellwidth, panelLayoutPreview.Height)
            Next
        End Using
        lblSPP.Text = (rows * columns).ToString
    End Sub
    Private Sub tcMain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcMain.SelectedIndexChanged
        ' Index 1 is tpLayout, the second page added to tcMain.
        If tcMain.SelectedIndex = 1 Then 'Layout page
            LayoutPreview()
        End If
    End Sub
    ''' <summary>
    ''' The defaults are an 8.5 by 11 inch page with quarter-inch margins. The numbers become text
    ''' through implicit conversion.
    ''' </summary>
    Private Sub cmdRestorePageDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestorePageDefaults.Click
        txtPageSizeWidth.Text = 8.5
        txtPageSizeHeight.Text = 11
        txtPageMarginTop.Text = 0.25
        txtPageMarginBottom.Text = 0.25
        txtPageMarginLeft.Text = 0.25
        txtPageMarginRight.Text = 0.25
    End Sub
    ''' <summary>
    ''' OK writes every control back before the form is disposed. Cancel skips this step, so nothing
    ''' the user changed reaches My.Settings.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        SaveToSettings()
        Me.Dispose()
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only assigns values to My.Settings in memory. Nothing here calls My.Settings.Save.
    ''' </summary>
    Private Sub SaveToSettings()
        'Save setting made here to the global settings variables
        'Print page properties
        My.Settings.PageMarginBottom = txtPageMarginBottom.Text
        My.Settings.PageMarginLeft = txtPageMarginLeft.Text
        My.Settings.PageMarginRight = txtPageMarginRight.Text
        My.Settings.PageMarginTop = txtPageMarginTop.Text
        My.Settings.PageSizeHeight = txtPageSizeHeight.Text
        My.Settings.PageSizeWidth = txtPageSizeWidth.Text

        My.Settings.ColumnCount = trackbarColumns.Value
        My.Settings.RowCount = trackbarRows.Value

        My.Settings.TextTitle = txtTitle.Text
        My.Settings.Text1 = txtLine1.Text
        My.Settings.Text2 = txtLine2.Text
        My.Settings.Text3 = txtLine3.Text
        My.Settings.Text4 = txtLine4.Text
        My.Settings.ShowKeyChange = cbShowKeyChange.Checked
        My.Settings.TextFooter = txtFooter.Text

        My.Settings.fontTitle = fontTitle
        My.Settings.fontLines = fontLines
        My.Settings.fontFooter = fontFooter

        ' With No Logo checked, the empty string is stored even if a path was picked, so Load
        ' shows No Logo next time.
        If rbNoLogo.Checked Then
            My.Settings.LogoPath = ""
        Else
            My.Settings.LogoPath = txtLogoPath.Text

        End If

        ' The list index is stored directly as the border style number, so reordering the list
        ' items changes what every saved value means.
        My.Settings.BorderStyle = ddlBorderStyle.SelectedIndex
        My.Settings.UseSafetyGap = cbSafetyGap.Checked

    End Sub

   
End Class
