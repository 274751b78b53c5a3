<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class arSlips
	Inherits GrapeCity.ActiveReports.SectionReport

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private components As System.ComponentModel.IContainer
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(arSlips))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txt3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.shapeBorder = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.imgLogo = New GrapeCity.ActiveReports.SectionReportModel.Picture()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txt4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtTitle = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKey = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txt3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txt3, Me.txt1, Me.txt2, Me.Line1, Me.imgLogo, Me.Line2, Me.Line3, Me.txt4, Me.Line4, Me.txtTitle, Me.txtFooter, Me.txtKey, Me.shapeBorder})
        Me.Detail.Height = 1.041667!
        Me.Detail.Name = "Detail"
        '
        'txt3
        '
        Me.txt3.Border.BottomColor = System.Drawing.Color.Black
        Me.txt3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt3.Border.LeftColor = System.Drawing.Color.Black
        Me.txt3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt3.Border.RightColor = System.Drawing.Color.Black
        Me.txt3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt3.Border.TopColor = System.Drawing.Color.Black
        Me.txt3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt3.CanGrow = False
        Me.txt3.Height = 0.2!
        Me.txt3.Left = 1.125!
        Me.txt3.MultiLine = False
        Me.txt3.Name = "txt3"
        Me.txt3.Style = "ddo-char-set: 0; font-size: 9pt; white-space: nowrap; vertical-align: bottom; "
        Me.txt3.Text = "txt3"
        Me.txt3.Top = 0.5625!
        Me.txt3.Width = 1.0!
        '
        'txt1
        '
        Me.txt1.Border.BottomColor = System.Drawing.Color.Black
        Me.txt1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt1.Border.LeftColor = System.Drawing.Color.Black
        Me.txt1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt1.Border.RightColor = System.Drawing.Color.Black
        Me.txt1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt1.Border.TopColor = System.Drawing.Color.Black
        Me.txt1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt1.CanGrow = False
        Me.txt1.Height = 0.2!
        Me.txt1.Left = 1.125!
        Me.txt1.MultiLine = False
        Me.txt1.Name = "txt1"
        Me.txt1.Style = "ddo-char-set: 0; font-size: 9pt; white-space: nowrap; vertical-align: bottom; "
        Me.txt1.Text = "txt1"
        Me.txt1.Top = 0.1875!
        Me.txt1.Width = 1.0!
        '
        'txt2
        '
        Me.txt2.Border.BottomColor = System.Drawing.Color.Black
        Me.txt2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt2.Border.LeftColor = System.Drawing.Color.Black
        Me.txt2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt2.Border.RightColor = System.Drawing.Color.Black
        Me.txt2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt2.Border.TopColor = System.Drawing.Color.Black
        Me.txt2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt2.CanGrow = False
        Me.txt2.Height = 0.2!
        Me.txt2.Left = 1.125!
        Me.txt2.MultiLine = False
        Me.txt2.Name = "txt2"
        Me.txt2.Style = "ddo-char-set: 0; font-size: 9pt; white-space: nowrap; vertical-align: bottom; "
        Me.txt2.Text = "txt2"
        Me.txt2.Top = 0.375!
        Me.txt2.Width = 1.0!
        '
        'Line1
        '
        Me.Line1.Border.BottomColor = System.Drawing.Color.Black
        Me.Line1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.LeftColor = System.Drawing.Color.Black
        Me.Line1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.RightColor = System.Drawing.Color.Black
        Me.Line1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.TopColor = System.Drawing.Color.Black
        Me.Line1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 1.1875!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.375!
        Me.Line1.Width = 2.1875!
        Me.Line1.X1 = 3.375!
        Me.Line1.X2 = 1.1875!
        Me.Line1.Y1 = 0.375!
        Me.Line1.Y2 = 0.375!
        '
        'shapeBorder
        '
        Me.shapeBorder.Border.BottomColor = System.Drawing.Color.Black
        Me.shapeBorder.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.shapeBorder.Border.LeftColor = System.Drawing.Color.Black
        Me.shapeBorder.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.shapeBorder.Border.RightColor = System.Drawing.Color.Black
        Me.shapeBorder.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.shapeBorder.Border.TopColor = System.Drawing.Color.Black
        Me.shapeBorder.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.shapeBorder.Height = 0.25!
        Me.shapeBorder.Left = 0.0!
        Me.shapeBorder.LineColor = System.Drawing.Color.DarkGray
        Me.shapeBorder.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Dash
        Me.shapeBorder.Name = "shapeBorder"
        Me.shapeBorder.RoundingRadius = 9.999999!
        Me.shapeBorder.Top = 0.0!
        Me.shapeBorder.Width = 0.5625!
        '
        'imgLogo
        '
        Me.imgLogo.Border.BottomColor = System.Drawing.Color.Black
        Me.imgLogo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.imgLogo.Border.LeftColor = System.Drawing.Color.Black
        Me.imgLogo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.imgLogo.Border.RightColor = System.Drawing.Color.Black
        Me.imgLogo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.imgLogo.Border.TopColor = System.Drawing.Color.Black
        Me.imgLogo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.imgLogo.Height = 0.25!
        Me.imgLogo.Image = Nothing
        Me.imgLogo.ImageData = Nothing
        Me.imgLogo.Left = 0.0!
        Me.imgLogo.LineWeight = 0.0!
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.SizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        Me.imgLogo.Top = 0.3125!
        Me.imgLogo.Width = 0.5625!
        '
        'Line2
        '
        Me.Line2.Border.BottomColor = System.Drawing.Color.Black
        Me.Line2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.LeftColor = System.Drawing.Color.Black
        Me.Line2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.RightColor = System.Drawing.Color.Black
        Me.Line2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.TopColor = System.Drawing.Color.Black
        Me.Line2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 1.1875!
        Me.Line2.LineWeight = 2.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.5625!
        Me.Line2.Width = 2.1875!
        Me.Line2.X1 = 3.375!
        Me.Line2.X2 = 1.1875!
        Me.Line2.Y1 = 0.5625!
        Me.Line2.Y2 = 0.5625!
        '
        'Line3
        '
        Me.Line3.Border.BottomColor = System.Drawing.Color.Black
        Me.Line3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.LeftColor = System.Drawing.Color.Black
        Me.Line3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.RightColor = System.Drawing.Color.Black
        Me.Line3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.TopColor = System.Drawing.Color.Black
        Me.Line3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.1875!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.75!
        Me.Line3.Width = 2.1875!
        Me.Line3.X1 = 3.375!
        Me.Line3.X2 = 1.1875!
        Me.Line3.Y1 = 0.75!
        Me.Line3.Y2 = 0.75!
        '
        'txt4
        '
        Me.txt4.Border.BottomColor = System.Drawing.Color.Black
        Me.txt4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt4.Border.LeftColor = System.Drawing.Color.Black
        Me.txt4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt4.Border.RightColor = System.Drawing.Color.Black
        Me.txt4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt4.Border.TopColor = System.Drawing.Color.Black
        Me.txt4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txt4.CanGrow = False
        Me.txt4.Height = 0.2!
        Me.txt4.Left = 1.125!
        Me.txt4.MultiLine = False
        Me.txt4.Name = "txt4"
        Me.txt4.Style = "ddo-char-set: 0; font-size: 9pt; white-space: nowrap; vertical-align: bottom; "
        Me.txt4.Text = "txt4"
        Me.txt4.Top = 0.75!
        Me.txt4.Width = 1.0!
        '
        'Line4
        '
        Me.Line4.Border.BottomColor = System.Drawing.Color.Black
        Me.Line4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.LeftColor = System.Drawing.Color.Black
        Me.Line4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.RightColor = System.Drawing.Color.Black
        Me.Line4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.TopColor = System.Drawing.Color.Black
        Me.Line4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 1.1875!
        Me.Line4.LineWeight = 2.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.9375!
        Me.Line4.Width = 2.1875!
        Me.Line4.X1 = 3.375!
        Me.Line4.X2 = 1.1875!
        Me.Line4.Y1 = 0.9375!
        Me.Line4.Y2 = 0.9375!
        '
        'txtTitle
        '
        Me.txtTitle.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTitle.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtTitle.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTitle.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtTitle.Border.RightColor = System.Drawing.Color.Black
        Me.txtTitle.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtTitle.Border.TopColor = System.Drawing.Color.Black
        Me.txtTitle.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtTitle.CanShrink = True
        Me.txtTitle.Height = 0.1875!
        Me.txtTitle.Left = 1.125!
        Me.txtTitle.MultiLine = False
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Style = "ddo-char-set: 0; text-align: center; font-size: 9pt; font-family: Arial Black; wh" & _
    "ite-space: nowrap; "
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.Top = 0.0!
        Me.txtTitle.Width = 1.5!
        '
        'txtFooter
        '
        Me.txtFooter.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFooter.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtFooter.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFooter.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtFooter.Border.RightColor = System.Drawing.Color.Black
        Me.txtFooter.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtFooter.Border.TopColor = System.Drawing.Color.Black
        Me.txtFooter.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtFooter.CanShrink = True
        Me.txtFooter.Height = 0.125!
        Me.txtFooter.Left = 2.75!
        Me.txtFooter.MultiLine = False
        Me.txtFooter.Name = "txtFooter"
        Me.txtFooter.Style = "ddo-char-set: 0; text-align: center; font-style: italic; font-size: 9pt; white-sp" & _
    "ace: nowrap; vertical-align: bottom; "
        Me.txtFooter.Text = "txtFooter"
        Me.txtFooter.Top = 0.125!
        Me.txtFooter.Width = 1.5625!
        '
        'txtKey
        '
        Me.txtKey.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKey.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtKey.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKey.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtKey.Border.RightColor = System.Drawing.Color.Black
        Me.txtKey.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtKey.Border.TopColor = System.Drawing.Color.Black
        Me.txtKey.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
        Me.txtKey.CanGrow = False
        Me.txtKey.Height = 0.1875!
        Me.txtKey.Left = 2.75!
        Me.txtKey.MultiLine = False
        Me.txtKey.Name = "txtKey"
        Me.txtKey.Style = "ddo-char-set: 0; font-size: 9pt; white-space: nowrap; vertical-align: bottom; "
        Me.txtKey.Text = "Key +/-"
        Me.txtKey.Top = 0.75!
        Me.txtKey.Width = 0.8125!
        '
        'arSlips
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Left = 0.75!
        Me.PageSettings.Margins.Right = 0.75!
        Me.PageSettings.Margins.Top = 0.75!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.0!
        Me.Sections.Add(Me.Detail)
        Me.ShowParameterUI = False
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font" & _
                    "-size: 10pt; color: Black; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        Me.WatermarkSizeMode = GrapeCity.ActiveReports.SectionReportModel.SizeModes.Zoom
        CType(Me.txt3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents txt3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents shapeBorder As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents imgLogo As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txt4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtTitle As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFooter As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKey As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
