Public Class LoginForm2

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim fs
        Dim MyFile
        fs = CreateObject("Scripting.FileSystemObject")
        ' Mode 2 overwrites the stored password, the one that Form2 checks the shutter password
        ' against. True creates the file if it is missing.
        MyFile = fs.OpenTextFile("c:\windows\system32\xrdPassWord.dat", 2, True)
        MyFile.WriteLine(PasswordTextBox.Text)
        MyFile.Close()
        MsgBox(" New password successfully saved !!! ", vbOKOnly, "Northwind Scientific")
        Me.Visible = False
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Visible = False
    End Sub

End Class
