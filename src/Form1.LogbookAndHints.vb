' Fills a list box with the logbook's lines in reverse order, hands the same logbook file to the
' desktop opener, and shows a fixed hint for each input box in a shared caution label. Each
' handler runs on its own, and the hint handlers share only Caution1.Text, which the most recent
' click overwrites.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Tools
    Private Sub Tool_Logbook_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Logbook_Update.Click

        'Read logbook
        Dim currLine As Integer
        Dim NLines As Integer

        ' The list is cleared before reading, so repeated clicks never add a second copy of the
        ' lines. If the read below throws, the list stays empty.
        opb_alert.Items.Clear()
        ' all_lines keeps the file's lines after this handler returns, one string per line.
        all_lines = IO.File.ReadAllLines("C:\Users\Public\logbook\logfile.dat")

        ' This is the last valid index. An empty file gives -1, so the loop below adds nothing.
        NLines = all_lines.Length - 1

        ' Walking the indexes downward puts the file's last line at the top of the list; a
        ' three-line file is added as indexes 2, 1, 0.
        For currLine = NLines To 0 Step -1
            opb_alert.Items.Add(all_lines(currLine))
        Next currLine

    End Sub

    Private Sub Tools_Logbook_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tools_Logbook_Print.Click
        ' Hands the log to the desktop's opener, xdg-open, with the path as written. Mono's
        ' Process.Start of a data file fails before it reaches the opener.
        System.Diagnostics.Process.Start("xdg-open", """C:\Users\Public\logbook\logfile.dat""")


    End Sub

    ''' <summary>
    ''' Each handler replaces the caution text rather than appending to it.
    ''' </summary>
    Private Sub inputBox1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inputBox1a.Click
        Caution1.Text = "Start Angle is 15 degree which is fixed. Contact at sales@labvendor.example for more information."
    End Sub

    Private Sub inputBox2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inputBox2a.Click
        Caution1.Text = "Maximum stop angle is 130 degree. However, 80 degree as maximum stop angle is suitable for most of the samples."
    End Sub

    Private Sub inputBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inputBox3.Click
        Caution1.Text = "Step size 0.05 is the most suitable step size. Permitted step sizes are 0.01, 0.02, 0.05, 0.1"
    End Sub

    Private Sub inputBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inputBox4.Click
        Caution1.Text = "Step time 1 second is suitable for the phase identification. Higher step time may increase resolution."
    End Sub

    Private Sub inputBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inputBox5.Click
        Caution1.Text = "Intensity scale. It is inversly propotional to absorption coefficent of the samples. However, program will automatically set it after completion."
    End Sub

    Private Sub inputBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inputBox6.Click
        Caution1.Text = "For Cu its value is 1.54051. To change go to Tools -> X-ray Source -> Cu, Cr, Fe, Co, Mo"
    End Sub

    Private Sub inputBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inputBox8.Click
        Caution1.Text = "Type Client name for future reference."
    End Sub

    Private Sub inputBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inputBox9.Click
        Caution1.Text = "Type sample name and brief history for future reference."
    End Sub

    ''' <summary>
    ''' This only sets Visible, so the panel and its contents remain on the form.
    ''' </summary>
    Private Sub btn_hide_panel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_hide_panel.Click
        hide_panel.Visible = False
    End Sub

End Class
