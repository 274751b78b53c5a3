''' <summary>
''' Runs the slip report against the program's settings and checks the controls laid out on the
''' first page: positions, sizes, texts, borders, logo and key field. The settings field reloads the
''' defaults when the class is built, and xUnit builds a new instance for each test. Each test
''' changes settings first and then calls RunSlips, so the report reads the changed values.
''' </summary>
Public Class SlipsReportTests
    Private ReadOnly settings As MySettings = FreshSettings()

    <Fact>
    Public Sub DefaultsGiveOnePageOfEightSlipsWithTextsAndRuledLines()
        Dim document As SectionDocument = RunSlips()

        Assert.Single(document.Pages)
        Dim page As Page = document.Pages(0)
        Dim titles As List(Of ARControl) = Named(page, "txtTitle")
        Assert.Equal(8, titles.Count)
        ' 8.5 x 11 with 0.25 margins: slips 4 in wide and 10.5 / 4 in high, down the first column first.
        Dim lefts() As Double = {0.25, 4.25}, tops() As Double = {0.25, 2.875, 5.5, 8.125}
        For i As Integer = 0 To 7
            ' i \ 4 picks the column and i Mod 4 the row, so i = 5 is column 1, row 1: left 4.25
            ' and top 2.875.
            Assert.Equal(lefts(i \ 4), titles(i).Left, 4)
            Assert.Equal(tops(i Mod 4), titles(i).Top, 4)
            Assert.Equal(4.0, titles(i).Width, 4)
            Assert.Equal(settings.TextTitle, CType(titles(i), TextBox).Text)
        Next

        ' The first slip: four lines between title and footer, each label ending on its line.
        Dim spacing As Double = (2.625 - 0.125 - 0.1875) / 4
        Dim labels() As String = {settings.Text1, settings.Text2, settings.Text3, settings.Text4}
        For n As Integer = 1 To 4
            Dim rule As Line = CType(Named(page, "Line" & n)(0), Line)
            ' Spacing is (2.625 - 0.125 - 0.1875) / 4 = 0.578125, so Line1 lies at 0.25 + 0.1875 +
            ' 0.578125 = 1.015625.
            Assert.Equal(0.25 + 0.1875 + spacing * n, rule.Y1, 4)
            Assert.Equal(rule.Y1, rule.Y2, 4)
            Assert.Equal(0.25, rule.X1, 4)
            Assert.Equal(4.25, rule.X2, 4)
            Dim label As TextBox = CType(Named(page, "txt" & n)(0), TextBox)
            Assert.Equal(labels(n - 1), label.Text)
            ' The label's bottom edge sits on its rule.
            Assert.Equal(rule.Y1, label.Top + label.Height, 4)
        Next
        Dim footer As TextBox = CType(Named(page, "txtFooter")(0), TextBox)
        Assert.Equal(settings.TextFooter, footer.Text)
        ' The footer's top is the slip's bottom (0.25 + 2.625) less 0.125, so 2.75.
        Assert.Equal(0.25 + 2.625 - 0.125, footer.Top, 4)
        Dim key As ARControl = Named(page, "txtKey")(0)
        ' The key field ends at the slip's right edge, so its left is 4.25 - 0.8125 = 3.4375.
        Assert.Equal(4.25 - 0.8125, key.Left, 4)
    End Sub

    <Fact>
    Public Sub ThreeBySevenWithSafetyGapGivesNarrowerSlipsAndShorterBorders()
        settings.ColumnCount = 3
        settings.RowCount = 7
        settings.UseSafetyGap = True

        Dim document As SectionDocument = RunSlips()

        Assert.Single(document.Pages)
        Dim borders As List(Of ARControl) = Named(document.Pages(0), "shapeBorder")
        Assert.Equal(21, borders.Count)
        ' The two gaps come out of the 8 in width, so each slip is 7.8 / 3 = 2.6 wide; each is
        ' 10.5 / 7 = 1.5 high less the 0.1 gap.
        Dim width As Double = (8 - 2 * 0.1) / 3
        For i As Integer = 0 To 20
            Assert.Equal(width, borders(i).Width, 4)
            Assert.Equal(1.5 - 0.1, borders(i).Height, 4)
            ' The column step is width + gap = 2.7, so i = 8 lands at column 1, row 1: left 2.95,
            ' top 1.75.
            Assert.Equal(0.25 + (i \ 7) * (width + 0.1), borders(i).Left, 4)
            Assert.Equal(0.25 + (i Mod 7) * 1.5, borders(i).Top, 4)
        Next
    End Sub

    <Fact>
    Public Sub RowsThatFillThePageExactlyStayOnItDespiteSingleRounding()
        ' This leaves 10 in for 7 rows of 10 / 7 in; summed as Single they may come out a little
        ' over 10 in.
        settings.PageMarginTop = 0.5 : settings.PageMarginBottom = 0.5
        settings.RowCount = 7

        Dim document As SectionDocument = RunSlips()

        Assert.Single(document.Pages)
        Assert.Equal(14, Named(document.Pages(0), "txtTitle").Count)
    End Sub

    <Theory>
    <InlineData(1, ShapeType.Rectangle, "Black", LineStyle.Solid)>
    <InlineData(2, ShapeType.RoundRect, "Black", LineStyle.Solid)>
    <InlineData(3, ShapeType.Rectangle, "Silver", LineStyle.Dash)>
    Public Sub BorderStylesDrawTheChosenBorder(ByVal style As Integer, ByVal shape As ShapeType, ByVal color As String, ByVal line As LineStyle)
        ' The numbers map as 1 black solid rectangle, 2 black solid rounded rectangle and 3 silver
        ' dashed rectangle, while 0 (below) hides the border.
        settings.BorderStyle = style

        Dim border As Shape = CType(Named(RunSlips().Pages(0), "shapeBorder")(0), Shape)

        Assert.Equal(shape, border.Style)
        ' ToArgb compares only the colour value, because Color equality also compares names.
        Assert.Equal(Drawing.Color.FromName(color).ToArgb(), border.LineColor.ToArgb())
        Assert.Equal(line, border.LineStyle)
    End Sub

    <Fact>
    Public Sub NoBorderStyleHidesTheBorder()
        settings.BorderStyle = 0

        Assert.Empty(Named(RunSlips().Pages(0), "shapeBorder"))
    End Sub

    <Fact>
    Public Sub LogoPushesTheTextRightAndAMissingLogoIsCleared()
        ' The image is 100 x 200, so at the slip height of 2.625 it is 1.3125 wide, which moves
        ' the title right by that amount and narrows it to 2.6875.
        settings.LogoPath = MakeImage(100, 200)

        Dim page As Page = RunSlips().Pages(0)

        Dim logo As Picture = CType(Named(page, "imgLogo")(0), Picture)
        Assert.NotNull(logo.Image)
        Assert.Equal(2.625, logo.Height, 4)
        Assert.Equal(2.625 / 2, logo.Width, 4)
        Dim title As ARControl = Named(page, "txtTitle")(0)
        Assert.Equal(0.25 + 2.625 / 2, title.Left, 4)
        Assert.Equal(4 - 2.625 / 2, title.Width, 4)

        ' The path does not exist, so the report clears LogoPath and the title goes back to the
        ' margin.
        settings.LogoPath = settings.LogoPath & ".gone"
        page = RunSlips().Pages(0)

        Assert.Equal("", settings.LogoPath)
        Assert.Equal(0.25, Named(page, "txtTitle")(0).Left, 4)
    End Sub

    <Fact>
    Public Sub KeyFieldHiddenWhenShowKeyChangeIsOff()
        settings.ShowKeyChange = False

        Assert.Empty(Named(RunSlips().Pages(0), "txtKey"))
    End Sub
End Class
