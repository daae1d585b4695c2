<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ComPortSetupScreen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ComPortSetupScreen))
        Me.Label1 = New System.Windows.Forms.Label
        Me.PortNameList = New System.Windows.Forms.ComboBox
        Me.OK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(26, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(267, 39)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Com Port Setup" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please sele" & _
            "ct the correct port from selection box below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press OK" & _
            " to exit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PortNameList
        '
        Me.PortNameList.FormattingEnabled = True
        Me.PortNameList.Location = New System.Drawing.Point(29, 71)
        Me.PortNameList.Name = "PortNameList"
        Me.PortNameList.Size = New System.Drawing.Size(121, 21)
        Me.PortNameList.TabIndex = 2
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(29, 98)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(75, 23)
        Me.OK.TabIndex = 3
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'ComPortSetupScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(348, 144)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.PortNameList)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ComPortSetupScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zendarex Systems Ltd. - Com Port Setup"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PortNameList As System.Windows.Forms.ComboBox
    Friend WithEvents OK As System.Windows.Forms.Button
End Class
