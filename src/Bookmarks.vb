Public Class Bookmarks

    Private Sub Bookmarks_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ListBox1.Items.Clear()
        For Each strSingleString As String In My.Settings.Bookmarks
            ListBox1.Items.Add(strSingleString)
        Next
    End Sub

    ''' <summary>
    ''' Opens the chosen bookmark in the main window and hides the list. Emptying the list also
    ''' changes the selection, to none, which opens nothing.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex > -1 Then
            Form1.WebBrowser1.Navigate(ListBox1.Text)
            Me.Hide()
        End If
    End Sub
End Class
