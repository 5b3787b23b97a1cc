''' <summary>
''' Shows one button per data set (users, locations, void codes, finished goods). Each handler puts
''' a starting message in lblMessage, forces a repaint and calls the matching Sync function on the
''' UI thread, then replaces the message based on its Boolean result. The Return button closes the
''' form.
''' </summary>
Public Class FormRefresh


    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    Private Sub FormRefresh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonRefreshUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefreshUsers.Click
        Me.lblMessage.Text = "Starting to update Users."
        ' Refresh repaints the form at once, so the starting message shows while the sync call
        ' blocks this thread; without it the label would only ever show the final message.
        Me.Refresh()
        If SyncUsers() Then
            Me.lblMessage.Text = "Users saved successfully."
        Else
            Me.lblMessage.Text = "Unable to save users."
        End If
    End Sub

    Private Sub ButtonRefreshLocations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefreshLocations.Click
        Me.lblMessage.Text = "Starting to update locations."
        Me.Refresh()
        ' This follows the users pattern: True shows the saved message and False shows the failure
        ' message.
        If SyncLocations() Then
            Me.lblMessage.Text = "Locations saved successfully."
        Else
            Me.lblMessage.Text = "Unable to save locations."
        End If
    End Sub

    Private Sub ButtonRefreshVoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefreshVoid.Click
        Me.lblMessage.Text = "Starting to update void codes."
        Me.Refresh()
        If SyncVoids() Then
            Me.lblMessage.Text = "Void codes saved successfully."
        Else
            Me.lblMessage.Text = "Unable to save void codes."
        End If
    End Sub

    Private Sub btnRefreshInventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshInventory.Click
        Me.lblMessage.Text = "Starting to update finished goods."
        Me.Refresh()
        If SyncGoods() Then
            Me.lblMessage.Text = "Finished goods updated successfully."
        Else
            Me.lblMessage.Text = "Unable to update finished goods."
        End If
    End Sub
End Class
