' Stand-in for GrapeCity ActiveReports (not served by any registry here): the section report that
' runs its data events, lays the Detail out in columns on pages and keeps the pages in a Document.
' Units are inches. Only the members that the project calls are here.
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Public Enum BorderLineStyle
        None = 0
    End Enum

    Public Class Margins
        Public Property Top As Single = 1
        Public Property Bottom As Single = 1
        Public Property Left As Single = 1
        Public Property Right As Single = 1
    End Class

    Public Class PageSettings
        Public ReadOnly Property Margins As New Margins
        Public Property PaperWidth As Single = 8.5
        Public Property PaperHeight As Single = 11
        Public Property Gutter As Single
    End Class

    Public Class SectionReport
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Class FetchEventArgs
            Inherits EventArgs
            Public Property EOF As Boolean = True
        End Class

        Public Event ReportStart As EventHandler
        Public Event PageStart As EventHandler
        Public Event DataInitialize As EventHandler
        Public Event FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs)

        Public Property MasterReport As Boolean
        Public ReadOnly Property PageSettings As New PageSettings
        Public Property PrintWidth As Single
        Public ReadOnly Property Sections As New List(Of Detail)
        Public Property ShowParameterUI As Boolean
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        Public Property WatermarkSizeMode As SizeModes
        ''' <summary>The pages made by the last Run.</summary>
        Public Property Document As SectionDocument

        ''' <summary>
        ''' ReportStart, DataInitialize, then one Detail for each record that FetchData gives. The
        ''' Details go down a column while they fit between the top and bottom margins, then into
        ''' the next column; when the page has no column left, a new page starts with PageStart.
        ''' </summary>
        Public Sub Run()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
            Document = New SectionDocument
            Dim section As Detail = Sections(0)
            Dim page As Page = Nothing
            Dim column As Integer, y As Single
            Dim args As New FetchEventArgs
            Do
                RaiseEvent FetchData(Me, args)
                If args.EOF Then Exit Do
                Dim margins As Margins = PageSettings.Margins
                Dim columns As Integer = Math.Max(1, section.ColumnCount)
                ' A thousandth of an inch allows for Single rounding of rows that fill the page exactly.
                If y > 0 AndAlso y + section.Height > PageSettings.PaperHeight - margins.Top - margins.Bottom + 0.001 Then
                    column += 1
                    y = 0
                End If
                If page Is Nothing OrElse column >= columns Then
                    page = New Page(PageSettings.PaperWidth, PageSettings.PaperHeight)
                    Document.Pages.Add(page)
                    RaiseEvent PageStart(Me, EventArgs.Empty)
                    column = 0
                    y = 0
                End If
                section.Process()
                Dim columnWidth As Single = (PrintWidth - (columns - 1) * section.ColumnSpacing) / columns
                Dim x As Single = margins.Left + column * (columnWidth + section.ColumnSpacing)
                For Each control As ARControl In section.Controls
                    If control.Visible Then page.Items.Add(control.Placed(x, margins.Top + y))
                Next
                y += section.Height
            Loop
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DDCssLib

    ''' <summary>A named style rule of the report's style sheet, kept as its CSS text.</summary>
    Public Class StyleSheetRule
        Public ReadOnly Property RuleText As String
        Public ReadOnly Property Name As String
        Public ReadOnly Property ParentName As String

        Public Sub New(ByVal ruleText As String, ByVal name As String, Optional ByVal parentName As String = Nothing)
            Me.RuleText = ruleText
            Me.Name = name
            Me.ParentName = parentName
        End Sub
    End Class

End Namespace
