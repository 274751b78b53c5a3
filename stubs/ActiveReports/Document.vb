' Stand-in for GrapeCity ActiveReports (not served by any registry here): the pages that a run made,
' which draw themselves and print through System.Drawing.Printing. Units are inches.
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports.Document

    ''' <summary>One page: its paper size and the controls placed on it, in page inches.</summary>
    Public Class Page
        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single
        Public ReadOnly Property Items As New List(Of ARControl)

        Public Sub New(ByVal width As Single, ByVal height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

        ''' <summary>
        ''' Draws the page with its top left corner at the Graphics' origin, scale device units to
        ''' the inch.
        ''' </summary>
        Public Sub Draw(ByVal g As Graphics, ByVal scale As Single)
            For Each item As ARControl In Items
                item.Draw(g, scale)
            Next
        End Sub
    End Class

    Public Class SectionDocument
        Public ReadOnly Property Pages As New List(Of Page)

        ''' <summary>
        ''' Prints every page on the paper size of the first one; with showPrintDialog the user
        ''' picks the printer first and may cancel.
        ''' </summary>
        Public Sub Print(ByVal showPrintDialog As Boolean, ByVal showPrintProgressDialog As Boolean)
            If Pages.Count = 0 Then Return
            Using printDocument As New PrintDocument
                printDocument.DefaultPageSettings.PaperSize = New PaperSize("Custom", CInt(Pages(0).Width * 100), CInt(Pages(0).Height * 100))
                If showPrintDialog Then
                    Using dialog As New PrintDialog With {.Document = printDocument}
                        If dialog.ShowDialog() <> DialogResult.OK Then Return
                    End Using
                End If
                If showPrintProgressDialog Then
                    printDocument.PrintController = New PrintControllerWithStatusDialog(New StandardPrintController)
                Else
                    printDocument.PrintController = New StandardPrintController
                End If
                Dim index As Integer = 0
                AddHandler printDocument.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        ' libgdiplus loses text drawn in a box on a printer's Graphics, so each page
                        ' goes to the printer as a picture of 300 dots to the inch.
                        Dim page As Page = Pages(index)
                        Using picture As New Bitmap(CInt(page.Width * 300), CInt(page.Height * 300))
                            picture.SetResolution(300, 300)
                            Using g As Graphics = Graphics.FromImage(picture)
                                g.Clear(Color.White)
                                page.Draw(g, 300)
                            End Using
                            e.Graphics.DrawImage(picture, 0, 0, page.Width * 100, page.Height * 100)
                        End Using
                        index += 1
                        e.HasMorePages = index < Pages.Count
                    End Sub
                printDocument.Print()
            End Using
        End Sub
    End Class

End Namespace
