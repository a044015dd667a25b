''' <summary>
''' Window whose RichTextBox1, as the view-source test checks, holds the loaded page's markup.
''' </summary>
Public Class frmSource

End Class
