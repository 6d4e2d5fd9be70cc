Imports System.IO
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class RSSTests
    Implements IDisposable

    Private ReadOnly feedsFolder As String = Path.Combine(Application.StartupPath, "feeds")
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), "aerofox-tests")

    Public Sub New()
        If Directory.Exists(feedsFolder) Then Directory.Delete(feedsFolder, True)
        Directory.CreateDirectory(work)
    End Sub

    ' The feeds folder lies beside the test host, outside the project: leave nothing there.
    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(feedsFolder) Then Directory.Delete(feedsFolder, True)
    End Sub

    ' Writes an RSS 2.0 feed with the given description and one item per title.
    Private Function WriteFeed(ByVal name As String, ByVal description As String, ParamArray titles As String()) As String
        Dim file As String = Path.Combine(work, name & ".xml")
        Dim items As String = String.Concat(titles.Select(Function(t) "<item><title>" & t & "</title><link>http://127.0.0.1/" & t & "</link><description>About " & t & "</description></item>"))
        System.IO.File.WriteAllText(file, "<rss version=""2.0""><channel><title>t</title><description>" & description & "</description>" & items & "</channel></rss>")
        Return file
    End Function

    <Fact>
    Public Sub AddFeedSavesTheAddressAndListsTheFeed()
        Dim address As String = WriteFeed("news", "News", "One")
        Using form As New aerofox.RSS
            form.Show()
            form.TextBox1.Text = address
            form.Button2.PerformClick()
            Assert.Equal(address, File.ReadAllText(Path.Combine(feedsFolder, "feed_News.afd")))
            Assert.Equal({"feed_News"}, form.ComboBox1.Items.Cast(Of ToolStripMenuItem).Select(Function(i) i.Text))
        End Using
    End Sub
End Class
