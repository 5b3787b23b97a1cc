' Stand-in for the ScannerAPI web server (process.aspx), which cannot be had here. It listens on
' 127.0.0.1 (port from the command line, 8080 by default) at /ScannerAPI/process.aspx, reads the
' posted fields and answers {"success": ..., "data": ...} from ScannerData.json, loaded at start;
' what it is sent it keeps in memory. It prints one line for each request it handles.
Imports System.Collections.Specialized
Imports System.IO
Imports System.Net
Imports System.Web
Imports System.Web.Script.Serialization

Namespace ScannerAPI

    ''' <summary>
    ''' Run handles one request at a time: posted fields and query-string fields are merged, the
    ''' path must end in /process.aspx, and Handle chooses the answer by the rt field, failing on an
    ''' unknown type or a missing field. Goods come back in rowid order, at most 50 above the rowid
    ''' sent. A new user is added only once for each userguid, and a transaction only once for each
    ''' transactionguid.
    ''' </summary>
    Public Class Server
        Private Const GoodsPerAnswer As Integer = 50
        Private ReadOnly Users, Locations, Voids, Goods As ArrayList
        Private ReadOnly Transactions As New Dictionary(Of String, NameValueCollection)
        Private ReadOnly Listener As New HttpListener

        Public Shared Sub Main(ByVal args() As String)
            Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8080)
            Dim server As New Server(port, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ScannerData.json"))
            Console.WriteLine("ScannerAPI listening on http://127.0.0.1:" & port & "/ScannerAPI/process.aspx")
            server.Run()
        End Sub

        Public Sub New(ByVal port As Integer, ByVal dataFile As String)
            Dim data As ListDictionary = JSON.JsonDecode(File.ReadAllText(dataFile))
            Users = data("users") : Locations = data("locations") : Voids = data("voids") : Goods = data("goods")
            For Each good As ListDictionary In Goods
                For Each key As String In New String() {"transactiondate", "returndate"}
                    If good(key) IsNot Nothing Then good(key) = DateTime.Parse(good(key), Global.System.Globalization.CultureInfo.InvariantCulture)
                Next
            Next
            Listener.Prefixes.Add("http://127.0.0.1:" & port & "/ScannerAPI/")
            Listener.Start()
        End Sub

        Public Sub Run()
            Do While Listener.IsListening
                Dim context As HttpListenerContext = Listener.GetContext()
                Dim fields As NameValueCollection
                Using reader As New StreamReader(context.Request.InputStream)
                    fields = HttpUtility.ParseQueryString(reader.ReadToEnd())
                End Using
                fields.Add(context.Request.QueryString)
                Dim answer As New Dictionary(Of String, Object)
                Dim data As Object = Nothing
                answer("success") = context.Request.Url.AbsolutePath.EndsWith("/process.aspx", StringComparison.OrdinalIgnoreCase) AndAlso Handle(fields, data)
                answer("data") = data
                Console.WriteLine(String.Join(" ", fields.AllKeys.Select(Function(key) key & "=" & fields(key))) & " -> " & answer("success"))
                Dim body() As Byte = Text.Encoding.UTF8.GetBytes(New JavaScriptSerializer With {.MaxJsonLength = Integer.MaxValue}.Serialize(answer))
                context.Response.ContentType = "application/json"
                context.Response.KeepAlive = False
                context.Response.OutputStream.Write(body, 0, body.Length)
                context.Response.Close()
            Loop
        End Sub

        Private Function Handle(ByVal fields As NameValueCollection, ByRef data As Object) As Boolean
            Dim request As RequestType
            If Not [Enum].TryParse(fields("rt"), request) Then Return False
            Select Case request
                Case RequestType.RequestUsers
                    data = Users
                Case RequestType.NewUser
                    If fields("firstname") Is Nothing OrElse fields("lastname") Is Nothing OrElse Not Guid.TryParse(fields("userguid"), Nothing) Then Return False
                    If Not Users.Cast(Of ListDictionary).Any(Function(user) New Guid(user("userguid").ToString) = New Guid(fields("userguid"))) Then
                        Users.Add(New ListDictionary From {{"firstname", fields("firstname")}, {"lastname", fields("lastname")}, {"userguid", fields("userguid")}})
                    End If
                Case RequestType.RequestLocations
                    data = Locations
                Case RequestType.RequestVoids
                    data = Voids
                Case RequestType.RequestGoods
                    Dim rowid As Integer
                    If Not Integer.TryParse(fields("rowid"), rowid) Then Return False
                    data = Goods.Cast(Of ListDictionary).Where(Function(good) good("rowid") > rowid).OrderBy(Function(good) good("rowid")).Take(GoodsPerAnswer).ToArray()
                Case RequestType.GetLabelData
                    If fields("label") Is Nothing Then Return False
                    data = Goods.Cast(Of ListDictionary).Where(Function(good) good("label") = fields("label")).ToArray()
                Case RequestType.CheckLabel
                    If fields("label") Is Nothing Then Return False
                    data = Goods.Cast(Of ListDictionary).Any(Function(good) good("label") = fields("label"))
                Case RequestType.NewTransaction
                    Dim type As TransactionType
                    If fields("label") Is Nothing OrElse fields("transactionguid") Is Nothing OrElse Not [Enum].TryParse(fields("transactiontype"), type) Then Return False
                    SyncLock Transactions
                        If Not Transactions.ContainsKey(fields("transactionguid")) Then Transactions.Add(fields("transactionguid"), fields)
                    End SyncLock
            End Select
            Return True
        End Function
    End Class
End Namespace
