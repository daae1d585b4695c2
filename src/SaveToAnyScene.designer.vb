<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaveToAnyScene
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_Scene_16 = New System.Windows.Forms.Label()
        Me.lbl_Scene_04 = New System.Windows.Forms.Label()
        Me.lbl_Scene_03 = New System.Windows.Forms.Label()
        Me.lbl_Scene_14 = New System.Windows.Forms.Label()
        Me.lbl_Scene_20 = New System.Windows.Forms.Label()
        Me.lbl_Scene_02 = New System.Windows.Forms.Label()
        Me.lbl_Scene_01 = New System.Windows.Forms.Label()
        Me.lbl_Scene_17 = New System.Windows.Forms.Label()
        Me.cmd_LL_Scene_04 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_03 = New System.Windows.Forms.Button()
        Me.lbl_Scene_18 = New System.Windows.Forms.Label()
        Me.cmd_LL_Scene_02 = New System.Windows.Forms.Button()
        Me.lbl_Scene_19 = New System.Windows.Forms.Label()
        Me.cmd_LL_Scene_01 = New System.Windows.Forms.Button()
        Me.lbl_Scene_15 = New System.Windows.Forms.Label()
        Me.cmd_LL_Scene_06 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_15 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_13 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_16 = New System.Windows.Forms.Button()
        Me.lbl_Scene_05 = New System.Windows.Forms.Label()
        Me.cmd_LL_Scene_17 = New System.Windows.Forms.Button()
        Me.lbl_Scene_08 = New System.Windows.Forms.Label()
        Me.cmd_LL_Scene_18 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_19 = New System.Windows.Forms.Button()
        Me.lbl_Scene_13 = New System.Windows.Forms.Label()
        Me.cmd_LL_Scene_20 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_05 = New System.Windows.Forms.Button()
        Me.lbl_Scene_12 = New System.Windows.Forms.Label()
        Me.lbl_Scene_07 = New System.Windows.Forms.Label()
        Me.lbl_Scene_11 = New System.Windows.Forms.Label()
        Me.lbl_Scene_06 = New System.Windows.Forms.Label()
        Me.cmd_LL_Scene_11 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_08 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_12 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_09 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_14 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_10 = New System.Windows.Forms.Button()
        Me.cmd_LL_Scene_07 = New System.Windows.Forms.Button()
        Me.lbl_Scene_09 = New System.Windows.Forms.Label()
        Me.lbl_Scene_10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(393, 230)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(77, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(5, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(24, 110)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(250, 1)
        Me.Panel1.TabIndex = 82
        '
        'lbl_Scene_16
        '
        Me.lbl_Scene_16.AutoSize = True
        Me.lbl_Scene_16.Location = New System.Drawing.Point(154, 145)
        Me.lbl_Scene_16.Name = "lbl_Scene_16"
        Me.lbl_Scene_16.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_16.TabIndex = 81
        Me.lbl_Scene_16.Text = "S-16"
        '
        'lbl_Scene_04
        '
        Me.lbl_Scene_04.AutoSize = True
        Me.lbl_Scene_04.Location = New System.Drawing.Point(21, 86)
        Me.lbl_Scene_04.Name = "lbl_Scene_04"
        Me.lbl_Scene_04.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_04.TabIndex = 70
        Me.lbl_Scene_04.Text = "S-04"
        '
        'lbl_Scene_03
        '
        Me.lbl_Scene_03.AutoSize = True
        Me.lbl_Scene_03.Location = New System.Drawing.Point(21, 63)
        Me.lbl_Scene_03.Name = "lbl_Scene_03"
        Me.lbl_Scene_03.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_03.TabIndex = 64
        Me.lbl_Scene_03.Text = "S-03"
        '
        'lbl_Scene_14
        '
        Me.lbl_Scene_14.AutoSize = True
        Me.lbl_Scene_14.Location = New System.Drawing.Point(21, 237)
        Me.lbl_Scene_14.Name = "lbl_Scene_14"
        Me.lbl_Scene_14.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_14.TabIndex = 80
        Me.lbl_Scene_14.Text = "S-14"
        '
        'lbl_Scene_20
        '
        Me.lbl_Scene_20.AutoSize = True
        Me.lbl_Scene_20.Location = New System.Drawing.Point(154, 237)
        Me.lbl_Scene_20.Name = "lbl_Scene_20"
        Me.lbl_Scene_20.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_20.TabIndex = 79
        Me.lbl_Scene_20.Text = "S-20"
        '
        'lbl_Scene_02
        '
        Me.lbl_Scene_02.AutoSize = True
        Me.lbl_Scene_02.Location = New System.Drawing.Point(21, 40)
        Me.lbl_Scene_02.Name = "lbl_Scene_02"
        Me.lbl_Scene_02.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_02.TabIndex = 63
        Me.lbl_Scene_02.Text = "S-02"
        '
        'lbl_Scene_01
        '
        Me.lbl_Scene_01.AutoSize = True
        Me.lbl_Scene_01.Location = New System.Drawing.Point(21, 17)
        Me.lbl_Scene_01.Name = "lbl_Scene_01"
        Me.lbl_Scene_01.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_01.TabIndex = 62
        Me.lbl_Scene_01.Text = "S-01"
        '
        'lbl_Scene_17
        '
        Me.lbl_Scene_17.AutoSize = True
        Me.lbl_Scene_17.Location = New System.Drawing.Point(154, 168)
        Me.lbl_Scene_17.Name = "lbl_Scene_17"
        Me.lbl_Scene_17.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_17.TabIndex = 78
        Me.lbl_Scene_17.Text = "S-17"
        '
        'cmd_LL_Scene_04
        '
        Me.cmd_LL_Scene_04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_04.Location = New System.Drawing.Point(59, 81)
        Me.cmd_LL_Scene_04.Name = "cmd_LL_Scene_04"
        Me.cmd_LL_Scene_04.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_04.TabIndex = 45
        Me.cmd_LL_Scene_04.Text = "Scene 4"
        Me.cmd_LL_Scene_04.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_03
        '
        Me.cmd_LL_Scene_03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_03.Location = New System.Drawing.Point(59, 58)
        Me.cmd_LL_Scene_03.Name = "cmd_LL_Scene_03"
        Me.cmd_LL_Scene_03.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_03.TabIndex = 44
        Me.cmd_LL_Scene_03.Text = "Scene 3"
        Me.cmd_LL_Scene_03.UseVisualStyleBackColor = True
        '
        'lbl_Scene_18
        '
        Me.lbl_Scene_18.AutoSize = True
        Me.lbl_Scene_18.Location = New System.Drawing.Point(154, 191)
        Me.lbl_Scene_18.Name = "lbl_Scene_18"
        Me.lbl_Scene_18.Size = New System.Drawing.Size(37, 13)
        Me.lbl_Scene_18.TabIndex = 77
        Me.lbl_Scene_18.Text = "S-OFF"
        '
        'cmd_LL_Scene_02
        '
        Me.cmd_LL_Scene_02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_02.Location = New System.Drawing.Point(59, 35)
        Me.cmd_LL_Scene_02.Name = "cmd_LL_Scene_02"
        Me.cmd_LL_Scene_02.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_02.TabIndex = 43
        Me.cmd_LL_Scene_02.Text = "Scene 2"
        Me.cmd_LL_Scene_02.UseVisualStyleBackColor = True
        '
        'lbl_Scene_19
        '
        Me.lbl_Scene_19.AutoSize = True
        Me.lbl_Scene_19.Location = New System.Drawing.Point(154, 214)
        Me.lbl_Scene_19.Name = "lbl_Scene_19"
        Me.lbl_Scene_19.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_19.TabIndex = 76
        Me.lbl_Scene_19.Text = "S-19"
        '
        'cmd_LL_Scene_01
        '
        Me.cmd_LL_Scene_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_01.Location = New System.Drawing.Point(59, 12)
        Me.cmd_LL_Scene_01.Name = "cmd_LL_Scene_01"
        Me.cmd_LL_Scene_01.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_01.TabIndex = 42
        Me.cmd_LL_Scene_01.Text = "Scene 1"
        Me.cmd_LL_Scene_01.UseVisualStyleBackColor = True
        '
        'lbl_Scene_15
        '
        Me.lbl_Scene_15.AutoSize = True
        Me.lbl_Scene_15.Location = New System.Drawing.Point(154, 122)
        Me.lbl_Scene_15.Name = "lbl_Scene_15"
        Me.lbl_Scene_15.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_15.TabIndex = 75
        Me.lbl_Scene_15.Text = "S-15"
        '
        'cmd_LL_Scene_06
        '
        Me.cmd_LL_Scene_06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_06.Location = New System.Drawing.Point(192, 35)
        Me.cmd_LL_Scene_06.Name = "cmd_LL_Scene_06"
        Me.cmd_LL_Scene_06.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_06.TabIndex = 47
        Me.cmd_LL_Scene_06.Text = "Scene 6"
        Me.cmd_LL_Scene_06.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_15
        '
        Me.cmd_LL_Scene_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_15.Location = New System.Drawing.Point(192, 117)
        Me.cmd_LL_Scene_15.Name = "cmd_LL_Scene_15"
        Me.cmd_LL_Scene_15.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_15.TabIndex = 56
        Me.cmd_LL_Scene_15.Text = "Scene 15"
        Me.cmd_LL_Scene_15.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_13
        '
        Me.cmd_LL_Scene_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_13.Location = New System.Drawing.Point(59, 209)
        Me.cmd_LL_Scene_13.Name = "cmd_LL_Scene_13"
        Me.cmd_LL_Scene_13.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_13.TabIndex = 54
        Me.cmd_LL_Scene_13.Text = "Scene 13"
        Me.cmd_LL_Scene_13.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_16
        '
        Me.cmd_LL_Scene_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_16.Location = New System.Drawing.Point(192, 140)
        Me.cmd_LL_Scene_16.Name = "cmd_LL_Scene_16"
        Me.cmd_LL_Scene_16.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_16.TabIndex = 57
        Me.cmd_LL_Scene_16.Text = "Scene 16"
        Me.cmd_LL_Scene_16.UseVisualStyleBackColor = True
        '
        'lbl_Scene_05
        '
        Me.lbl_Scene_05.AutoSize = True
        Me.lbl_Scene_05.Location = New System.Drawing.Point(154, 17)
        Me.lbl_Scene_05.Name = "lbl_Scene_05"
        Me.lbl_Scene_05.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_05.TabIndex = 65
        Me.lbl_Scene_05.Text = "S-05"
        '
        'cmd_LL_Scene_17
        '
        Me.cmd_LL_Scene_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_17.Location = New System.Drawing.Point(192, 163)
        Me.cmd_LL_Scene_17.Name = "cmd_LL_Scene_17"
        Me.cmd_LL_Scene_17.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_17.TabIndex = 58
        Me.cmd_LL_Scene_17.Text = "Scene 17"
        Me.cmd_LL_Scene_17.UseVisualStyleBackColor = True
        '
        'lbl_Scene_08
        '
        Me.lbl_Scene_08.AutoSize = True
        Me.lbl_Scene_08.Location = New System.Drawing.Point(154, 86)
        Me.lbl_Scene_08.Name = "lbl_Scene_08"
        Me.lbl_Scene_08.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_08.TabIndex = 67
        Me.lbl_Scene_08.Text = "S-08"
        '
        'cmd_LL_Scene_18
        '
        Me.cmd_LL_Scene_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_18.Location = New System.Drawing.Point(192, 186)
        Me.cmd_LL_Scene_18.Name = "cmd_LL_Scene_18"
        Me.cmd_LL_Scene_18.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_18.TabIndex = 59
        Me.cmd_LL_Scene_18.Text = "Scene 18"
        Me.cmd_LL_Scene_18.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_19
        '
        Me.cmd_LL_Scene_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_19.Location = New System.Drawing.Point(192, 209)
        Me.cmd_LL_Scene_19.Name = "cmd_LL_Scene_19"
        Me.cmd_LL_Scene_19.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_19.TabIndex = 60
        Me.cmd_LL_Scene_19.Text = "Scene 19"
        Me.cmd_LL_Scene_19.UseVisualStyleBackColor = True
        '
        'lbl_Scene_13
        '
        Me.lbl_Scene_13.AutoSize = True
        Me.lbl_Scene_13.Location = New System.Drawing.Point(21, 214)
        Me.lbl_Scene_13.Name = "lbl_Scene_13"
        Me.lbl_Scene_13.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_13.TabIndex = 74
        Me.lbl_Scene_13.Text = "S-13"
        '
        'cmd_LL_Scene_20
        '
        Me.cmd_LL_Scene_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_20.Location = New System.Drawing.Point(192, 232)
        Me.cmd_LL_Scene_20.Name = "cmd_LL_Scene_20"
        Me.cmd_LL_Scene_20.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_20.TabIndex = 61
        Me.cmd_LL_Scene_20.Text = "Scene 20"
        Me.cmd_LL_Scene_20.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_05
        '
        Me.cmd_LL_Scene_05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_05.Location = New System.Drawing.Point(192, 12)
        Me.cmd_LL_Scene_05.Name = "cmd_LL_Scene_05"
        Me.cmd_LL_Scene_05.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_05.TabIndex = 46
        Me.cmd_LL_Scene_05.Text = "Scene 5"
        Me.cmd_LL_Scene_05.UseVisualStyleBackColor = True
        '
        'lbl_Scene_12
        '
        Me.lbl_Scene_12.AutoSize = True
        Me.lbl_Scene_12.Location = New System.Drawing.Point(21, 191)
        Me.lbl_Scene_12.Name = "lbl_Scene_12"
        Me.lbl_Scene_12.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_12.TabIndex = 73
        Me.lbl_Scene_12.Text = "S-12"
        '
        'lbl_Scene_07
        '
        Me.lbl_Scene_07.AutoSize = True
        Me.lbl_Scene_07.Location = New System.Drawing.Point(154, 63)
        Me.lbl_Scene_07.Name = "lbl_Scene_07"
        Me.lbl_Scene_07.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_07.TabIndex = 68
        Me.lbl_Scene_07.Text = "S-07"
        '
        'lbl_Scene_11
        '
        Me.lbl_Scene_11.AutoSize = True
        Me.lbl_Scene_11.Location = New System.Drawing.Point(21, 168)
        Me.lbl_Scene_11.Name = "lbl_Scene_11"
        Me.lbl_Scene_11.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_11.TabIndex = 72
        Me.lbl_Scene_11.Text = "S-11"
        '
        'lbl_Scene_06
        '
        Me.lbl_Scene_06.AutoSize = True
        Me.lbl_Scene_06.Location = New System.Drawing.Point(154, 40)
        Me.lbl_Scene_06.Name = "lbl_Scene_06"
        Me.lbl_Scene_06.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_06.TabIndex = 71
        Me.lbl_Scene_06.Text = "S-06"
        '
        'cmd_LL_Scene_11
        '
        Me.cmd_LL_Scene_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_11.Location = New System.Drawing.Point(59, 163)
        Me.cmd_LL_Scene_11.Name = "cmd_LL_Scene_11"
        Me.cmd_LL_Scene_11.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_11.TabIndex = 52
        Me.cmd_LL_Scene_11.Text = "Scene 11"
        Me.cmd_LL_Scene_11.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_08
        '
        Me.cmd_LL_Scene_08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_08.Location = New System.Drawing.Point(192, 81)
        Me.cmd_LL_Scene_08.Name = "cmd_LL_Scene_08"
        Me.cmd_LL_Scene_08.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_08.TabIndex = 49
        Me.cmd_LL_Scene_08.Text = "Scene 8"
        Me.cmd_LL_Scene_08.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_12
        '
        Me.cmd_LL_Scene_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_12.Location = New System.Drawing.Point(59, 186)
        Me.cmd_LL_Scene_12.Name = "cmd_LL_Scene_12"
        Me.cmd_LL_Scene_12.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_12.TabIndex = 53
        Me.cmd_LL_Scene_12.Text = "Scene 12"
        Me.cmd_LL_Scene_12.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_09
        '
        Me.cmd_LL_Scene_09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_09.Location = New System.Drawing.Point(59, 117)
        Me.cmd_LL_Scene_09.Name = "cmd_LL_Scene_09"
        Me.cmd_LL_Scene_09.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_09.TabIndex = 50
        Me.cmd_LL_Scene_09.Text = "Scene 9"
        Me.cmd_LL_Scene_09.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_14
        '
        Me.cmd_LL_Scene_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_14.Location = New System.Drawing.Point(59, 232)
        Me.cmd_LL_Scene_14.Name = "cmd_LL_Scene_14"
        Me.cmd_LL_Scene_14.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_14.TabIndex = 55
        Me.cmd_LL_Scene_14.Text = "Scene 14"
        Me.cmd_LL_Scene_14.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_10
        '
        Me.cmd_LL_Scene_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_10.Location = New System.Drawing.Point(59, 140)
        Me.cmd_LL_Scene_10.Name = "cmd_LL_Scene_10"
        Me.cmd_LL_Scene_10.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_10.TabIndex = 51
        Me.cmd_LL_Scene_10.Text = "Scene 10"
        Me.cmd_LL_Scene_10.UseVisualStyleBackColor = True
        '
        'cmd_LL_Scene_07
        '
        Me.cmd_LL_Scene_07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_LL_Scene_07.Location = New System.Drawing.Point(192, 58)
        Me.cmd_LL_Scene_07.Name = "cmd_LL_Scene_07"
        Me.cmd_LL_Scene_07.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_07.TabIndex = 48
        Me.cmd_LL_Scene_07.Text = "Scene 7"
        Me.cmd_LL_Scene_07.UseVisualStyleBackColor = True
        '
        'lbl_Scene_09
        '
        Me.lbl_Scene_09.AutoSize = True
        Me.lbl_Scene_09.Location = New System.Drawing.Point(21, 122)
        Me.lbl_Scene_09.Name = "lbl_Scene_09"
        Me.lbl_Scene_09.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_09.TabIndex = 66
        Me.lbl_Scene_09.Text = "S-09"
        '
        'lbl_Scene_10
        '
        Me.lbl_Scene_10.AutoSize = True
        Me.lbl_Scene_10.Location = New System.Drawing.Point(21, 145)
        Me.lbl_Scene_10.Name = "lbl_Scene_10"
        Me.lbl_Scene_10.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Scene_10.TabIndex = 69
        Me.lbl_Scene_10.Text = "S-10"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(307, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 65)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Please select a Scene to store current light levels to." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If you do not wish to " & _
            "save levels to a scene please press the cancel button."
        '
        'SaveToAnyScene
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(482, 271)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lbl_Scene_16)
        Me.Controls.Add(Me.lbl_Scene_04)
        Me.Controls.Add(Me.lbl_Scene_03)
        Me.Controls.Add(Me.lbl_Scene_14)
        Me.Controls.Add(Me.lbl_Scene_20)
        Me.Controls.Add(Me.lbl_Scene_02)
        Me.Controls.Add(Me.lbl_Scene_01)
        Me.Controls.Add(Me.lbl_Scene_17)
        Me.Controls.Add(Me.cmd_LL_Scene_04)
        Me.Controls.Add(Me.cmd_LL_Scene_03)
        Me.Controls.Add(Me.lbl_Scene_18)
        Me.Controls.Add(Me.cmd_LL_Scene_02)
        Me.Controls.Add(Me.lbl_Scene_19)
        Me.Controls.Add(Me.cmd_LL_Scene_01)
        Me.Controls.Add(Me.lbl_Scene_15)
        Me.Controls.Add(Me.cmd_LL_Scene_06)
        Me.Controls.Add(Me.cmd_LL_Scene_15)
        Me.Controls.Add(Me.cmd_LL_Scene_13)
        Me.Controls.Add(Me.cmd_LL_Scene_16)
        Me.Controls.Add(Me.lbl_Scene_05)
        Me.Controls.Add(Me.cmd_LL_Scene_17)
        Me.Controls.Add(Me.lbl_Scene_08)
        Me.Controls.Add(Me.cmd_LL_Scene_18)
        Me.Controls.Add(Me.cmd_LL_Scene_19)
        Me.Controls.Add(Me.lbl_Scene_13)
        Me.Controls.Add(Me.cmd_LL_Scene_20)
        Me.Controls.Add(Me.cmd_LL_Scene_05)
        Me.Controls.Add(Me.lbl_Scene_12)
        Me.Controls.Add(Me.lbl_Scene_07)
        Me.Controls.Add(Me.lbl_Scene_11)
        Me.Controls.Add(Me.lbl_Scene_06)
        Me.Controls.Add(Me.cmd_LL_Scene_11)
        Me.Controls.Add(Me.cmd_LL_Scene_08)
        Me.Controls.Add(Me.cmd_LL_Scene_12)
        Me.Controls.Add(Me.cmd_LL_Scene_09)
        Me.Controls.Add(Me.cmd_LL_Scene_14)
        Me.Controls.Add(Me.cmd_LL_Scene_10)
        Me.Controls.Add(Me.cmd_LL_Scene_07)
        Me.Controls.Add(Me.lbl_Scene_09)
        Me.Controls.Add(Me.lbl_Scene_10)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SaveToAnyScene"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Zendarex Systems Ltd. - Save to Any Scene"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Scene_16 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene_04 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene_03 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene_14 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene_20 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene_02 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene_01 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene_17 As System.Windows.Forms.Label
    Friend WithEvents cmd_LL_Scene_04 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_03 As System.Windows.Forms.Button
    Friend WithEvents lbl_Scene_18 As System.Windows.Forms.Label
    Friend WithEvents cmd_LL_Scene_02 As System.Windows.Forms.Button
    Friend WithEvents lbl_Scene_19 As System.Windows.Forms.Label
    Friend WithEvents cmd_LL_Scene_01 As System.Windows.Forms.Button
    Friend WithEvents lbl_Scene_15 As System.Windows.Forms.Label
    Friend WithEvents cmd_LL_Scene_06 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_15 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_13 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_16 As System.Windows.Forms.Button
    Friend WithEvents lbl_Scene_05 As System.Windows.Forms.Label
    Friend WithEvents cmd_LL_Scene_17 As System.Windows.Forms.Button
    Friend WithEvents lbl_Scene_08 As System.Windows.Forms.Label
    Friend WithEvents cmd_LL_Scene_18 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_19 As System.Windows.Forms.Button
    Friend WithEvents lbl_Scene_13 As System.Windows.Forms.Label
    Friend WithEvents cmd_LL_Scene_20 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_05 As System.Windows.Forms.Button
    Friend WithEvents lbl_Scene_12 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene_07 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene_11 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene_06 As System.Windows.Forms.Label
    Friend WithEvents cmd_LL_Scene_11 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_08 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_12 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_09 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_14 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_10 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_07 As System.Windows.Forms.Button
    Friend WithEvents lbl_Scene_09 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene_10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
