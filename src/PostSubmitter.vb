Imports System.IO
Imports System.Net
Imports System.Text

Namespace Global.Scanner.Communication
    ''' <summary>
    ''' Sends PostItems form-encoded to the url (as the query string for Get) and returns the body
    ''' of the response.
    ''' </summary>
    Public Class PostSubmitter
        Public Enum PostTypeEnum
            Post
            [Get]
        End Enum

        Public Url As String
        Public Type As PostTypeEnum = PostTypeEnum.Post
        ''' <summary>
        ''' Adding the same key twice throws, because this is a Dictionary.
        ''' </summary>
        Public PostItems As New Dictionary(Of String, String)

        Public Sub New(ByVal url As String)
            Me.Url = url
        End Sub

        ''' <summary>
        ''' Builds the form-encoded body and sends it by POST, or as the query string for Get. It
        ''' returns the whole response body as text.
        ''' </summary>
        Public Function Post() As String
            Dim items As New List(Of String)
            For Each item As KeyValuePair(Of String, String) In PostItems
                ' Key and value are escaped separately, so "&" or "=" inside a value cannot split
                ' a pair. For example, key a with value "x y" gives a=x%20y.
                items.Add(Uri.EscapeDataString(item.Key) & "=" & Uri.EscapeDataString(item.Value))
            Next
            Dim data As String = String.Join("&", items.ToArray())

            Dim request As HttpWebRequest
            If Type = PostTypeEnum.Get Then
                ' Uses "&" when the url already has a query, otherwise "?".
                request = WebRequest.Create(Url & If(Url.Contains("?"), "&", "?") & data)
                request.Method = "GET"
            Else
                request = WebRequest.Create(Url)
                request.Method = "POST"
                request.ContentType = "application/x-www-form-urlencoded"
                Dim bytes() As Byte = Encoding.UTF8.GetBytes(data)
                ' ContentLength is the UTF-8 byte count, not the character count, and it is set
                ' before the request stream is opened.
                request.ContentLength = bytes.Length
                Using stream As Stream = request.GetRequestStream()
                    stream.Write(bytes, 0, bytes.Length)
                End Using
            End If

            ' GetResponse throws a WebException on an error HTTP status. SubmitRequest catches it
            ' and returns Nothing.
            Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
                Return reader.ReadToEnd()
            End Using
        End Function
    End Class
End Namespace
