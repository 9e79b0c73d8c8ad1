Imports NationalInstruments
Imports NationalInstruments.DAQmx

Public Class Form2

    Public pincode5 As Integer
    Public pincode3 As Integer
    Public rinout As Integer
    Public pincode2 As Integer
    Public pincode4 As Integer
    Public pincode6 As Integer
    Public pincode8 As Integer
    Public pincode7 As Integer
    Public pincode9 As Integer
    Private digitalWriteTask As New NationalInstruments.DAQmx.Task()
    ''' <summary>
    ''' The writer is bound to the task's stream here, but the channel is only added in Form2_Load.
    ''' Writes therefore need the form to have loaded first.
    ''' </summary>
    Private writer As New DigitalSingleChannelWriter(digitalWriteTask.Stream)

    Dim Start, Finish

    Private Sub OpenShutter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenShutter.Click

        ' Each step polls Timer for about one second before the next port write, which spaces the
        ' outputs apart. Timer restarts at midnight, so the time since Start is taken modulo a day.
        Start = DateAndTime.Timer
        Finish = Start + 1.0
        Do While (DateAndTime.Timer - Start + 86400) Mod 86400 < Finish - Start
        Loop
        Application.DoEvents()
        ' pincode3 is written as the whole port value, then 0 about a second later, so the open
        ' pattern is held for roughly one second.
        writer.WriteSingleSamplePort(True, pincode3)

        'CLOSE PINHOLE SHUTTER.

        Start = DateAndTime.Timer
        Finish = Start + 1.0
        Do While (DateAndTime.Timer - Start + 86400) Mod 86400 < Finish - Start
        Loop
        Application.DoEvents()
        writer.WriteSingleSamplePort(True, 0)

        'CLOSE PHEUMATIC SHUTTER

        Start = DateAndTime.Timer
        Finish = Start + 1.0
        Do While (DateAndTime.Timer - Start + 86400) Mod 86400 < Finish - Start
        Loop
        Application.DoEvents()

    End Sub

    Private Sub shuttersetting_Password_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shuttersetting_Password.KeyDown
        Dim a, fs
        Dim message As String = "Error!!!  Invalid password..."
        Dim mypassword As String
        Dim title As String = "LabVendor Systems"

        ' Create is True, so a missing password file is made empty.
        fs = CreateObject("Scripting.FileSystemObject")
        ' Assign object reference to variable.
        a = fs.OpenTextFile("c:\windows\system32\xrdPassWord.dat", 1, True) 'open file to read (IOmode=1)
        ' From here on, a failed read jumps to Leave3 and shows the error box.
        On Error GoTo Leave3
        'Start reading file
        mypassword = a.ReadLine

        a.Close()
        ' An empty stored password never matches, so a blank file keeps the shutter buttons
        ' hidden.
        If Not String.IsNullOrEmpty(mypassword) AndAlso shuttersetting_Password.Text = mypassword Then
            CloseShutter.Enabled = True
            OpenShutter.Enabled = True
            CloseShutter.Visible = True
            OpenShutter.Visible = True
            shuttersetting_Password.Visible = False
            Label6.Visible = False
        End If
        Exit Sub
Leave3:
        a.Close()
        MsgBox(message, MsgBoxStyle.OkOnly, title)


    End Sub

    Private Sub CloseShutter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseShutter.Click
        Start = DateAndTime.Timer
        Finish = Start + 1.0
        Do While (DateAndTime.Timer - Start + 86400) Mod 86400 < Finish - Start
        Loop
        Application.DoEvents()
        'CLOSE PHEUMATIC SHUTTER
        writer.WriteSingleSamplePort(True, pincode4)

        Start = DateAndTime.Timer
        Finish = Start + 1.0
        Do While (DateAndTime.Timer - Start + 86400) Mod 86400 < Finish - Start
        Loop
        Application.DoEvents()
        'CLOSE PINHOLE SHUTTER
        writer.WriteSingleSamplePort(True, 0)

        Start = DateAndTime.Timer
        Finish = Start + 1.0
        Do While (DateAndTime.Timer - Start + 86400) Mod 86400 < Finish - Start
        Loop
        Application.DoEvents()


    End Sub

    Private Sub shuttersetting_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shuttersetting_Exit.Click
        ' Hides rather than closes, keeping the task and loaded pincodes, and returns the dialog
        ' to its locked state.
        Me.Visible = False
        CloseShutter.Enabled = False
        OpenShutter.Enabled = False
        CloseShutter.Visible = False
        OpenShutter.Visible = False
        shuttersetting_Password.Visible = True
        Label6.Visible = True
        shuttersetting_Password.Text = ""

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        digitalWriteTask.DOChannels.CreateChannel("Dev1/port0", "port0", ChannelLineGrouping.OneChannelForAllLines)
        Dim a
        Dim fs As Scripting.FileSystemObject
        fs = CreateObject("Scripting.FileSystemObject")
        ' Values are read one per line in fixed order, so line position decides which pincode each
        ' gets. Create is False, so a missing file raises an error out of Load.
        a = fs.OpenTextFile("c:\windows\system\sysd.con", 1, False, 0) 'open file to read (IOmode=1)

        pincode2 = a.ReadLine           'DO NOT CHANGE                
        pincode3 = a.ReadLine           'FOR SHUTTER OPEN
        pincode4 = a.ReadLine           'FOR SHUTTER CLOSE
        pincode5 = a.ReadLine           'DO NOT CHANGE
        pincode6 = a.ReadLine           'DO NOT CHANGE
        pincode7 = a.ReadLine           'DO NOT CHANGE
        pincode8 = a.ReadLine           'DO NOT CHANGE
        pincode9 = a.ReadLine         'DO NOT CHANGE

        a.Close()
    End Sub
End Class
