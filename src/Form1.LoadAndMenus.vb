' Loads the diffractometer screen's saved state at start-up and handles its menus. The load
' handler fills the scan fields from c:\xrd\ipvx.dat and the reference angle from xrd_angle.dat,
' and it takes stepping settings from sysd.con, the page title from m_page_Hd.txt and the last
' logbook line. The start angle comes from a fixed 15 degrees instead. Menu handlers pick one
' measurement mode, wavelength or scan mode at a time and unlock or lock the input boxes, which
' buttonOK locks again. Both shutdown routines open a DAQmx task on Dev1/port0, dispose the helper
' forms, blink a notice for about five seconds and then dispose the form.
Imports System.Windows.Forms.Control
Imports System.Drawing.Font
Imports System.Windows.Forms
Imports System.IO
Imports NationalInstruments
Imports NationalInstruments.DAQmx
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. Every file it opens must exist and hold enough values; a
    ''' missing or short file raises an exception here, before any field is filled. The order
    ''' matters, because lambda and ReferenceAngle must both be read before the d-spacing is
    ''' computed.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim savedStartAngle, savedStopAngle, savedStepSize As Single
        Dim savedStepTime, savedIntensity As Integer
        Dim savedWavelength As Single
        Dim dump As Object = Nothing
        Dim savedClient As String = ""
        Dim savedSample As String = ""
        ' The menu stays disabled and the login form is shown; hide_panel is moved to the origin
        ' and sized to 1584 by 822 so it covers that area of the form.
        MenuStrip1.Enabled = False
        LoginForm1.Visible = True
        startProgram.Enabled = True
        stopProgram.Enabled = False
        hide_panel.Location = New Point(0, 0)
        hide_panel.Height = 822
        hide_panel.Width = 1584
        ' Degrees per radian, about 57.2958; the Bragg calculation below divides degrees by it to
        ' get radians.
        radian = 180 / Math.PI
        ' Input reads comma or newline separated fields in order, so the eight reads must keep the
        ' file's field order.
        FileOpen(1, "c:\xrd\ipvx.dat", OpenMode.Input)
        ' savedStartAngle must still be read to move past the first field, even though the start
        ' box is filled with a fixed 15 below.
        Input(1, savedStartAngle)
        Input(1, savedStopAngle)
        Input(1, savedStepSize)
        Input(1, savedStepTime)
        Input(1, savedIntensity)
        Input(1, savedWavelength)
        Input(1, savedClient)
        Input(1, savedSample)
        FileClose(1)
        inputBox1a.Text = 15
        ' Boxes without the "a" suffix hold motor units and the "a" boxes hold degrees; for
        ' example, if unitsPerDegree were 200, 15 degrees would become 3000 units, rounded to 3
        ' places.
        inputBox1.Text = Math.Round(inputBox1a.Text * unitsPerDegree, 3)
        inputBox2a.Text = savedStopAngle
        inputBox2.Text = Math.Round(inputBox2a.Text * unitsPerDegree, 3)
        inputBox3.Text = savedStepSize
        inputBox4.Text = savedStepTime
        inputBox5.Text = savedIntensity
        inputBox6.Text = savedWavelength
        inputBox8.Text = savedClient
        inputBox9.Text = savedSample
        ' xrd_angle.dat holds one value, the current 2 theta position in motor units; the hardware
        ' reset menu item overwrites this file.
        FileOpen(1, "c:\xrd\xrd_angle.dat", OpenMode.Input)
        Input(1, ReferenceAngle)
        FileClose(1)
        lambda = savedWavelength
        outputBox1.Text = ReferenceAngle
        ' outputBox1a shows the position in degrees, rounded to 2 places, and OutPutBox11 shows
        ' half of it, theta.
        outputBox1a.Text = Math.Round(outputBox1.Text * degreesPerUnit, 2)
        OutPutBox11.Text = outputBox1a.Text / 2
        ' Bragg's law, d = lambda / (2 sin theta). ReferenceAngle holds 2 theta in motor units,
        ' degreesPerUnit turns it into degrees and radian converts degrees to radians. Example:
        ' lambda 1.5406 and 2 theta 30 give theta 15, sin 0.2588, d about 2.9762.
        outputBox2.Text = Math.Round((lambda / 2) / Math.Sin((ReferenceAngle * degreesPerUnit / 2) / radian), 4)
        ' Reads the first eight lines of sysd.con into pincode2 to pincode9 through the Scripting
        ' runtime; mode 1 opens the file for reading, and False means a missing file is not
        ' created.
        Dim fs As Scripting.FileSystemObject
        Dim MyFile
        fs = CreateObject("Scripting.FileSystemObject")
        MyFile = fs.OpenTextFile("c:\windows\system\sysd.con", 1, False)
        pincode2 = MyFile.ReadLine
        pincode3 = MyFile.ReadLine()
        pincode4 = MyFile.ReadLine()
        pincode5 = MyFile.ReadLine()
        pincode6 = MyFile.ReadLine()
        pincode7 = MyFile.ReadLine()
        pincode8 = MyFile.ReadLine()
        pincode9 = MyFile.ReadLine()
        MyFile.Close()
        '************************************************************************************  
        Dim fs1 As Scripting.FileSystemObject
        Dim MyFile1
        fs1 = CreateObject("Scripting.FileSystemObject")
        ' The third argument True creates m_page_Hd.txt if it is missing; the new file is empty,
        ' so AtEndOfStream is true and the title becomes blank.
        MyFile1 = fs1.OpenTextFile("c:\xrd\m_page_Hd.txt", 1, True)
        If MyFile1.AtEndOfStream Then Title1.Text = "" Else Title1.Text = MyFile1.ReadLine
        ' LTitle1 copies the title before the blank check, so an empty file leaves LTitle1 empty
        ' while Title1 is given a single dot.
        LTitle1.Text = Title1.Text
        If Title1.Text = "" Then
            Title1.Text = "."
        End If
        MyFile1.Close()

        '*******************************************************************************************
        FileOpen(1, "c:\windows\system\sysd.con", OpenMode.Input)
        Input(1, dump)
        Input(1, dump)
        Input(1, dump)
        Input(1, dump)
        Input(1, dump)
        Input(1, dump)
        Input(1, dump)
        Input(1, dump)
        Input(1, stepspercircle)
        Input(1, pulsewidth)
        Input(1, pulsedelay)
        Input(1, dplaces)
        FileClose(1)
        '************************************************************
        ' Logewriter
        all_lines = System.IO.File.ReadAllLines("C:\Users\Public\logbook\logfile.dat")
        Dim last_line As String
        last_line = all_lines(all_lines.Length - 1)
        Dim ik As Integer
        ik = all_lines.Length - 1
        ' Walks backwards so opb_alert lists the newest entry first.
        Do While ik >= 0
            opb_alert.Items.Add(all_lines(ik))
            ik = ik - 1
        Loop
        ' Writes the last logbook line to srn_tmp in the current directory and reads it back with
        ' Input, so srn gets only the first comma-delimited field of that line, converted to srn's
        ' type.
        FileOpen(2, "srn_tmp", OpenMode.Output)
        Print(2, last_line)
        FileClose(2)
        FileOpen(1, "srn_tmp", OpenMode.Input)
        Input(1, srn)
        FileClose(1)
        '************************************************************************************************************************************
        ' X-axis 1
        xbScale(1) = XB1
        xbScale(2) = XB2
        xbScale(3) = XB3
        xbScale(4) = XB4
        xbScale(5) = XB5
        xbScale(6) = XB6
        xbScale(7) = XB7
        xbScale(8) = XB8
        xbScale(9) = XB9
        xbScale(10) = XB10
        xbScale(11) = XB11
        ' X-axis 2
        xtscale(1) = XT1
        xtscale(2) = XT2
        xtscale(3) = XT3
        xtscale(4) = XT4
        xtscale(5) = XT5
        xtscale(6) = XT6
        xtscale(7) = XT7
        xtscale(8) = XT8
        xtscale(9) = XT9
        xtscale(10) = XT10
        xtscale(11) = XT11
        ' Y-axis left 
        ylScale(1) = YL1
        ylScale(2) = YL2
        ylScale(3) = YL3
        ylScale(4) = YL4
        ylScale(5) = YL5
        ylScale(6) = YL6
        ylScale(7) = YL7
        ylScale(8) = YL8
        ylScale(9) = YL9
        ylScale(10) = YL10
        ylScale(11) = YL11
        ' Y-axis right
        yrScale(1) = YR1
        yrScale(2) = YR2
        yrScale(3) = YR3
        yrScale(4) = YR4
        yrScale(5) = YR5
        yrScale(6) = YR6
        yrScale(7) = YR7
        yrScale(8) = YR8
        yrScale(9) = YR9
        yrScale(10) = YR10
        yrScale(11) = YR11
    End Sub
    Private Sub ContactUs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactUs.Click
        MsgBox("Contact at sales@labvendor.example for more information.", , Title)
    End Sub
    ''' <summary>
    ''' Each mode handler checks only its own item. Angle setting copies the current position into
    ''' inputBox1 and locks it, so only the stop angle and the other parameters can be edited.
    ''' </summary>
    Private Sub Measurement_AngleSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Measurement_AngleSetting.Click
        Measurement_DATOM.Checked = False
        Measurement_AutomaticDataAcquisition.Checked = False
        Measurement_ManualDataAcquisition.Checked = False
        Measurement_AngleSetting.Checked = True
        inputBox1.Text = outputBox1.Text
        inputBox1.ReadOnly = True
        inputBox2.ReadOnly = False
        inputBox3.ReadOnly = False
        inputBox4.ReadOnly = False
        inputBox5.ReadOnly = False
        inputBox6.ReadOnly = False
        inputBox8.ReadOnly = False
        inputBox9.ReadOnly = False
        buttonOK.Visible = True
    End Sub
    ''' <summary>
    ''' Same as angle setting, except inputBox1 is not overwritten with the current position.
    ''' </summary>
    Private Sub Measurement_ManualDataAcquisition_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Measurement_ManualDataAcquisition.Click
        Measurement_DATOM.Checked = False
        Measurement_AutomaticDataAcquisition.Checked = False
        Measurement_ManualDataAcquisition.Checked = True
        Measurement_AngleSetting.Checked = False
        inputBox1.ReadOnly = True
        inputBox2.ReadOnly = False
        inputBox3.ReadOnly = False
        inputBox4.ReadOnly = False
        inputBox5.ReadOnly = False
        inputBox6.ReadOnly = False
        inputBox8.ReadOnly = False
        inputBox9.ReadOnly = False
        buttonOK.Visible = True
    End Sub
    ''' <summary>
    ''' Automatic acquisition is the only mode that also unlocks inputBox1, so the start position
    ''' can be edited.
    ''' </summary>
    Private Sub Measurement_AutomaticDataAcquisition_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Measurement_AutomaticDataAcquisition.Click
        Measurement_DATOM.Checked = False
        Measurement_AutomaticDataAcquisition.Checked = True
        Measurement_ManualDataAcquisition.Checked = False
        Measurement_AngleSetting.Checked = False
        inputBox1.ReadOnly = False
        inputBox2.ReadOnly = False
        inputBox3.ReadOnly = False
        inputBox4.ReadOnly = False
        inputBox5.ReadOnly = False
        inputBox6.ReadOnly = False
        inputBox8.ReadOnly = False
        inputBox9.ReadOnly = False
        buttonOK.Visible = True
    End Sub
    ''' <summary>
    ''' Changes only the check marks; the read-only state of the boxes and buttonOK stay as they
    ''' were.
    ''' </summary>
    Private Sub Measurement_DATOM_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Measurement_DATOM.Click
        Measurement_DATOM.Checked = True
        Measurement_AutomaticDataAcquisition.Checked = False
        Measurement_ManualDataAcquisition.Checked = False
        Measurement_AngleSetting.Checked = False
    End Sub
    Private Sub Shutdown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Shutdown.Click
        ConfirmShutdown()
    End Sub
    ''' <summary>
    ''' Mode 2 opens the file for writing and True creates it, so the file is replaced with a single
    ''' line, which Form1_Load reads back as the default title.
    ''' </summary>
    Private Sub SaveTitleAs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveTitleAs.Click
        Dim fs
        Dim MyFile
        Dim promptstyle As String
        Dim message As String = " New default 'Title' successfully saved !!! "
        promptstyle = vbOKOnly ' Defines buttons to be displayed
        fs = CreateObject("Scripting.FileSystemObject")
        MyFile = fs.OpenTextFile("c:\xrd\m_page_Hd.txt", 2, True)
        MyFile.WriteLine(Title1.Text)
        MyFile.Close()
        MsgBox(message, promptstyle, Title)
        LTitle1.Text = Title1.Text
        LTitle1.BringToFront()
    End Sub
    ''' <summary>
    ''' Opening the chosen path for Output and closing it at once creates an empty file, or empties
    ''' an existing one. If the dialog is cancelled, DataFileName and data_file keep their earlier
    ''' values.
    ''' </summary>
    Private Sub SaveDataFileAs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveDataFileAs.Click
        SaveFileDialog1.DefaultExt = "dat"
        SaveFileDialog1.Filter = "Data Files|*.dat|Text Files|*.txt|Rich Text Files|*.rtf|XRD Files|*.xrd"
        SaveFileDialog1.Title = Title
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            DataFileName = SaveFileDialog1.FileName
            FileOpen(2, DataFileName, OpenMode.Output)
            data_file = DataFileName
            FileClose(2)
        Else
            Return
        End If
    End Sub
    Private Sub ChangePassword_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangePassword.Click
        LoginForm2.Visible = True
    End Sub
    Private Sub ResetShutter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetShutter.Click
        Form2.Visible = True
    End Sub
    ''' <summary>
    ''' DateAndTime.Timer counts seconds since midnight, so the difference is taken modulo 86400 to
    ''' survive the midnight rollover. Example: Start 86399.5 and Timer 0.2 give (0.2 - 86399.5 +
    ''' 86400) mod 86400 = 0.7, still under 1, so the wait goes on. Each loop busy-waits about one
    ''' second.
    ''' </summary>
    Private Sub HardwareResetToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HardwareResetToolStripMenuItem.Click
        Start = DateAndTime.Timer
        Finish = Start + 1
        Do While (DateAndTime.Timer - Start + 86400) Mod 86400 < Finish - Start
        Loop
        Application.DoEvents()
        ' Overwrites the saved reference angle with def.dat; Form1_Load reads the restored value
        ' on the next start, and the handler then forces a shutdown.
        My.Computer.FileSystem.CopyFile("c:\windows\temp\def.dat", "c:\xrd\xrd_angle.dat", True)
        Start = DateAndTime.Timer
        Finish = Start + 1
        Do While (DateAndTime.Timer - Start + 86400) Mod 86400 < Finish - Start
        Loop
        Application.DoEvents()
        MsgBox("Changes have been reverted successfully.", MsgBoxStyle.Critical, Title)
        ShutdownAfterReset()
    End Sub
    Private Sub Me_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
    End Sub
    ''' <summary>
    ''' Each wavelength item writes its fixed value into inputBox6 and checks only itself. lambda is
    ''' not changed here; it is set from the saved wavelength at load.
    ''' </summary>
    Private Sub CuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CuToolStripMenuItem.Click
        inputBox6.Text = 1.5406
        CuToolStripMenuItem.CheckState = CheckState.Checked
        CrToolStripMenuItem.CheckState = CheckState.Unchecked
        FeToolStripMenuItem.CheckState = CheckState.Unchecked
        CoToolStripMenuItem.CheckState = CheckState.Unchecked
        MoToolStripMenuItem.CheckState = CheckState.Unchecked
    End Sub
    Private Sub CrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrToolStripMenuItem.Click
        inputBox6.Text = 2.2897
        CuToolStripMenuItem.CheckState = CheckState.Unchecked
        CrToolStripMenuItem.CheckState = CheckState.Checked
        FeToolStripMenuItem.CheckState = CheckState.Unchecked
        CoToolStripMenuItem.CheckState = CheckState.Unchecked
        MoToolStripMenuItem.CheckState = CheckState.Unchecked
    End Sub
    Private Sub FeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeToolStripMenuItem.Click
        inputBox6.Text = 1.93604
        CuToolStripMenuItem.CheckState = CheckState.Unchecked
        CrToolStripMenuItem.CheckState = CheckState.Unchecked
        FeToolStripMenuItem.CheckState = CheckState.Checked
        CoToolStripMenuItem.CheckState = CheckState.Unchecked
        MoToolStripMenuItem.CheckState = CheckState.Unchecked
    End Sub
    Private Sub CoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoToolStripMenuItem.Click
        inputBox6.Text = 1.78897
        CuToolStripMenuItem.CheckState = CheckState.Unchecked
        CrToolStripMenuItem.CheckState = CheckState.Unchecked
        FeToolStripMenuItem.CheckState = CheckState.Unchecked
        CoToolStripMenuItem.CheckState = CheckState.Checked
        MoToolStripMenuItem.CheckState = CheckState.Unchecked
    End Sub
    Private Sub MoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoToolStripMenuItem.Click
        inputBox6.Text = 0.7093
        CuToolStripMenuItem.CheckState = CheckState.Unchecked
        CrToolStripMenuItem.CheckState = CheckState.Unchecked
        FeToolStripMenuItem.CheckState = CheckState.Unchecked
        CoToolStripMenuItem.CheckState = CheckState.Unchecked
        MoToolStripMenuItem.CheckState = CheckState.Checked
    End Sub
    ''' <summary>
    ''' Draws Title vertically in 7 point yellow text at (2, 2), and disposes the font, brush and
    ''' format on every paint.
    ''' </summary>
    Private Sub PictureBox3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim newFont As New Font(New FontFamily("Microsoft Sans Serif"), 7, FontStyle.Regular, GraphicsUnit.Point)
        Dim ptFont As New PointF(2, 2)

        Dim sb As New SolidBrush(Color.Yellow)
        Dim StrFormat As New StringFormat
        StrFormat.FormatFlags = StringFormatFlags.DirectionVertical
        e.Graphics.DrawString(Title, newFont, sb, ptFont, StrFormat)
        newFont.Dispose()
        sb.Dispose()
        StrFormat.Dispose()

    End Sub
    ''' <summary>
    ''' Locks all input boxes and hides the button again, then recomputes motor units from the
    ''' degree boxes inputBox1a and inputBox2a. Those boxes must hold numbers, or the multiplication
    ''' throws.
    ''' </summary>
    Private Sub buttonOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles buttonOK.Click
        inputBox1.ReadOnly = True
        inputBox2.ReadOnly = True
        inputBox3.ReadOnly = True
        inputBox4.ReadOnly = True
        inputBox5.ReadOnly = True
        inputBox6.ReadOnly = True
        inputBox8.ReadOnly = True
        inputBox9.ReadOnly = True
        buttonOK.Visible = False
        inputBox1.Text = Math.Round(inputBox1a.Text * unitsPerDegree, 3)
        inputBox2.Text = Math.Round(inputBox2a.Text * unitsPerDegree, 3)
    End Sub
    Private Sub inputLabel7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub
    Private Sub inputLabel8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub
    Private Sub inputLabel9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub

    Private Sub LTitle1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LTitle1.DoubleClick
        Title1.BringToFront()
    End Sub

    ''' <summary>
    ''' The two scan modes exclude each other; each one sets the shared scanmode string shown in
    ''' opb_sm and writes its own value into inputBox4 (1 for standard, 2 for integral).
    ''' </summary>
    Private Sub Measurement_ScanMode_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Measurement_ScanMode_Standard.Click
        Measurement_ScanMode_Standard.CheckState = CheckState.Checked
        Measurement_ScanMode_Integral.CheckState = CheckState.Unchecked
        scanmode = "standard"
        opb_sm.Text = scanmode
        inputBox4.Text = 1
    End Sub

    Private Sub Measurement_ScanMode_Integral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Measurement_ScanMode_Integral.Click
        Measurement_ScanMode_Integral.CheckState = CheckState.Checked
        Measurement_ScanMode_Standard.CheckState = CheckState.Unchecked
        scanmode = "integral"
        opb_sm.Text = scanmode
        inputBox4.Text = 2
    End Sub

    Private Sub AlignmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlignmentToolStripMenuItem.Click
        ' TopMost keeps the alignment login above the main form.
        LoginForm3.Show()
        LoginForm3.TopMost = True
    End Sub
    Sub ConfirmShutdown()
        ' The DAQmx task and channel on Dev1/port0 are created before the question, and disposed
        ' whichever the answer.
        Dim MyTask As New NationalInstruments.DAQmx.Task()
        ' MyTask owns the channel; every branch below disposes it.
        Dim MyWriter As New DAQmx.DigitalSingleChannelWriter(MyTask.Stream)
        MyTask.DOChannels.CreateChannel("Dev1/port0", "port0", ChannelLineGrouping.OneChannelForAllLines)
        Dim message, my_style, MyValue As String
        my_style = vbYesNo + vbCritical
        message = "Are you sure you want to close the program?  "
        MyValue = MsgBox(message, my_style, Title)
        If MyValue = vbYes Then
            MyTask.Dispose()
            Form2.Dispose()    ' To close settings Panel ..
            LoginForm1.Dispose() ' To close Password input window
            LoginForm2.Dispose() ' To close password input window for change password option
            Dim waitStart As Object
            Dim waitFinish As Object
            ' 50 cycles of two 0.05 second busy-waits blink Caution1 between dark blue and yellow
            ' for about five seconds. DoEvents lets the label repaint between waits, and the same
            ' midnight-safe modulo is used here.
            For count As Integer = 1 To 50
                waitStart = DateAndTime.Timer
                waitFinish = waitStart + 0.05
                Do While (DateAndTime.Timer - waitStart + 86400) Mod 86400 < waitFinish - waitStart
                Loop
                Application.DoEvents()
                Caution1.ForeColor = Color.DarkBlue
                Caution1.Text = "Shutting down, Please wait !!! "
                waitStart = DateAndTime.Timer
                waitFinish = waitStart + 0.05
                Do While (DateAndTime.Timer - waitStart + 86400) Mod 86400 < waitFinish - waitStart
                Loop
                Application.DoEvents()
                Caution1.ForeColor = Color.Yellow
                Caution1.Text = "Shutting down, Please wait !!! "
            Next count
            ' Disposing the main form ends the program, because the helper forms have already been
            ' disposed.
            Me.Dispose()
        Else
            MyTask.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Does the same as ConfirmShutdown's yes branch but gives no choice; it is used after a
    ''' hardware reset so the program restarts with the restored angle.
    ''' </summary>
    Sub ShutdownAfterReset()
        Dim MyTask As New NationalInstruments.DAQmx.Task()
        Dim MyWriter As New DAQmx.DigitalSingleChannelWriter(MyTask.Stream)
        MyTask.DOChannels.CreateChannel("Dev1/port0", "port0", ChannelLineGrouping.OneChannelForAllLines)
        Dim message, my_style, MyValue As String
        ' vbCritical alone shows only an OK button, so vbOK is the only possible answer.
        my_style = vbCritical
        message = "Now program will be shutdown. Please restart " & Chr(34) & "data acquisition" & Chr(34) & " if another measurement is desired.  "
        MyValue = MsgBox(message, my_style, Title)
        If MyValue = vbOK Then
            MyTask.Dispose()
            Form2.Dispose()    ' To close settings Panel ..
            LoginForm1.Dispose() ' To close Password input window
            LoginForm2.Dispose() ' To close password input window for change password option
            Dim waitStart As Object
            Dim waitFinish As Object
            For count As Integer = 1 To 50
                waitStart = DateAndTime.Timer
                waitFinish = waitStart + 0.05
                Do While (DateAndTime.Timer - waitStart + 86400) Mod 86400 < waitFinish - waitStart
                Loop
                Application.DoEvents()
                Caution1.ForeColor = Color.DarkBlue
                Caution1.Text = "Shutting down, Please wait !!! "
                waitStart = DateAndTime.Timer
                waitFinish = waitStart + 0.05
                Do While (DateAndTime.Timer - waitStart + 86400) Mod 86400 < waitFinish - waitStart
                Loop
                Application.DoEvents()
                Caution1.ForeColor = Color.Yellow
                Caution1.Text = "Shutting down, Please wait !!! "
            Next count
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Only sets the shared EmergencyStop flag; nothing in this handler stops the motor or the
    ''' acquisition itself.
    ''' </summary>
    Private Sub stopProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopProgram.Click
        EmergencyStop = True
    End Sub

End Class
