Public Class AddUser

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Adds the account to Main.listUsers: the username as the item's text, the password in the
    ''' second column.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtUsername.Text = "" Or txtPassword.Text = "" Then
            MsgBox("You must enter a username and a password.", vbExclamation, "Warning")
            Exit Sub
        End If
        Dim itm As New ListViewItem
        itm.Text = txtUsername.Text
        itm.SubItems.Add(txtPassword.Text)
        Main.listUsers.Items.Add(itm)
        txtUsername.Text = ""
        txtPassword.Text = ""
        Me.Close()
    End Sub
End Class
