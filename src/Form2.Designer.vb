<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then digitalWriteTask.Dispose()
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.shuttersetting_Exit = New System.Windows.Forms.Button()
        Me.OpenShutter = New System.Windows.Forms.Button()
        Me.shuttersetting_Password = New System.Windows.Forms.TextBox()
        Me.shuttersetting_GB = New System.Windows.Forms.GroupBox()
        Me.CloseShutter = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.shuttersetting_GB.SuspendLayout()
        Me.SuspendLayout()
        '
        'shuttersetting_Exit
        '
        Me.shuttersetting_Exit.BackColor = System.Drawing.Color.Red
        Me.shuttersetting_Exit.Cursor = System.Windows.Forms.Cursors.Default
        Me.shuttersetting_Exit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shuttersetting_Exit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.shuttersetting_Exit.Location = New System.Drawing.Point(386, 168)
        Me.shuttersetting_Exit.Name = "shuttersetting_Exit"
        Me.shuttersetting_Exit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.shuttersetting_Exit.Size = New System.Drawing.Size(73, 25)
        Me.shuttersetting_Exit.TabIndex = 4
        Me.shuttersetting_Exit.Text = "Exit"
        Me.shuttersetting_Exit.UseVisualStyleBackColor = False
        '
        'OpenShutter
        '
        Me.OpenShutter.BackColor = System.Drawing.Color.Red
        Me.OpenShutter.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpenShutter.Enabled = False
        Me.OpenShutter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenShutter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpenShutter.Location = New System.Drawing.Point(126, 99)
        Me.OpenShutter.Name = "OpenShutter"
        Me.OpenShutter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpenShutter.Size = New System.Drawing.Size(113, 25)
        Me.OpenShutter.TabIndex = 3
        Me.OpenShutter.Text = "Open"
        Me.OpenShutter.UseVisualStyleBackColor = False
        Me.OpenShutter.Visible = False
        '
        'shuttersetting_Password
        '
        Me.shuttersetting_Password.AcceptsReturn = True
        Me.shuttersetting_Password.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.shuttersetting_Password.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.shuttersetting_Password.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shuttersetting_Password.ForeColor = System.Drawing.SystemColors.WindowText
        Me.shuttersetting_Password.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.shuttersetting_Password.Location = New System.Drawing.Point(126, 61)
        Me.shuttersetting_Password.MaxLength = 0
        Me.shuttersetting_Password.Name = "shuttersetting_Password"
        Me.shuttersetting_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.shuttersetting_Password.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.shuttersetting_Password.Size = New System.Drawing.Size(241, 20)
        Me.shuttersetting_Password.TabIndex = 1
        Me.shuttersetting_Password.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'shuttersetting_GB
        '
        Me.shuttersetting_GB.BackColor = System.Drawing.SystemColors.Control
        Me.shuttersetting_GB.Controls.Add(Me.shuttersetting_Exit)
        Me.shuttersetting_GB.Controls.Add(Me.OpenShutter)
        Me.shuttersetting_GB.Controls.Add(Me.CloseShutter)
        Me.shuttersetting_GB.Controls.Add(Me.shuttersetting_Password)
        Me.shuttersetting_GB.Controls.Add(Me.Label6)
        Me.shuttersetting_GB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shuttersetting_GB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.shuttersetting_GB.Location = New System.Drawing.Point(13, 8)
        Me.shuttersetting_GB.Name = "shuttersetting_GB"
        Me.shuttersetting_GB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.shuttersetting_GB.Size = New System.Drawing.Size(481, 201)
        Me.shuttersetting_GB.TabIndex = 3
        Me.shuttersetting_GB.TabStop = False
        '
        'CloseShutter
        '
        Me.CloseShutter.BackColor = System.Drawing.Color.Red
        Me.CloseShutter.Cursor = System.Windows.Forms.Cursors.Default
        Me.CloseShutter.Enabled = False
        Me.CloseShutter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseShutter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CloseShutter.Location = New System.Drawing.Point(254, 99)
        Me.CloseShutter.Name = "CloseShutter"
        Me.CloseShutter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CloseShutter.Size = New System.Drawing.Size(113, 25)
        Me.CloseShutter.TabIndex = 2
        Me.CloseShutter.Text = "Close"
        Me.CloseShutter.UseVisualStyleBackColor = False
        Me.CloseShutter.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label6.Location = New System.Drawing.Point(123, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(105, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Enter password"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 217)
        Me.Controls.Add(Me.shuttersetting_GB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "XPLORE v08.16d"
        Me.shuttersetting_GB.ResumeLayout(False)
        Me.shuttersetting_GB.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents shuttersetting_Exit As System.Windows.Forms.Button
    Public WithEvents OpenShutter As System.Windows.Forms.Button
    Public WithEvents shuttersetting_Password As System.Windows.Forms.TextBox
    Public WithEvents shuttersetting_GB As System.Windows.Forms.GroupBox
    Public WithEvents CloseShutter As System.Windows.Forms.Button
    Public WithEvents Label6 As System.Windows.Forms.Label
End Class
