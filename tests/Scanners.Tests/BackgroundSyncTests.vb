Imports Scanners.InventoryDataSetTableAdapters

''' <summary>
''' Makes a kept inventory transaction and a new user while the server is off. It then starts the
''' server, has ButtonReturn clicked on the login form when it opens, and shows the menu. Finally it
''' checks that both were sent once and marked as no longer new, and that the users, locations and
''' voids tables were brought down.
''' </summary>
Public Class BackgroundSyncTests
    Inherits TestSupport

    <Fact>
    Public Sub MenuSyncSendsKeptTransactionsAndNewUsersAndBringsDownTheTables()
        Dim users As New UsersTableAdapter
        users.InsertQuery("Anna", "Baker", True, New Guid("6f1c2a9e-3b1d-4c55-9a0e-1d2f3a4b5c61"))
        LogIn()
        ProcessInventory("100200301", New Guid("11111111-aaaa-4aaa-8aaa-000000000001"))
        Assert.True(AddNewUser("Gus", "Ivy"))

        StartServer()
        WhenOpen(Of FormLogin)(Sub(login) login.ButtonReturn.PerformClick())
        Using menu As New FormMenu
            menu.Show()
            Dim waited As Integer = 0
            ' The wait is capped at 300 sleeps of 100 ms, about 30 seconds, and ends early once 12
            ' goods rows are stored locally.
            Do While New tblFinishedGoodsTableAdapter().GetData().Count < 12 AndAlso waited < 300
                Threading.Thread.Sleep(100) : waited += 1
            Loop
            menu.Close()
        End Using

        Assert.Empty(New TransactionsTableAdapter().GetDataByNewTransactions())
        Assert.Contains(" transactiontype=1 ", Requests("NewTransaction").Single())
        Assert.Contains(" firstname=Gus ", Requests("NewUser").Single())
        Assert.Empty(users.GetDataByNewUsers())
        Assert.Equal(4, users.GetData().Count)
        Assert.Equal(6, New LocationsTableAdapter().GetData().Count)
        Assert.Equal(3, New VoidTableAdapter().GetData().Count)
    End Sub
End Class
