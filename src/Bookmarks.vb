Public Class Bookmarks

End Class
