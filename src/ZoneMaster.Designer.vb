<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZoneMaster
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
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
        Me.gb_ZM_MasterZone = New System.Windows.Forms.GroupBox
        Me.gb_MZ_ControlledZone = New System.Windows.Forms.GroupBox
        Me.cmd_ZM_Exit = New System.Windows.Forms.Button
        Me.cmd_ZM_SaveAndExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'gb_ZM_MasterZone
        '
        Me.gb_ZM_MasterZone.Location = New System.Drawing.Point(10, 12)
        Me.gb_ZM_MasterZone.Name = "gb_ZM_MasterZone"
        Me.gb_ZM_MasterZone.Size = New System.Drawing.Size(140, 190)
        Me.gb_ZM_MasterZone.TabIndex = 3
        Me.gb_ZM_MasterZone.TabStop = False
        Me.gb_ZM_MasterZone.Text = "Master Zone"
        '
        'gb_MZ_ControlledZone
        '
        Me.gb_MZ_ControlledZone.Location = New System.Drawing.Point(189, 12)
        Me.gb_MZ_ControlledZone.Name = "gb_MZ_ControlledZone"
        Me.gb_MZ_ControlledZone.Size = New System.Drawing.Size(140, 190)
        Me.gb_MZ_ControlledZone.TabIndex = 2
        Me.gb_MZ_ControlledZone.TabStop = False
        Me.gb_MZ_ControlledZone.Text = "Controlled Zone"
        '
        'cmd_ZM_Exit
        '
        Me.cmd_ZM_Exit.Location = New System.Drawing.Point(283, 220)
        Me.cmd_ZM_Exit.Name = "cmd_ZM_Exit"
        Me.cmd_ZM_Exit.Size = New System.Drawing.Size(46, 23)
        Me.cmd_ZM_Exit.TabIndex = 4
        Me.cmd_ZM_Exit.Text = "Exit"
        Me.cmd_ZM_Exit.UseVisualStyleBackColor = True
        '
        'cmd_ZM_SaveAndExit
        '
        Me.cmd_ZM_SaveAndExit.Location = New System.Drawing.Point(187, 220)
        Me.cmd_ZM_SaveAndExit.Name = "cmd_ZM_SaveAndExit"
        Me.cmd_ZM_SaveAndExit.Size = New System.Drawing.Size(90, 23)
        Me.cmd_ZM_SaveAndExit.TabIndex = 5
        Me.cmd_ZM_SaveAndExit.Text = "Save and Exit"
        Me.cmd_ZM_SaveAndExit.UseVisualStyleBackColor = True
        Me.cmd_ZM_SaveAndExit.Visible = False
        '
        'ZoneMaster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 255)
        Me.Controls.Add(Me.cmd_ZM_SaveAndExit)
        Me.Controls.Add(Me.cmd_ZM_Exit)
        Me.Controls.Add(Me.gb_ZM_MasterZone)
        Me.Controls.Add(Me.gb_MZ_ControlledZone)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ZoneMaster"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Example Lighting Co. - Zone Mastering"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gb_ZM_MasterZone As System.Windows.Forms.GroupBox
    Friend WithEvents gb_MZ_ControlledZone As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_ZM_Exit As System.Windows.Forms.Button
    Friend WithEvents cmd_ZM_SaveAndExit As System.Windows.Forms.Button
End Class
