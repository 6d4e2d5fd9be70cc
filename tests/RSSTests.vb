Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the aerofox RSS form end to end: adding a feed saves its address in a feed_ .afd file in
''' the feeds folder and lists it, import reloads those files, retrieving fills RSSviewer with one
''' UserControl1 per item, and clicking an item opens a browser window. Feeds are local XML files
''' written to a temp folder and addressed by path. The constructor and Dispose both clear the feeds
''' folder beside the test host, so every test starts without saved feeds. Because the tests share
''' that folder and the open-forms list, the assembly attribute runs them one at a time.
''' </summary>
Public Class RSSTests
    Implements IDisposable

    ''' <summary>
    ''' The tests assert against files in this path, so it must be the folder where the form keeps
    ''' its .afd files.
    ''' </summary>
    Private ReadOnly feedsFolder As String = Path.Combine(Application.StartupPath, "feeds")
    ''' <summary>
    ''' Never deleted; each feed name overwrites its own XML file here.
    ''' </summary>
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), "aerofox-tests")

    Public Sub New()
        ' Also removes leftovers from a run that stopped before Dispose.
        If Directory.Exists(feedsFolder) Then Directory.Delete(feedsFolder, True)
        Directory.CreateDirectory(work)
    End Sub

    ' The feeds folder lies beside the test host, outside the project: leave nothing there.
    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(feedsFolder) Then Directory.Delete(feedsFolder, True)
        ' File.Delete does not throw when the file is absent, so this runs safely after tests that
        ' never created it.
        File.Delete(Path.Combine(Application.StartupPath, "escaped.afd"))
    End Sub

    ' Writes a feed whose items stand inside the channel (RSS 2.0) or beside it (RSS 1.0 / RDF).
    Private Function WriteFeed(ByVal name As String, ByVal description As String, ByVal rdf As Boolean, ParamArray titles As String()) As String
        Dim file As String = Path.Combine(work, name & ".xml")
        Dim items As String = String.Concat(titles.Select(Function(t) "<item><title>" & t & "</title><link>http://127.0.0.1/" & t & "</link><description>About " & t & "</description></item>"))
        ' For RDF the items follow the closing channel tag, making them siblings of channel.
        Dim channel As String = "<channel><title>t</title><description>" & description & "</description>" & If(rdf, "</channel>" & items, items & "</channel>")
        System.IO.File.WriteAllText(file, If(rdf, "<rdf:RDF xmlns:rdf=""http://www.w3.org/1999/02/22-rdf-syntax-ns#"" xmlns=""http://purl.org/rss/1.0/"">" & channel & "</rdf:RDF>", "<rss version=""2.0"">" & channel & "</rss>"))
        Return file
    End Function

    ' MsgBox is modal: a timer closes the message box the action opens, and its caption and text are returned.
    Private Function MessageOf(ByVal action As Action) As String
        ' Stays Nothing if no box appeared while the action ran.
        Dim shown As String = Nothing
        ' A Forms timer ticks on the UI thread, and the modal box's message loop keeps dispatching
        ' those ticks, so the handler can close it.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' ToList copies the matches first, so closing a box does
                                       ' not change OpenForms during the loop.
                                       For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                           ' The result reads "caption: text", for example "Error
                                           ' Occurred: The feed name cannot be used as a file
                                           ' name."
                                           shown = box.Text & ": " & CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    Private Shared Function Listed(ByVal form As aerofox.RSS) As IEnumerable(Of String)
        ' Sorting makes the comparison independent of listing order.
        Return form.ComboBox1.Items.Cast(Of ToolStripMenuItem).Select(Function(i) i.Text & " " & CStr(i.Tag)).OrderBy(Function(i) i)
    End Function

    <Fact>
    Public Sub AddFeedSavesTheAddressAndListsTheFeed()
        Dim address As String = WriteFeed("news", "News", False, "One")
        Using form As New aerofox.RSS
            form.Show()
            form.TextBox1.Text = address
            form.Button2.PerformClick()
            ' The file name comes from the feed's description "News", and the file's content is
            ' the address.
            Assert.Equal(address, File.ReadAllText(Path.Combine(feedsFolder, "feed_News.afd")))
            Assert.Equal({"feed_News " & address}, Listed(form))
        End Using
    End Sub

    <Fact>
    Public Sub ImportListsEachSavedFeedOnce()
        Directory.CreateDirectory(feedsFolder)
        File.WriteAllText(Path.Combine(feedsFolder, "feed_A.afd"), "http://127.0.0.1/a")
        File.WriteAllText(Path.Combine(feedsFolder, "feed_B.afd"), "http://127.0.0.1/b")
        File.WriteAllText(Path.Combine(feedsFolder, "notes.txt"), "http://127.0.0.1/c")
        Using form As New aerofox.RSS
            form.import()
            ' A second import must not add duplicates, and notes.txt must be skipped, so exactly
            ' two entries remain.
            form.import()
            Assert.Equal({"feed_A http://127.0.0.1/a", "feed_B http://127.0.0.1/b"}, Listed(form))
        End Using
    End Sub

    <Fact>
    Public Sub RetrieveShowsTheChosenFeedsItemsOnly()
        Directory.CreateDirectory(feedsFolder)
        ' The .afd content is the XML file's path, which serves as the feed address.
        File.WriteAllText(Path.Combine(feedsFolder, "feed_News.afd"), WriteFeed("news", "News", False, "One", "Two"))
        File.WriteAllText(Path.Combine(feedsFolder, "feed_Rdf.afd"), WriteFeed("rdf", "Rdf", True, "Three", "Four"))
        Using form As New aerofox.RSS
            form.Show()
            form.import()
            For Each chosen As String() In {({"feed_News", "One", "Two"}), ({"feed_Rdf", "Three", "Four"})}
                form.ComboBox1.SelectedItem = form.ComboBox1.Items.Cast(Of ToolStripMenuItem).Single(Function(i) i.Text = chosen(0))
                form.Button1.PerformClick()
                Dim shown = Global.aerofox.My.MyProject.Forms.RSSviewer.FlowLayoutPanel1.Controls.Cast(Of aerofox.UserControl1)
                ' Only the chosen feed's items may appear, so items from the previous feed must
                ' have been cleared.
                Assert.Equal(chosen.Skip(1).Select(Function(t) t & " http://127.0.0.1/" & t & " About " & t),
                             shown.Select(Function(u) u.LinkLabel1.Text & " " & CStr(u.LinkLabel1.Tag) & " " & u.Label1.Text))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClickingAnItemsTitleOpensItsLink()
        Dim item As New aerofox.UserControl1
        item.LinkLabel1.Tag = "http://127.0.0.1/story"
        ' LinkLabel has no PerformClick: raise LinkClicked as a click on the link does.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item.LinkLabel1, {New LinkLabelLinkClickedEventArgs(item.LinkLabel1.Links(0))})
        ' The browser control shows the address it navigated to as its Text.
        Dim browser As aerofox.Form1 = Application.OpenForms.OfType(Of aerofox.Form1).Single(Function(f) f.Visible)
        Assert.Equal("http://127.0.0.1/story", browser.AxWebBrowser1.Text)
        ' Closing it keeps later Single lookups over open forms unambiguous.
        browser.Close()
    End Sub

    <Fact>
    Public Sub AddFeedRefusesWhatIsNoFeedAndNamesOutsideTheFeedsFolder()
        Dim page As String = Path.Combine(work, "page.xml")
        File.WriteAllText(page, "<html><body/></html>")
        Using form As New aerofox.RSS
            form.Show()
            For Each address As String In {"http://", page}
                form.TextBox1.Text = address
                Assert.StartsWith("Error Occurred: ", MessageOf(AddressOf form.Button2.PerformClick))
            Next
            ' Used as-is, feed_/../../escaped.afd inside the feeds folder resolves to escaped.afd
            ' in the startup folder, which the last assertion checks.
            form.TextBox1.Text = WriteFeed("escaping", "/../../escaped", False, "One")
            Assert.Equal("Error Occurred: The feed name cannot be used as a file name.", MessageOf(AddressOf form.Button2.PerformClick))
        End Using
        ' GetFiles throws if the feeds folder does not exist at this point.
        Assert.Empty(Directory.GetFiles(feedsFolder))
        Assert.False(File.Exists(Path.Combine(Application.StartupPath, "escaped.afd")))
    End Sub
End Class
