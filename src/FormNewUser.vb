''' <summary>
''' Collects a first and last name, passes them to AddNewUser, then confirms and closes the form;
''' the return button closes it without adding anything.
''' </summary>
Public Class FormNewUser
    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonReturn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The message and close run only if AddNewUser returns without throwing.
        AddNewUser(TextBoxFirstName.Text, TextBoxLastName.Text)
        MessageBox.Show("New user added successfully.")
        Me.Close()
    End Sub
End Class
