' Replacement for the Scripting runtime's FileSystemObject, which is not to be had here: the
' text files that the program opens through CreateObject("Scripting.FileSystemObject") are
' read and written with real file I/O.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("Scripting.FileSystemObject")> _
Public Class FileSystemObject

    ' IOMode 1 reads, 2 writes anew, 8 appends. Create makes a missing file; without it a
    ' missing file raises an error.
    Public Function OpenTextFile(ByVal FileName As String, Optional ByVal IOMode As Integer = 1, Optional ByVal Create As Boolean = False, Optional ByVal Format As Integer = 0) As TextStream
        Return New TextStream(New FileStream(FileName, If(Create, FileMode.OpenOrCreate, FileMode.Open), If(IOMode = 1, FileAccess.Read, FileAccess.Write)), IOMode)
    End Function

End Class

Public Class TextStream

    Private reader As StreamReader
    Private writer As StreamWriter

    Friend Sub New(ByVal file As FileStream, ByVal IOMode As Integer)
        If IOMode = 1 Then
            reader = New StreamReader(file)
        Else
            If IOMode = 2 Then file.SetLength(0) Else file.Seek(0, SeekOrigin.End)
            writer = New StreamWriter(file)
        End If
    End Sub

    ' Reading past the end raises an error.
    Public Function ReadLine() As String
        Dim line As String = reader.ReadLine()
        If line Is Nothing Then Throw New EndOfStreamException("Input past end of file")
        Return line
    End Function

    Public ReadOnly Property AtEndOfStream As Boolean
        Get
            Return reader.EndOfStream
        End Get
    End Property

    Public Sub WriteLine(ByVal Text As String)
        writer.WriteLine(Text)
    End Sub

    Public Sub Close()
        If reader IsNot Nothing Then reader.Close()
        If writer IsNot Nothing Then writer.Close()
    End Sub

End Class
