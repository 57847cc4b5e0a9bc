Imports csBrowserPlus_VBNet05
Imports Program = csBrowserPlus_VBNet05.My.MyProject
Imports Xunit

' The forms share state through their default instances and the X display: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Page
    ''' <summary>
    ''' Starts the forms anew, writes a page with two images and two links into a new temporary
    ''' folder, with the image files beside it, and loads it in frmMain as a user does: its path
    ''' typed, then Go. The second image's src has no quotes, the second link's href single ones.
    ''' Beside it, empty.html has no links.
    ''' </summary>
    Sub Load()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllBytes(IO.Path.Combine(folder, "one.png"), New Byte() {137, 80, 78, 71, 1})
        IO.File.WriteAllBytes(IO.Path.Combine(folder, "two.gif"), New Byte() {71, 73, 70, 2})
        IO.File.WriteAllText(IO.Path.Combine(folder, "empty.html"), "<html><body>No links</body></html>")
        IO.File.WriteAllText(IO.Path.Combine(folder, "page.html"),
            "<html><body><img src=""one.png"" alt=""one""><p><a href=""http://a.test/one"">One &amp; all</a>" &
            "<img src=two.gif> <a href='two.html'>Two</a></p></body></html>")
        Program.Forms.frmMain = Nothing
        Program.Forms.frmLinkGrabber = Nothing
        Program.Forms.frmImageGrabber = Nothing
        Dim main As frmMain = Program.Forms.frmMain
        main.Show()
        main.txtAddress.Text = IO.Path.Combine(folder, "page.html")
        main.btnGo.PerformClick()
    End Sub
End Module
