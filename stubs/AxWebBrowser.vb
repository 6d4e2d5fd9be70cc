' Stand-in for AxSHDocVw.AxWebBrowser, the Internet Explorer ActiveX control, which needs COM
' and cannot run here. It renders no page: it keeps the address it was sent to and shows it.
Namespace AxSHDocVw
    Public Class AxWebBrowser
        Inherits System.Windows.Forms.Label

        Public Sub Navigate(ByVal URL As String)
            Text = URL
        End Sub
    End Class
End Namespace
