''' <summary>
''' Login dialog that controls access to the main form, Form1. On load it reads eight integer
''' values, one per line, from a text file into public fields and shows itself on top of other
''' windows. OK first reads a reference angle from a data file, then checks the username and
''' password. On a match it hides itself, enables Form1, ticks its automatic data acquisition
''' option, waits about a second and enables Form1's menu. Cancel waits about a second and disposes
''' both forms.
''' </summary>
Public Class LoginForm1
    Public pincode5, pincode3, pincode2, pincode4, pincode6, pincode7, pincode8, pincode9 As Integer
    Dim ReferenceAngle

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim TimeNow As Double, TimeLater As Double

        ' The angle is read on every OK click, before the credential check, so a missing or
        ' unreadable file raises an error out of this handler.
        FileOpen(3, "c:\xrd\xrd_angle.dat", OpenMode.Input)
        Input(3, ReferenceAngle)
        FileClose(3)

        If (UsernameTextBox.Text = "operator" And PasswordTextBox.Text = "<password-1>") Or (UsernameTextBox.Text = "operator" And PasswordTextBox.Text = "<password-2>") Then
            Me.Visible = False
            Form1.Enabled = True

            Form1.Measurement_AutomaticDataAcquisition.CheckState = CheckState.Checked

            ' Timer counts seconds since midnight, so the wait takes the time since TimeNow modulo
            ' a day and ends across midnight too.
            TimeNow = Microsoft.VisualBasic.Timer
            TimeLater = TimeNow + 1
            Do While (Microsoft.VisualBasic.Timer - TimeNow + 86400) Mod 86400 < TimeLater - TimeNow
            Loop

            ' Pending window messages are processed here because the busy wait above blocks the UI
            ' thread.
            Application.DoEvents()

            Form1.MenuStrip1.Enabled = True

        Else
            MsgBox(" Error !!!  Invalid password. Please enter correct password. ", , "Northwind Scientific")
        End If

        Exit Sub
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Dim TimeNow As Double, TimeLater As Double

        TimeNow = Microsoft.VisualBasic.Timer
        TimeLater = TimeNow + 1
        ' This is the same midnight-safe one-second busy wait as in OK_Click.
        Do While (Microsoft.VisualBasic.Timer - TimeNow + 86400) Mod 86400 < TimeLater - TimeNow
        Loop

        Application.DoEvents()

        Form1.Dispose()
        Me.Dispose()


        Exit Sub
    End Sub

    Private Sub LoginForm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim fs As Scripting.FileSystemObject
        Dim mytextfile

        fs = CreateObject("Scripting.FileSystemObject") ' Open file.
        mytextfile = fs.OpenTextFile("c:\windows\system\sysd.con", 1) ' 1=Open file for reading

        ' Each ReadLine string is converted to Integer on assignment, in the order pincode2 to
        ' pincode9, so the file needs at least eight numeric lines.
        pincode2 = mytextfile.ReadLine()
        pincode3 = mytextfile.ReadLine()
        pincode4 = mytextfile.ReadLine()
        pincode5 = mytextfile.ReadLine()
        pincode6 = mytextfile.ReadLine()
        pincode7 = mytextfile.ReadLine()
        pincode8 = mytextfile.ReadLine()
        pincode9 = mytextfile.ReadLine()

        mytextfile.Close() ' Close File

        Me.TopMost = True

        Me.Show()

        Exit Sub
    End Sub
End Class
