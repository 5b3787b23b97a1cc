Imports Scanners.InventoryDataSetTableAdapters

''' <summary>
''' Tests of adding users and of the refresh screen, with the server up and with it stopped.
''' </summary>
Public Class UserAndRefreshTests
    Inherits TestSupport

    ''' <summary>
    ''' Any modal form that opens during the save is closed so the click can return. The saved user
    ''' is found by first name, so each call needs a first name not already stored.
    ''' </summary>
    Private Function AddUser(ByVal first As String, ByVal last As String) As InventoryDataSet.UsersRow
        WhenOpen(Of Form)(Sub(box) box.Close())
        Using form As New FormNewUser
            form.Show()
            form.TextBoxFirstName.Text = first
            form.TextBoxLastName.Text = last
            form.Button1.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
        Return New UsersTableAdapter().GetData().Single(Function(user) user.First = first)
    End Function

    <Fact>
    Public Sub AddUserSendsNewUserAndKeepsItUnsyncedWhileTheServerIsAway()
        StartServer()
        Dim online As InventoryDataSet.UsersRow = AddUser("Dana", "Hill")
        Assert.True(online.IsSynced)
        ' The request carries the same guid that was stored locally.
        Assert.Contains("userguid=" & online.UserGuid.ToString, Requests("NewUser").Single())

        StopServer()
        Dim offline As InventoryDataSet.UsersRow = AddUser("Eve", "Gray")
        ' With the server stopped, the user is still saved, but left unsynced.
        Assert.False(offline.IsSynced)

        ' StartServer clears the collected lines, so Single sees only the request SyncUsers sends
        ' for Eve, the one pending user.
        StartServer()
        Assert.True(SyncUsers())
        Assert.Contains("firstname=Eve", Requests("NewUser").Single())
        Assert.True(New UsersTableAdapter().GetData().Single(Function(user) user.First = "Eve").IsSynced)
    End Sub

    <Fact>
    Public Sub RefreshCopiesEachTableOnceAndSaysWhenTheServerIsAway()
        StartServer()
        Using form As New FormRefresh
            form.Show()
            ' A second round must leave the same counts, so refresh replaces each table's rows
            ' rather than adding to them.
            For press As Integer = 1 To 2
                form.ButtonRefreshUsers.PerformClick()
                Assert.Equal("Users saved successfully.", form.lblMessage.Text)
                form.ButtonRefreshLocations.PerformClick()
                Assert.Equal("Locations saved successfully.", form.lblMessage.Text)
                form.ButtonRefreshVoid.PerformClick()
                Assert.Equal("Void codes saved successfully.", form.lblMessage.Text)
                form.btnRefreshInventory.PerformClick()
                Assert.Equal("Finished goods updated successfully.", form.lblMessage.Text)

                Assert.Equal(3, New UsersTableAdapter().GetData().Count)
                Assert.Equal(6, New LocationsTableAdapter().GetData().Count)
                Assert.Equal(3, New VoidTableAdapter().GetData().Count)
                Assert.Equal(12, New tblFinishedGoodsTableAdapter().GetData().Count)
            Next

            ' With the server stopped, each button reports its own failure message.
            StopServer()
            form.ButtonRefreshUsers.PerformClick()
            Assert.Equal("Unable to save users.", form.lblMessage.Text)
            form.ButtonRefreshLocations.PerformClick()
            Assert.Equal("Unable to save locations.", form.lblMessage.Text)
            form.ButtonRefreshVoid.PerformClick()
            Assert.Equal("Unable to save void codes.", form.lblMessage.Text)
            form.btnRefreshInventory.PerformClick()
            Assert.Equal("Unable to update finished goods.", form.lblMessage.Text)
        End Using
    End Sub
End Class
