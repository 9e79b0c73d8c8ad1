Imports NationalInstruments.DAQmx
Imports Microsoft.VisualBasic.DateAndTime


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Manual mode goes to acquisition at L12 once it stands at the start angle. Angle Setting,
    ''' DATOM and Automatic first slew the goniometer, and only Automatic then continues to
    ''' acquisition. The jumps to L100 reset the controls and rewrite the saved angle.
    ''' </summary>
    Private Sub startProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startProgram.Click
        Dim dir As Integer  ' Direction +1 or -1
        ' Angle moved per motor pulse in outputBox1 units. "/" always divides in floating point,
        ' so stepspercircle = 400 gives 0.0025.
        Dim anglePerPulse As Single = 1 / stepspercircle

        Dim myDigitalTask As New Task()
        Dim myDigitalDataWriter As New DigitalSingleChannelWriter(myDigitalTask.Stream)
        myDigitalTask.DOChannels.CreateChannel("Dev1/port0", "port0", ChannelLineGrouping.OneChannelForAllLines)
        ' Keeps a copy of the last saved angle, because this file is overwritten with the new
        ' position later in this method.
        My.Computer.FileSystem.CopyFile("c:\xrd\xrd_angle.dat", "c:\windows\temp\def.dat", True)

        Dim op1, op2 As Integer
        op1 = 90
        op2 = 90
        ' The position left by the previous run is the starting point for all displayed angles.
        FileOpen(1, "c:\xrd\xrd_angle.dat", OpenMode.Input)
        Input(1, ReferenceAngle)
        FileClose(1)

        Dim Msg
        Dim Style, promptStyle As String
        Dim ii, jj, kk, mm, bb As Integer
        Dim msg2, Msg4, Style4 As String
        Dim MyTime As Double
        Dim ArrayData(20000) As Object ' allow for 20,000 data points
        Dim pen1 As Pen
        Dim penwidth As Integer
        Dim penheight As Integer
        Dim IncrementAngle As Single
        Dim tm As Double
        Dim AngleScan As Double
        Dim Bgcount1 As Double
        Dim Angle_range As Double
        Dim steps, x1, y1, x2, y2 As Integer
        Dim totalpoints, TotalMeasureTime As Integer
        Dim angleScale, intensityScale, pointAngle As Single
        Dim newStartAngle, newEndAngle As Single

        Msg = "Please select Measurement Mode...  " '  Set up message
        promptStyle = vbOKOnly
        Style = vbYesNo + vbCritical + vbDefaultButton2 ' Define buttons.

        ' The empty branches let the four modes run the checks below, and the prompt appears
        ' only when no mode is checked.
        If Measurement_ManualDataAcquisition.CheckState = CheckState.Checked Then
        ElseIf Measurement_AngleSetting.CheckState = CheckState.Checked Then
        ElseIf Measurement_AutomaticDataAcquisition.CheckState = CheckState.Checked Then
        ElseIf Measurement_DATOM.CheckState = CheckState.Checked Then
        Else
            If ((Measurement_ManualDataAcquisition.CheckState = CheckState.Unchecked) And (Measurement_AngleSetting.CheckState = CheckState.Unchecked) _
               And (Measurement_AutomaticDataAcquisition.CheckState = CheckState.Unchecked) And (Measurement_DATOM.CheckState = CheckState.Unchecked)) Then
                MsgBox(Msg, promptStyle, Title)
                GoTo L100
            End If
        End If

        If buttonOK.Visible = True Then
            MsgBox("Please press OK button first which updates input parameters.", MsgBoxStyle.OkOnly, Title)
            GoTo L100
        End If
        ' The text is converted to Double for the comparison, so non-numeric text throws here.
        If inputBox2a.Text < 15.0 Then
            MsgBox("Stop Angle value is low. Please set Stop Angle >= 15.0 degrees but =< 110.0 degrees.", vbCritical, Title)
            GoTo L100
        End If
        StartAngle = CSng(inputBox1.Text * unitsPerDegree) ' these global variables are used during the acquiring of data
        EndAngle = CSng(inputBox2.Text * unitsPerDegree)
        StepSize = CSng(inputBox3.Text)
        MyTime = CDbl(inputBox4.Text)
        If Measurement_AngleSetting.CheckState = CheckState.Checked Then
            SlewRange = Math.Round((CDbl(inputBox2a.Text) - CDbl(outputBox1a.Text)) * unitsPerDegree, 3)
            Angle_range = Math.Round(Math.Abs(SlewRange), 3)
            ' These Exit Sub calls come before startProgram is disabled, so no controls need
            ' restoring.
            If Angle_range = 0 Then myDigitalTask.Dispose() : Exit Sub
            Me.Caution1.Text = "Selected Mode:   Angle Setting " + vbCrLf + "Angle setting is in progress, Please wait !!! "
        End If

        If Measurement_DATOM.CheckState = CheckState.Checked Then
            SlewRange = Math.Round((CDbl(inputBox1a.Text) - CDbl(outputBox1a.Text)) * unitsPerDegree, 3)
            Angle_range = Math.Round(Math.Abs(SlewRange), 3)
            If Angle_range = 0 Then myDigitalTask.Dispose() : Exit Sub
            Me.Caution1.Text = "Selected Mode:   DATOM " + vbCrLf + "DATOM is in progress, Please wait !!! "
        End If

        If Measurement_ManualDataAcquisition.CheckState = CheckState.Checked Then
            SlewRange = Math.Round((CDbl(inputBox1a.Text) - CDbl(outputBox1a.Text)) * unitsPerDegree, 3)
            Angle_range = Math.Round(Math.Abs(SlewRange), 3)
            ' Manual requires the goniometer to already be at the start angle, and Automatic
            ' requires it not to be, so the two modes never overlap.
            If Angle_range > 0 Then
                MsgBox("Please select Automatic Data Acquisition from Measurement menu", MsgBoxStyle.OkOnly, Title)
                myDigitalTask.Dispose()
                Exit Sub
            End If
            Me.Caution1.Text = "Selected Mode:   Manual Data Acquisition"
            GoTo L12
        End If

        If Measurement_AutomaticDataAcquisition.CheckState = CheckState.Checked Then
            SlewRange = Math.Round((CDbl(inputBox1a.Text) - CDbl(outputBox1a.Text)) * unitsPerDegree, 3)
            Angle_range = Math.Round(Math.Abs(SlewRange), 3)
            If Angle_range = 0 Then
                MsgBox("Please select Manual Data Acquisition from Measurement menu", MsgBoxStyle.OkOnly, Title)
                myDigitalTask.Dispose()
                Exit Sub
            End If

            Me.Caution1.Text = "Selected Mode:   Automatic Data Acquisition" + vbCrLf + "Angle setting is in progress, Please wait !!! "
        End If

        Style4 = vbYesNo + vbInformation + vbDefaultButton1
        Msg4 = "Please turn on power supply located on the rear panel of XRD if not done? Serious alignment error may occur if not followed. "  ' Define message.
        msg2 = MsgBox(Msg4, Style4, Title)
        If msg2 = vbNo Then
            myDigitalTask.Dispose()
            Exit Sub
        End If
        startProgram.Enabled = False
        stopProgram.Enabled = True
        If SlewRange > 0 Then dir = 1 Else dir = -1

        Select Case dir
            Case 1  ' slew clockwise

                Start = Timer ' Set start time.
                Finish = Start + 1 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
                Loop
                Application.DoEvents() ' Yield to other processes.

                myDigitalDataWriter.WriteSingleSamplePort(True, pincode7)
                Start = Timer ' Set start time.
                Finish = Start + 1 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
                Loop
                Application.DoEvents() ' Yield to other processes.
                myDigitalDataWriter.WriteSingleSamplePort(True, pincode3)
                Start = Timer ' Set start time.
                Finish = Start + 1 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
                Loop
                Application.DoEvents() ' Yield to other processes.
                myDigitalDataWriter.WriteSingleSamplePort(True, 0)


                Start = Timer ' Set start time.
                Finish = Start + 5 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
                Loop
                Application.DoEvents() ' Yield to other processes.

                ' Each kk iteration sends two pincode5 pulses and one pincode2 pulse, hence the
                ' division by 2. Example: stepspercircle * Angle_range = 1000 gives 500 iterations
                ' and 1000 pincode5 pulses. CInt rounds halves to even.
                steps = CInt(stepspercircle * Angle_range / 2)
                For kk = 1 To steps
                    If EmergencyStop = True Then Exit For

                    For ii = 1 To 2
                        outputBox1.Text = CStr(Math.Round(ReferenceAngle + anglePerPulse * ii, dplaces))
                        outputBox1a.Text = CStr(Math.Round(CDbl(outputBox1.Text) * degreesPerUnit, 2))
                        OutPutBox11.Text = CStr((Math.Round(CDbl(outputBox1a.Text) / 2, 4)))
                        Application.DoEvents()

                        ' These loops are CPU-bound delays, so their length depends on machine
                        ' speed. The port reads 0 during the pulsewidth loop and pincode5 during
                        ' the pulsedelay loop.
                        For bb = 1 To pulsewidth ' pulse width set
                            CWDLY.Text = Math.Sin(op1)
                        Next bb
                        myDigitalDataWriter.WriteSingleSamplePort(True, pincode5)
                        For bb = 1 To pulsedelay ' pulse delay set
                            CWDLY.Text = Math.Sin(op2)
                        Next bb

                        myDigitalDataWriter.WriteSingleSamplePort(True, 0)

                    Next ii
                    ReferenceAngle = outputBox1.Text


                    For bb = 1 To pulsewidth ' pulse width set
                        CWDLY.Text = Math.Sin(op1)
                    Next bb

                    myDigitalDataWriter.WriteSingleSamplePort(True, pincode2)
                    For bb = 1 To pulsedelay ' pulse delay set
                        CWDLY.Text = Math.Sin(op2)
                    Next bb
                    myDigitalDataWriter.WriteSingleSamplePort(True, 0)


                Next kk


                inputBox1.Text = outputBox1.Text
                Application.DoEvents()

            Case -1 ' slew counter clockwise
                SlewRange = SlewRange * -1
                Start = Timer ' Set start time.
                Finish = Start + 1 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
                Loop
                Application.DoEvents() ' Yield to other processes.

                myDigitalDataWriter.WriteSingleSamplePort(True, pincode8)
                Start = Timer ' Set start time.
                Finish = Start + 1 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
                Loop
                Application.DoEvents() ' Yield to other processes.
                myDigitalDataWriter.WriteSingleSamplePort(True, pincode4)
                Start = Timer ' Set start time.
                Finish = Start + 1 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
                Loop
                Application.DoEvents() ' Yield to other processes.
                myDigitalDataWriter.WriteSingleSamplePort(True, 0)

                Start = Timer ' Set start time.
                Finish = Start + 5 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution
                Loop
                Application.DoEvents() ' Yield to other processes.

                steps = CInt((stepspercircle * Angle_range + 200) / 2)
                For kk = 1 To steps
                    If EmergencyStop = True Then Exit For

                    For ii = 1 To 2
                        outputBox1.Text = CStr(Math.Round(ReferenceAngle - anglePerPulse * ii, dplaces))
                        outputBox1a.Text = CStr(Math.Round(CDbl(outputBox1.Text) * degreesPerUnit, 2))
                        OutPutBox11.Text = CStr((Math.Round(CDbl(outputBox1a.Text) / 2, 4)))
                        Application.DoEvents()

                        For bb = 1 To pulsewidth ' pulse width set
                            CWDLY.Text = Math.Sin(op1)
                        Next bb
                        myDigitalDataWriter.WriteSingleSamplePort(True, pincode5)
                        For bb = 1 To pulsedelay ' pulse delay set
                            CWDLY.Text = Math.Sin(op2)
                        Next bb
                        myDigitalDataWriter.WriteSingleSamplePort(True, 0)

                    Next ii

                    ReferenceAngle = outputBox1.Text
                    For bb = 1 To pulsewidth ' pulse width set
                        CWDLY.Text = Math.Sin(op1)
                    Next bb
                    myDigitalDataWriter.WriteSingleSamplePort(True, pincode2)
                    For bb = 1 To pulsedelay ' pulse delay set
                        CWDLY.Text = Math.Sin(op2)
                    Next bb
                    myDigitalDataWriter.WriteSingleSamplePort(True, 0)

                Next kk
                Application.DoEvents()


                Start = Timer ' Set start time.
                Finish = Start + 1 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
                Loop
                Application.DoEvents() ' Yield to other processes.


                myDigitalDataWriter.WriteSingleSamplePort(True, pincode7)
                Start = Timer ' Set start time.
                Finish = Start + 1 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
                Loop
                Application.DoEvents() ' Yield to other processes.
                myDigitalDataWriter.WriteSingleSamplePort(True, pincode3)
                Start = Timer ' Set start time.
                Finish = Start + 1 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
                Loop
                Application.DoEvents() ' Yield to other processes.
                myDigitalDataWriter.WriteSingleSamplePort(True, 0)


                Start = Timer ' Set start time.
                Finish = Start + 5 ' Set end time.
                Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
                Loop
                Application.DoEvents() ' Yield to other processes.

                ' The display restarts 200 pulses (200 * anglePerPulse) below the target text and
                ' advances 200 * anglePerPulse over the next 100 iterations.
                If Measurement_AngleSetting.CheckState = CheckState.Checked Then ReferenceAngle = CSng(CDbl(inputBox2.Text) - 200 * anglePerPulse)
                If Measurement_AutomaticDataAcquisition.CheckState = CheckState.Checked Then ReferenceAngle = CSng(CDbl(inputBox1.Text) - 200 * anglePerPulse)
                If Measurement_DATOM.CheckState = CheckState.Checked Then ReferenceAngle = CSng(CDbl(inputBox1.Text) - 200 * anglePerPulse)

                For kk = 1 To 100
                    If EmergencyStop = True Then Exit For

                    For ii = 1 To 2
                        outputBox1.Text = CStr(Math.Round(ReferenceAngle + anglePerPulse * ii, dplaces))
                        outputBox1a.Text = CStr(Math.Round(CDbl(outputBox1.Text) * degreesPerUnit, 2))
                        OutPutBox11.Text = CStr((Math.Round(CDbl(outputBox1a.Text) / 2, 4)))
                        Application.DoEvents()

                        For bb = 1 To pulsewidth ' pulse width set
                            CWDLY.Text = Math.Sin(op1)
                        Next bb
                        myDigitalDataWriter.WriteSingleSamplePort(True, pincode5)
                        For bb = 1 To pulsedelay ' pulse delay set
                            CWDLY.Text = Math.Sin(op2)
                        Next bb
                        myDigitalDataWriter.WriteSingleSamplePort(True, 0)

                    Next ii

                    ReferenceAngle = outputBox1.Text
                    For bb = 1 To pulsewidth ' pulse width set
                        CWDLY.Text = Math.Sin(op1)
                    Next bb
                    myDigitalDataWriter.WriteSingleSamplePort(True, pincode2)
                    For bb = 1 To pulsedelay ' pulse delay set
                        CWDLY.Text = Math.Sin(op2)
                    Next bb
                    myDigitalDataWriter.WriteSingleSamplePort(True, 0)
                Next kk
                inputBox1.Text = outputBox1.Text
                Application.DoEvents()


        End Select

        Start = Timer ' Set start time.
        Finish = Start + 1 ' Set end time.
        Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
        Loop
        Application.DoEvents() ' Yield to other processes.

        If EmergencyStop = True Then GoTo L100

        EmergencyStop = False
        FileClose(2)
        FileOpen(2, "c:\xrd\xrd_angle.dat", OpenMode.Output)
        Print(2, outputBox1.Text)
        FileClose(2)
        If Measurement_AngleSetting.CheckState = CheckState.Checked Then
            inputBox1.ReadOnly = True
            inputBox2.ReadOnly = False
            inputBox3.ReadOnly = False
            inputBox4.ReadOnly = False
            inputBox5.ReadOnly = False
            inputBox6.ReadOnly = False
            inputBox8.ReadOnly = False
            inputBox9.ReadOnly = False
            buttonOK.Visible = True
            Me.Caution1.Text = "Angle setting is done !!! "
        End If

        If Measurement_AutomaticDataAcquisition.CheckState = CheckState.Checked Then
            Me.Caution1.Text = "Angle setting is done. Data Acquisition will start now !!! "
        End If

        If Measurement_DATOM.CheckState = CheckState.Checked Then
            Me.Caution1.Text = "DATOM is done !!! "
        End If

        ' Only Automatic Data Acquisition carries on to acquisition.
        If Measurement_DATOM.CheckState = CheckState.Checked Or Measurement_AutomaticDataAcquisition.CheckState = CheckState.Unchecked Then GoTo L100

        ' ******************************************************************************************
L12:
        If buttonOK.Visible = True Then
            MsgBox("Please press OK button", MsgBoxStyle.OkOnly, Title)
            GoTo L100
        End If
        If inputBox2.Text > 110.0 Then
            MsgBox("Stop Angle Limit is too high. Please set Stop Angle =< 110.0 degrees.", vbCritical, Title)
            GoTo L100
        End If

        edgeType = CICountEdgesActiveEdge.Falling
        countDirection = CICountEdgesCountDirection.Up
        myTask = New Task()

        ' set up counter
        myTask.CIChannels.CreateCountEdgesChannel("Dev1/ctr0", "Count Edges", edgeType, 0, countDirection)
        myCICounterReader = New CounterReader(myTask.Stream)

        ' The scan starts from the current position, not from the typed start angle.
        StartAngle = CSng(outputBox1.Text)
        EndAngle = CSng(inputBox2.Text)

        ' Update start and end angle
        newStartAngle = CSng(inputBox1.Text)
        newEndAngle = CSng(inputBox2.Text)
        StepSize = CSng(inputBox3.Text)
        MyTime = CDbl(inputBox4.Text)

        FileOpen(1, "c:\xrd\xrd_angle.dat", OpenMode.Input)
        Input(1, ReferenceAngle)
        outputBox1.Text = CStr(ReferenceAngle)
        FileClose(1)

        If Measurement_ManualDataAcquisition.CheckState = CheckState.Checked Then
            inputBox1.Text = outputBox1.Text
        End If

        ' Choosing a file creates or empties it at once. Cancel ends the run at L100, which
        ' restores the controls.
        If data_file = "" Then
            SaveFileDialog1.DefaultExt = "dat"
            SaveFileDialog1.Filter = "Data Files|*.dat|Text Files|*.txt|Rich Text Files|*.rtf|XRD Files|*.xrd"
            SaveFileDialog1.Title = Title
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                DataFileName = SaveFileDialog1.FileName
                FileOpen(2, DataFileName, OpenMode.Output)
                data_file = DataFileName
                FileClose(2)
            Else
                GoTo L100
            End If
        End If
        MenuStrip1.Enabled = False
        FileOpen(2, DataFileName, OpenMode.Output)  ' open to collect the data

        ScanRange = EndAngle - StartAngle
        ' Only upward scans are allowed.
        If ScanRange < 0 Or ScanRange = 0 Then
            MsgBox(" Error!!! Invalid scan range. Please check angles.", MsgBoxStyle.OkOnly, Title)
            GoTo L100
        End If

        MsgBox("    Please confirm shutter is open and power of detector is switched on.     ", MsgBoxStyle.Question, Title)
        AngleScan = 0
        Bgcount1 = 0

        totalpoints = CInt(Math.Round((EndAngle - StartAngle) / StepSize, 0))
        Ymax = CInt(inputBox5.Text)

        TotalMeasureTime = CInt(MyTime * Angle_range)

        ' There are 11 labels per axis, at indices 1 to 11. Example: an angle range of 20 to 80
        ' gives 6 per division.
        angleScale = CSng((CDbl(inputBox2a.Text) - CDbl(inputBox1a.Text)) / 10) ' Angle a/div for  horzontal grid for second frame
        intensityScale = CSng(CDbl(inputBox5.Text) / 10) ' Intensity counts/sec a/div for  vertical grid for second frame

        For i As Integer = 0 To 10
            xbScale(i + 1).Text = CStr(CDbl(inputBox1a.Text) + (angleScale * i))
            xtscale(i + 1).Text = CStr(CDbl(inputBox1a.Text) + (angleScale * i))
        Next i

        For i As Integer = 0 To 10
            ylScale(i + 1).Text = CStr(intensityScale * i)
            yrScale(i + 1).Text = CStr(intensityScale * i)
        Next i
        Start = Timer ' Set start time.
        Finish = Start + 1 ' Set end time.
        Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
        Loop
        Application.DoEvents() ' Yield to other processes.

        myDigitalDataWriter.WriteSingleSamplePort(True, pincode7)
        Start = Timer ' Set start time.
        Finish = Start + 1 ' Set end time.
        Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
        Loop
        Application.DoEvents() ' Yield to other processes.
        myDigitalDataWriter.WriteSingleSamplePort(True, pincode3)
        Start = Timer ' Set start time.
        Finish = Start + 1 ' Set end time.
        Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
        Loop
        Application.DoEvents() ' Yield to other processes.
        myDigitalDataWriter.WriteSingleSamplePort(True, 0)


        Start = Timer ' Set start time.
        Finish = Start + 5 ' Set end time.
        Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
        Loop
        Application.DoEvents() ' Yield to other processes.

        AngleScan = 0
        Bgcount1 = inputBox5.Text

        Angle_range = ScanRange / StepSize
        Ymax = 0
        PictureBox1.Refresh()

        If Measurement_AngleSetting.CheckState = CheckState.Checked Then
            Me.Caution1.Text = "Selected Mode:   Manual " + vbCrLf + "Angle setting is in progress, Please wait !!! "
        End If

        If Measurement_ManualDataAcquisition.CheckState = CheckState.Checked Then
            Me.Caution1.Text = "Selected Mode:   Manual " + vbCrLf + "Data acquisition is in progress, Please wait !!! "
        End If

        If Measurement_AutomaticDataAcquisition.CheckState = CheckState.Checked Then
            Me.Caution1.Text = "Selected Mode:   Automatic " + vbCrLf + "Data acquisition is in progress, Please wait !!! "
        End If

        ' ***************************************************************************************************************
        ' for plotting intensity vs. angle
        pen1 = New Pen(Color.Yellow)
        penwidth = Me.PictureBox1.Width
        penheight = PictureBox1.Height
        Dim b1 As New Bitmap(penwidth, penheight)

        Dim g As Graphics = Graphics.FromImage(b1)
        ' Example: a 60-degree range on a 600-pixel-wide box gives 0.1 degrees per pixel.
        angleScale = CSng((CDbl(inputBox2a.Text) - CDbl(inputBox1a.Text)) / PictureBox1.Width) ' Angle a/pixel for PictureBox
        intensityScale = CSng(CDbl(inputBox5.Text) / PictureBox1.Height)  ' Intensity counts/sec a/pixel for PictureBox

        caution_off.Visible = False
        xBulbOff.Visible = False


        ' Two warm-up counts taken before stepping. Each costs MyTime seconds.
        For mm = 1 To 2
            myTask.Start()

            Start = Timer ' Set start time.
            Finish = Start + MyTime ' Set end time.
            Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
            Loop
            Application.DoEvents() ' Yield to other processes.

            myReading = CUInt((myCICounterReader.ReadSingleSampleUInt32() / MyTime))
            ArrayData(mm) = myReading
            myTask.Stop()
        Next mm

        For kk = 1 To totalpoints + 1
            If EmergencyStop = True Then GoTo L14

            myTask.Start()

            Start = Timer ' Set start time.
            Finish = Start + MyTime ' Set end time.
            Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
            Loop
            Application.DoEvents() ' Yield to other processes.

            ' Bragg's law, d = λ / (2 sin θ), with inputBox6 as λ and half the angle, in degrees
            ' by degreesPerUnit, as θ. Math.Sin takes radians, so radian must hold degrees per
            ' radian. Example: λ = 1.5406 at 30 degrees gives 2.9762.
            outputBox2.Text = CStr(Math.Round(CDbl(inputBox6.Text) / 2 / Math.Sin((StartAngle + StepSize * kk) * degreesPerUnit / 2 / radian), 4))


            ' Integral mode stores the raw count, and other modes store counts per second. The
            ' text must match "integral" exactly.
            If scanmode = "integral" Then
                myReading = myCICounterReader.ReadSingleSampleUInt32() ' To get Integral mode data
            Else
                myReading = CUInt((myCICounterReader.ReadSingleSampleUInt32() / MyTime))
            End If
            ArrayData(kk) = myReading
            ArrayData(0) = myReading
            outputBox3.Text = Convert.ToString(myReading)


            myTask.Stop()

            ' Comma-separated Print items fall into fixed print zones, and vbCrLf ends the row.
            Print(2, outputBox1a.Text, outputBox3.Text, vbCrLf)

            pointAngle = CSng(outputBox1a.Text)
            ' Pixel column = (angle - start) / angle per pixel. Example: 25 with start 20 at 0.1
            ' per pixel gives 50.
            x1 = CInt(pointAngle / angleScale - (CDbl(inputBox1a.Text) / angleScale))
            y1 = CInt(ArrayData(kk - 1) / intensityScale)
            x2 = CInt((pointAngle + StepSize) / angleScale - (CDbl(inputBox1a.Text) / angleScale))
            y2 = CInt(ArrayData(kk) / intensityScale)
            ' Bitmap y grows downward, so intensities are subtracted from the height.
            g.DrawLine(pen1, x1, (PictureBox1.Height - y1), x2, (PictureBox1.Height - y2))
            Me.PictureBox1.Image = b1


            ' Angle will be advanced to set the next position.
            IncrementAngle = Math.Round(((StepSize * kk) - StepSize), 2)

            For tm = 1 To Math.Round(stepspercircle * StepSize, 0)
                If EmergencyStop = True Then GoTo L15
                outputBox1.Text = CStr(Math.Round(ReferenceAngle + anglePerPulse * tm * kk, dplaces))
                outputBox1a.Text = CStr(Math.Round(CDbl(outputBox1.Text) * degreesPerUnit, 2))
                OutPutBox11.Text = CStr((Math.Round(CDbl(outputBox1a.Text) / 2, 4)))
                Application.DoEvents()

                For bb = 1 To pulsewidth ' pulse width set
                    CWDLY.Text = Math.Sin(op1)
                Next bb
                myDigitalDataWriter.WriteSingleSamplePort(True, pincode5)
                For bb = 1 To pulsedelay ' pulse delay set
                    CWDLY.Text = Math.Sin(op2)
                Next bb

                myDigitalDataWriter.WriteSingleSamplePort(True, 0)
            Next tm
L15:
            ' CInt rounds halves to even, so 5 pulses give 2 here and 7 give 4.
            For jj = 1 To CInt(Math.Round(stepspercircle * StepSize, 0) / 2)  ' move only half step to the next point
                If EmergencyStop = True Then GoTo L21

                For bb = 1 To pulsewidth ' pulse width set
                    CWDLY.Text = Math.Sin(op1)
                Next bb

                myDigitalDataWriter.WriteSingleSamplePort(True, pincode2)
                For bb = 1 To pulsedelay ' pulse delay set
                    CWDLY.Text = Math.Sin(op2)
                Next bb
                myDigitalDataWriter.WriteSingleSamplePort(True, 0)

            Next jj
L21:



        Next kk
L14:
        g.Dispose()
        pen1.Dispose()

        Start = Timer ' Set start time.
        Finish = Start + 2 ' Set end time.
        Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
        Loop
        Application.DoEvents() ' Yield to other processes.

        ' Turn back on the cautionary light and the 'x' bulb
        caution_off.Visible = True
        xBulbOff.Visible = True
        ' The footer follows the data rows, and "End" marks the close of the record.
        Print(2, "'''''''''''''''''''''''''''''''''''''", vbCrLf)
        Print(2, "Date :  ", [date_time](), vbCrLf)

        Print(2, lblStartAngle.Text & " :  " & inputBox1a.Text, vbCrLf)
        Print(2, lblStopAngle.Text & " :  " & outputBox1a.Text, vbCrLf)
        Print(2, lblStepSize.Text & " :  " & inputBox3.Text, vbCrLf)
        Print(2, lblStepTime.Text & " :  " & inputBox4.Text, vbCrLf)
        Print(2, lblIntensity.Text & " :  " & inputBox5.Text, vbCrLf)
        Print(2, lblSource.Text & " :  " & inputBox6.Text, vbCrLf)
        Print(2, "Data file Path  :  " & data_file, vbCrLf)
        Print(2, lblClient.Text & " :  " & inputBox8.Text, vbCrLf)
        Print(2, lblSampleName.Text & " :  " & inputBox9.Text, vbCrLf)
        Print(2, "End", vbCrLf)


        FileClose(2)


        ' Saves the final position so the next run starts from it.
        FileOpen(2, "c:\xrd\xrd_angle.dat", OpenMode.Output)
        Print(2, outputBox1.Text)
        FileClose(2)

        FileOpen(2, "C:\Users\Public\logbook\logfile.dat", OpenMode.Append)
        ' srn counts entries in memory only. It is not read back from the logbook here.
        srn = srn + 1
        Print(2, srn & Space(4) & [date_time]() & Space(4) & "Client: " & inputBox8.Text & Space(4) & "Sample: " & inputBox9.Text & Space(4) & "Start Angle: " & inputBox1.Text & Space(4) & "End Angle: " & inputBox2.Text, vbCrLf)
        FileClose(2)
        opb_alert.Items.Add(srn & Space(4) & [date_time]() & Space(4) & "Client: " & inputBox8.Text & Space(4) & "Sample: " & inputBox9.Text & Space(4) & "Start Angle: " & inputBox1.Text & Space(4) & "End Angle: " & inputBox2.Text)
        ' beep at the end so that the user knows acquire is done
        For kk = 1 To 3
            Start = Timer ' Set start time.
            Finish = Start + 1 ' Set end time.
            Do While (Timer - Start + 86400) Mod 86400 < Finish - Start ' Loop while caution.
            Loop
            Application.DoEvents() ' Yield to other processes.
            Beep()
        Next kk

        '**************************************************************************************************************
L100: ' From here end of first routine !!!
        ' Every path that reaches L100 disposes the digital task and restores the controls.
        myDigitalTask.Dispose()

        ' turn on/off the program buttons

        inputBox1.ReadOnly = True
        inputBox2.ReadOnly = False
        inputBox3.ReadOnly = False
        inputBox4.ReadOnly = False
        inputBox5.ReadOnly = False
        inputBox6.ReadOnly = False
        inputBox8.ReadOnly = False
        inputBox9.ReadOnly = False

        buttonOK.Visible = True

        MenuStrip1.Enabled = True
        EmergencyStop = False
        startProgram.Enabled = True
        stopProgram.Enabled = False
        If Not data_file = "" Then
            Caution1.Text = "Data acquisition has been completed !!! " + vbCrLf + "Data file Path: " + data_file
        End If

        data_file = ""
        ' Closes any file left open by a jump here partway through.
        FileClose(1)
        FileClose(2)
        FileOpen(2, "c:\xrd\xrd_angle.dat", OpenMode.Output)
        Print(2, outputBox1.Text)
        FileClose(2)


        Return
    End Sub

    ' The current date and time as text, for the data file's "Date :" line and the logbook.
    Private Function date_time() As String
        Return CStr(Now)
    End Function

End Class
