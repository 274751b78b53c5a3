Public Class MainWindowTests
    Private ReadOnly settings As MySettings = FreshSettings()

    Private Shared Function SlipCount(ByVal main As frmMain) As Integer
        Return main.viewerSlips.Document.Pages.Sum(Function(page) Named(page, "txtTitle").Count)
    End Function

    ''' <summary>
    ''' Answers the next Generate / Edit Slips dialog from the message loop of its ShowDialog: sets
    ''' 3 columns and 5 rows, then clicks OK or Cancel.
    ''' </summary>
    Private Shared Sub AnswerEditDialog(ByVal ok As Boolean)
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As frmEdit = Windows.Forms.Application.OpenForms.OfType(Of frmEdit)().FirstOrDefault()
                If dialog Is Nothing Then Return
                timer.Dispose()
                dialog.trackbarColumns.Value = 3
                dialog.trackbarRows.Value = 5
                If ok Then dialog.cmdOK.PerformClick() Else dialog.cmdCancel.PerformClick()
            End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub LoadShowsOnePageOfEightSlips()
        Using main As New frmMain
            main.Show()

            Assert.Single(main.viewerSlips.Document.Pages)
            Assert.Equal(8, SlipCount(main))
        End Using
    End Sub

    <Fact>
    Public Sub GenerateShowsTheNewLayoutOnOkAndKeepsTheOldOnCancel()
        Using main As New frmMain
            main.Show()

            AnswerEditDialog(False)
            main.mnuGenerate.PerformClick()
            Assert.Equal(8, SlipCount(main))

            AnswerEditDialog(True)
            main.mnuGenerate.PerformClick()
            Assert.Single(main.viewerSlips.Document.Pages)
            Assert.Equal(15, SlipCount(main))
        End Using
    End Sub
End Class
