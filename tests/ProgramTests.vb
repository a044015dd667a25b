Imports System.Windows.Forms
Imports Genealogy_Research_Professional
Imports Genealogy_Research_Professional.My

''' <summary>The tests run the program's own windows; each test closes them all when it ends.</summary>
Public MustInherit Class ProgramTests
    Implements IDisposable

    Protected Shared ReadOnly Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName

    ''' <summary>Shows the main window, as the program does. The settings go to a folder of the tests' own.</summary>
    Protected Shared Function Start() As Form1
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Folder)
        MyProject.Forms.Form1.Show()
        Return MyProject.Forms.Form1
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        With MyProject.Forms
            .Form1 = Nothing
            .Form2 = Nothing
            .frmSearch = Nothing
            .frmSource = Nothing
            .Bookmarks = Nothing
        End With
    End Sub

    ''' <summary>Writes a page with this title and returns its file: address.</summary>
    Protected Shared Function Page(title As String) As String
        Dim path = IO.Path.Combine(Folder, title & ".html")
        IO.File.WriteAllText(path, "<html><head><title>" & title & "</title></head><body>" & title & "</body></html>")
        Return New Uri(path).AbsoluteUri
    End Function

    ''' <summary>Clicks the button with this text on the next message box, once it is open.</summary>
    Protected Shared Sub Answer(text As String)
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
End Class
