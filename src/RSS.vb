' Keeps a folder of saved feed addresses beside the program, lets the user add to it, and opens
' one of its feeds. Adding fetches the feed at the typed address, names a file after the feed's
' description, and writes the address into that file. Import then rebuilds the combo box from
' every .afd file in the folder, tagging each entry with its stored address. Opening the selected
' entry fetches that address again and fills the viewer's panel with one control per item.
Imports Sloppycode.net
Imports System.Windows.Forms
Imports System.IO
Public Class RSS
    Public Sub add()

        Try
            ' Creates the feeds folder on first use so the write below has somewhere to go.
            If My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\feeds") = True Then
            Else
                My.Computer.FileSystem.CreateDirectory(Application.StartupPath & "\feeds")
            End If

            Dim reader As New RssReader()
            reader.RdfMode = True
            Dim feed As RssFeed
            Dim f As New Form1
            f.Hide()
            f.AxWebBrowser1.Navigate(TextBox1.Text)
            f.Dispose()
            feed = reader.Retrieve(TextBox1.Text)
            Dim pathforfeeds As String = Application.StartupPath & "\feeds"
            ' The feed's description becomes the file name, so a description of News gives
            ' feeds\feed_News.afd, and adding the same feed again overwrites that file.
            Dim feedFile As String = Path.GetFullPath(pathforfeeds & "\feed_" & feed.Description & ".afd")
            Dim feedsRoot As String = Path.GetFullPath(pathforfeeds).TrimEnd(Path.DirectorySeparatorChar)
            ' Rejects a description that would put the file elsewhere, such as one holding a
            ' backslash, because the file's folder would then differ from the feeds folder.
            If Not String.Equals(Path.GetDirectoryName(feedFile), feedsRoot, StringComparison.OrdinalIgnoreCase) Then
                Throw New IOException("The feed name cannot be used as a file name.")
            End If
            ' The file holds only the typed address, which import later reads back as the entry's
            ' tag.
            My.Computer.FileSystem.WriteAllText(feedFile, TextBox1.Text, False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error Occurred")
        End Try
        ' Runs even when adding failed; the list is filled anew.
        Call import()
    End Sub
    Public Sub import()
        Dim files As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        ' Cleared first so that repeated calls do not list an entry twice.
        ComboBox1.Items.Clear()
        Try
            files = My.Computer.FileSystem.GetFiles(Application.StartupPath & "\feeds")
            Dim File As String
            For Each File In files
                Dim dFile As New ToolStripMenuItem
                Dim fileName As String = My.Computer.FileSystem.GetName(File)
                If fileName.EndsWith(".afd") Then
                    ' Drops the four-character extension, so feed_News.afd is listed as feed_News.
                    dFile.Text = fileName.Remove(fileName.Length - 4)
                    dFile.Tag = My.Computer.FileSystem.ReadAllText(File)
                    ComboBox1.Items.Insert(ComboBox1.Items.Count, dFile)
                End If
            Next
        Catch ex As DirectoryNotFoundException
            ' No feed has been added yet.
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error Occurred")
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            Dim reader As New RssReader()
            ' With nothing selected, t is Nothing, so reading its Tag throws into the catch below.
            Dim t As ToolStripMenuItem = CType(ComboBox1.SelectedItem, ToolStripMenuItem)
            Dim feed As RssFeed = reader.Retrieve(t.Tag)
            Dim ui As RssItem = Nothing
            Dim uc1 As UserControl1
            ' Clears the previous items so the panel shows only the chosen feed.
            RSSviewer.FlowLayoutPanel1.Controls.Clear()
            For Each ui In feed.Items
                uc1 = New UserControl1
                uc1.LinkLabel1.Text = ui.Title
                uc1.LinkLabel1.Tag = ui.Link
                uc1.Label1.Text = ui.Description
                RSSviewer.FlowLayoutPanel1.Controls.Add(uc1)
            Next
            RSSviewer.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error Occurred")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        add()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

    End Sub
End Class
