' Stand-in for the ScannerAPI assembly of the server (process.aspx), which cannot be had here: the
' request and transaction types the client sends, and the JSON decoding it reads answers with.
Imports System.Collections.Specialized
Imports System.Web.Script.Serialization

Namespace ScannerAPI

    Public Enum RequestType
        RequestUsers
        NewUser
        NewTransaction
        GetLabelData
        RequestLocations
        RequestGoods
        RequestVoids
        CheckLabel
    End Enum

    Public Enum TransactionType
        Locate
        Inventory
        Transfer
        Ship
        Void
        PackVerify
    End Enum

    Public Class JSON
        ''' <summary>
        ''' Objects come back as ListDictionary, arrays as ArrayList, true/false as Boolean, numbers
        ''' as Double, strings as String (the "\/Date(ms)\/" form as Date), and null as Nothing.
        ''' </summary>
        Public Shared Function JsonDecode(ByVal json As String) As Object
            Return Convert(New JavaScriptSerializer With {.MaxJsonLength = Integer.MaxValue}.DeserializeObject(json))
        End Function

        Private Shared Function Convert(ByVal value As Object) As Object
            If TypeOf value Is IDictionary(Of String, Object) Then
                Dim result As New ListDictionary
                For Each pair As KeyValuePair(Of String, Object) In CType(value, IDictionary(Of String, Object))
                    result(pair.Key) = Convert(pair.Value)
                Next
                Return result
            ElseIf TypeOf value Is Object() Then
                Dim result As New ArrayList
                For Each item As Object In CType(value, Object())
                    result.Add(Convert(item))
                Next
                Return result
            ElseIf TypeOf value Is Integer OrElse TypeOf value Is Long OrElse TypeOf value Is Decimal Then
                Return CDbl(value)
            End If
            Return value
        End Function
    End Class
End Namespace
