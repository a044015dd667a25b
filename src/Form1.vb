''' <summary>
''' A simple web browser form built around WebBrowser1: its buttons and menu items navigate, stop,
''' refresh, print and show source through other forms' default instances. The ProgressChanged
''' handler keeps the status-strip progress bar in step with page loading. Once a page loads,
''' DocumentCompleted writes its URL into the address box and puts its title in the window caption.
''' Bookmarks live in the My.Settings.Bookmarks string collection and are mirrored into the
''' Bookmarks form's ListBox1, which is rebuilt whenever a bookmark is added.
''' </summary>
Public Class Form1
    Dim intID As Integer = 0

    Private Sub Loading(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs)
        ToolStripProgressBar1.Maximum = e.MaximumProgress
        ToolStripProgressBar1.Value = e.CurrentProgress
    End Sub


    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://www.dpbolvw.net/click-YOUR_PUBLISHER_ID-YOUR_AD_ID")

    End Sub

    Private Sub Form1_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        ' Any resize, including minimizing or maximizing, hides the bookmarks window.
        Bookmarks.Hide()
       
        ' The browser is sized from the form with fixed offsets that leave room for the
        ' surrounding controls, so an 800 by 600 form gives a browser 785 wide and 424 high.
        WebBrowser1.Height = (Me.Height - 176)
        WebBrowser1.Width = (Me.Width - 15)
        WebBrowser1.IsWebBrowserContextMenuEnabled = False

    End Sub

    Private Sub WebBrowser1_ProgressChange(sender As Object, e As AxSHDocVw.DWebBrowserEvents2_ProgressChangeEvent)
        If e.progress > -1 Then
            ToolStripProgressBar1.Value = e.progress
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub Button2_Click(sender As Object, e As System.EventArgs) Handles Button2.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub Button3_Click(sender As Object, e As System.EventArgs) Handles Button3.Click
        WebBrowser1.Navigate("http://www.dpbolvw.net/click-YOUR_PUBLISHER_ID-YOUR_AD_ID")
    End Sub

    Private Sub Button4_Click(sender As Object, e As System.EventArgs) Handles Button4.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub Button5_Click(sender As Object, e As System.EventArgs) Handles Button5.Click
        WebBrowser1.Stop()
    End Sub


    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' Navigates to whatever is typed in the address box; after loading, DocumentCompleted
        ' replaces that text with the URL actually reached.
        WebBrowser1.Navigate(ComboBox1.Text)
    End Sub


    Private Sub WebBrowser1_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ComboBox1.Text = WebBrowser1.Url.ToString
        ' The caption is rebuilt from the fixed base text on every load, so titles of earlier
        ' pages never pile up: a page titled "Home" yields "Home-" followed by the base text and
        ' product version.
        Me.Text = " ELDEZA - Genealogy Research Professional V/" & Application.ProductVersion()
        Me.Text = WebBrowser1.DocumentTitle + "- " + Me.Text
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        WebBrowser1.Print()
    End Sub

    Private Sub WebBrowser1_ProgressChanged(sender As Object, e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ' Any error from setting the progress bar, such as a value outside its range, is ignored
        ' and the handler moves on.
        On Error Resume Next
        ' Negative progress values are skipped, so the bar keeps its last value; Maximum is set
        ' before Value so the new value is checked against the new range.
        If e.CurrentProgress > -1 Then
            ToolStripProgressBar1.Maximum = e.MaximumProgress
            ToolStripProgressBar1.Value = e.CurrentProgress
        End If

    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        frmSearch.Show()
    End Sub


    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        End
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        ' Only hides this form, so its state stays in place while Form2 is shown.
        Me.Hide()
        Form2.Show()
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        WebBrowser1.Navigate("http://www.eldeza.com/")
    End Sub

    Private Sub EXITToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EXITToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        WebBrowser1.ShowPrintPreviewDialog()
    End Sub

    Private Sub PrintToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem1.Click
        WebBrowser1.Print()

    End Sub

    Private Sub ViewWebpageSourceCodeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewWebpageSourceCodeToolStripMenuItem.Click
        frmSource.Show()
        ' Copies the raw HTML of the current page into the source window at the moment of the
        ' click; later navigation does not update it.
        frmSource.RichTextBox1.Text = WebBrowser1.DocumentText

    End Sub

    Private Sub ShowBookmarksToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowBookmarksToolStripMenuItem.Click
        Bookmarks.Show()
    End Sub

    Private Sub AddBookmarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AddBookmarkToolStripMenuItem.Click

        ' The current URL is appended even if it is already stored, because a StringCollection
        ' accepts duplicate entries.
        My.Settings.Bookmarks.Add(WebBrowser1.Url.ToString)
        ' Assigned, so that the change is saved: Mono saves the setting only when it is assigned.
        My.Settings.Bookmarks = My.Settings.Bookmarks
        ' The list is cleared and refilled from the setting so it shows exactly the stored
        ' collection.
        Bookmarks.ListBox1.Items.Clear()
        Dim strSingleString As String
        For Each strSingleString In My.Settings.Bookmarks

            Bookmarks.ListBox1.Items.Add(strSingleString)
        Next
        MsgBox("Bookmark was added to your list.  If Duplicate bookmarks appear just close and restart the browser and that should remove any duplicates... this is a bug that we are working on.", MsgBoxStyle.Information, "Bookmarks")
    End Sub

    Private Sub DeleteBookmarkToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteBookmarkToolStripMenuItem.Click
        Dim intResponse As MsgBoxResult
        ' DefaultButton2 makes No the default answer, so pressing Enter does not delete
        ' everything.
        intResponse = MsgBox("This will delete all of your bookmarks!  Are you sure you want to delete all of your bookmarks?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Warning!!!")
        Select Case intResponse
            Case Is = MsgBoxResult.Yes
                Bookmarks.ListBox1.Items.Clear()
                ' Replacing the setting with a new empty collection removes every stored bookmark,
                ' and the list is cleared to match.
                My.Settings.Bookmarks = New System.Collections.Specialized.StringCollection
            ' Answering No leaves both the list and the setting unchanged.
            Case Is = MsgBoxResult.No
        End Select
    End Sub


    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        ' Opens the same bookmarks window as the Show Bookmarks menu item.
        Bookmarks.Show()

    End Sub
End Class
