Imports Scanners.InventoryDataSetTableAdapters

''' <summary>
''' Tests of the start path: the menu asks for a login, the login form records the chosen user in
''' ModuleInventory, and Exit closes the menu. Each test starts on a new database with nobody logged
''' in.
''' </summary>
Public Class StartAndLoginTests
    Inherits TestSupport

    <Fact>
    Public Sub StartSyncsUsersIntoAnEmptyDatabaseOpensTheLoginAndExitCloses()
        ' The server must run before the menu shows. The database is new and no users are
        ' inserted, so the three names the login lists can only have come from the server. They
        ' are ordered by last name.
        StartServer()
        Dim listed As New List(Of String)
        ' The login opens modally from the menu, so this handler must be in place before
        ' menu.Show. It runs from inside the login's dialog loop, where it reads the list and
        ' presses Return.
        WhenOpen(Of FormLogin)(Sub(login)
                                   For Each item As Object In login.ListBoxUsers.Items
                                       listed.Add(item)
                                   Next
                                   login.ButtonReturn.PerformClick()
                               End Sub)
        Using menu As New FormMenu
            menu.Show()
            Application.DoEvents()
            Assert.Equal(New String() {"Baker, Anna", "Diaz, Carlos", "Foster, Erin"}, listed.ToArray())
            ' The sync timer's first run brings down the locations.
            Dim waited As Integer = 0
            ' Polls every 100 ms, up to 100 times (about 10 seconds), for the background sync to
            ' fill Locations. A new adapter is made for each check, so each count is a fresh
            ' query.
            Do While New LocationsTableAdapter().GetData().Count = 0 AndAlso waited < 100
                Threading.Thread.Sleep(100) : waited += 1
            Loop
            Assert.Equal(6, New LocationsTableAdapter().GetData().Count)

            ' Exit ends the program: its start form closes.
            menu.ButtonReturn.PerformClick()
            ' The check runs inside the Using block, so IsDisposed shows that the button disposed
            ' the form, not End Using.
            Assert.True(menu.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub LoginHoldsTheChosenUserForThreeHundredSeconds()
        ' Anna gets a fixed guid so the test can tell which user the login recorded. Carlos's guid
        ' is never checked.
        Dim users As New UsersTableAdapter
        users.InsertQuery("Anna", "Baker", True, New Guid("6f1c2a9e-3b1d-4c55-9a0e-1d2f3a4b5c61"))
        users.InsertQuery("Carlos", "Diaz", True, Guid.NewGuid)
        Using login As New FormLogin
            login.Show()
            ' With no user selected, Login keeps the form open, shows a message and logs nobody
            ' in.
            login.ButtonLogin.PerformClick()
            Assert.True(login.Visible)
            Assert.Equal("Please select a user.", login.lblMessage.Text)
            Assert.False(CheckLogin())

            ' Index 0 is Anna Baker, who sorts first by last name. That is why her fixed guid is
            ' expected once the form is gone.
            login.ListBoxUsers.SelectedIndex = 0
            login.ButtonLogin.PerformClick()
        End Using
        ' The outcome outlives the disposed form: _DialogResult and Authenticate in
        ' ModuleInventory keep OK and the chosen user's guid.
        Assert.Equal(DialogResult.OK, ModuleInventory._DialogResult)
        Assert.Equal(New Guid("6f1c2a9e-3b1d-4c55-9a0e-1d2f3a4b5c61"), ModuleInventory.Authenticate.UserGuid)
        Assert.True(CheckLogin())
        ' Moving Expired 301 seconds into the past makes CheckLogin fail, so a login is honoured
        ' for no more than that window after Expired.
        ModuleInventory.Authenticate.Expired = DateTime.Now.AddSeconds(-301)
        Assert.False(CheckLogin())

        Using login As New FormLogin
            login.Show()
            ' Return records Cancel instead of OK and chooses no user.
            login.ButtonReturn.PerformClick()
        End Using
        Assert.Equal(DialogResult.Cancel, ModuleInventory._DialogResult)
    End Sub

    <Fact>
    Public Sub MenuScreensOpenOnlyAfterALoginAndPackVerifyTakesScansEachTime()
        ' One user is enough for index 0 to exist. Its guid is random because no check uses it.
        Call New UsersTableAdapter().InsertQuery("Anna", "Baker", True, Guid.NewGuid)
        ' Answers the login the menu opens when shown, leaving without logging in.
        WhenOpen(Of FormLogin)(Sub(login) login.ButtonReturn.PerformClick())
        Using menu As New FormMenu
            menu.Show()
            Dim locateOpened As Boolean = False
            ' locateOpened stays False unless FormLocate appears modally. The next handler cancels
            ' the login that Locate asks for, so Locate must not open.
            WhenOpen(Of FormLocate)(Sub(locate) locateOpened = True)
            WhenOpen(Of FormLogin)(Sub(login) login.ButtonReturn.PerformClick())
            menu.ButtonLocate.PerformClick()
            Assert.False(locateOpened)

            Dim messages As New List(Of String)
            ' Only the first press gets a login handler. Presses two and three must open Pack
            ' Verify without asking again, because the first login is still within its time.
            For press As Integer = 1 To 3
                If press = 1 Then
                    WhenOpen(Of FormLogin)(Sub(login)
                                               login.ListBoxUsers.SelectedIndex = 0
                                               login.ButtonLogin.PerformClick()
                                           End Sub)
                End If
                WhenOpen(Of FormPackVerify)(Sub(pack)
                                                Scan(pack, "100200301")
                                                messages.Add(pack.lblMessage.Text)
                                                pack.Close()
                                            End Sub)
                menu.ButtonPackVerify.PerformClick()
            Next
            ' Three equal messages mean each press opened a fresh Pack Verify that took its first
            ' scan as a box label.
            Assert.Equal(Enumerable.Repeat("Box label has been entered.", 3), messages)
            menu.Close()
        End Using
    End Sub
End Class
