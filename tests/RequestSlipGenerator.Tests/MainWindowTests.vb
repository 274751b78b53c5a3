Public Class MainWindowTests
    Implements IDisposable
    Private ReadOnly settings As MySettings = FreshSettings()
    Private ReadOnly configsBefore As Dictionary(Of String, Byte()) = UserConfigs()

    ''' <summary>The user config files under the local application data folder, with their bytes.</summary>
    Private Shared Function UserConfigs() As Dictionary(Of String, Byte())
        Dim folder As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        If Not IO.Directory.Exists(folder) Then Return New Dictionary(Of String, Byte())
        Return IO.Directory.GetFiles(folder, "user.config", IO.SearchOption.AllDirectories).
            ToDictionary(Function(file) file, Function(file) IO.File.ReadAllBytes(file))
    End Function

    ''' <summary>Leaves the user config files as the test found them, for OK in Generate / Edit Slips saves.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each file As String In UserConfigs().Keys
            If configsBefore.ContainsKey(file) Then IO.File.WriteAllBytes(file, configsBefore(file)) Else IO.File.Delete(file)
        Next
    End Sub

    Private Shared Function SlipCount(ByVal main As frmMain) As Integer
        Return main.viewerSlips.Document.Pages.Sum(Function(page) Named(page, "txtTitle").Count)
    End Function

    ''' <summary>
    ''' Answers the next Generate / Edit Slips dialog from the message loop of its ShowDialog: sets
    ''' 3 columns, 5 rows and the title "Saved title", then clicks OK or Cancel.
    ''' </summary>
    Private Shared Sub AnswerEditDialog(ByVal ok As Boolean)
        AnswerNextDialog(Of frmEdit)(
            Sub(dialog)
                dialog.trackbarColumns.Value = 3
                dialog.trackbarRows.Value = 5
                dialog.txtTitle.Text = "Saved title"
                If ok Then dialog.cmdOK.PerformClick() Else dialog.cmdCancel.PerformClick()
            End Sub)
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
    Public Sub GenerateShowsAndSavesTheNewLayoutOnOkAndKeepsTheOldOnCancel()
        Using main As New frmMain
            main.Show()

            AnswerEditDialog(False)
            main.mnuGenerate.PerformClick()
            Assert.Equal(8, SlipCount(main))

            AnswerEditDialog(True)
            main.mnuGenerate.PerformClick()
            Assert.Single(main.viewerSlips.Document.Pages)
            Assert.Equal(15, SlipCount(main))

            settings.Reload()
            Assert.Equal("Saved title", settings.TextTitle)
        End Using
    End Sub
End Class
