' The service items that Tools > Alignment unlocks.
Public Class ServiceTests

    <Fact>
    Public Sub AlignmentUnlocksTheServiceItems()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ' Login leaves these three Tools items disabled until the service login succeeds.
                Dim items = {main.ChangePassword, main.ResetShutter, main.HardwareResetToolStripMenuItem}
                Using user As New User()
                    ' A wrong service password raises one message box and enables nothing.
                    ServiceLogIn(main, "wrong")
                    Assert.Contains("Invalid password", user.Messages.Single())
                End Using
                Assert.False(items.Any(Function(item) item.Enabled))
                ServiceLogIn(main)
                Assert.True(items.All(Function(item) item.Enabled))
                ' A correct service login enables all three items and hides the service login
                ' form.
                Assert.False(MyProject.Forms.LoginForm3.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ChangePasswordStoresTheShutterPassword()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ServiceLogIn(main)
                main.ChangePassword.PerformClick()
                ' The new password is typed into the LoginForm2 default instance, the form that
                ' the Change Password item shows.
                MyProject.Forms.LoginForm2.PasswordTextBox.Text = "secret"
                Using user As New User()
                    MyProject.Forms.LoginForm2.OK.PerformClick()
                    Assert.Contains("saved", user.Messages.Single())
                End Using
                ' LoginForm2 writes the password as a line into xrdPassWord.dat, so the trailing
                ' line break is trimmed.
                Assert.Equal("secret", ReadFile("c:\windows\system32\xrdPassWord.dat").TrimEnd())
                Assert.False(MyProject.Forms.LoginForm2.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub XrayShutterOpensAndClosesWithTheStoredPassword()
        Session.Run(
            Sub()
                ' The stored password is followed by a line feed; a match on Enter still shows the
                ' shutter buttons.
                WriteFile("c:\windows\system32\xrdPassWord.dat", "secret" & vbLf)
                Dim main = LogIn()
                ServiceLogIn(main)
                main.ResetShutter.PerformClick()
                Dim shutter = MyProject.Forms.Form2
                Assert.True(shutter.Visible)
                shutter.shuttersetting_Password.Text = "wrong"
                ' A wrong password on Enter keeps both shutter buttons hidden.
                KeyDown(shutter.shuttersetting_Password, Keys.Enter)
                Assert.False(shutter.OpenShutter.Visible Or shutter.CloseShutter.Visible)
                shutter.shuttersetting_Password.Text = "secret"
                KeyDown(shutter.shuttersetting_Password, Keys.Enter)
                Assert.True(shutter.OpenShutter.Visible And shutter.CloseShutter.Visible)
                ' Opened two seconds before midnight.
                SetClock(86398)
                shutter.OpenShutter.PerformClick()
                ' Opening pulses pattern 2 and then returns the port to 0; closing does the same
                ' with pattern 4.
                Assert.Equal({"Dev1/port0 2", "Dev1/port0 0"}, PortWrites())
                shutter.CloseShutter.PerformClick()
                Assert.Equal({"Dev1/port0 4", "Dev1/port0 0"}, PortWrites().Skip(2))
                shutter.shuttersetting_Exit.PerformClick()
                ' Exit hides the form and the shutter buttons, so the next visit asks for the
                ' password again.
                Assert.False(shutter.Visible Or shutter.OpenShutter.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub HardwareResetRestoresTheSavedAngleAndEnds()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ServiceLogIn(main)
                ' The angle file is set to 12 after login, so the reset works from the file rather
                ' than from the angle shown.
                WriteFile("c:\xrd\xrd_angle.dat", "12")
                Using user As New User()
                    main.HardwareResetToolStripMenuItem.PerformClick()
                    Assert.Equal(2, user.Messages.Count)
                    Assert.Contains("reverted", user.Messages(0))
                    Assert.Contains("shutdown", user.Messages(1))
                End Using
                ' The reset leaves 10 in the angle file and then shuts the program down, disposing
                ' the main form.
                Assert.Equal("10", ReadFile("c:\xrd\xrd_angle.dat").TrimEnd())
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

End Class
