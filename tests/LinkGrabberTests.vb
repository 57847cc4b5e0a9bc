Imports Program = csBrowserPlus_VBNet05.My.MyProject
Imports System.Windows.Forms
Imports Xunit

Public Class LinkGrabberTests
    ''' <summary>
    ''' Loads the test page and opens the Link Grabber from frmMain.
    ''' </summary>
    Private Function OpenGrabber() As csBrowserPlus_VBNet05.frmLinkGrabber
        ' Page.Load resets every default form, so each test gets a new grabber whose initial
        ' options (parsing on, clearing before each grab) are what the first assertions rely on.
        Page.Load()
        Program.Forms.frmMain.btnLinkGrabber.PerformClick()
        Return Program.Forms.frmLinkGrabber
    End Function

    <Fact>
    Public Sub GrabLinksListsWhatEachModeSays()
        Dim grabber = OpenGrabber()
        grabber.btnGrabLinks.PerformClick()
        ' With parsing on, each link is reduced to its href value, whether the page quoted it with
        ' double quotes or single ones.
        Assert.Equal({"http://a.test/one", "two.html"}, grabber.lstLinks.Items.Cast(Of String)())

        grabber.chkParse.Checked = False
        grabber.btnGrabLinks.PerformClick()
        ' With parsing off, each item is the anchor's raw OuterHtml, so the entity stays encoded
        ' and the original quotes are kept.
        Assert.Equal({"<a href=""http://a.test/one"">One &amp; all</a>", "<a href='two.html'>Two</a>"}, grabber.lstLinks.Items.Cast(Of String)())

        ' rbText lists OuterText instead, which arrives entity-decoded, so "&amp;" shows as "&".
        grabber.rbText.Checked = True
        grabber.btnGrabLinks.PerformClick()
        Assert.Equal({"One & all", "Two"}, grabber.lstLinks.Items.Cast(Of String)())
        Assert.Equal("Link Count: 2", grabber.lblLinkCount.Text)

        ' With clearing off, a second grab appends to the list and the count label reports every
        ' item, 2 + 2 = 4.
        grabber.chkClear.Checked = False
        grabber.btnGrabLinks.PerformClick()
        Assert.Equal({"One & all", "Two", "One & all", "Two"}, grabber.lstLinks.Items.Cast(Of String)())
        Assert.Equal("Link Count: 4", grabber.lblLinkCount.Text)

        grabber.chkClear.Checked = True
        ' empty.html sits in the same temporary folder as the loaded page, so resolving it against
        ' the current Url finds it; with clearing back on, a grab of a page with no links must
        ' leave the list empty and the count at 0.
        Program.Forms.frmMain.txtAddress.Text = New Uri(Program.Forms.frmMain.webBrowse.Url, "empty.html").LocalPath
        Program.Forms.frmMain.btnGo.PerformClick()
        grabber.btnGrabLinks.PerformClick()
        Assert.Empty(grabber.lstLinks.Items)
        Assert.Equal("Link Count: 0", grabber.lblLinkCount.Text)
    End Sub

    <Fact>
    Public Sub ClipboardCopyPutsTheSelectedOrAllLinksOneALine()
        Dim grabber = OpenGrabber()
        grabber.btnGrabLinks.PerformClick()
        ' The sentinel shows that copying with nothing selected leaves the clipboard untouched.
        Clipboard.SetText("earlier")
        grabber.btnCopy.PerformClick()
        Assert.Equal("earlier", Clipboard.GetText())

        ' Selection-only copying is on at first, so only the selected second link is copied, with
        ' a newline after it.
        grabber.lstLinks.SetSelected(1, True)
        grabber.btnCopy.PerformClick()
        Assert.Equal("two.html" & Environment.NewLine, Clipboard.GetText())

        ' With it off, every link is copied in list order, one per line, each line ending in a
        ' newline.
        grabber.chkSelectionOnly.Checked = False
        grabber.btnCopy.PerformClick()
        Assert.Equal("http://a.test/one" & Environment.NewLine & "two.html" & Environment.NewLine, Clipboard.GetText())
    End Sub
End Class
