Imports System.Collections.Generic
Imports Scanner.Communication

Partial Module ModuleInventory
	''' <summary>
	''' Set by the login form to "First Last" of the chosen user.
	''' </summary>
	Public Username As String = ""
	''' <summary>
	''' Holds the logged-in user's name, guid and login time. ProcessTransaction reads UserGuid, and
	''' CheckLogin reads Username and Expired.
	''' </summary>
	Public Authenticate As AuthentClass
	''' <summary>
	''' Written by the login form just before it closes, so its caller can read the outcome here.
	''' </summary>
	Public _DialogResult As DialogResult = DialogResult.None
	''' <summary>
	''' Sends one request and returns the decoded JSON object. It returns Nothing when the reply is
	''' empty, when it does not decode to an object, or when anything throws (network error, HTTP
	''' error, bad JSON, failed cast). Callers treat Nothing as a failed send.
	''' </summary>
	Public Function SubmitRequest(ByVal _Data As Dictionary(Of String, Object)) As Collections.Specialized.ListDictionary
		Try
			' The ScannerAPIUrl app setting is used when present. The built-in address applies
			' only when the setting is missing.
			Dim psHandler As New PostSubmitter(If(Configuration.ConfigurationManager.AppSettings("ScannerAPIUrl"), "http://203.0.113.10/ScannerAPI/process.aspx"))

			'Set Type of Request to Post
			psHandler.Type = PostSubmitter.PostTypeEnum.Post

			'Add Parameter to the PostSubmitter
			For Each key As String In _Data.Keys
				' Keys whose value is Nothing are left out. A boxed empty Nullable(Of Guid) is
				' Nothing, so for example voidguid is absent on non-void transactions. Other
				' values go as ToString, so a DateTime uses the device culture's format.
				If _Data(key) IsNot Nothing Then : psHandler.PostItems.Add(key, _Data(key).ToString) : End If
			Next

			'Post Codes to the url and get the response
			Dim strResponse As String = psHandler.Post()

			'output the response
			If Not String.IsNullOrEmpty(strResponse) Then
				' A JSON object decodes to ListDictionary. Callers index it by key, and a missing
				' key gives Nothing.
				Return CType(ScannerAPI.JSON.JsonDecode(strResponse), Collections.Specialized.ListDictionary)
			else
				Return nothing
			End If
		Catch ex As Exception
			Return Nothing
		End Try
	End Function

	''' <summary>
	''' Sync Users using Upstream from Server
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function SyncUsers() As Boolean
		' Runs in two directions. First it downloads the server's users and adds any guid not
		' known locally. Then it sends each row from GetDataByNewUsers and saves the IsSynced
		' flags. It returns False only if the first request fails or something throws. A failed
		' push just leaves that row's flag unset.
		Try
			''Preparing Dictionary
			Dim _Data As New Dictionary(Of String, Object)
			_Data("rt") = ScannerAPI.RequestType.RequestUsers

			''Submitting Request
			Dim _Response As Collections.Specialized.ListDictionary = SubmitRequest(_Data)

			''Validating Response
			If _Response IsNot Nothing AndAlso _Response("success") = True Then
				Dim _dsUserAdapter As New InventoryDataSetTableAdapters.UsersTableAdapter
				' The "data" entry must be a JSON array of user objects, or the cast throws and
				' the sync returns False.
				Dim users As ArrayList = CType(_Response("data"), ArrayList)
				If users.Count > 0 Then
					For Each user As Collections.Specialized.ListDictionary In users
						''Inserting into the internal database
						If _dsUserAdapter.UserExists(New Guid(user("userguid").ToString)) = 0 Then
							' Stored with the synced flag True because the user came from the
							' server.
							_dsUserAdapter.InsertQuery(CType(user("firstname"), String), CType(user("lastname"), String), True, New Guid(user("userguid").ToString))
						End If
					Next
				End If

				''Pushing up to the server
				Dim _Data2 As InventoryDataSet.UsersDataTable = _dsUserAdapter.GetDataByNewUsers()
				For Each dr As InventoryDataSet.UsersRow In _Data2
					''Preparing Dictionary
					_Data = New Dictionary(Of String, Object)
					_Data("rt") = ScannerAPI.RequestType.NewUser
					_Data("firstname") = dr.First
					_Data("lastname") = dr.Last
					_Data("userguid") = dr.UserGuid

					''Submitting Request
					_Response = SubmitRequest(_Data)
					''Validating Response
					If (_Response IsNot Nothing AndAlso _Response("success") = True) Then dr.IsSynced = True
				Next
				' One Update writes back every IsSynced flag set in the loop.
				_dsUserAdapter.Update(_Data2)
			Else
				Return False
			End If
		Catch ex As Exception
			Return False
		End Try
		Return True
	End Function
	''' <summary>
	''' Sync Transactions to Server
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function SyncTransactions() As Boolean
		' Each row has its own Try, so one bad row does not stop the others. The outer Catch
		' returns False only when the query or the Update throws. True does not mean any row was
		' accepted.
		Try
			''Pushing up to the server
			Dim _dsTransaction As New InventoryDataSetTableAdapters.TransactionsTableAdapter
			Dim _Data As InventoryDataSet.TransactionsDataTable = _dsTransaction.GetDataByNewTransactions()
			For Each dr As InventoryDataSet.TransactionsRow In _Data
				Try
					''Preparing Dictionary
					Dim _Request As New Dictionary(Of String, Object)
					_Request("rt") = ScannerAPI.RequestType.NewTransaction
					_Request("label") = dr.Label
					_Request("shipment") = dr.Shipment
					_Request("transfer") = dr.Transfer
					_Request("transactiondate") = dr.TransactionDate
					_Request("transactiontype") = dr.TransactionType
					_Request("locationguid") = dr.LocationGuid
					_Request("userguid") = dr.UserGuid
					_Request("transactionguid") = dr.TransactionGuid
					' voidguid is sent only when the row has one. Otherwise the key is left out.
					If Not dr.IsVoidGuidNull Then _Request("voidguid") = dr.VoidGuid

					''Submitting Request
					Dim _Response As Collections.Specialized.ListDictionary = SubmitRequest(_Request)

					''Validating Response
					If (_Response IsNot Nothing AndAlso _Response("success") = True) Then dr.IsSynced = True
				Catch ex As Exception
				End Try
			Next

			' Saves the IsSynced flags set for the rows the server accepted.
			_dsTransaction.Update(_Data)
		Catch ex As Exception
			Return False
		End Try
		Return True
	End Function

#Region " Locations "
	''' <summary>
	''' Get Label Data
	''' </summary>
	''' <param name="label"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function GetLabelData(ByVal label As String) As ArrayList
		' Returns the server's "data" array for the label. Any failure, a refused reply or an
		' exception gives Nothing.
		Try
			Dim _Request As New Dictionary(Of String, Object)
			Dim _Response As Collections.Specialized.ListDictionary

			_Request("rt") = ScannerAPI.RequestType.GetLabelData
			_Request("label") = label

			_Response = SubmitRequest(_Request)
			If _Response IsNot Nothing AndAlso _Response("success") = True Then
				Return CType(_Response("data"), ArrayList)
			End If
		Catch ex As Exception
		End Try

		Return Nothing
	End Function
	''' <summary>
	''' Downloads locations and inserts those whose guid is not yet stored. The server-given
	''' locationtype is what the transfer form later filters on (type 2).
	''' </summary>
	Public Function SyncLocations() As Boolean
		Try
			''Preparing Dictionary
			Dim _Data As New Dictionary(Of String, Object)
			_Data("rt") = ScannerAPI.RequestType.RequestLocations

			''Submitting Request
			Dim _Response As Collections.Specialized.ListDictionary = SubmitRequest(_Data)

			''Validating Response
			If (_Response IsNot Nothing AndAlso _Response("success") = True) Then
				Dim _dsAdapter As New InventoryDataSetTableAdapters.LocationsTableAdapter
				Dim locations As ArrayList = CType(_Response("data"), ArrayList)
				' An empty list counts as success.
				If locations.Count <= 0 Then : Return True : End If
				For Each location As Collections.Specialized.ListDictionary In locations
					''Inserting into the internal database
					If _dsAdapter.LocationExists(New Guid(location("locationguid").ToString)) = 0 Then
						_dsAdapter.InsertQuery(CType(location("location"), String), New Guid(location("locationguid").ToString), CType(location("locationtype"), Integer))
					End If
				Next
			Else
				Return False
			End If
		Catch ex As Exception
			Return False
		End Try
		Return True
	End Function
#End Region
#Region " Goods "

	''' <summary>
	''' Sync Goods using Download from Server
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function SyncGoods() As Boolean
		' Downloads goods in rounds keyed by rowid. Each round sends the highest local rowid,
		' inserts the rows not yet stored, waits, and calls itself. The chain ends with True when
		' a reply brings no goods, or with False when a request fails or something throws.
		Try
			''Preparing Adapter
			Dim _dsAdapter As New InventoryDataSetTableAdapters.tblFinishedGoodsTableAdapter

			''Preparing Dictionary
			Dim _Data As New Dictionary(Of String, Object)
			_Data("rt") = ScannerAPI.RequestType.RequestGoods

			''Select Rowid
			If _dsAdapter.GetMaxRowId() <> Nothing AndAlso Not _dsAdapter.GetMaxRowId() Is DBNull.Value Then
				_Data("rowid") = _dsAdapter.GetMaxRowId()
			Else
				_Data("rowid") = 0
			End If

			''Sending Request
			Dim _Response As Collections.Specialized.ListDictionary = SubmitRequest(_Data)
			''Validating Response
			If (_Response IsNot Nothing AndAlso _Response("success") = True) Then
				Dim goods As ArrayList = CType(_Response("data"), ArrayList)
				If goods.Count <= 0 Then : Return True : End If
				For Each good As Collections.Specialized.ListDictionary In goods
					''Inserting into the internal database
					If (Not _dsAdapter.GoodsExists(CType(good("rowid"), Integer))) Then
						' The Nullable casts let JSON nulls for weights and the transaction date
						' through as empty values.
						_dsAdapter.InsertLabelQuery(CType(good("rowid"), Integer), CType(good("label"), String), CType(good("location"), String), CType(good("fgmerge"), String), _
						CType(good("tareweight"), Nullable(Of Double)), CType(good("status"), String), CType(good("transactiondate"), Nullable(Of DateTime)), CType(good("voidcode"), String), CType(good("grossweight"), Nullable(Of Double)), CType(good("netweight"), Nullable(Of Double)))
					End If
				Next
				' Waits five seconds between rounds. The recursive call then sends the new maximum
				' rowid, and each round adds one call level until an empty reply ends it.
				System.Threading.Thread.Sleep(5000)
				Return SyncGoods()

			Else
				Return False
			End If

		Catch ex As Exception
			Return False
		End Try
		Return True
	End Function

#End Region
#Region " Void "
	''' <summary>
	''' Downloads void reasons and inserts those whose guid is not yet stored. An empty list counts
	''' as success.
	''' </summary>
	Public Function SyncVoids() As Boolean
		Try
			''Preparing Dictionary
			Dim _Data As New Dictionary(Of String, Object)
			_Data("rt") = ScannerAPI.RequestType.RequestVoids

			''Submitting Request
			Dim _Response As Collections.Specialized.ListDictionary = SubmitRequest(_Data)
			If (_Response IsNot Nothing AndAlso _Response("success") = True) Then
				Dim _dsAdapter As New InventoryDataSetTableAdapters.VoidTableAdapter
				Dim voids As ArrayList = CType(_Response("data"), ArrayList)
				If voids.Count <= 0 Then : Return True : End If
				For Each void As Collections.Specialized.ListDictionary In voids
					''Inserting into the internal database
					If _dsAdapter.VoidExists(New Guid(void("voidguid").ToString)) = 0 Then
						_dsAdapter.InsertQuery(CType(void("code"), String), CType(void("reason"), String), CType(void("explanation"), String), New Guid(void("voidguid").ToString))
					End If
				Next
			Else
				Return False
			End If
		Catch ex As Exception
			Return False
		End Try
		Return True
	End Function
#End Region
	''' <summary>
	''' Add New User
	''' </summary>
	''' <param name="firstname"></param>
	''' <param name="lastname"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function AddNewUser(ByVal firstname As String, ByVal lastname As String) As Boolean
		' The guid is made on the device, so the server and the local row share it. The user is
		' always stored locally, flagged synced only when the server accepted. The function
		' returns True unless the local insert throws, which is outside the Try.
		Dim _dsUserAdapter As New InventoryDataSetTableAdapters.UsersTableAdapter
		Dim _Guid As Guid = Guid.NewGuid
		Dim _Response As Collections.Specialized.ListDictionary = Nothing
		Try
			''Send Data to Server
			Dim _Data As New Dictionary(Of String, Object)
			_Data("rt") = ScannerAPI.RequestType.NewUser
			_Data("firstname") = firstname
			_Data("lastname") = lastname
			_Data("userguid") = _Guid
			_Response = SubmitRequest(_Data)
		Catch ex As Exception
		End Try
		If _Response Is Nothing OrElse _Response("success") <> True Then
			_dsUserAdapter.InsertQuery(firstname, lastname, False, _Guid)
		Else
			_dsUserAdapter.InsertQuery(firstname, lastname, True, _Guid)
		End If
		Return True
	End Function

	''' <summary>
	''' Process Locate
	''' </summary>
	''' <param name="_Label"></param>
	''' <param name="LocationGuid"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function ProcessLocate(ByVal _Label As String, ByVal LocationGuid As Guid) As Boolean
		' Locate and Inventory send empty shipment and transfer text and no void guid.
		Return ProcessTransaction(_Label, ScannerAPI.TransactionType.Locate, "", "", LocationGuid, Nothing)
	End Function

	''' <summary>
	''' Process New Transaction
	''' </summary>
	''' <param name="_Label"></param>
	''' <param name="Type"></param>
	''' <param name="Shipment"></param>
	''' <param name="Transfer"></param>
	''' <param name="LocationGuid"></param>
	''' <param name="VoidGuid"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function ProcessTransaction(ByVal _Label As String, ByVal Type As ScannerAPI.TransactionType, ByVal Shipment As String, ByVal Transfer As String, ByVal LocationGuid As Nullable(Of Guid), _
	ByVal VoidGuid As Nullable(Of Guid)) As Boolean
		''Build Transaction Request
		Dim _Request As New Dictionary(Of String, Object)
		' The same guid goes in the request and, on failure, in the local row that
		' SyncTransactions later sends.
		Dim _TransactionGuid As Guid
		_TransactionGuid = Guid.NewGuid
		_Request("rt") = ScannerAPI.RequestType.NewTransaction
		_Request("label") = _Label
		_Request("shipment") = Shipment
		_Request("transfer") = Transfer
		' DateTime.Now is read again for the local row, so the stored time can be a little later
		' than the one sent.
		_Request("transactiondate") = DateTime.Now
		_Request("transactiontype") = Type
		_Request("locationguid") = LocationGuid
		' Uses the guid from the last login. Login expiry is not checked here.
		_Request("userguid") = Authenticate.UserGuid
		_Request("transactionguid") = _TransactionGuid
		_Request("voidguid") = VoidGuid
		''Submit the request
		Dim _Response As Collections.Specialized.ListDictionary = SubmitRequest(_Request)

		''Validate the response, if valid, then put the data into a transaction data table
		If _Response Is Nothing OrElse _Response("success") <> True Then
			Dim _dsTransAdapter As New InventoryDataSetTableAdapters.TransactionsTableAdapter
			_dsTransAdapter.InsertQuery(_Label, DateTime.Now, Type, Shipment, Transfer, _TransactionGuid, LocationGuid, Authenticate.UserGuid, False, VoidGuid)
		End If
		''Return Ok
		Return True
	End Function
	''' <summary>
	''' Check Label whether exist on database
	''' </summary>
	''' <param name="_Label"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function CheckLabelExist(ByVal _Label As String) As Boolean
		Dim _Request As New Dictionary(Of String, Object)
		_Request("rt") = ScannerAPI.RequestType.CheckLabel
		_Request("label") = _Label
		Dim _Response As Collections.Specialized.ListDictionary = SubmitRequest(_Request)
		If _Response IsNot Nothing Then
			' "success" is not checked. A missing or null "data" converts to False, so any doubt
			' reads as "label not found".
			Dim isExist As Boolean = _Response("data")
			If isExist Then Return True
		End If
		Return False
	End Function

	''' <summary>
	''' Process Inventory
	''' </summary>
	''' <param name="_Label"></param>
	''' <param name="LocationGuid"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function ProcessInventory(ByVal _Label As String, ByVal LocationGuid As Guid) As Boolean
		Return ProcessTransaction(_Label, ScannerAPI.TransactionType.Inventory, "", "", LocationGuid, Nothing)
	End Function
	''' <summary>
	''' Process Transfer
	''' </summary>
	''' <param name="_Label"></param>
	''' <param name="Shipment"></param>
	''' <param name="LocationGuid"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function ProcessTransfer(ByVal _Label As String, ByVal Shipment As String, ByVal LocationGuid As Guid) As Boolean
		Return ProcessTransaction(_Label, ScannerAPI.TransactionType.Transfer, Shipment, "", LocationGuid, Nothing)
	End Function
	''' <summary>
	''' Process Ship
	''' </summary>
	''' <param name="_Label"></param>
	''' <param name="Shipment"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function ProcessShip(ByVal _Label As String, ByVal Shipment As String) As Boolean
		Dim _dsLocAdapter As New InventoryDataSetTableAdapters.LocationsTableAdapter
		' Ship, Void and PackVerify all record the location returned by GetNALocation.
		Return ProcessTransaction(_Label, ScannerAPI.TransactionType.Ship, Shipment, "", New Guid(_dsLocAdapter.GetNALocation().ToString), Nothing)
	End Function
	''' <summary>
	''' Process Void
	''' </summary>
	''' <param name="_Label"></param>
	''' <param name="VoidGuid"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function ProcessVoid(ByVal _Label As String, ByVal VoidGuid As Guid) As Boolean
		Dim _dsLocAdapter As New InventoryDataSetTableAdapters.LocationsTableAdapter
		Return ProcessTransaction(_Label, ScannerAPI.TransactionType.Void, "", "", New Guid(_dsLocAdapter.GetNALocation().ToString), VoidGuid)
	End Function
	''' <summary>
	''' Process Pack Verify
	''' </summary>
	''' <param name="_Label"></param>
	''' <param name="Quality">Carried in the transaction's Transfer text</param>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function ProcessPackVerify(ByVal _Label As String, ByVal Quality As String) As Boolean
		Dim _dsLocAdapter As New InventoryDataSetTableAdapters.LocationsTableAdapter
		Return ProcessTransaction(_Label, ScannerAPI.TransactionType.PackVerify, "", Quality, New Guid(_dsLocAdapter.GetNALocation().ToString), Nothing)
	End Function

	''' <summary>
	''' Check User Data
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Function CheckLogin() As Boolean
		' Expired is set only at login and is not refreshed here, so a login lasts 300 seconds
		' from login. Example: a check 301 seconds after login gives 301 > 300, which clears
		' Username, and every later call returns False until the next login.
		If Authenticate.Username <> "" Then
			If DateTime.Now.Subtract(Authenticate.Expired).TotalSeconds > 300 Then
				Authenticate.Username = ""
				Return False
			Else
				Return True
			End If
		Else
			Return False
		End If
	End Function
End Module
