' Stops every attempt to close the form and shows a message naming the File, Shutdown menu path
' instead.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public WithEvents inputBox2a As System.Windows.Forms.TextBox

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MsgBox("Please make use of the following procedure closing the window form." & vbCrLf & "File -> Shutdown", , Title)
        ' Cancelling here keeps the window open after the message box is dismissed.
        e.Cancel = True
    End Sub

End Class
