Imports Program = csBrowserPlus_VBNet05.My.MyProject
Imports Xunit

Public Class ImageGrabberTests
    <Fact>
    Public Sub GrabImagesListsEachTag()
        Page.Load()
        Program.Forms.frmMain.btnImageGrabber.PerformClick()
        Dim grabber = Program.Forms.frmImageGrabber
        grabber.btnGrabImages.PerformClick()
        Assert.Equal({"<img src=""one.png"" alt=""one"">", "<img src=""two.gif"">"}, grabber.lstImages.Items.Cast(Of String)())
        Assert.Equal("Image Count: 2", grabber.lblImageCount.Text)
    End Sub

    <Fact>
    Public Sub DownloadSavesTheSelectedImageInMyPictures()
        Dim folder As String = Page.Load()
        Program.Forms.frmMain.btnImageGrabber.PerformClick()
        Dim grabber = Program.Forms.frmImageGrabber
        grabber.btnGrabImages.PerformClick()
        grabber.lstImages.SelectedIndex = 1
        Dim saved As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyPictures), "two.gif")
        ' A new Linux account may have no Pictures folder yet; Windows always has one.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(saved))
        grabber.btnDownload.PerformClick()
        Try
            Assert.Equal(IO.File.ReadAllBytes(IO.Path.Combine(folder, "two.gif")), IO.File.ReadAllBytes(saved))
        Finally
            IO.File.Delete(saved)
        End Try
    End Sub

    <Fact>
    Public Sub ClearListEmptiesIt()
        Page.Load()
        Program.Forms.frmMain.btnImageGrabber.PerformClick()
        Dim grabber = Program.Forms.frmImageGrabber
        grabber.btnGrabImages.PerformClick()
        grabber.btnClear.PerformClick()
        Assert.Empty(grabber.lstImages.Items)
    End Sub
End Class
