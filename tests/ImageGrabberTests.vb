Imports Program = csBrowserPlus_VBNet05.My.MyProject
Imports Xunit

Public Class ImageGrabberTests
    ''' <summary>
    ''' Loads the test page, opens the Image Grabber from frmMain and grabs the page's images.
    ''' </summary>
    Private Function GrabImages() As csBrowserPlus_VBNet05.frmImageGrabber
        Page.Load()
        Program.Forms.frmMain.btnImageGrabber.PerformClick()
        Program.Forms.frmImageGrabber.btnGrabImages.PerformClick()
        Return Program.Forms.frmImageGrabber
    End Function

    <Fact>
    Public Sub GrabImagesListsEachTag()
        Dim grabber = GrabImages()
        Assert.Equal({"<img src=""one.png"" alt=""one"">", "<img src=two.gif>"}, grabber.lstImages.Items.Cast(Of String)())
        Assert.Equal("Image Count: 2", grabber.lblImageCount.Text)
    End Sub

    <Fact>
    Public Sub DownloadSavesTheSelectedImageInMyPictures()
        Dim grabber = GrabImages()
        ' With nothing selected there is nothing to save.
        grabber.btnDownload.PerformClick()
        grabber.lstImages.SelectedIndex = 1
        Dim saved As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyPictures), "two.gif")
        ' A new Linux account may have no Pictures folder yet; Windows always has one.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(saved))
        grabber.btnDownload.PerformClick()
        Try
            Dim image As String = New Uri(Program.Forms.frmMain.webBrowse.Url, "two.gif").LocalPath
            Assert.Equal(IO.File.ReadAllBytes(image), IO.File.ReadAllBytes(saved))
        Finally
            IO.File.Delete(saved)
        End Try
    End Sub

    <Fact>
    Public Sub ClearListEmptiesIt()
        Dim grabber = GrabImages()
        grabber.btnClear.PerformClick()
        Assert.Empty(grabber.lstImages.Items)
    End Sub
End Class
