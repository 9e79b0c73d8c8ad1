Imports System.IO

' Form1's menus, boxes and logbook, used through the program's own forms.
Public Class MainWindowTests

    <Fact>
    Public Sub StartAndLogIn()
        Session.Run(
            Sub()
                ' MyProject.Forms.Form1 is the VB default instance, so the same form that the
                ' login screen enables is the one every later assert reads.
                Dim main = MyProject.Forms.Form1
                Using user As New User()
                    ' A wrong password must raise exactly one message box and leave the main menu
                    ' strip disabled; the User scope collects the texts of the message boxes shown
                    ' while it is open.
                    LogIn("wrong")
                    Assert.Contains("Invalid password", user.Messages.Single())
                    Assert.False(main.MenuStrip1.Enabled)
                    ' LogIn with no argument supplies the accepted password, after which the menu
                    ' strip is enabled and the parameter boxes hold their start-up values.
                    LogIn()
                End Using
                Assert.True(main.MenuStrip1.Enabled)
                ' Start-up values: stop angle 80 in inputBox2a, step size 0.05, 1000 in inputBox5,
                ' Sample in inputBox9, and the current angle 10 read into outputBox1.
                Assert.Equal("80", main.inputBox2a.Text)
                Assert.Equal("0.05", main.inputBox3.Text)
                Assert.Equal("1000", main.inputBox5.Text)
                Assert.Equal("Sample", main.inputBox9.Text)
                Assert.Equal("10", main.outputBox1.Text)
                ' Bragg's law at the 10 units shown as 11.36 degrees: 1.5406 / (2 sin 5.678 degrees).
                Assert.Equal("7.7854", main.outputBox2.Text)
                ' The heading comes from the saved title file, which SaveTitleIsShownAfterARestart
                ' rewrites.
                Assert.Equal("X-ray Diffraction Laboratory", main.LTitle1.Text)
                ' Logbook entries begin with their number and four spaces; the list starts with
                ' entry 1, the only line in the logbook at this point.
                Assert.StartsWith("1    ", main.opb_alert.Items(0))
                ' After a restart the login screen appears again, and cancelling it ends the
                ' application, so the main form ends up disposed.
                CloseForms()
                main = Start()
                MyProject.Forms.LoginForm1.Cancel.PerformClick()
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub HidePanelRevealsTheMainWindow()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ' Click raises the control's click as a user would; hiding the cover panel must
                ' uncover the input panel beneath it.
                Click(main.btn_hide_panel)
                Assert.False(main.hide_panel.Visible)
                Assert.True(main.input_Panel.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub InputBoxShowsItsHint()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ' Clicking an input box puts its hint into Caution1; the step-size box's hint
                ' begins with the step-size text.
                Click(main.inputBox3)
                Assert.StartsWith("Step size 0.05", main.Caution1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OKLocksTheBoxesAndRecomputesTheAngles()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ' A 50-degree stop angle becomes 44.028 units in inputBox2, about 50 / 1.1357. The
                ' start shows 13.208 units, the value that a 15-degree Angle Setting reaches in
                ' MeasurementTests.
                main.inputBox2a.Text = "50"
                main.buttonOK.PerformClick()
                ' Pressing OK must make every parameter box read-only and hide the OK button until
                ' a mode change brings it back.
                Assert.True({main.inputBox1, main.inputBox2, main.inputBox3, main.inputBox4, main.inputBox5, main.inputBox6, main.inputBox8, main.inputBox9}.All(Function(box) box.ReadOnly))
                Assert.False(main.buttonOK.Visible)
                Assert.Equal("13.208", main.inputBox1.Text)
                Assert.Equal("44.028", main.inputBox2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MeasurementModes()
        Session.Run(
            Sub()
                Dim main = LogIn()
                Dim modes = {main.Measurement_DATOM, main.Measurement_AutomaticDataAcquisition, main.Measurement_ManualDataAcquisition, main.Measurement_AngleSetting}
                main.buttonOK.PerformClick()
                ' The four mode items act as one choice: each click leaves only the clicked item
                ' checked.
                main.Measurement_DATOM.PerformClick()
                Assert.Equal({True, False, False, False}, modes.Select(Function(m) m.Checked))
                ' DATOM keeps both angle boxes locked and OK hidden, while Automatic unlocks both
                ' and shows OK again.
                Assert.True(main.inputBox1.ReadOnly And main.inputBox2.ReadOnly)
                Assert.False(main.buttonOK.Visible)
                main.Measurement_AutomaticDataAcquisition.PerformClick()
                Assert.Equal({False, True, False, False}, modes.Select(Function(m) m.Checked))
                Assert.False(main.inputBox1.ReadOnly Or main.inputBox2.ReadOnly)
                Assert.True(main.buttonOK.Visible)
                main.Measurement_ManualDataAcquisition.PerformClick()
                Assert.Equal({False, False, True, False}, modes.Select(Function(m) m.Checked))
                ' Manual locks only the start box; Angle Setting copies the current angle, 10,
                ' into the start box and locks it.
                Assert.True(main.inputBox1.ReadOnly)
                Assert.False(main.inputBox2.ReadOnly)
                main.Measurement_AngleSetting.PerformClick()
                Assert.Equal({False, False, False, True}, modes.Select(Function(m) m.Checked))
                Assert.Equal("10", main.inputBox1.Text)
                Assert.True(main.inputBox1.ReadOnly)
            End Sub)
    End Sub

    <Fact>
    Public Sub ScanModes()
        Session.Run(
            Sub()
                Dim main = LogIn()
                main.Measurement_ScanMode_Integral.PerformClick()
                ' Integral mode puts a step time of 2 in inputBox4 and standard mode puts 1;
                ' opb_sm names the mode and the two items exclude each other.
                Assert.Equal({"integral", "2"}, {main.opb_sm.Text, main.inputBox4.Text})
                Assert.False(main.Measurement_ScanMode_Standard.Checked)
                main.Measurement_ScanMode_Standard.PerformClick()
                Assert.Equal({"standard", "1"}, {main.opb_sm.Text, main.inputBox4.Text})
                Assert.False(main.Measurement_ScanMode_Integral.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub XraySourceSetsTheWavelength()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ' Molybdenum sets the wavelength box to 0.7093, in place of the copper 1.5406 that
                ' the Bragg value at login is computed from, and it unchecks copper.
                main.MoToolStripMenuItem.PerformClick()
                Assert.Equal("0.7093", main.inputBox6.Text)
                Assert.True(main.MoToolStripMenuItem.Checked)
                Assert.False(main.CuToolStripMenuItem.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveDataFileCreatesTheFileEmpty()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ' The file starts with content so the test can show it being replaced. The User
                ' scope is given the full path to answer the save dialog with.
                File.WriteAllText("scan.dat", "old")
                Using user As New User(Path.GetFullPath("scan.dat"))
                    main.SaveDataFileAs.PerformClick()
                End Using
                ' Choosing the file truncates it to nothing; a later run writes the rows into it.
                Assert.Equal("", File.ReadAllText("scan.dat"))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveTitleIsShownAfterARestart()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ' Double-clicking the heading brings the Title1 edit box to the front; child index
                ' 0 is the top of the WinForms z-order.
                Click(main.LTitle1, "OnDoubleClick")
                Assert.Equal(0, main.Title1.Parent.Controls.GetChildIndex(main.Title1))
                main.Title1.Text = "Powder Lab"
                Using user As New User()
                    main.SaveTitleAs.PerformClick()
                    Assert.Contains("successfully saved", user.Messages.Single())
                End Using
                ' The saved title is written as a line, so a trailing line break is trimmed before
                ' comparing.
                Assert.Equal("Powder Lab", ReadFile("c:\xrd\m_page_Hd.txt").TrimEnd())
                CloseForms()
                ' A fresh start reads the title file into the heading. With an empty file the
                ' heading is empty and the edit box shows a single dot.
                Assert.Equal("Powder Lab", Start().LTitle1.Text)
                CloseForms()
                WriteFile("c:\xrd\m_page_Hd.txt", "")
                main = Start()
                Assert.Equal("", main.LTitle1.Text)
                Assert.Equal(".", main.Title1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ShutdownAsksFirst()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ' Answered with No, the shutdown question leaves the main form alive.
                Using user As New User("No")
                    main.Shutdown.PerformClick()
                    Assert.Contains("Are you sure", user.Messages.Single())
                End Using
                Assert.False(main.IsDisposed)
                Dim loginScreen = MyProject.Forms.LoginForm1
                Using user As New User("Yes")
                    main.Shutdown.PerformClick()
                End Using
                ' Answered with Yes, shutdown disposes both the main form and the login screen.
                Assert.True(main.IsDisposed And loginScreen.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub CloseBoxIsRefused()
        Session.Run(
            Sub()
                Dim main = LogIn()
                Using user As New User()
                    ' Closing the window from code is refused with one message that points to the
                    ' menu's shutdown item, and the form stays visible.
                    main.Close()
                    Assert.Contains("File -> Shutdown", user.Messages.Single())
                End Using
                Assert.True(main.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ContactUsNamesTheAddress()
        Session.Run(
            Sub()
                Dim main = LogIn()
                Using user As New User()
                    main.ContactUs.PerformClick()
                    ' The single message box must carry the contact address.
                    Assert.Contains("sales@labvendor.example", user.Messages.Single())
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub LogbookUpdateListsNewestFirst()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ' The appended line ends with a line feed, and Update rereads the whole file.
                ' Newest-first order puts it at item 0, ahead of entry 1, for two items in all.
                File.AppendAllText("C:/Users/Public/logbook/logfile.dat", "2    newest" & vbLf)
                main.Tool_Logbook_Update.PerformClick()
                Assert.Equal(2, main.opb_alert.Items.Count)
                Assert.Equal("2    newest", main.opb_alert.Items(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub LogbookPrintHandsTheFileToItsProgram()
        Session.Run(
            Sub()
                Dim main = LogIn()
                ' The desktop's opener, here one that notes what it was handed.
                Directory.CreateDirectory("opener")
                ' A shell script named xdg-open that writes its first argument to the file named
                ' opened.
                File.WriteAllText("opener/xdg-open", "#!/bin/sh" & vbLf & "echo ""$1"" > opened" & vbLf)
                Process.Start("chmod", "+x opener/xdg-open").WaitForExit()
                Dim searchPath = Environment.GetEnvironmentVariable("PATH")
                ' Putting the script's folder first on PATH makes it the opener that the program
                ' finds.
                Environment.SetEnvironmentVariable("PATH", Path.GetFullPath("opener") & ":" & searchPath)
                Try
                    main.Tools_Logbook_Print.PerformClick()
                Finally
                    ' The Finally restores PATH even if the click throws, so later tests find the
                    ' usual programs.
                    Environment.SetEnvironmentVariable("PATH", searchPath)
                End Try
                Dim waited = Stopwatch.StartNew()
                ' The opener runs in its own process, so the test polls. AndAlso binds tighter
                ' than OrElse, so the loop ends once opened has content, or after 10 seconds.
                Do Until File.Exists("opened") AndAlso File.ReadAllText("opened") <> "" OrElse waited.ElapsedMilliseconds > 10000
                    Threading.Thread.Sleep(100)
                Loop
                ' The program hands over its own Windows-style logbook path, unchanged.
                Assert.Equal("C:\Users\Public\logbook\logfile.dat", File.ReadAllText("opened").TrimEnd())
            End Sub)
    End Sub

End Class
