Imports System.Windows.Forms
Imports Genealogy_Research_Professional
Imports Genealogy_Research_Professional.My

Module Helpers
    Private ReadOnly Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName

    ''' <summary>
    ''' Starts the program's windows anew and shows the main window, as the program does. The
    ''' settings go to a folder of the tests' own.
    ''' </summary>
    Function Start() As Form1
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Folder)
        With MyProject.Forms
            .Form1 = Nothing
            .Form2 = Nothing
            .frmSearch = Nothing
            .frmSource = Nothing
            .Bookmarks = Nothing
            .Form1.Show()
            Return .Form1
        End With
    End Function

    ''' <summary>Writes a page with this title and returns its file: address.</summary>
    Function Page(title As String) As String
        Dim path = IO.Path.Combine(Folder, title & ".html")
        IO.File.WriteAllText(path, "<html><head><title>" & title & "</title></head><body>" & title & "</body></html>")
        Return New Uri(path).AbsoluteUri
    End Function

    ''' <summary>Clicks the button with this text on the next message box, once it is open.</summary>
    Sub Answer(text As String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    For Each button As Control In box.Controls
                        If box.Modal AndAlso TypeOf button Is Button AndAlso button.Text = text Then
                            timer.Stop()
                            CType(button, Button).PerformClick()
                            Return
                        End If
                    Next
                Next
            End Sub
        timer.Start()
    End Sub
End Module
