Public Class LoginForm3

    ' The service login: the credentials that LoginForm1 accepts enable the service items of the
    ' Tools menu, which the designer leaves disabled.
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If (UsernameTextBox.Text = "operator" And PasswordTextBox.Text = "<password-1>") Or (UsernameTextBox.Text = "operator" And PasswordTextBox.Text = "<password-2>") Then
            Form1.ChangePassword.Enabled = True
            Form1.ResetShutter.Enabled = True
            Form1.HardwareResetToolStripMenuItem.Enabled = True
            Me.Visible = False
        Else
            MsgBox(" Error !!!  Invalid password. Please enter correct password. ", , "Northwind Scientific")
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Visible = False
    End Sub

End Class
