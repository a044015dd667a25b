''' <summary>
''' Points the main window's embedded browser at genealogy web pages, either by building a
''' person-search query from four text boxes or by matching the selected list entry's text against
''' fixed labels. Each navigation goes through Form1's default instance and its WebBrowser1, then
''' hides this dialog rather than closing it, so typed fields and list selections are still there
''' when it is shown again. The list handlers act only on item text that equals one of their labels,
''' so an item added to a list box does nothing until a matching branch is added here. The ListBox2
''' and ListBox3 handlers also call Form1.Show after hiding; Button1 and ListBox1 do not.
''' </summary>
Public Class frmSearch

    ''' <summary>
    ''' Empty handler: clicking the tab page itself does nothing.
    ''' </summary>
    Private Sub TabPage1_Click(sender As System.Object, e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub frmSearch_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The count is taken once, on Load, from however many items ListBox3 holds at that moment,
        ' and the & operator turns the integer into text, so 40 items gives "40 Website Links".
        ' The count does not depend on how many items have a branch in the ListBox3 handler, and
        ' items added after Load leave the label unchanged.
        Label6.Text = ListBox3.Items.Count & " Website Links"
    End Sub

    ''' <summary>
    ''' Builds one query URL from the first name, last name, location and birth year boxes and opens
    ''' it in Form1's browser. Uri.EscapeDataString percent-encodes each value, so "Mary Ann"
    ''' becomes "Mary%20Ann" and an "&amp;" in a field becomes "%26" instead of starting a new query
    ''' parameter.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Only the birth year is trimmed, so the fallback test below sees "" for a box that holds
        ' only spaces.
        Dim birthYear As String = txtBirth.Text.Trim()
        ' Only a value that is empty after trimming falls back to 1950. For example, "   " becomes
        ' "1950" and " 1880 " becomes "1880". Any other text, numeric or not, is passed through
        ' unchanged but escaped.
        If birthYear = "" Then birthYear = "1950"
        ' The search runs in the main window's browser through Form1's default instance. The name
        ' and place fields go into the query escaped but untrimmed, unlike the birth year.
        Form1.WebBrowser1.Navigate("http://search.ancestry.com/cgi-bin/sse.dll?gl=ROOT_CATEGORY&rank=1&new=1&so=1&MSAV=0&msT=1&gss=ms_f-2_s&gsfn=" & Uri.EscapeDataString(txtFName.Text) & "&gsln=" & Uri.EscapeDataString(txtLName.Text) & "&mswpn__ftp=" & Uri.EscapeDataString(txtLocation.Text) & "&msbdy=" & Uri.EscapeDataString(birthYear) & "&uidh=x26")
        ' The form is hidden, not disposed, so its text boxes keep their values for the next
        ' search. Form1 is not shown here, so the results appear only if the main window is
        ' already visible.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Each entry is tested with its own If, not ElseIf, so all five comparisons run on every
    ''' selection change. The labels are distinct, so at most one branch navigates. Text that
    ''' matches no label, including the empty text when nothing is selected, leaves the browser and
    ''' this dialog untouched.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ' The label must equal the list item's displayed text exactly, including spacing, or this
        ' branch is skipped without any message.
        If ListBox1.Text = "Roots Web Home Page Directory" Then

            Form1.WebBrowser1.Navigate("http://www.rootsweb.ancestry.com/")
            ' Unlike the other two lists, these branches hide the dialog without calling
            ' Form1.Show.
            Me.Hide()
        End If

        If ListBox1.Text = "Roots Web Surname List" Then

            Form1.WebBrowser1.Navigate("http://rsl.rootsweb.ancestry.com/")
            Me.Hide()
        End If

        If ListBox1.Text = "Roots Web Mega Database Search" Then

            Form1.WebBrowser1.Navigate("http://searches.rootsweb.ancestry.com/")
            Me.Hide()
        End If

        If ListBox1.Text = "Roots Web World Connect" Then

            Form1.WebBrowser1.Navigate("http://wc.rootsweb.ancestry.com/")
            Me.Hide()
        End If

        If ListBox1.Text = "Roots Web Site Wide Search" Then

            Form1.WebBrowser1.Navigate("http://sitesearch.rootsweb.ancestry.com/cgi-bin/search")
            Me.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Follows the same exact-text matching as ListBox1, but each branch runs three steps in order:
    ''' navigate, hide this dialog, then show the main window. SelectedIndexChanged fires only when
    ''' the index changes, so picking the already-selected entry again after reopening the dialog
    ''' does not navigate.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

        If ListBox2.Text = "Cyndis List Home" Then
            Form1.WebBrowser1.Navigate("http://www.cyndislist.com/")
            Me.Hide()
            ' Show brings the main window up when it is hidden and leaves it as it is when it is
            ' already visible, so the result can be seen in both cases.
            Form1.Show()
        End If

        If ListBox2.Text = "Browse Categories" Then
            Form1.WebBrowser1.Navigate("http://www.cyndislist.com/categories/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox2.Text = "Browse New Links" Then
            Form1.WebBrowser1.Navigate("http://www.cyndislist.com/whatsnew/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox2.Text = "Submit a new Link" Then
            Form1.WebBrowser1.Navigate("http://www.cyndislist.com/submit/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox2.Text = "Uncategorized Links" Then
            Form1.WebBrowser1.Navigate("http://www.cyndislist.com/uncategorized/")
            Me.Hide()
            Form1.Show()
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as ListBox2 over a longer list: every branch navigates, hides this dialog and
    ''' shows Form1. Each comparison is a separate If, so a single selection runs through all of
    ''' them even after a match.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox3.SelectedIndexChanged

        ' Label texts in this handler contain spaces and symbols such as "&", "@" and "-", and
        ' each must be typed identically to its list item for the branch to fire.
        If ListBox3.Text = "One Great Family" Then
            Form1.WebBrowser1.Navigate("http://www.kqzyfj.com/click-4338354-9700777/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Genes Reunited" Then
            Form1.WebBrowser1.Navigate("http://www.tkqlhce.com/click-4338354-10493836/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Archives" Then
            Form1.WebBrowser1.Navigate("http://www.dpbolvw.net/click-4338354-10776885/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Ancestry.CA" Then
            Form1.WebBrowser1.Navigate("http://www.tkqlhce.com/click-4338354-11007055/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Family Tree Maker" Then
            Form1.WebBrowser1.Navigate("http://www.kqzyfj.com/click-4338354-10822682/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Fold3" Then
            Form1.WebBrowser1.Navigate("http://www.kqzyfj.com/click-4338354-10967210/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "23andMe" Then
            Form1.WebBrowser1.Navigate("http://www.tkqlhce.com/click-4338354-11032053/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Family Tree DNA" Then
            Form1.WebBrowser1.Navigate("http://www.familytreedna.com/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Family Search" Then
            ' This is the only entry in the file whose URL starts with https; every other one
            ' starts with http.
            Form1.WebBrowser1.Navigate("https://familysearch.org/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Genealogy.ORG" Then
            Form1.WebBrowser1.Navigate("http://www.genealogy.org/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "US Gen Web" Then
            Form1.WebBrowser1.Navigate("http://usgenweb.org/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Genealogy.COM" Then
            Form1.WebBrowser1.Navigate("http://www.genealogy.com/index_n.html")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Genealogy Census.GOV" Then
            Form1.WebBrowser1.Navigate("http://www.census.gov/genealogy/www/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Genealogy Archives.GOV" Then
            Form1.WebBrowser1.Navigate("http://www.archives.gov/research/genealogy/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Genealogy My Heritage" Then
            Form1.WebBrowser1.Navigate("http://www.myheritage.com/genealogy")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Local History Genealogy" Then
            Form1.WebBrowser1.Navigate("http://www.loc.gov/rr/genealogy/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Gen Forum" Then
            Form1.WebBrowser1.Navigate("http://genforum.genealogy.com/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Yahoo Genealogy Directory" Then
            Form1.WebBrowser1.Navigate("http://dir.yahoo.com/Arts/Humanities/History/Genealogy/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Association of Professional Genealogists" Then
            Form1.WebBrowser1.Navigate("http://www.apgen.org/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Genealogy Center" Then
            Form1.WebBrowser1.Navigate("http://www.genealogycenter.org/Home.aspx")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "National Genealogy Society" Then
            Form1.WebBrowser1.Navigate("http://www.ngsgenealogy.org/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Jewish Genealogy" Then
            Form1.WebBrowser1.Navigate("http://www.jewishgen.org/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Genealogy Bank" Then
            Form1.WebBrowser1.Navigate("http://www.genealogybank.com/gbnk/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Genealogy About.COM" Then
            Form1.WebBrowser1.Navigate("http://genealogy.about.com/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Genealogy Education" Then
            Form1.WebBrowser1.Navigate("http://genealogy.edu/moodle/")
            Me.Hide()
            Form1.Show()
        End If

        ' The "@" is part of the label text and is compared like any other character.
        If ListBox3.Text = "Family Genealogy @ USA.GOV" Then
            Form1.WebBrowser1.Navigate("http://www.usa.gov/Citizen/Topics/History-Family.shtml")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "US Citizenship & Immigration Services Genealogy" Then
            ' The URL is a fixed literal passed to Navigate as written, with no escaping step,
            ' unlike the query built in Button1_Click.
            Form1.WebBrowser1.Navigate("http://www.uscis.gov/portal/site/uscis/menuitem.eb1d4c2a3e5b9ac89243c6a7543f6d1a/?vgnextchannel=d21f3711ca5ca110VgnVCM1000004718190aRCRD&vgnextoid=d21f3711ca5ca110VgnVCM1000004718190aRCRD")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Eastman's Online Genealogy Newsletter" Then
            Form1.WebBrowser1.Navigate("http://blog.eogn.com/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Looking 4 Kin" Then
            Form1.WebBrowser1.Navigate("http://www.looking4kin.com/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Federation of Genealogical Societies" Then
            Form1.WebBrowser1.Navigate("http://www.fgs.org/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "United States Genealogy Sleuth Search Website" Then
            Form1.WebBrowser1.Navigate("http://www.progenealogists.com/genealogysleuthb.htm")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "GenCircles" Then
            Form1.WebBrowser1.Navigate("http://www.gencircles.com/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Meaning of Names" Then
            Form1.WebBrowser1.Navigate("http://www.meaning-of-names.com/directory/genealogy.asp")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Family Tree Magazine" Then
            Form1.WebBrowser1.Navigate("http://www.familytreemagazine.com/FREEFORMS")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Heritage Quest Online" Then
            Form1.WebBrowser1.Navigate("http://www.heritagequestonline.com/hqoweb/library/do/index")
            Me.Hide()
            Form1.Show()
        End If

        ' The label differs from the list item's text if either one is edited alone; a mismatch
        ' silently disables this entry.
        If ListBox3.Text = "My Heritage Top 2010 100 Best Websites" Then
            Form1.WebBrowser1.Navigate("http://blog.myheritage.com/myheritage-coms-top-100-genealogy-sites-2010/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Geni" Then
            Form1.WebBrowser1.Navigate("http://www.geni.com/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "Tribal Pages" Then
            Form1.WebBrowser1.Navigate("http://www.tribalpages.com/")
            Me.Hide()
            Form1.Show()
        End If

        If ListBox3.Text = "We Relate - Worlds Largest Genealogy Wiki Website" Then
            Form1.WebBrowser1.Navigate("http://www.werelate.org/wiki/Main_Page")
            Me.Hide()
            Form1.Show()
        End If

        ' Last branch. A ListBox3 item that matches no label here still counts toward the total
        ' shown in Label6.
        If ListBox3.Text = "Wiki Tree" Then
            Form1.WebBrowser1.Navigate("http://www.wikitree.com/")
            Me.Hide()
            Form1.Show()
        End If

    End Sub

End Class
