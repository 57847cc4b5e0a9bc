' Fills a list from the links of the page shown in frmMain's browser and copies entries from that
' list to the clipboard. rbAddress chooses link markup over the visible link text, and chkParse
' narrows that markup down to its href value. chkClear decides whether new results replace earlier
' ones or are added after them, so the count label gives the size of the whole list, not just the
' latest grab.
Imports System.Text

Public Class frmLinkGrabber

    Private Sub btnGrabLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrabLinks.Click
        Dim curLinkCount As Integer = frmMain.webBrowse.Document.Links.Count
        If chkClear.Checked Then
            lstLinks.Items.Clear()
        End If
        Dim i As Integer
        If rbAddress.Checked Then
            Dim link As String
            ' A VB Collection is indexed from 1, which is why the parsing loop below runs from 1
            ' to Count.
            Dim linkCollection As New Collection
            For i = 0 To curLinkCount - 1
                linkCollection.Add(frmMain.webBrowse.Document.Links(i).OuterHtml)
            Next
            If chkParse.Checked Then
                Dim charLocation As Integer
                Dim lengthLocation As Integer
                Dim endChars As String
                For i = 1 To linkCollection.Count()
                    link = linkCollection.Item(i).ToString()
                    ' Reading starts just after "href=" and its quote, if it has one, and ends at
                    ' the matching quote, or at the next space or ">" when it has none.
                    charLocation = link.IndexOf("href=") + 5
                    endChars = " >"
                    ' For <a href=page.html class=x> there is no quote, so endChars stays " >" and
                    ' reading ends at the space, which gives page.html.
                    If link(charLocation) = ControlChars.Quote OrElse link(charLocation) = "'" Then
                        endChars = link(charLocation)
                        charLocation += 1
                    End If
                    lengthLocation = link.IndexOfAny(endChars.ToCharArray(), charLocation)
                    lstLinks.Items.Add(link.Substring(charLocation, lengthLocation - charLocation))
                Next
                lblLinkCount.Text = "Link Count: " + lstLinks.Items.Count.ToString
            Else
                ' Without parsing, the full markup is read again directly from the browser, and
                ' the collection is not used.
                For i = 0 To curLinkCount - 1
                    lstLinks.Items.Add(frmMain.webBrowse.Document.Links(i).OuterHtml)
                Next
                lblLinkCount.Text = "Link Count: " + lstLinks.Items.Count.ToString
            End If
        Else
            For i = 0 To curLinkCount - 1
                ' OuterText is the link's visible text, not its address.
                lstLinks.Items.Add(frmMain.webBrowse.Document.Links(i).OuterText)
            Next
            lblLinkCount.Text = "Link Count: " + lstLinks.Items.Count.ToString
        End If
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim i As Integer, linkCount As Integer
        Dim stBuilder As StringBuilder = New StringBuilder()

        ' Only the highlighted entries are copied, one per line, in list order.
        If chkSelectionOnly.Checked Then
            linkCount = lstLinks.SelectedItems.Count
            For i = 0 To linkCount - 1
                stBuilder.AppendLine(lstLinks.SelectedItems(i).ToString)
            Next
            ' Clipboard.SetText rejects an empty string, so nothing is copied when there are no
            ' lines.
            If stBuilder.Length > 0 Then
                Clipboard.SetText(stBuilder.ToString)
            End If

            i = 0
            linkCount = 0
            stBuilder = Nothing
        Else
            ' Here linkCount holds the last index rather than the count, so the loop covers every
            ' entry.
            linkCount = lstLinks.Items.Count - 1
            For i = 0 To linkCount
                stBuilder.AppendLine(lstLinks.Items(i).ToString)
            Next
            If stBuilder.Length > 0 Then
                Clipboard.SetText(stBuilder.ToString)
            End If
            i = 0
            linkCount = 0
            stBuilder = Nothing
        End If

    End Sub


End Class
