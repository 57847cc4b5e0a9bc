Imports csBrowserPlus_VBNet05
Imports Program = csBrowserPlus_VBNet05.My.MyProject
Imports Xunit

Public Class MainTests
    <Fact>
    Public Sub StartOpensTheMainWindow()
        Dim loaded As Boolean = False
        ' Clearing the default instance makes the next read build a new frmMain, so the handler
        ' attaches to the form that main will show.
        Program.Forms.frmMain = Nothing
        AddHandler Program.Forms.frmMain.Load, Sub()
                                               loaded = True
                                               ' Closing the form from its own Load handler lets
                                               ' main finish without a user, after the flag is set.
                                               Program.Forms.frmMain.Close()
                                           End Sub
        sub_Main.main()
        Assert.True(loaded)
    End Sub

    <Fact>
    Public Sub GoLoadsTheTypedPage()
        Page.Load()
        Dim document = Program.Forms.frmMain.webBrowse.Document
        ' Images are compared by raw OuterHtml and links by decoded OuterText, both in page order.
        Assert.Equal({"<img src=""one.png"" alt=""one"">", "<img src=two.gif>"}, document.Images.Select(Function(image) image.OuterHtml))
        Assert.Equal({"One & all", "Two"}, document.Links.Select(Function(link) link.OuterText))
    End Sub

    <Fact>
    Public Sub ToolButtonsOpenTheGrabbers()
        Page.Load()
        Program.Forms.frmMain.btnLinkGrabber.PerformClick()
        Program.Forms.frmMain.btnImageGrabber.PerformClick()
        ' Both buttons are clicked before either check, so the test also shows that opening one
        ' grabber does not hide the other.
        Assert.True(Program.Forms.frmLinkGrabber.Visible)
        Assert.True(Program.Forms.frmImageGrabber.Visible)
    End Sub
End Class
