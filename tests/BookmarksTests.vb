Imports System.Collections.Specialized
Imports Genealogy_Research_Professional.My

''' <summary>
''' Checks that added bookmarks reach both the list window and the stored settings, and that
''' deleting asks before it removes anything.
''' </summary>
Public Class BookmarksTests
    Inherits ProgramTests

    ''' <summary>Saves the settings and reads them back, as closing and starting the program does.</summary>
    Private Shared Function Restart() As StringCollection
        ' The save must come before the reload, because reloading rereads what is stored and would
        ' drop values held only in memory, so the check would not prove that the bookmarks
        ' persist.
        MySettings.Default.Save()
        MySettings.Default.Reload()
        Return MySettings.Default.Bookmarks
    End Function

    <Fact>
    Sub AddedBookmarksAreKeptAcrossARestart()
        Dim main = Start()
        ' A first start: no settings are stored yet.
        For Each stored In IO.Directory.GetFiles(Folder, "user.config", IO.SearchOption.AllDirectories)
            ' Every test shares Folder, so stored settings left by other tests are deleted and
            ' reloaded away before this one adds its pages.
            IO.File.Delete(stored)
        Next
        MySettings.Default.Reload()
        Dim first = Page("Kept1")
        Dim second = Page("Kept2")
        For Each address In {first, second}
            main.WebBrowser1.Navigate(address)
            ' The answer is queued before the click because the message box the click opens is
            ' modal, and only the already running timer can press its button.
            Answer("OK")
            main.AddBookmarkToolStripMenuItem.PerformClick()
        Next
        ' Both lists must hold the pages in the order they were added: first, then second.
        Assert.Equal({first, second}, MyProject.Forms.Bookmarks.ListBox1.Items.Cast(Of String))
        Assert.Equal({first, second}, Restart().Cast(Of String))
    End Sub

    <Fact>
    Sub ChoosingABookmarkOpensItAndHidesTheList()
        Dim main = Start()
        Dim address = Page("Chosen")
        MySettings.Default.Bookmarks = New StringCollection From {address}
        main.ShowBookmarksToolStripMenuItem.PerformClick()
        Dim list = MyProject.Forms.Bookmarks
        Assert.True(list.Visible)
        ' Setting the index raises the selection change, which navigates and hides the list before
        ' the asserts run.
        list.ListBox1.SelectedIndex = 0
        Assert.Equal(address, main.WebBrowser1.Url.AbsoluteUri)
        Assert.False(list.Visible)
        ' Button9 shows the same list window again.
        main.Button9.PerformClick()
        Assert.True(list.Visible)
    End Sub

    <Fact>
    Sub DeleteAsksAndYesDeletesTheStoredBookmarks()
        Dim main = Start()
        MySettings.Default.Bookmarks = New StringCollection From {Page("Deleted")}
        main.Button9.PerformClick()
        ' Answering No must leave one bookmark both on screen and in the stored settings.
        ' Answering Yes must leave none in either.
        Answer("No")
        main.DeleteBookmarkToolStripMenuItem.PerformClick()
        Assert.Equal(1, MyProject.Forms.Bookmarks.ListBox1.Items.Count)
        Assert.Equal(1, Restart().Count)
        Answer("Yes")
        main.DeleteBookmarkToolStripMenuItem.PerformClick()
        Assert.Equal(0, MyProject.Forms.Bookmarks.ListBox1.Items.Count)
        Assert.Equal(0, Restart().Count)
    End Sub
End Class
