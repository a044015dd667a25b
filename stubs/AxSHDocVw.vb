' Stand-in for AxSHDocVw.DWebBrowserEvents2_ProgressChangeEvent from Windows' ActiveX web browser
' interop, which cannot be had here: only the member that Form1 reads.
Namespace Global.AxSHDocVw
    Public Class DWebBrowserEvents2_ProgressChangeEvent
        Public progress As Integer
    End Class
End Namespace
