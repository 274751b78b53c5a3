Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSlips()
    End Sub

    ''' <summary>
    ''' Runs a new arSlips, since a report fixes its slip count when it is created, and shows its
    ''' pages in the viewer.
    ''' </summary>
    Private Sub ShowSlips()
        Dim report As New arSlips
        report.Run()
        viewerSlips.Document = report.Document
    End Sub

    Private Sub mnuGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGenerate.Click
        Using dialog As New frmEdit
            If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                My.Settings.Save()
                ShowSlips()
            End If
        End Using
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        viewerSlips.Document.Print(True, True)
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Using dialog As New frmAbout
            dialog.ShowDialog(Me)
        End Using
    End Sub
End Class
