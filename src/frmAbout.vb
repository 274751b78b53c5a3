Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Replaces the designer's placeholder text "Version" with the assembly's product version,
        ' read when the form loads.
        lblVersion.Text = "Version " & Application.ProductVersion
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Disposing closes the dialog and frees its controls, so each showing needs a new
        ' instance.
        Me.Dispose()
    End Sub

    Private Sub hlLSwebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles hlLSwebsite.LinkClicked
        ' Process.Start hands the URL to the Windows shell, which opens the default browser.
        Call Process.Start("http://www.calletix.example")
    End Sub
End Class
