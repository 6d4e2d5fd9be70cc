''' <summary>
''' Shows one feed item; clicking its title link opens a new Form1 and navigates its browser to the
''' address stored in the link's Tag.
''' </summary>
Public Class UserControl1

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim f As New Form1
        f.Show()
        f.AxWebBrowser1.Navigate(LinkLabel1.Tag)
    End Sub
End Class
