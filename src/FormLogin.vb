''' <summary>
''' Shows the locally stored users in a list box and records which one logs in. Load fills the list
''' from the same rows kept in _Users, so a list index is also a row index. The login button copies
''' the chosen row's name and guid into the module's Authenticate object and stamps the time that
''' CheckLogin measures from. Both buttons set the shared _DialogResult before closing, so the
''' caller reads OK or Cancel there rather than from the form.
''' </summary>
Public Class FormLogin
    ''' <summary>
    ''' The local users in the order of the list, by last then first name.
    ''' </summary>
    Private _Users As InventoryDataSet.UsersDataTable

    Private Sub FormLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared on every load so an OK left by an earlier login does not count for this one.
        _DialogResult = Windows.Forms.DialogResult.None
        _Users = New InventoryDataSetTableAdapters.UsersTableAdapter().GetData()
        For Each user As InventoryDataSet.UsersRow In _Users
            ListBoxUsers.Items.Add(user.Last + ", " + user.First)
        Next
    End Sub

    Private Sub ButtonLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLogin.Click
        lblMessage.Text = ""
        If ListBoxUsers.SelectedIndex < 0 Then
            lblMessage.Text = "Please select a user."
            Exit Sub
        End If
        ' Only valid while items were added in the order of _Users, as Load does.
        Dim user As InventoryDataSet.UsersRow = _Users(ListBoxUsers.SelectedIndex)
        Username = user.First + " " + user.Last
        Authenticate.Username = Username
        Authenticate.UserGuid = user.UserGuid
        ' CheckLogin lets the user through for 300 seconds from this time.
        Authenticate.Expired = DateTime.Now
        _DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        _DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
