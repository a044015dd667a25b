Imports Genealogy_Research_Professional.My

''' <summary>
''' Drives the main window's buttons and menu items and checks where its browser goes, what it
''' shows, and which windows are visible.
''' </summary>
Public Class MainWindowTests
    Inherits ProgramTests
    ''' <summary>
    ''' Address expected at start and after Button3.
    ''' </summary>
    Private Const Home As String = "http://www.dpbolvw.net/click-YOUR_PUBLISHER_ID-YOUR_AD_ID"
    ''' <summary>
    ''' Caption suffix expected after a page loads.
    ''' </summary>
    Private Const Title As String = "ELDEZA - Genealogy Research Professional V/1.0.0.1"

    <Fact>
    Sub AboutHidesTheMainWindowUntilItCloses()
        Dim main = Start()
        main.Button11.PerformClick()
        Assert.False(main.Visible)
        Assert.True(MyProject.Forms.Form2.Visible)
        Assert.Equal("Version: 1.0.0.1", MyProject.Forms.Form2.Label2.Text)
        MyProject.Forms.Form2.Button1.PerformClick()
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Sub ViewSourceShowsTheLoadedPage()
        Dim main = Start()
        main.ComboBox1.Text = Page("Source")
        ' The page is loaded with Button7 first, so that the view-source item has something to
        ' show.
        main.Button7.PerformClick()
        main.ViewWebpageSourceCodeToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.frmSource.Visible)
        Assert.Contains("<title>Source</title>", MyProject.Forms.frmSource.RichTextBox1.Text)
    End Sub

    <Fact>
    Sub ExitClosesTheMainWindow()
        Dim main = Start()
        main.EXITToolStripMenuItem.PerformClick()
        ' Exit must dispose the window, not merely hide it.
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Sub StartOpensTheHomeAddress()
        Dim main = Start()
        Assert.Equal(Home, main.WebBrowser1.Url.ToString)
        Assert.Equal(Home, main.ComboBox1.Text)
        Assert.EndsWith(Title, main.Text)
    End Sub

    <Fact>
    Sub GoOpensTheTypedAddressAndNothingForAnEmptyBox()
        Dim main = Start()
        Dim address = Page("Typed")
        main.ComboBox1.Text = address
        main.Button7.PerformClick()
        Assert.Equal(address, main.WebBrowser1.Url.AbsoluteUri)
        Assert.Equal(address, main.ComboBox1.Text)
        Assert.EndsWith(Title, main.Text)
        ' With the box empty, Go must leave the browser on the page already loaded.
        main.ComboBox1.Text = ""
        main.Button7.PerformClick()
        Assert.Equal(address, main.WebBrowser1.Url.AbsoluteUri)
    End Sub

    <Fact>
    Sub BackForwardAndStopFollowTheHistory()
        Dim main = Start()
        Dim first = Page("First")
        Dim second = Page("Second")
        main.WebBrowser1.Navigate(first)
        main.WebBrowser1.Navigate(second)
        ' Button1 goes back to first and Button2 forward to second. Button5 stops loading but
        ' keeps the URL on second.
        main.Button1.PerformClick()
        Assert.Equal(first, main.ComboBox1.Text)
        main.Button2.PerformClick()
        Assert.Equal(second, main.ComboBox1.Text)
        main.Button5.PerformClick()
        Assert.Equal(second, main.WebBrowser1.Url.AbsoluteUri)
    End Sub

    <Fact>
    Sub HomeAndCheckForUpdatesOpenTheirAddresses()
        Dim main = Start()
        main.WebBrowser1.Navigate(Page("Away"))
        main.Button3.PerformClick()
        Assert.Equal(Home, main.WebBrowser1.Url.ToString)
        main.Button12.PerformClick()
        Assert.Equal("http://www.eldeza.com/", main.WebBrowser1.Url.ToString)
    End Sub

    <Fact>
    Sub RefreshLoadsThePageAgain()
        Dim main = Start()
        Dim address = Page("Refresh")
        main.WebBrowser1.Navigate(address)
        ' The file is rewritten after it loads, so only a real reload from disk can make the
        ' document read "changed".
        IO.File.WriteAllText(New Uri(address).LocalPath, "changed")
        main.Button4.PerformClick()
        Assert.Equal("changed", main.WebBrowser1.DocumentText)
    End Sub

    <Fact>
    Sub TheProgressBarFollowsTheLoad()
        Dim main = Start()
        main.WebBrowser1.Navigate(Page("Progress"))
        ' Once the load ends, the bar's maximum and value must both equal the document's length.
        Dim length = main.WebBrowser1.DocumentText.Length
        Assert.Equal(length, main.ToolStripProgressBar1.Maximum)
        Assert.Equal(length, main.ToolStripProgressBar1.Value)
    End Sub

    <Fact>
    Sub ResizingSizesTheBrowserAndHidesTheBookmarks()
        Dim main = Start()
        main.Button9.PerformClick()
        ' Size takes effect only on a Normal window. At 800 by 600, the browser must come out 785
        ' wide and 424 high.
        main.WindowState = System.Windows.Forms.FormWindowState.Normal
        main.Size = New System.Drawing.Size(800, 600)
        Assert.Equal(main.Height - 176, main.WebBrowser1.Height)
        Assert.Equal(main.Width - 15, main.WebBrowser1.Width)
        ' Resizing must also hide the bookmark list that Button9 opened.
        Assert.False(MyProject.Forms.Bookmarks.Visible)
    End Sub
End Class
