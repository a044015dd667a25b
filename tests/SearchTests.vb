Imports System.Windows.Forms
Imports Genealogy_Research_Professional
Imports Genealogy_Research_Professional.My

''' <summary>
''' Checks the query URL that the search window builds, and where choosing from its lists sends the
''' main window.
''' </summary>
Public Class SearchTests
    Inherits ProgramTests

    ''' <summary>
    ''' Fills the search form with fixed names and this birth year, submits it, and returns the main
    ''' browser's URL.
    ''' </summary>
    Private Shared Function Search(birthYear As String) As Uri
        Dim main = Start()
        main.Button6.PerformClick()
        Dim form = MyProject.Forms.frmSearch
        form.txtFName.Text = "John Paul"
        form.txtLName.Text = "Smith"
        form.txtLocation.Text = "Ohio"
        form.txtBirth.Text = birthYear
        form.Button1.PerformClick()
        Assert.False(form.Visible)
        Return main.WebBrowser1.Url
    End Function

    <Fact>
    Sub AncestrySearchOpensTheQueryWithABirthYearOr1950()
        Dim query = "http://search.ancestry.com/cgi-bin/sse.dll?gl=ROOT_CATEGORY&rank=1&new=1&so=1&MSAV=0&msT=1&gss=ms_f-2_s&gsfn=John Paul&gsln=Smith&mswpn__ftp=Ohio&msbdy={0}&uidh=x26"
        ' The birth year is trimmed, so " 1880 " gives 1880, and a blank box falls back to 1950.
        ' Uri equality lets the space in John Paul match however it is escaped.
        Assert.Equal(New Uri(String.Format(query, "1880")), Search(" 1880 "))
        Assert.Equal(New Uri(String.Format(query, "1950")), Search("   "))
    End Sub

    ''' <summary>
    ''' Opens Multi-Search from the main window, hides the main window, chooses the entry on the list
    ''' and returns where the main window's browser went.
    ''' </summary>
    Private Shared Function Choose(entry As String, list As Func(Of frmSearch, ListBox)) As String
        Dim main = Start()
        main.Button6.PerformClick()
        ' The main window is hidden first so the tests can see whether a choice shows it again:
        ' ListBox1 leaves it hidden, while ListBox2 and ListBox3 show it.
        main.Hide()
        ' Setting SelectedItem raises the selection change, which navigates the main browser and
        ' hides the search window.
        list(MyProject.Forms.frmSearch).SelectedItem = entry
        Assert.False(MyProject.Forms.frmSearch.Visible)
        Return main.WebBrowser1.Url.ToString
    End Function

    <Fact>
    Sub RootsWebEntriesOpenInTheMainWindow()
        Assert.Equal("http://rsl.rootsweb.ancestry.com/", Choose("Roots Web Surname List", Function(search) search.ListBox1))
        Assert.False(MyProject.Forms.Form1.Visible)
    End Sub

    <Fact>
    Sub CyndisListEntriesOpenAndShowTheMainWindow()
        Assert.Equal("http://www.cyndislist.com/whatsnew/", Choose("Browse New Links", Function(search) search.ListBox2))
        Assert.True(MyProject.Forms.Form1.Visible)
    End Sub

    <Fact>
    Sub GenealogyEntriesOpenAndShowTheMainWindowAndAreCounted()
        Assert.Equal("http://www.wikitree.com/", Choose("Wiki Tree", Function(search) search.ListBox3))
        Assert.True(MyProject.Forms.Form1.Visible)
        ' Label6 must report the count of 40 links.
        Assert.Equal("40 Website Links", MyProject.Forms.frmSearch.Label6.Text)
    End Sub
End Class
