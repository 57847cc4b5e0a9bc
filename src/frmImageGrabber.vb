''' <summary>
''' Lists the markup of every image in the page shown in frmMain's browser and downloads the one the
''' user selects. Images must be grabbed before downloading, because the download reads the image
''' address out of the listed markup and resolves it against the browser's current page address.
''' Clearing only empties the list and leaves the count label as it was.
''' </summary>
Public Class frmImageGrabber

    Private Sub btnGrabImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabImages.Click
        Dim curImageCount As Integer = frmMain.webBrowse.Document.Images.Count
        lstImages.Items.Clear()
        lblImageCount.Text = "Image Count: " + curImageCount.ToString
        For i As Integer = 0 To curImageCount - 1
            lstImages.Items.Add(frmMain.webBrowse.Document.Images(i).OuterHtml)
        Next
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        Dim curImageCount As Integer = frmMain.webBrowse.Document.Images.Count
        lblImageCount.Text = "Image Count: " + curImageCount.ToString
        ' With nothing selected there is nothing to download, but the count label has still been
        ' refreshed from the live page.
        If lstImages.SelectedItem Is Nothing Then
            Exit Sub
        End If
        Dim imageString As String = lstImages.SelectedItem.ToString
        ' The address runs from just after "src=" and its quote, if it has one, to the matching
        ' quote, or to the next space or ">" when it has none.
        Dim charLocation As Integer = imageString.IndexOf("src=") + 4
        Dim endChars As String = " >"
        ' For <img src='a.png' alt=x>, the quote is ', so reading starts at a and stops at the
        ' next ', which gives a.png.
        If imageString(charLocation) = ControlChars.Quote OrElse imageString(charLocation) = "'" Then
            endChars = imageString(charLocation)
            charLocation += 1
        End If
        Dim lengthLocation As Integer = imageString.IndexOfAny(endChars.ToCharArray(), charLocation)
        ' A relative address is taken against the page address, while an absolute one stands on
        ' its own.
        Dim imageAddress As New Uri(frmMain.webBrowse.Url, imageString.Substring(charLocation, lengthLocation - charLocation))
        ' Saves the file in the user's Pictures folder under the last segment of the address path.
        ' It shows no progress dialog, uses a 100000 ms connection timeout and overwrites any file
        ' with the same name.
        My.Computer.Network.DownloadFile(imageAddress, IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyPictures, IO.Path.GetFileName(imageAddress.LocalPath)), "", "", False, 100000, True)
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        lstImages.Items.Clear()
    End Sub
End Class
