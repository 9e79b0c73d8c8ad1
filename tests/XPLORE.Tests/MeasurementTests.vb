Imports System.IO

' The measurement modes, each started from Form1's Start label as a user starts it; the stand-in
' board records the motor pulses and counts a steady 500 pulses a second.
Public Class MeasurementTests

    ' Port patterns from the shipped sysd.con: pincode2 1, pincode3 2, pincode4 4, pincode5 8,
    ' pincode7 32, pincode8 64.
    Private Shared Function Pulses() As Integer
        ' Each motor pulse writes pattern 8 to Dev1/port0, so counting those lines counts pulses;
        ' the 409-step slew gives 818 of them, two per step.
        Return PortWrites().Count(Function(line) line = "Dev1/port0 8")
    End Function

    ' The data rows of a data file, as angle and count, before its footer.
    Private Shared Function Rows(ByVal dataFile As String) As Double()()
        ' Lines are read until the first footer line, which starts with an apostrophe. Each row is
        ' split on runs of spaces and parsed, so "14.99    498" gives {14.99, 498}.
        Return File.ReadAllLines(dataFile).TakeWhile(Function(line) Not line.StartsWith("'")).Select(Function(line) line.Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(field) CDbl(field)).ToArray()).ToArray()
    End Function

    ' Angle Setting to a stop angle in degrees, confirmed and started as a user does.
    Private Shared Sub SetAngle(ByVal main As Form1, ByVal stopAngle As String)
        ' Angle Setting needs the mode chosen, the stop angle typed and OK pressed before Start.
        ' The User scope is given Yes for the confirmation box.
        main.Measurement_AngleSetting.PerformClick()
        main.inputBox2a.Text = stopAngle
        main.buttonOK.PerformClick()
        Using user As New User("Yes")
            Click(main.startProgram)
        End Using
    End Sub

    <Fact>
    Public Sub AngleSettingSlewsBothWays()
        Session.Run(
            Sub()
                Dim main = LogIn()
                SetAngle(main, "16")
                ' From 11.36 to 16 degrees: 409 steps of two motor pulses, clockwise.
                Assert.Equal({"Dev1/port0 32", "Dev1/port0 2", "Dev1/port0 0"}, PortWrites().Take(3))
                ' 409 steps × 2 pulses = 818.
                Assert.Equal(818, Pulses())
                ' outputBox1 holds the angle reached in units and outputBox1a the target in
                ' degrees. The units also go to xrd_angle.dat, which the next login reads as the
                ' current angle.
                Assert.Equal("14.09", main.outputBox1.Text)
                Assert.Equal("16", main.outputBox1a.Text)
                Assert.Equal("14.09", ReadFile("c:\xrd\xrd_angle.dat"))
                Assert.Equal("Angle setting is done !!! ", main.Caution1.Text)

                ' Clearing the recorded port output makes the second slew's writes and pulses
                ' counted on their own.
                Board.GetStringBuilder().Clear()
                SetAngle(main, "15")
                ' Back to 15 degrees: counter-clockwise 188 steps past it, then 100 steps forward.
                Assert.Equal({"Dev1/port0 64", "Dev1/port0 4", "Dev1/port0 0"}, PortWrites().Take(3))
                ' (188 + 100) steps × 2 pulses = 576.
                Assert.Equal(576, Pulses())
                Assert.Equal("13.208", main.outputBox1.Text)
                Assert.Equal("15", main.outputBox1a.Text)
                Assert.Equal("13.208", ReadFile("c:\xrd\xrd_angle.dat"))

                ' A motor of 400 steps a circle: the 200 pulses back are half a unit.
                CloseForms()
                ' The rewritten sysd.con keeps the eight port patterns first. The angle file is
                ' reset to 14.09 so that after the restart the slew begins where the first part
                ' ended.
                WriteFile("c:\windows\system\sysd.con", String.Join(vbLf, {"1", "2", "4", "8", "16", "32", "64", "128", "400", "10", "10", "4"}))
                WriteFile("c:\xrd\xrd_angle.dat", "14.09")
                main = LogIn()
                SetAngle(main, "15")
                ' With the changed motor setting the same 15-degree target must still end at
                ' 13.208 units.
                Assert.Equal("13.208", main.outputBox1.Text)
                Assert.Equal("15", main.outputBox1a.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DatomSlewsToTheStartAngle()
        Session.Run(
            Sub()
                Dim main = LogIn()
                main.Measurement_DATOM.PerformClick()
                main.buttonOK.PerformClick()
                Using user As New User("Yes")
                    Click(main.startProgram)
                End Using
                ' DATOM slews to the start angle, 14.99 degrees or 13.2 units, saves it, and
                ' leaves Start enabled for the next run.
                Assert.Equal("DATOM is done !!! ", main.Caution1.Text)
                Assert.Equal("13.2", main.outputBox1.Text)
                Assert.Equal("14.99", main.outputBox1a.Text)
                Assert.Equal("13.2", ReadFile("c:\xrd\xrd_angle.dat"))
                Assert.True(main.startProgram.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub AutomaticAcquisitionWritesARowAStep()
        Session.Run(
            Sub()
                Dim main = LogIn()
                Dim dataFile = Path.GetFullPath("automatic.dat")
                ' A 15.2-degree stop keeps the scan to a few rows.
                main.inputBox2a.Text = "15.2"
                main.buttonOK.PerformClick()
                ' Yes answers the confirmation and the path answers the save dialog. The last
                ' message box asks the user to confirm that the shutter is open.
                Using user As New User("Yes", dataFile)
                    Click(main.startProgram)
                    Assert.Contains("confirm shutter is open", user.Messages.Last())
                End Using
                ' Standard scan mode: counts a second, from the slewed start at 14.99 degrees up
                ' to 15.2 in steps of 0.05 units.
                Dim data = Rows(dataFile)
                Assert.Equal(5, data.Length)
                Assert.Equal(14.99, data(0)(0))
                ' At 500 pulses a second over the one-second count, each row should read about
                ' 500. The band of ±50 allows for timer jitter.
                Assert.True(data.All(Function(row) row(1) >= 450 And row(1) <= 550))
                ' The angles must already be in ascending order.
                Assert.Equal(data.Select(Function(row) row(0)).OrderBy(Function(angle) angle), data.Select(Function(row) row(0)))
                Dim text = File.ReadAllText(dataFile)
                ' The footer after the rows carries the date, the data file path, and a closing
                ' End line.
                Assert.Contains("Date :", text)
                Assert.Contains("Data file Path  :  " & dataFile, text)
                Assert.Equal("End", File.ReadAllLines(dataFile).Last().TrimEnd())
                Dim logbook = File.ReadAllLines("C:/Users/Public/logbook/logfile.dat")
                ' The run appends logbook entry 2 naming the client. Unlike Update, which lists
                ' newest first, the run adds the entry at the end of the alert list.
                Assert.Equal(2, logbook.Length)
                Assert.StartsWith("2    ", logbook(1))
                Assert.Contains("Client: Client", logbook(1))
                Assert.Equal(logbook(1).TrimEnd(), main.opb_alert.Items(main.opb_alert.Items.Count - 1))
                ' The saved angle must match the angle shown, so the next start resumes from
                ' there.
                Assert.Equal(main.outputBox1.Text, ReadFile("c:\xrd\xrd_angle.dat"))
                Assert.NotNull(main.PictureBox1.Image)

                ' Cancel in the file dialog ends the run after the slew back to the start angle.
                main.buttonOK.PerformClick()
                Using user As New User("Yes", "Cancel")
                    Click(main.startProgram)
                End Using
                ' After the cancelled run, Start and the menus are enabled again and Stop is
                ' disabled.
                Assert.True(main.startProgram.Enabled And main.MenuStrip1.Enabled)
                Assert.False(main.stopProgram.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub ManualAcquisitionScansFromTheStartAngleOnly()
        Session.Run(
            Sub()
                ' Saving 13.208 before login puts the goniometer at the start angle when the run
                ' begins.
                WriteFile("c:\xrd\xrd_angle.dat", "13.208")
                Dim main = LogIn()
                Dim dataFile = Path.GetFullPath("manual.dat")
                main.buttonOK.PerformClick()
                Using user As New User()
                    Click(main.startProgram)
                    ' Standing at the start angle, Start refuses Automatic mode and asks for
                    ' Manual.
                    Assert.Equal("Please select Manual Data Acquisition from Measurement menu", user.Messages.Single())
                End Using
                main.Measurement_ManualDataAcquisition.PerformClick()
                main.Measurement_ScanMode_Integral.PerformClick()
                ' The data file is chosen beforehand through the menu, since no save dialog is
                ' expected during the run.
                Using user As New User(dataFile)
                    main.SaveDataFileAs.PerformClick()
                End Using
                main.inputBox2a.Text = "15.1"
                main.buttonOK.PerformClick()
                ' Midnight falls in the first counts.
                SetClock(86400 - 10)
                Using user As New User()
                    Click(main.startProgram)
                End Using
                ' Integral scan mode: raw counts over the two-second step time.
                Dim data = Rows(dataFile)
                Assert.Equal(3, data.Length)
                Assert.Equal(15, data(0)(0))
                ' Integral mode with a step time of 2 gives about 2 × 500 = 1000 counts per row,
                ' checked within ±100.
                Assert.True(data.All(Function(row) row(1) >= 900 And row(1) <= 1100))
                Assert.Equal(30, Pulses())

                main.buttonOK.PerformClick()
                Using user As New User()
                    Click(main.startProgram)
                    ' Once the scan has moved away from the start angle, Start asks for Automatic
                    ' mode instead.
                    Assert.Equal("Please select Automatic Data Acquisition from Measurement menu", user.Messages.Single())
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub StopEndsARunEarly()
        Session.Run(
            Sub()
                Dim main = LogIn()
                main.Measurement_AngleSetting.PerformClick()
                main.inputBox2a.Text = "80"
                main.buttonOK.PerformClick()
                ' The timer ticks on the UI thread while the run keeps the message loop turning,
                ' and it clicks Stop once at least 20 pulses are recorded.
                Using user As New User("Yes"), operatorHand As New Timer With {.Interval = 50, .Enabled = True}
                    AddHandler operatorHand.Tick, Sub()
                                                       If Pulses() >= 20 Then Click(main.stopProgram)
                                                   End Sub
                    Click(main.startProgram)
                End Using
                ' The run must stop well short of the 80-degree target. The ranges allow for
                ' pulses that land before the stop takes effect.
                Assert.InRange(Pulses(), 20, 1000)
                Assert.InRange(CDbl(main.outputBox1.Text), 10.1, 15)
                Assert.Equal(main.outputBox1.Text, ReadFile("c:\xrd\xrd_angle.dat"))
                Assert.True(main.startProgram.Enabled And main.MenuStrip1.Enabled)
                Assert.False(main.stopProgram.Enabled)
                ' A user's stop must not leave EmergencyStop set, and the controls must come back
                ' as after a normal end.
                Assert.False(main.EmergencyStop)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartRefusesUnconfirmedOrOutOfRangeParameters()
        Session.Run(
            Sub()
                WriteFile("c:\xrd\xrd_angle.dat", "13.208")
                Dim main = LogIn()
                Using user As New User()
                    Click(main.startProgram)
                    main.inputBox2a.Text = "14"
                    main.buttonOK.PerformClick()
                    Click(main.startProgram)
                    main.Measurement_ManualDataAcquisition.PerformClick()
                    main.inputBox2a.Text = "125"
                    main.buttonOK.PerformClick()
                    Click(main.startProgram)
                    ' Three refusals, one per Start: OK not yet pressed, a 14-degree stop below
                    ' the 15-degree start, and 125 degrees above the limit.
                    Assert.Equal(3, user.Messages.Count)
                    Assert.StartsWith("Please press OK button first", user.Messages(0))
                    Assert.StartsWith("Stop Angle value is low", user.Messages(1))
                    Assert.StartsWith("Stop Angle Limit is too high", user.Messages(2))
                End Using
                ' None of the refused starts may write to the board.
                Assert.Empty(PortWrites())
            End Sub)
    End Sub

End Class
