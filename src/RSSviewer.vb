''' <summary>
''' Form whose panel the RSS class fills with one control per feed item.
''' </summary>
Public Class RSSviewer

    Private Sub RSSviewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
