' Fetches an Atom-style feed over HTTP and renders up to five of its entries as an HTML link list.
' ProcessRSS downloads and parses the feed; the load handler passes it the NewsFeedUrl app setting
' and puts the returned markup into Feed1.
Imports System.Net
Imports System.IO
Imports System.Xml
Imports System.Text

Partial Class News
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Returns the feed label followed by a list of entry links, or empty text when the feed has no
    ''' entries.
    ''' </summary>
    Public Shared Function ProcessRSS(ByVal rssURL As String, ByVal feed As String) As String
        Dim request As WebRequest = WebRequest.Create(rssURL)
        Dim response As WebResponse = request.GetResponse()
        Dim xmlDoc As XmlDocument
        Dim xmlnodelist As XmlNodeList
        Dim rssStream As Stream

        Dim tempString As New StringBuilder()

        rssStream = response.GetResponseStream()
        xmlDoc = New XmlDocument()
        ' With no resolver, external DTDs and entities are not fetched while loading.
        xmlDoc.XmlResolver = Nothing

        xmlDoc.Load(rssStream)
        ' local-name() matches entry elements whatever their namespace.
        xmlnodelist = xmlDoc.SelectNodes("//*[local-name()='entry']")
        Dim tmpTitle As String = ""
        Dim tmpLink As String = ""

        ' Caps output at five entries; for example, twelve entries still give five items.
        Dim i As Integer = xmlnodelist.Count
        If i > 5 Then
            i = 5
        End If

        If i > 0 Then
            tempString.Append("<p>" & feed & "</p><ul>")

            Dim j As Integer = 0
            Do While j < i
                ' An alternate way to grab values in a node is to use the SelectSingleNode
                ' method and access the value with InnerText
                Dim xmlnode As XmlNode = xmlnodelist.Item(j).SelectSingleNode("*[local-name()='title']")
                If xmlnode Is Nothing Then
                    tmpTitle = ""
                Else
                    tmpTitle = xmlnode.InnerText
                End If
                ' The link comes from the href attribute, not the element's text.
                xmlnode = xmlnodelist.Item(j).SelectSingleNode("*[local-name()='link']/@href")
                If xmlnode Is Nothing Then
                    tmpLink = ""
                Else
                    tmpLink = xmlnode.InnerText
                End If
                tempString.Append("<li><a href='" & tmpLink & "' target='_blank'>" & tmpTitle & "</a></li>")
                j += 1
            Loop

            tempString.Append("</ul>")
        End If

        Return tempString.ToString()
    End Function

    Protected Sub form1_Load(sender As Object, e As EventArgs) Handles form1.Load
        Feed1.Text = ProcessRSS(ConfigurationManager.AppSettings("NewsFeedUrl"), "JaneDoe")
    End Sub
End Class
