Imports Scanners.InventoryDataSetTableAdapters

''' <summary>
''' Each screen's Process sends one NewTransaction; with the server away the transaction is a local
''' row, not yet synced, with all its values.
''' </summary>
Public Class TransactionTests
    Inherits TestSupport

    ''' <summary>
    ''' Location guids each request must carry: A01 for location A-01, Dock1 for DOCK-1, and NA for
    ''' screens that send no scanned location.
    ''' </summary>
    Private Const A01 As String = "11111111-aaaa-4aaa-8aaa-000000000001"
    Private Const Dock1 As String = "22222222-bbbb-4bbb-8bbb-000000000001"
    Private Const NA As String = "33333333-cccc-4ccc-8ccc-000000000001"

    ''' <summary>
    ''' Each test starts with the server up and locations and void codes synced locally. Location
    ''' scans, the location lists and void reasons rely on those local rows.
    ''' </summary>
    Public Sub New()
        StartServer()
        SyncLocations()
        SyncVoids()
        ' Cases the offline steps take, known locally as the server is not there to ask.
        Dim goods As New tblFinishedGoodsTableAdapter
        ' The tests scan these two cases after StopServer, when only the local table can vouch
        ' that a case exists.
        goods.InsertLabelQuery(2, "100200302", "A-02", "M102", 21, "In Stock", Nothing, Nothing, 446, 425)
        goods.InsertLabelQuery(6, "100200306", "A-01", "M102", 23, "Returned", Nothing, Nothing, 498, 475)
        ' LogIn sets Authenticate directly, so screens see a current user without a login form.
        ' KeptRow checks that rows carry that user's guid.
        LogIn()
    End Sub

    ''' <summary>
    ''' Requests waits about two seconds for NewTransaction lines. Single fails if a screen sent
    ''' none or more than one. The spaces around each field keep it from matching as the start of a
    ''' longer value.
    ''' </summary>
    Private Sub AssertSent(ByVal ParamArray fields() As String)
        Dim sent As String = Requests("NewTransaction").Single()
        For Each field As String In fields
            Assert.Contains(" " & field & " ", sent)
        Next
    End Sub

    ''' <summary>
    ''' Exactly one row must come back from GetDataByNewTransactions. It must be unsynced and
    ''' stamped with the logged-in user.
    ''' </summary>
    Private Function KeptRow() As InventoryDataSet.TransactionsRow
        Dim row As InventoryDataSet.TransactionsRow = New TransactionsTableAdapter().GetDataByNewTransactions().Single()
        Assert.False(row.IsSynced)
        Assert.Equal(Authenticate.UserGuid, row.UserGuid)
        Return row
    End Function

    <Fact>
    Public Sub LocateChecksItsEntriesAndSendsTheCaseInEitherScanOrder()
        Using form As New FormLocate
            form.Show()
            ' With nothing entered, Process checks the location first, then the case id.
            form.ButtonProcess.PerformClick()
            Assert.Equal("Please select a location.", form.lblMessage.Text)
            Scan(form, "A-01")
            form.ButtonProcess.PerformClick()
            Assert.Equal("Please enter case id.", form.lblMessage.Text)
            ' An unknown case is refused when scanned and nothing is sent, so AssertSent still
            ' finds a single request later.
            Scan(form, "999999999")
            Assert.Equal("The case id 999999999 is invalid.", form.lblMessage.Text)
            Scan(form, "100200301")
            Assert.Equal("Transaction processed successfully with case ID: 100200301", form.lblMessage.Text)
            AssertSent("label=100200301", "transactiontype=Locate", "locationguid=" & A01)

            ' Case first, then the location, with the server away.
            StopServer()
            ' Clearing the location and typing the case reverses the order: the location scan now
            ' completes the transaction.
            form.ComboBoxLocation.SelectedIndex = -1
            form.TextBoxCase.Text = "100200302"
            Scan(form, "A-01")
        End Using
        Dim row As InventoryDataSet.TransactionsRow = KeptRow()
        Assert.Equal("100200302", row.Label)
        Assert.Equal(ScannerAPI.TransactionType.Locate, CType(row.TransactionType, ScannerAPI.TransactionType))
        Assert.Equal(New Guid(A01), row.LocationGuid)
    End Sub

    <Fact>
    Public Sub InventoryTakesNineCharacterCases()
        Using form As New FormInventory
            form.Show()
            form.ComboBoxLocation.SelectedIndex = 0
            ' Seven characters fail the length rule. The nine-digit scan then succeeds at index 0,
            ' which is A-01 by the guid sent.
            form.TextBoxCase.Text = "1002003"
            form.ButtonProcess.PerformClick()
            Assert.Equal("Case id must be 9 digits long.", form.lblMessage.Text)
            Scan(form, "100200303")
            Assert.Equal("Inventory processed successfully with case ID: 100200303", form.lblMessage.Text)
        End Using
        AssertSent("label=100200303", "transactiontype=Inventory", "locationguid=" & A01)
    End Sub

    <Fact>
    Public Sub TransferSendsTheShipmentToATransferLocationAndKeepsItOffline()
        Using form As New FormTransfer
            form.Show()
            ' Only the two transfer locations are listed out of the six synced.
            Assert.Equal(New Object() {"DOCK-1", "DOCK-2"}, form.ComboBoxLocation.Items.Cast(Of Object).ToArray())
            Scan(form, "DOCK-1")
            ' Without a shipment number, a case scan is refused and nothing is sent.
            Scan(form, "100200301")
            Assert.Equal("Please enter shipment number.", form.lblMessage.Text)
            form.TextBoxShipment.Text = "S-77"
            Scan(form, "100200301")
            Assert.Equal("Transaction processed successfully with case ID: 100200301", form.lblMessage.Text)
            AssertSent("label=100200301", "shipment=S-77", "transactiontype=Transfer", "locationguid=" & Dock1)

            StopServer()
            ' 100200302 is known locally, so the offline scan is kept with the shipment and
            ' location still set on the form.
            Scan(form, "100200302")
        End Using
        Dim row As InventoryDataSet.TransactionsRow = KeptRow()
        Assert.Equal("S-77", row.Shipment)
        Assert.Equal(New Guid(Dock1), row.LocationGuid)
    End Sub

    <Fact>
    Public Sub ShipSendsTheShipmentAtTheNALocationAndKeepsItOffline()
        Using form As New FormShip
            form.Show()
            form.TextBoxShipment.Text = "S-12"
            ' Ship takes no location scan. Its request carries the NA guid.
            Scan(form, "100200304")
            AssertSent("label=100200304", "shipment=S-12", "transactiontype=Ship", "locationguid=" & NA)

            StopServer()
            ' 100200306 is one of the locally inserted cases, so it can be shipped with the server
            ' stopped.
            Scan(form, "100200306")
        End Using
        Dim row As InventoryDataSet.TransactionsRow = KeptRow()
        Assert.Equal("S-12", row.Shipment)
        Assert.Equal(ScannerAPI.TransactionType.Ship, CType(row.TransactionType, ScannerAPI.TransactionType))
        Assert.Equal(New Guid(NA), row.LocationGuid)
    End Sub

    <Fact>
    Public Sub VoidSendsTheChosenReasonsVoidGuid()
        Using form As New FormVoid
            form.Show()
            ' A case scan is refused until a void reason is chosen. Choosing "Damaged" by its text
            ' sends that reason's void guid.
            Scan(form, "100200307")
            Assert.Equal("Please select a void code.", form.lblMessage.Text)
            form.ComboBoxVoid.SelectedIndex = form.ComboBoxVoid.Items.IndexOf("Damaged")
            Scan(form, "100200307")
        End Using
        AssertSent("label=100200307", "transactiontype=Void", "locationguid=" & NA, "voidguid=44444444-dddd-4ddd-8ddd-000000000001")
    End Sub

    <Fact>
    Public Sub PackVerifyFlagsMismatchesAndRecordsEachMatchedTube()
        Using form As New FormPackVerify
            form.Show()
            ' Pack Verify takes a box label and its quality, then each tube's label and quality.
            ' Each tube value is compared with the box's. A mismatch shows lblProblem, and a full
            ' match hides it and counts the tube.
            Scan(form, "100200301")
            Scan(form, "A")
            Scan(form, "100200302")
            Assert.Equal("Labels don't match!  You entered 100200302", form.lblMessage.Text)
            Assert.True(form.lblProblem.Visible)
            Scan(form, "100200301")
            Scan(form, "B")
            Assert.Equal("Qualities don't match!  You entered B", form.lblMessage.Text)
            Scan(form, "A")
            Assert.Equal(" 1  Tubes scanned correctly", form.lblMessage.Text)
            Assert.False(form.lblProblem.Visible)
        End Using
        ' Only the matched tube is sent, with its quality as the transfer field.
        AssertSent("label=100200301", "transfer=A", "transactiontype=PackVerify", "locationguid=" & NA)
    End Sub
End Class
