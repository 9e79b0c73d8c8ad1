' Stand-in for the NI-DAQmx driver and its Dev1 board, a device that is not rebuilt here. Each
' write to a digital port prints one line to standard output, the channel and the value, and a
' counter channel counts a steady simulated detector while its task is started.
Public Enum ChannelLineGrouping
    OneChannelForAllLines
End Enum

Public Enum CICountEdgesActiveEdge
    Falling
End Enum

Public Enum CICountEdgesCountDirection
    Up
End Enum

Public Class Task

    ' Pulses a second from the simulated detector.
    Private Const DetectorRate As Double = 500

    Private ReadOnly clock As New Stopwatch()
    Friend InitialCount As Integer
    Friend PortChannel As String

    ' The task's channels, digital output and counter input alike.
    Public ReadOnly DOChannels As New TaskChannels(Me)
    Public ReadOnly CIChannels As TaskChannels = DOChannels

    ' Writers and readers are bound to the task itself.
    Public ReadOnly Property Stream() As Task
        Get
            Return Me
        End Get
    End Property

    ' A start counts anew from the initial count.
    Public Sub Start()
        clock.Restart()
    End Sub

    Public Sub [Stop]()
        clock.Stop()
    End Sub

    Public Sub Dispose()
        clock.Stop()
    End Sub

    Friend ReadOnly Property Count() As UInt32
        Get
            Return CUInt(InitialCount + Math.Floor(clock.Elapsed.TotalSeconds * DetectorRate))
        End Get
    End Property

End Class

Public Class TaskChannels

    Private ReadOnly owner As Task

    Friend Sub New(ByVal owner As Task)
        Me.owner = owner
    End Sub

    Public Sub CreateChannel(ByVal lines As String, ByVal nameToAssign As String, ByVal grouping As ChannelLineGrouping)
        owner.PortChannel = lines
    End Sub

    Public Sub CreateCountEdgesChannel(ByVal counter As String, ByVal nameToAssign As String, ByVal edge As CICountEdgesActiveEdge, ByVal initialCount As Integer, ByVal direction As CICountEdgesCountDirection)
        owner.InitialCount = initialCount
    End Sub

End Class

Public Class DigitalSingleChannelWriter

    Private ReadOnly task As Task

    Public Sub New(ByVal stream As Task)
        task = stream
    End Sub

    Public Sub WriteSingleSamplePort(ByVal autoStart As Boolean, ByVal value As Integer)
        Console.WriteLine(task.PortChannel & " " & value)
    End Sub

End Class

Public Class CounterReader

    Private ReadOnly task As Task

    Public Sub New(ByVal stream As Task)
        task = stream
    End Sub

    Public Function ReadSingleSampleUInt32() As UInt32
        Return task.Count
    End Function

End Class
