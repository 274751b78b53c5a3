' Stand-in for GrapeCity ActiveReports (not served by any registry here): the viewer control that
' shows a document's pages one below the other on a gray ground, scrollable.
Imports GrapeCity.ActiveReports.Document

Namespace GrapeCity.ActiveReports.Viewer.Win

    Public Class Viewer
        Inherits ScrollableControl

        Private Const Gap As Integer = 16
        Private _document As SectionDocument

        Public Sub New()
            AutoScroll = True
            BackColor = Color.Gray
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Property Document As SectionDocument
            Get
                Return _document
            End Get
            Set(ByVal value As SectionDocument)
                _document = value
                Dim width As Integer = 0, height As Integer = Gap
                If value IsNot Nothing Then
                    For Each page As Page In value.Pages
                        width = Math.Max(width, CInt(page.Width * 96) + 2 * Gap)
                        height += CInt(page.Height * 96) + Gap
                    Next
                End If
                AutoScrollMinSize = New Size(width, height)
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _document Is Nothing Then Return
            Dim g As Graphics = e.Graphics
            Dim y As Integer = Gap + AutoScrollPosition.Y
            For Each page As Page In _document.Pages
                Dim bounds As New Rectangle(Gap + AutoScrollPosition.X, y, CInt(page.Width * 96), CInt(page.Height * 96))
                g.FillRectangle(Brushes.White, bounds)
                g.DrawRectangle(Pens.Black, bounds)
                g.TranslateTransform(bounds.X, bounds.Y)
                page.Draw(g, 96)
                g.ResetTransform()
                y += bounds.Height + Gap
            Next
        End Sub
    End Class

End Namespace
