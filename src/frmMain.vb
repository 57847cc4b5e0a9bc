''' <summary>
''' Main browser window: Go navigates webBrowse to the typed address, and each tool button shows the
''' default instance of its grabber form.
''' </summary>
Public Class frmMain

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        webBrowse.Navigate(txtAddress.Text)
    End Sub

    Private Sub btnLinkGrabber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinkGrabber.Click
        frmLinkGrabber.Show()
    End Sub

    Private Sub btnImageGrabber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImageGrabber.Click
        frmImageGrabber.Show()
    End Sub
End Class
