Imports System.IO.File

''' <summary>
''' Prints blank slips by sizing one slip in the Detail section and letting the report repeat it for
''' a fixed number of empty records. ReportStart reads the saved settings once: it sizes the page,
''' works out slip height and width, and places the logo. It also sets the text, fonts, widths,
''' ruled lines and border. It keeps SlipHeight for Detail_Format, which spaces the four ruled lines
''' and their labels for each slip. FetchData ends the data after ColumnCount times RowCount
''' records.
''' </summary>
Public Class arSlips
    ''' <summary>
    ''' LM is the left edge of the text area (the logo width, or 0), RM is the slip's right edge,
    ''' and TW is the width between them.
    ''' </summary>
    Dim RM, LM, TW As Single
    ''' <summary>
    ''' Computed when the report object is created, so settings changed after that do not change the
    ''' count.
    ''' </summary>
    Dim TotalSlips As Integer = My.Settings.ColumnCount * My.Settings.RowCount
    Dim SlipCount As Integer = 0
    Dim SlipHeight, SlipWidth As Single



    Private Sub arSlips_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.PageSettings.PaperWidth = My.Settings.PageSizeWidth
        Me.PageSettings.PaperHeight = My.Settings.PageSizeHeight
        Me.PageSettings.Gutter = 0
        Me.PageSettings.Margins.Top = My.Settings.PageMarginTop
        Me.PageSettings.Margins.Bottom = My.Settings.PageMarginBottom
        Me.PageSettings.Margins.Left = My.Settings.PageMarginLeft
        Me.PageSettings.Margins.Right = My.Settings.PageMarginRight
        Me.PrintWidth = My.Settings.PageSizeWidth - (My.Settings.PageMarginLeft + My.Settings.PageMarginRight)
        Me.Detail.ColumnCount = My.Settings.ColumnCount

        'SET THE HEIGHT OF THE SLIPS
        SlipHeight = Me.PageSettings.PaperHeight - (Me.PageSettings.Margins.Top + Me.PageSettings.Margins.Bottom)
        ' Example: an 11 in page with 0.5 in top and bottom margins and 4 rows gives 10 / 4 = 2.5
        ' in. The Detail keeps that full height. With the safety gap, the drawn slip shrinks to
        ' 2.4 in, leaving 0.1 in blank below each slip.
        SlipHeight = SlipHeight / My.Settings.RowCount
        Me.Detail.Height = SlipHeight
        If My.Settings.UseSafetyGap Then
            SlipHeight -= 0.1
            Me.Detail.ColumnSpacing = 0.1
        Else
            Me.Detail.ColumnSpacing = 0
        End If

        'SET THE WIDTH OF THE SLIPS
        If My.Settings.ColumnCount > 1 Then
            ' Example: 7.5 in print width, 3 columns and 0.1 in spacing give (7.5 - 2 * 0.1) / 3 =
            ' 2.4333 in per slip.
            SlipWidth = (Me.PrintWidth - (My.Settings.ColumnCount - 1) * Me.Detail.ColumnSpacing) / My.Settings.ColumnCount
        Else
            SlipWidth = Me.PrintWidth
        End If

        LM = 0
        RM = SlipWidth


        ' Clearing a path that no longer exists keeps Image.FromFile from being called on a
        ' missing file. This changes the setting itself, not just this run.
        If My.Settings.LogoPath <> "" AndAlso Not Exists(My.Settings.LogoPath) Then
            My.Settings.LogoPath = ""
        End If

        imgLogo.Left = 0
        imgLogo.Top = 0
        imgLogo.Height = SlipHeight
        If My.Settings.LogoPath <> "" Then
            imgLogo.Image = Image.FromFile(My.Settings.LogoPath)
            ' Keeps the image's aspect ratio at full slip height. Example: a 200 x 100 image at
            ' 2.4 in high becomes 4.8 in wide.
            imgLogo.Width = imgLogo.Height * (imgLogo.Image.Width / imgLogo.Image.Height)
            LM = imgLogo.Width
        Else
            LM = 0
        End If

        TW = RM - LM

        txtTitle.Top = 0
        txtTitle.Left = LM
        txtTitle.Width = TW

        shapeBorder.Top = 0
        shapeBorder.Left = 0
        shapeBorder.Height = SlipHeight
        shapeBorder.Width = SlipWidth

        txtTitle.Font = My.Settings.fontTitle
        txt1.Font = My.Settings.fontLines
        txt2.Font = My.Settings.fontLines
        txt3.Font = My.Settings.fontLines
        txt4.Font = My.Settings.fontLines
        txtKey.Font = My.Settings.fontLines

        txtFooter.Font = My.Settings.fontFooter

        txtTitle.Text = My.Settings.TextTitle
        txt1.Text = My.Settings.Text1
        txt2.Text = My.Settings.Text2
        txt3.Text = My.Settings.Text3
        txt4.Text = My.Settings.Text4
        txtFooter.Text = My.Settings.TextFooter

        txt1.Left = LM
        txt2.Left = LM
        txt3.Left = LM
        txt4.Left = LM
        txtFooter.Left = LM
        txtFooter.Width = TW
        ' Right-aligns the key note with its designer width of 0.8125 in.
        txtKey.Left = SlipWidth - txtKey.Width

        txt1.Width = TW
        txt2.Width = TW
        txt3.Width = TW
        txt4.Width = TW
        txtKey.Visible = My.Settings.ShowKeyChange

        Line1.X1 = LM
        Line2.X1 = LM
        Line3.X1 = LM
        Line4.X1 = LM
        Line1.X2 = SlipWidth
        Line2.X2 = SlipWidth
        Line3.X2 = SlipWidth
        Line4.X2 = SlipWidth

        ' A value outside 0 to 3 leaves the border as the designer set it: dashed, dark gray and
        ' visible.
        Select Case My.Settings.BorderStyle
            Case 0 'none
                shapeBorder.Visible = False
            Case 1 'black
                shapeBorder.Visible = True
                shapeBorder.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.Rectangle
                shapeBorder.LineColor = Color.Black
                shapeBorder.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
            Case 2 'rounded
                shapeBorder.Visible = True
                shapeBorder.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.RoundRect
                shapeBorder.LineColor = Color.Black
                shapeBorder.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
            Case 3 'gray dash
                shapeBorder.Visible = True
                shapeBorder.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.Rectangle
                shapeBorder.LineColor = Color.Silver
                shapeBorder.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        End Select
    End Sub

    ''' <summary>
    ''' Applies the left and right margins from the settings again at the start of every page.
    ''' </summary>
    Private Sub arSlips_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        Me.PageSettings.Margins.Left = My.Settings.PageMarginLeft
        Me.PageSettings.Margins.Right = My.Settings.PageMarginRight
    End Sub

    Private Sub ar_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
    End Sub

    Private Sub ar_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        SlipCount += 1
        ' This runs once per record. Call number TotalSlips + 1 ends the data, so exactly
        ' TotalSlips slips print; with zero rows or columns, the first call ends it.
        If SlipCount > TotalSlips Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim Yp, sh As Single

        Yp = txtTitle.Height
        ' Example: SlipHeight 2.4, title 0.1875 and footer 0.125 give sh = 2.0875 / 4 = 0.521875.
        ' Line4 then falls at 2.275, which is where the footer's top sits.
        sh = (SlipHeight - txtFooter.Height - Yp) / 4

        Line1.Y1 = Yp + sh : Line1.Y2 = Yp + sh
        Line2.Y1 = Yp + (sh * 2) : Line2.Y2 = Yp + (sh * 2)
        Line3.Y1 = Yp + (sh * 3) : Line3.Y2 = Yp + (sh * 3)
        Line4.Y1 = Yp + (sh * 4) : Line4.Y2 = Yp + (sh * 4)

        txt1.Height = sh
        txt2.Height = sh
        txt3.Height = sh
        txt4.Height = sh
        txtKey.Height = sh

        ' Each label box ends on its line, so its bottom-aligned text sits just above the rule.
        txt1.Top = Line1.Y1 - txt1.Height
        txt2.Top = Line2.Y1 - txt2.Height
        txt3.Top = Line3.Y1 - txt3.Height
        txt4.Top = Line4.Y1 - txt4.Height
        txtKey.Top = Line4.Y1 - txtKey.Height

        txtFooter.Top = SlipHeight - txtFooter.Height
    End Sub


End Class
