Imports System.Collections.Concurrent
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' Runs the program's forms for the tests on one UI thread, as the program itself does, in a
' working folder laid out from the shipped settings by the start command's layout script.
Public Module Session

    ' What the stand-in board was sent, one line a port write.
    Public ReadOnly Board As New StringWriter()
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../.."))

    Sub New()
        Console.SetOut(Board)
        Dim ui As New Thread(Sub()
                                 For Each job In work.GetConsumingEnumerable()
                                     job()
                                 Next
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
    End Sub

    ' Runs a test on the UI thread in a new working folder, and disposes the program's forms
    ' after it.
    Public Sub Run(ByVal test As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         Dim folder = Path.Combine(Path.GetTempPath(), "xplore-" & Guid.NewGuid().ToString("N"))
                         Directory.CreateDirectory(folder)
                         Process.Start("bash", """" & root & "/src/settings/layout.sh"" " & folder).WaitForExit()
                         Environment.CurrentDirectory = folder
                         Board.GetStringBuilder().Clear()
                         test()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         CloseForms()
                         TimeZoneInfo.ClearCachedData()
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("The program hangs.")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Public Sub CloseForms()
        MyProject.Forms.Form2 = Nothing
        MyProject.Forms.LoginForm1 = Nothing
        MyProject.Forms.LoginForm2 = Nothing
        MyProject.Forms.LoginForm3 = Nothing
        MyProject.Forms.Form1 = Nothing
    End Sub

    ' Starts the program as its start command does: Form1, whose Load shows LoginForm1 over it.
    Public Function Start() As Form1
        MyProject.Forms.Form1.Show()
        Return MyProject.Forms.Form1
    End Function

    ' Logs in at LoginForm1.
    Public Function LogIn(Optional ByVal password As String = "<password-1>") As Form1
        Dim main = MyProject.Forms.Form1
        If Not main.Visible Then Start()
        MyProject.Forms.LoginForm1.UsernameTextBox.Text = "operator"
        MyProject.Forms.LoginForm1.PasswordTextBox.Text = password
        MyProject.Forms.LoginForm1.OK.PerformClick()
        Return main
    End Function

    ' Logs in at Tools > Alignment, the service login.
    Public Sub ServiceLogIn(ByVal main As Form1, Optional ByVal password As String = "<password-1>")
        main.AlignmentToolStripMenuItem.PerformClick()
        MyProject.Forms.LoginForm3.UsernameTextBox.Text = "operator"
        MyProject.Forms.LoginForm3.PasswordTextBox.Text = password
        MyProject.Forms.LoginForm3.OK.PerformClick()
    End Sub

    ' Sets the time of day, in seconds after midnight, for the rest of the test: the local time
    ' zone becomes one whose offset from UTC puts the clock there. Mono's file dialog takes only
    ' whole-minute offsets, so none may open after this.
    Public Sub SetClock(ByVal secondsAfterMidnight As Double)
        Dim zone = TimeZoneInfo.CreateCustomTimeZone("clock", TimeSpan.Zero, "clock", "clock")
        GetType(TimeZoneInfo).GetField("_baseUtcOffset", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(zone, TimeSpan.FromSeconds(secondsAfterMidnight - DateTime.UtcNow.TimeOfDay.TotalSeconds))
        Dim cache = GetType(TimeZoneInfo).GetField("s_cachedData", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        cache.GetType().GetField("_localTimeZone", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(cache, zone)
    End Sub

    ' A user's click, double-click or key on a control.
    Public Sub Click(ByVal target As Control, Optional ByVal handler As String = "OnClick")
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    Public Sub KeyDown(ByVal target As Control, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {New KeyEventArgs(key)})
    End Sub

    ' The settings file under the working folder, as the program's Windows path names it.
    Public Function ReadFile(ByVal windowsPath As String) As String
        Return File.ReadAllText(windowsPath.Replace("\", "/"))
    End Function

    Public Sub WriteFile(ByVal windowsPath As String, ByVal text As String)
        File.WriteAllText(windowsPath.Replace("\", "/"), text)
    End Sub

    ' The port writes since the test began, as "channel value" lines.
    Public Function PortWrites() As String()
        Return Board.ToString().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

End Module

' Answers the program's message boxes and file dialogs in turn, as a user would, with the
' button or file name given for each (OK once none is left), and keeps each message's text.
Public Class User
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As Queue(Of String)
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents clock As New Windows.Forms.Timer With {.Interval = 50}

    Public Sub New(ByVal ParamArray answers() As String)
        Me.answers = New Queue(Of String)(answers)
        clock.Start()
    End Sub

    Private Function NextAnswer() As String
        Return If(answers.Count > 0, answers.Dequeue(), "OK")
    End Function

    Private Sub clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles clock.Tick
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso answered.Add(f)).ToList()
            If dialog.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                Press(dialog, NextAnswer())
            Else
                Dim answer = NextAnswer()
                If answer = "Cancel" Then Press(dialog, answer) : Continue For
                Controls(dialog).OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = answer
                Press(dialog, "Save")
            End If
        Next
    End Sub

    Private Shared Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    ' The press comes after the tick, so that a dialog it opens is answered too.
    Private Shared Sub Press(ByVal dialog As Form, ByVal button As String)
        Dim target = Controls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button)
        dialog.BeginInvoke(New Action(AddressOf target.PerformClick))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        clock.Dispose()
    End Sub

End Class
