''' <summary>
''' Displays the application's version and, however the form is closed, shows Form1 again.
''' </summary>
Public Class Form2

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Form2_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, whether from Button1's Close call or the title bar, so Form1
        ' reappears either way.
        Form1.Show()
    End Sub

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Label2.Text = "Version: " & Application.ProductVersion
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Close()


    End Sub
End Class
