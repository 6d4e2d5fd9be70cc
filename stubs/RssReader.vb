' Replacement for the Sloppycode.net RSS library, which no package registry serves: only the
' members the program calls. It loads the feed's XML from an http address or a file and reads
' RSS 2.0 (items inside the channel) and RSS 1.0 / RDF (items beside the channel) alike.
Namespace Sloppycode.net
    Public Class RssReader
        ' Set by the program before it retrieves; both layouts are read whatever its value.
        Public Property RdfMode As Boolean

        Public Function Retrieve(ByVal url As String) As RssFeed
            Dim root As XElement = XDocument.Load(url).Root
            Dim channel As XElement = Child(root, "channel")
            If (root.Name.LocalName <> "rss" AndAlso root.Name.LocalName <> "RDF") OrElse channel Is Nothing Then
                Throw New FormatException(url & " is not an RSS feed.")
            End If
            Dim feed As New RssFeed With {.Description = Text(channel, "description")}
            For Each item As XElement In channel.Elements().Concat(root.Elements()).Where(Function(e) e.Name.LocalName = "item")
                feed.Items.Add(New RssItem With {.Title = Text(item, "title"), .Link = Text(item, "link"), .Description = Text(item, "description")})
            Next
            Return feed
        End Function

        Private Shared Function Child(ByVal parent As XElement, ByVal name As String) As XElement
            Return parent.Elements().FirstOrDefault(Function(e) e.Name.LocalName = name)
        End Function

        Private Shared Function Text(ByVal parent As XElement, ByVal name As String) As String
            Dim element As XElement = Child(parent, name)
            Return If(element Is Nothing, "", element.Value)
        End Function
    End Class

    Public Class RssFeed
        Public Property Description As String
        Public ReadOnly Property Items As New List(Of RssItem)
    End Class

    Public Class RssItem
        Public Property Title As String
        Public Property Link As String
        Public Property Description As String
    End Class
End Namespace
