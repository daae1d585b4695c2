Partial Class FadeRatesDialog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_Secs01 = New System.Windows.Forms.Label
        Me.lbl_Mins01 = New System.Windows.Forms.Label
        Me.lbl_Hrs01 = New System.Windows.Forms.Label
        Me.nud_Min01 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs01 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs01 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs02 = New System.Windows.Forms.Label
        Me.lbl_Mins02 = New System.Windows.Forms.Label
        Me.lbl_Hrs02 = New System.Windows.Forms.Label
        Me.nud_Min02 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs02 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs02 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs03 = New System.Windows.Forms.Label
        Me.lbl_Mins03 = New System.Windows.Forms.Label
        Me.lbl_Hrs03 = New System.Windows.Forms.Label
        Me.nud_Min03 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs03 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs03 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs04 = New System.Windows.Forms.Label
        Me.lbl_Mins04 = New System.Windows.Forms.Label
        Me.lbl_Hrs04 = New System.Windows.Forms.Label
        Me.nud_Min04 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs04 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs04 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs05 = New System.Windows.Forms.Label
        Me.lbl_Mins05 = New System.Windows.Forms.Label
        Me.lbl_Hrs05 = New System.Windows.Forms.Label
        Me.nud_Min05 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs05 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs05 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs06 = New System.Windows.Forms.Label
        Me.lbl_Mins06 = New System.Windows.Forms.Label
        Me.lbl_Hrs06 = New System.Windows.Forms.Label
        Me.nud_Min06 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs06 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs06 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs07 = New System.Windows.Forms.Label
        Me.lbl_Mins07 = New System.Windows.Forms.Label
        Me.lbl_Hrs07 = New System.Windows.Forms.Label
        Me.nud_Min07 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs07 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs07 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs08 = New System.Windows.Forms.Label
        Me.lbl_Mins08 = New System.Windows.Forms.Label
        Me.lbl_Hrs08 = New System.Windows.Forms.Label
        Me.nud_Min08 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs08 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs08 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs09 = New System.Windows.Forms.Label
        Me.lbl_Mins09 = New System.Windows.Forms.Label
        Me.lbl_Hrs09 = New System.Windows.Forms.Label
        Me.nud_Min09 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs09 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs09 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs10 = New System.Windows.Forms.Label
        Me.lbl_Mins10 = New System.Windows.Forms.Label
        Me.lbl_Hrs10 = New System.Windows.Forms.Label
        Me.nud_Min10 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs10 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs10 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs20 = New System.Windows.Forms.Label
        Me.lbl_Mins20 = New System.Windows.Forms.Label
        Me.lbl_Hrs20 = New System.Windows.Forms.Label
        Me.nud_Min20 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs20 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs20 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs19 = New System.Windows.Forms.Label
        Me.lbl_Mins19 = New System.Windows.Forms.Label
        Me.lbl_Hrs19 = New System.Windows.Forms.Label
        Me.nud_Min19 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs19 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs19 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs18 = New System.Windows.Forms.Label
        Me.lbl_Mins18 = New System.Windows.Forms.Label
        Me.lbl_Hrs18 = New System.Windows.Forms.Label
        Me.nud_Min18 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs18 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs18 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs17 = New System.Windows.Forms.Label
        Me.lbl_Mins17 = New System.Windows.Forms.Label
        Me.lbl_Hrs17 = New System.Windows.Forms.Label
        Me.nud_Min17 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs17 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs17 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs16 = New System.Windows.Forms.Label
        Me.lbl_Mins16 = New System.Windows.Forms.Label
        Me.lbl_Hrs16 = New System.Windows.Forms.Label
        Me.nud_Min16 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs16 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs16 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs15 = New System.Windows.Forms.Label
        Me.lbl_Mins15 = New System.Windows.Forms.Label
        Me.lbl_Hrs15 = New System.Windows.Forms.Label
        Me.nud_Min15 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs15 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs15 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs14 = New System.Windows.Forms.Label
        Me.lbl_Mins14 = New System.Windows.Forms.Label
        Me.lbl_Hrs14 = New System.Windows.Forms.Label
        Me.nud_Min14 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs14 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs14 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs13 = New System.Windows.Forms.Label
        Me.lbl_Mins13 = New System.Windows.Forms.Label
        Me.lbl_Hrs13 = New System.Windows.Forms.Label
        Me.nud_Min13 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs13 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs13 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs12 = New System.Windows.Forms.Label
        Me.lbl_Mins12 = New System.Windows.Forms.Label
        Me.lbl_Hrs12 = New System.Windows.Forms.Label
        Me.nud_Min12 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs12 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs12 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Secs11 = New System.Windows.Forms.Label
        Me.lbl_Mins11 = New System.Windows.Forms.Label
        Me.lbl_Hrs11 = New System.Windows.Forms.Label
        Me.nud_Min11 = New System.Windows.Forms.NumericUpDown
        Me.nud_Secs11 = New System.Windows.Forms.NumericUpDown
        Me.nud_Hrs11 = New System.Windows.Forms.NumericUpDown
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lbl_Scene01 = New System.Windows.Forms.Label
        Me.lbl_Scene02 = New System.Windows.Forms.Label
        Me.lbl_Scene03 = New System.Windows.Forms.Label
        Me.lbl_Scene04 = New System.Windows.Forms.Label
        Me.lbl_Scene05 = New System.Windows.Forms.Label
        Me.lbl_Scene06 = New System.Windows.Forms.Label
        Me.lbl_Scene07 = New System.Windows.Forms.Label
        Me.lbl_Scene08 = New System.Windows.Forms.Label
        Me.lbl_Scene09 = New System.Windows.Forms.Label
        Me.lbl_Scene10 = New System.Windows.Forms.Label
        Me.lbl_Scene20 = New System.Windows.Forms.Label
        Me.lbl_Scene19 = New System.Windows.Forms.Label
        Me.lbl_Scene18 = New System.Windows.Forms.Label
        Me.lbl_Scene17 = New System.Windows.Forms.Label
        Me.lbl_Scene16 = New System.Windows.Forms.Label
        Me.lbl_Scene15 = New System.Windows.Forms.Label
        Me.lbl_Scene14 = New System.Windows.Forms.Label
        Me.lbl_Scene13 = New System.Windows.Forms.Label
        Me.lbl_Scene12 = New System.Windows.Forms.Label
        Me.lbl_Scene11 = New System.Windows.Forms.Label
        Me.cmd_Save = New System.Windows.Forms.Button
        Me.cmd_Exit = New System.Windows.Forms.Button
        Me.chk_ForceSame = New System.Windows.Forms.CheckBox
        CType(Me.nud_Min01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Secs11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'lbl_Secs01
        Me.lbl_Secs01.AutoSize = True
        Me.lbl_Secs01.Location = New System.Drawing.Point(307, 29)
        Me.lbl_Secs01.Name = "lbl_Secs01"
        Me.lbl_Secs01.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs01.TabIndex = 11
        Me.lbl_Secs01.Text = "Secs"
        'lbl_Mins01
        Me.lbl_Mins01.AutoSize = True
        Me.lbl_Mins01.Location = New System.Drawing.Point(232, 29)
        Me.lbl_Mins01.Name = "lbl_Mins01"
        Me.lbl_Mins01.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins01.TabIndex = 10
        Me.lbl_Mins01.Text = "Mins"
        'lbl_Hrs01
        Me.lbl_Hrs01.AutoSize = True
        Me.lbl_Hrs01.Location = New System.Drawing.Point(163, 29)
        Me.lbl_Hrs01.Name = "lbl_Hrs01"
        Me.lbl_Hrs01.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs01.TabIndex = 9
        Me.lbl_Hrs01.Text = "Hrs"
        'nud_Min01
        Me.nud_Min01.Location = New System.Drawing.Point(194, 25)
        Me.nud_Min01.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min01.Name = "nud_Min01"
        Me.nud_Min01.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min01.TabIndex = 8
        Me.nud_Min01.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs01
        Me.nud_Secs01.Location = New System.Drawing.Point(269, 25)
        Me.nud_Secs01.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs01.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs01.Name = "nud_Secs01"
        Me.nud_Secs01.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs01.TabIndex = 7
        Me.nud_Secs01.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs01
        Me.nud_Hrs01.Location = New System.Drawing.Point(125, 25)
        Me.nud_Hrs01.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs01.Name = "nud_Hrs01"
        Me.nud_Hrs01.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs01.TabIndex = 6
        Me.nud_Hrs01.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs02
        Me.lbl_Secs02.AutoSize = True
        Me.lbl_Secs02.Location = New System.Drawing.Point(307, 55)
        Me.lbl_Secs02.Name = "lbl_Secs02"
        Me.lbl_Secs02.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs02.TabIndex = 17
        Me.lbl_Secs02.Text = "Secs"
        'lbl_Mins02
        Me.lbl_Mins02.AutoSize = True
        Me.lbl_Mins02.Location = New System.Drawing.Point(232, 55)
        Me.lbl_Mins02.Name = "lbl_Mins02"
        Me.lbl_Mins02.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins02.TabIndex = 16
        Me.lbl_Mins02.Text = "Mins"
        'lbl_Hrs02
        Me.lbl_Hrs02.AutoSize = True
        Me.lbl_Hrs02.Location = New System.Drawing.Point(163, 55)
        Me.lbl_Hrs02.Name = "lbl_Hrs02"
        Me.lbl_Hrs02.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs02.TabIndex = 15
        Me.lbl_Hrs02.Text = "Hrs"
        'nud_Min02
        Me.nud_Min02.Location = New System.Drawing.Point(194, 51)
        Me.nud_Min02.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min02.Name = "nud_Min02"
        Me.nud_Min02.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min02.TabIndex = 14
        Me.nud_Min02.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs02
        Me.nud_Secs02.Location = New System.Drawing.Point(269, 51)
        Me.nud_Secs02.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs02.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs02.Name = "nud_Secs02"
        Me.nud_Secs02.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs02.TabIndex = 13
        Me.nud_Secs02.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs02
        Me.nud_Hrs02.Location = New System.Drawing.Point(125, 51)
        Me.nud_Hrs02.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs02.Name = "nud_Hrs02"
        Me.nud_Hrs02.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs02.TabIndex = 12
        Me.nud_Hrs02.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs03
        Me.lbl_Secs03.AutoSize = True
        Me.lbl_Secs03.Location = New System.Drawing.Point(307, 81)
        Me.lbl_Secs03.Name = "lbl_Secs03"
        Me.lbl_Secs03.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs03.TabIndex = 23
        Me.lbl_Secs03.Text = "Secs"
        'lbl_Mins03
        Me.lbl_Mins03.AutoSize = True
        Me.lbl_Mins03.Location = New System.Drawing.Point(232, 81)
        Me.lbl_Mins03.Name = "lbl_Mins03"
        Me.lbl_Mins03.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins03.TabIndex = 22
        Me.lbl_Mins03.Text = "Mins"
        'lbl_Hrs03
        Me.lbl_Hrs03.AutoSize = True
        Me.lbl_Hrs03.Location = New System.Drawing.Point(163, 81)
        Me.lbl_Hrs03.Name = "lbl_Hrs03"
        Me.lbl_Hrs03.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs03.TabIndex = 21
        Me.lbl_Hrs03.Text = "Hrs"
        'nud_Min03
        Me.nud_Min03.Location = New System.Drawing.Point(194, 77)
        Me.nud_Min03.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min03.Name = "nud_Min03"
        Me.nud_Min03.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min03.TabIndex = 20
        Me.nud_Min03.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs03
        Me.nud_Secs03.Location = New System.Drawing.Point(269, 77)
        Me.nud_Secs03.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs03.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs03.Name = "nud_Secs03"
        Me.nud_Secs03.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs03.TabIndex = 19
        Me.nud_Secs03.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs03
        Me.nud_Hrs03.Location = New System.Drawing.Point(125, 77)
        Me.nud_Hrs03.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs03.Name = "nud_Hrs03"
        Me.nud_Hrs03.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs03.TabIndex = 18
        Me.nud_Hrs03.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs04
        Me.lbl_Secs04.AutoSize = True
        Me.lbl_Secs04.Location = New System.Drawing.Point(307, 107)
        Me.lbl_Secs04.Name = "lbl_Secs04"
        Me.lbl_Secs04.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs04.TabIndex = 29
        Me.lbl_Secs04.Text = "Secs"
        'lbl_Mins04
        Me.lbl_Mins04.AutoSize = True
        Me.lbl_Mins04.Location = New System.Drawing.Point(232, 107)
        Me.lbl_Mins04.Name = "lbl_Mins04"
        Me.lbl_Mins04.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins04.TabIndex = 28
        Me.lbl_Mins04.Text = "Mins"
        'lbl_Hrs04
        Me.lbl_Hrs04.AutoSize = True
        Me.lbl_Hrs04.Location = New System.Drawing.Point(163, 107)
        Me.lbl_Hrs04.Name = "lbl_Hrs04"
        Me.lbl_Hrs04.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs04.TabIndex = 27
        Me.lbl_Hrs04.Text = "Hrs"
        'nud_Min04
        Me.nud_Min04.Location = New System.Drawing.Point(194, 103)
        Me.nud_Min04.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min04.Name = "nud_Min04"
        Me.nud_Min04.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min04.TabIndex = 26
        Me.nud_Min04.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs04
        Me.nud_Secs04.Location = New System.Drawing.Point(269, 103)
        Me.nud_Secs04.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs04.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs04.Name = "nud_Secs04"
        Me.nud_Secs04.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs04.TabIndex = 25
        Me.nud_Secs04.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs04
        Me.nud_Hrs04.Location = New System.Drawing.Point(125, 103)
        Me.nud_Hrs04.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs04.Name = "nud_Hrs04"
        Me.nud_Hrs04.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs04.TabIndex = 24
        Me.nud_Hrs04.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs05
        Me.lbl_Secs05.AutoSize = True
        Me.lbl_Secs05.Location = New System.Drawing.Point(307, 133)
        Me.lbl_Secs05.Name = "lbl_Secs05"
        Me.lbl_Secs05.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs05.TabIndex = 35
        Me.lbl_Secs05.Text = "Secs"
        'lbl_Mins05
        Me.lbl_Mins05.AutoSize = True
        Me.lbl_Mins05.Location = New System.Drawing.Point(232, 133)
        Me.lbl_Mins05.Name = "lbl_Mins05"
        Me.lbl_Mins05.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins05.TabIndex = 34
        Me.lbl_Mins05.Text = "Mins"
        'lbl_Hrs05
        Me.lbl_Hrs05.AutoSize = True
        Me.lbl_Hrs05.Location = New System.Drawing.Point(163, 133)
        Me.lbl_Hrs05.Name = "lbl_Hrs05"
        Me.lbl_Hrs05.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs05.TabIndex = 33
        Me.lbl_Hrs05.Text = "Hrs"
        'nud_Min05
        Me.nud_Min05.Location = New System.Drawing.Point(194, 129)
        Me.nud_Min05.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min05.Name = "nud_Min05"
        Me.nud_Min05.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min05.TabIndex = 32
        Me.nud_Min05.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs05
        Me.nud_Secs05.Location = New System.Drawing.Point(269, 129)
        Me.nud_Secs05.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs05.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs05.Name = "nud_Secs05"
        Me.nud_Secs05.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs05.TabIndex = 31
        Me.nud_Secs05.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs05
        Me.nud_Hrs05.Location = New System.Drawing.Point(125, 129)
        Me.nud_Hrs05.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs05.Name = "nud_Hrs05"
        Me.nud_Hrs05.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs05.TabIndex = 30
        Me.nud_Hrs05.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs06
        Me.lbl_Secs06.AutoSize = True
        Me.lbl_Secs06.Location = New System.Drawing.Point(307, 159)
        Me.lbl_Secs06.Name = "lbl_Secs06"
        Me.lbl_Secs06.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs06.TabIndex = 41
        Me.lbl_Secs06.Text = "Secs"
        'lbl_Mins06
        Me.lbl_Mins06.AutoSize = True
        Me.lbl_Mins06.Location = New System.Drawing.Point(232, 159)
        Me.lbl_Mins06.Name = "lbl_Mins06"
        Me.lbl_Mins06.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins06.TabIndex = 40
        Me.lbl_Mins06.Text = "Mins"
        'lbl_Hrs06
        Me.lbl_Hrs06.AutoSize = True
        Me.lbl_Hrs06.Location = New System.Drawing.Point(163, 159)
        Me.lbl_Hrs06.Name = "lbl_Hrs06"
        Me.lbl_Hrs06.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs06.TabIndex = 39
        Me.lbl_Hrs06.Text = "Hrs"
        'nud_Min06
        Me.nud_Min06.Location = New System.Drawing.Point(194, 155)
        Me.nud_Min06.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min06.Name = "nud_Min06"
        Me.nud_Min06.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min06.TabIndex = 38
        Me.nud_Min06.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs06
        Me.nud_Secs06.Location = New System.Drawing.Point(269, 155)
        Me.nud_Secs06.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs06.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs06.Name = "nud_Secs06"
        Me.nud_Secs06.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs06.TabIndex = 37
        Me.nud_Secs06.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs06
        Me.nud_Hrs06.Location = New System.Drawing.Point(125, 155)
        Me.nud_Hrs06.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs06.Name = "nud_Hrs06"
        Me.nud_Hrs06.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs06.TabIndex = 36
        Me.nud_Hrs06.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs07
        Me.lbl_Secs07.AutoSize = True
        Me.lbl_Secs07.Location = New System.Drawing.Point(307, 185)
        Me.lbl_Secs07.Name = "lbl_Secs07"
        Me.lbl_Secs07.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs07.TabIndex = 47
        Me.lbl_Secs07.Text = "Secs"
        'lbl_Mins07
        Me.lbl_Mins07.AutoSize = True
        Me.lbl_Mins07.Location = New System.Drawing.Point(232, 185)
        Me.lbl_Mins07.Name = "lbl_Mins07"
        Me.lbl_Mins07.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins07.TabIndex = 46
        Me.lbl_Mins07.Text = "Mins"
        'lbl_Hrs07
        Me.lbl_Hrs07.AutoSize = True
        Me.lbl_Hrs07.Location = New System.Drawing.Point(163, 185)
        Me.lbl_Hrs07.Name = "lbl_Hrs07"
        Me.lbl_Hrs07.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs07.TabIndex = 45
        Me.lbl_Hrs07.Text = "Hrs"
        'nud_Min07
        Me.nud_Min07.Location = New System.Drawing.Point(194, 181)
        Me.nud_Min07.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min07.Name = "nud_Min07"
        Me.nud_Min07.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min07.TabIndex = 44
        Me.nud_Min07.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs07
        Me.nud_Secs07.Location = New System.Drawing.Point(269, 181)
        Me.nud_Secs07.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs07.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs07.Name = "nud_Secs07"
        Me.nud_Secs07.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs07.TabIndex = 43
        Me.nud_Secs07.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs07
        Me.nud_Hrs07.Location = New System.Drawing.Point(125, 181)
        Me.nud_Hrs07.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs07.Name = "nud_Hrs07"
        Me.nud_Hrs07.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs07.TabIndex = 42
        Me.nud_Hrs07.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs08
        Me.lbl_Secs08.AutoSize = True
        Me.lbl_Secs08.Location = New System.Drawing.Point(307, 211)
        Me.lbl_Secs08.Name = "lbl_Secs08"
        Me.lbl_Secs08.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs08.TabIndex = 53
        Me.lbl_Secs08.Text = "Secs"
        'lbl_Mins08
        Me.lbl_Mins08.AutoSize = True
        Me.lbl_Mins08.Location = New System.Drawing.Point(232, 211)
        Me.lbl_Mins08.Name = "lbl_Mins08"
        Me.lbl_Mins08.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins08.TabIndex = 52
        Me.lbl_Mins08.Text = "Mins"
        'lbl_Hrs08
        Me.lbl_Hrs08.AutoSize = True
        Me.lbl_Hrs08.Location = New System.Drawing.Point(163, 211)
        Me.lbl_Hrs08.Name = "lbl_Hrs08"
        Me.lbl_Hrs08.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs08.TabIndex = 51
        Me.lbl_Hrs08.Text = "Hrs"
        'nud_Min08
        Me.nud_Min08.Location = New System.Drawing.Point(194, 207)
        Me.nud_Min08.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min08.Name = "nud_Min08"
        Me.nud_Min08.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min08.TabIndex = 50
        Me.nud_Min08.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs08
        Me.nud_Secs08.Location = New System.Drawing.Point(269, 207)
        Me.nud_Secs08.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs08.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs08.Name = "nud_Secs08"
        Me.nud_Secs08.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs08.TabIndex = 49
        Me.nud_Secs08.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs08
        Me.nud_Hrs08.Location = New System.Drawing.Point(125, 207)
        Me.nud_Hrs08.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs08.Name = "nud_Hrs08"
        Me.nud_Hrs08.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs08.TabIndex = 48
        Me.nud_Hrs08.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs09
        Me.lbl_Secs09.AutoSize = True
        Me.lbl_Secs09.Location = New System.Drawing.Point(307, 237)
        Me.lbl_Secs09.Name = "lbl_Secs09"
        Me.lbl_Secs09.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs09.TabIndex = 59
        Me.lbl_Secs09.Text = "Secs"
        'lbl_Mins09
        Me.lbl_Mins09.AutoSize = True
        Me.lbl_Mins09.Location = New System.Drawing.Point(232, 237)
        Me.lbl_Mins09.Name = "lbl_Mins09"
        Me.lbl_Mins09.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins09.TabIndex = 58
        Me.lbl_Mins09.Text = "Mins"
        'lbl_Hrs09
        Me.lbl_Hrs09.AutoSize = True
        Me.lbl_Hrs09.Location = New System.Drawing.Point(163, 237)
        Me.lbl_Hrs09.Name = "lbl_Hrs09"
        Me.lbl_Hrs09.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs09.TabIndex = 57
        Me.lbl_Hrs09.Text = "Hrs"
        'nud_Min09
        Me.nud_Min09.Location = New System.Drawing.Point(194, 233)
        Me.nud_Min09.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min09.Name = "nud_Min09"
        Me.nud_Min09.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min09.TabIndex = 56
        Me.nud_Min09.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs09
        Me.nud_Secs09.Location = New System.Drawing.Point(269, 233)
        Me.nud_Secs09.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs09.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs09.Name = "nud_Secs09"
        Me.nud_Secs09.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs09.TabIndex = 55
        Me.nud_Secs09.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs09
        Me.nud_Hrs09.Location = New System.Drawing.Point(125, 233)
        Me.nud_Hrs09.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs09.Name = "nud_Hrs09"
        Me.nud_Hrs09.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs09.TabIndex = 54
        Me.nud_Hrs09.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs10
        Me.lbl_Secs10.AutoSize = True
        Me.lbl_Secs10.Location = New System.Drawing.Point(307, 263)
        Me.lbl_Secs10.Name = "lbl_Secs10"
        Me.lbl_Secs10.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs10.TabIndex = 65
        Me.lbl_Secs10.Text = "Secs"
        'lbl_Mins10
        Me.lbl_Mins10.AutoSize = True
        Me.lbl_Mins10.Location = New System.Drawing.Point(232, 263)
        Me.lbl_Mins10.Name = "lbl_Mins10"
        Me.lbl_Mins10.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins10.TabIndex = 64
        Me.lbl_Mins10.Text = "Mins"
        'lbl_Hrs10
        Me.lbl_Hrs10.AutoSize = True
        Me.lbl_Hrs10.Location = New System.Drawing.Point(163, 263)
        Me.lbl_Hrs10.Name = "lbl_Hrs10"
        Me.lbl_Hrs10.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs10.TabIndex = 63
        Me.lbl_Hrs10.Text = "Hrs"
        'nud_Min10
        Me.nud_Min10.Location = New System.Drawing.Point(194, 259)
        Me.nud_Min10.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min10.Name = "nud_Min10"
        Me.nud_Min10.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min10.TabIndex = 62
        Me.nud_Min10.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs10
        Me.nud_Secs10.Location = New System.Drawing.Point(269, 259)
        Me.nud_Secs10.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs10.Name = "nud_Secs10"
        Me.nud_Secs10.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs10.TabIndex = 61
        Me.nud_Secs10.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs10
        Me.nud_Hrs10.Location = New System.Drawing.Point(125, 259)
        Me.nud_Hrs10.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs10.Name = "nud_Hrs10"
        Me.nud_Hrs10.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs10.TabIndex = 60
        Me.nud_Hrs10.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs20
        Me.lbl_Secs20.AutoSize = True
        Me.lbl_Secs20.Enabled = False
        Me.lbl_Secs20.Location = New System.Drawing.Point(657, 263)
        Me.lbl_Secs20.Name = "lbl_Secs20"
        Me.lbl_Secs20.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs20.TabIndex = 125
        Me.lbl_Secs20.Text = "Secs"
        'lbl_Mins20
        Me.lbl_Mins20.AutoSize = True
        Me.lbl_Mins20.Enabled = False
        Me.lbl_Mins20.Location = New System.Drawing.Point(582, 263)
        Me.lbl_Mins20.Name = "lbl_Mins20"
        Me.lbl_Mins20.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins20.TabIndex = 124
        Me.lbl_Mins20.Text = "Mins"
        'lbl_Hrs20
        Me.lbl_Hrs20.AutoSize = True
        Me.lbl_Hrs20.Enabled = False
        Me.lbl_Hrs20.Location = New System.Drawing.Point(513, 263)
        Me.lbl_Hrs20.Name = "lbl_Hrs20"
        Me.lbl_Hrs20.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs20.TabIndex = 123
        Me.lbl_Hrs20.Text = "Hrs"
        'nud_Min20
        Me.nud_Min20.Enabled = False
        Me.nud_Min20.Location = New System.Drawing.Point(544, 259)
        Me.nud_Min20.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min20.Name = "nud_Min20"
        Me.nud_Min20.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min20.TabIndex = 122
        'nud_Secs20
        Me.nud_Secs20.Enabled = False
        Me.nud_Secs20.Location = New System.Drawing.Point(619, 259)
        Me.nud_Secs20.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs20.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs20.Name = "nud_Secs20"
        Me.nud_Secs20.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs20.TabIndex = 121
        Me.nud_Secs20.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'nud_Hrs20
        Me.nud_Hrs20.Enabled = False
        Me.nud_Hrs20.Location = New System.Drawing.Point(475, 259)
        Me.nud_Hrs20.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs20.Name = "nud_Hrs20"
        Me.nud_Hrs20.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs20.TabIndex = 120
        'lbl_Secs19
        Me.lbl_Secs19.AutoSize = True
        Me.lbl_Secs19.Location = New System.Drawing.Point(657, 237)
        Me.lbl_Secs19.Name = "lbl_Secs19"
        Me.lbl_Secs19.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs19.TabIndex = 119
        Me.lbl_Secs19.Text = "Secs"
        'lbl_Mins19
        Me.lbl_Mins19.AutoSize = True
        Me.lbl_Mins19.Location = New System.Drawing.Point(582, 237)
        Me.lbl_Mins19.Name = "lbl_Mins19"
        Me.lbl_Mins19.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins19.TabIndex = 118
        Me.lbl_Mins19.Text = "Mins"
        'lbl_Hrs19
        Me.lbl_Hrs19.AutoSize = True
        Me.lbl_Hrs19.Location = New System.Drawing.Point(513, 237)
        Me.lbl_Hrs19.Name = "lbl_Hrs19"
        Me.lbl_Hrs19.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs19.TabIndex = 117
        Me.lbl_Hrs19.Text = "Hrs"
        'nud_Min19
        Me.nud_Min19.Location = New System.Drawing.Point(544, 233)
        Me.nud_Min19.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min19.Name = "nud_Min19"
        Me.nud_Min19.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min19.TabIndex = 116
        Me.nud_Min19.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs19
        Me.nud_Secs19.Location = New System.Drawing.Point(619, 233)
        Me.nud_Secs19.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs19.Name = "nud_Secs19"
        Me.nud_Secs19.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs19.TabIndex = 115
        Me.nud_Secs19.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs19
        Me.nud_Hrs19.Location = New System.Drawing.Point(475, 233)
        Me.nud_Hrs19.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs19.Name = "nud_Hrs19"
        Me.nud_Hrs19.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs19.TabIndex = 114
        Me.nud_Hrs19.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs18
        Me.lbl_Secs18.AutoSize = True
        Me.lbl_Secs18.Location = New System.Drawing.Point(657, 211)
        Me.lbl_Secs18.Name = "lbl_Secs18"
        Me.lbl_Secs18.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs18.TabIndex = 113
        Me.lbl_Secs18.Text = "Secs"
        'lbl_Mins18
        Me.lbl_Mins18.AutoSize = True
        Me.lbl_Mins18.Location = New System.Drawing.Point(582, 211)
        Me.lbl_Mins18.Name = "lbl_Mins18"
        Me.lbl_Mins18.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins18.TabIndex = 112
        Me.lbl_Mins18.Text = "Mins"
        'lbl_Hrs18
        Me.lbl_Hrs18.AutoSize = True
        Me.lbl_Hrs18.Location = New System.Drawing.Point(513, 211)
        Me.lbl_Hrs18.Name = "lbl_Hrs18"
        Me.lbl_Hrs18.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs18.TabIndex = 111
        Me.lbl_Hrs18.Text = "Hrs"
        'nud_Min18
        Me.nud_Min18.Location = New System.Drawing.Point(544, 207)
        Me.nud_Min18.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min18.Name = "nud_Min18"
        Me.nud_Min18.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min18.TabIndex = 110
        Me.nud_Min18.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs18
        Me.nud_Secs18.Location = New System.Drawing.Point(619, 207)
        Me.nud_Secs18.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs18.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs18.Name = "nud_Secs18"
        Me.nud_Secs18.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs18.TabIndex = 109
        Me.nud_Secs18.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs18
        Me.nud_Hrs18.Location = New System.Drawing.Point(475, 207)
        Me.nud_Hrs18.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs18.Name = "nud_Hrs18"
        Me.nud_Hrs18.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs18.TabIndex = 108
        Me.nud_Hrs18.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs17
        Me.lbl_Secs17.AutoSize = True
        Me.lbl_Secs17.Location = New System.Drawing.Point(657, 185)
        Me.lbl_Secs17.Name = "lbl_Secs17"
        Me.lbl_Secs17.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs17.TabIndex = 107
        Me.lbl_Secs17.Text = "Secs"
        'lbl_Mins17
        Me.lbl_Mins17.AutoSize = True
        Me.lbl_Mins17.Location = New System.Drawing.Point(582, 185)
        Me.lbl_Mins17.Name = "lbl_Mins17"
        Me.lbl_Mins17.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins17.TabIndex = 106
        Me.lbl_Mins17.Text = "Mins"
        'lbl_Hrs17
        Me.lbl_Hrs17.AutoSize = True
        Me.lbl_Hrs17.Location = New System.Drawing.Point(513, 185)
        Me.lbl_Hrs17.Name = "lbl_Hrs17"
        Me.lbl_Hrs17.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs17.TabIndex = 105
        Me.lbl_Hrs17.Text = "Hrs"
        'nud_Min17
        Me.nud_Min17.Location = New System.Drawing.Point(544, 181)
        Me.nud_Min17.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min17.Name = "nud_Min17"
        Me.nud_Min17.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min17.TabIndex = 104
        Me.nud_Min17.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs17
        Me.nud_Secs17.Location = New System.Drawing.Point(619, 181)
        Me.nud_Secs17.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs17.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs17.Name = "nud_Secs17"
        Me.nud_Secs17.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs17.TabIndex = 103
        Me.nud_Secs17.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs17
        Me.nud_Hrs17.Location = New System.Drawing.Point(475, 181)
        Me.nud_Hrs17.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs17.Name = "nud_Hrs17"
        Me.nud_Hrs17.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs17.TabIndex = 102
        Me.nud_Hrs17.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs16
        Me.lbl_Secs16.AutoSize = True
        Me.lbl_Secs16.Location = New System.Drawing.Point(657, 159)
        Me.lbl_Secs16.Name = "lbl_Secs16"
        Me.lbl_Secs16.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs16.TabIndex = 101
        Me.lbl_Secs16.Text = "Secs"
        'lbl_Mins16
        Me.lbl_Mins16.AutoSize = True
        Me.lbl_Mins16.Location = New System.Drawing.Point(582, 159)
        Me.lbl_Mins16.Name = "lbl_Mins16"
        Me.lbl_Mins16.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins16.TabIndex = 100
        Me.lbl_Mins16.Text = "Mins"
        'lbl_Hrs16
        Me.lbl_Hrs16.AutoSize = True
        Me.lbl_Hrs16.Location = New System.Drawing.Point(513, 159)
        Me.lbl_Hrs16.Name = "lbl_Hrs16"
        Me.lbl_Hrs16.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs16.TabIndex = 99
        Me.lbl_Hrs16.Text = "Hrs"
        'nud_Min16
        Me.nud_Min16.Location = New System.Drawing.Point(544, 155)
        Me.nud_Min16.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min16.Name = "nud_Min16"
        Me.nud_Min16.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min16.TabIndex = 98
        Me.nud_Min16.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs16
        Me.nud_Secs16.Location = New System.Drawing.Point(619, 155)
        Me.nud_Secs16.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs16.Name = "nud_Secs16"
        Me.nud_Secs16.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs16.TabIndex = 97
        Me.nud_Secs16.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs16
        Me.nud_Hrs16.Location = New System.Drawing.Point(475, 155)
        Me.nud_Hrs16.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs16.Name = "nud_Hrs16"
        Me.nud_Hrs16.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs16.TabIndex = 96
        Me.nud_Hrs16.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs15
        Me.lbl_Secs15.AutoSize = True
        Me.lbl_Secs15.Location = New System.Drawing.Point(657, 133)
        Me.lbl_Secs15.Name = "lbl_Secs15"
        Me.lbl_Secs15.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs15.TabIndex = 95
        Me.lbl_Secs15.Text = "Secs"
        'lbl_Mins15
        Me.lbl_Mins15.AutoSize = True
        Me.lbl_Mins15.Location = New System.Drawing.Point(582, 133)
        Me.lbl_Mins15.Name = "lbl_Mins15"
        Me.lbl_Mins15.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins15.TabIndex = 94
        Me.lbl_Mins15.Text = "Mins"
        'lbl_Hrs15
        Me.lbl_Hrs15.AutoSize = True
        Me.lbl_Hrs15.Location = New System.Drawing.Point(513, 133)
        Me.lbl_Hrs15.Name = "lbl_Hrs15"
        Me.lbl_Hrs15.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs15.TabIndex = 93
        Me.lbl_Hrs15.Text = "Hrs"
        'nud_Min15
        Me.nud_Min15.Location = New System.Drawing.Point(544, 129)
        Me.nud_Min15.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min15.Name = "nud_Min15"
        Me.nud_Min15.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min15.TabIndex = 92
        Me.nud_Min15.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs15
        Me.nud_Secs15.Location = New System.Drawing.Point(619, 129)
        Me.nud_Secs15.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs15.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs15.Name = "nud_Secs15"
        Me.nud_Secs15.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs15.TabIndex = 91
        Me.nud_Secs15.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs15
        Me.nud_Hrs15.Location = New System.Drawing.Point(475, 129)
        Me.nud_Hrs15.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs15.Name = "nud_Hrs15"
        Me.nud_Hrs15.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs15.TabIndex = 90
        Me.nud_Hrs15.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs14
        Me.lbl_Secs14.AutoSize = True
        Me.lbl_Secs14.Location = New System.Drawing.Point(657, 107)
        Me.lbl_Secs14.Name = "lbl_Secs14"
        Me.lbl_Secs14.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs14.TabIndex = 89
        Me.lbl_Secs14.Text = "Secs"
        'lbl_Mins14
        Me.lbl_Mins14.AutoSize = True
        Me.lbl_Mins14.Location = New System.Drawing.Point(582, 107)
        Me.lbl_Mins14.Name = "lbl_Mins14"
        Me.lbl_Mins14.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins14.TabIndex = 88
        Me.lbl_Mins14.Text = "Mins"
        'lbl_Hrs14
        Me.lbl_Hrs14.AutoSize = True
        Me.lbl_Hrs14.Location = New System.Drawing.Point(513, 107)
        Me.lbl_Hrs14.Name = "lbl_Hrs14"
        Me.lbl_Hrs14.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs14.TabIndex = 87
        Me.lbl_Hrs14.Text = "Hrs"
        'nud_Min14
        Me.nud_Min14.Location = New System.Drawing.Point(544, 103)
        Me.nud_Min14.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min14.Name = "nud_Min14"
        Me.nud_Min14.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min14.TabIndex = 86
        Me.nud_Min14.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs14
        Me.nud_Secs14.Location = New System.Drawing.Point(619, 103)
        Me.nud_Secs14.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs14.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs14.Name = "nud_Secs14"
        Me.nud_Secs14.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs14.TabIndex = 85
        Me.nud_Secs14.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs14
        Me.nud_Hrs14.Location = New System.Drawing.Point(475, 103)
        Me.nud_Hrs14.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs14.Name = "nud_Hrs14"
        Me.nud_Hrs14.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs14.TabIndex = 84
        Me.nud_Hrs14.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs13
        Me.lbl_Secs13.AutoSize = True
        Me.lbl_Secs13.Location = New System.Drawing.Point(657, 81)
        Me.lbl_Secs13.Name = "lbl_Secs13"
        Me.lbl_Secs13.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs13.TabIndex = 83
        Me.lbl_Secs13.Text = "Secs"
        'lbl_Mins13
        Me.lbl_Mins13.AutoSize = True
        Me.lbl_Mins13.Location = New System.Drawing.Point(582, 81)
        Me.lbl_Mins13.Name = "lbl_Mins13"
        Me.lbl_Mins13.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins13.TabIndex = 82
        Me.lbl_Mins13.Text = "Mins"
        'lbl_Hrs13
        Me.lbl_Hrs13.AutoSize = True
        Me.lbl_Hrs13.Location = New System.Drawing.Point(513, 81)
        Me.lbl_Hrs13.Name = "lbl_Hrs13"
        Me.lbl_Hrs13.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs13.TabIndex = 81
        Me.lbl_Hrs13.Text = "Hrs"
        'nud_Min13
        Me.nud_Min13.Location = New System.Drawing.Point(544, 77)
        Me.nud_Min13.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min13.Name = "nud_Min13"
        Me.nud_Min13.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min13.TabIndex = 80
        Me.nud_Min13.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs13
        Me.nud_Secs13.Location = New System.Drawing.Point(619, 77)
        Me.nud_Secs13.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs13.Name = "nud_Secs13"
        Me.nud_Secs13.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs13.TabIndex = 79
        Me.nud_Secs13.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs13
        Me.nud_Hrs13.Location = New System.Drawing.Point(475, 77)
        Me.nud_Hrs13.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs13.Name = "nud_Hrs13"
        Me.nud_Hrs13.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs13.TabIndex = 78
        Me.nud_Hrs13.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs12
        Me.lbl_Secs12.AutoSize = True
        Me.lbl_Secs12.Location = New System.Drawing.Point(657, 55)
        Me.lbl_Secs12.Name = "lbl_Secs12"
        Me.lbl_Secs12.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs12.TabIndex = 77
        Me.lbl_Secs12.Text = "Secs"
        'lbl_Mins12
        Me.lbl_Mins12.AutoSize = True
        Me.lbl_Mins12.Location = New System.Drawing.Point(582, 55)
        Me.lbl_Mins12.Name = "lbl_Mins12"
        Me.lbl_Mins12.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins12.TabIndex = 76
        Me.lbl_Mins12.Text = "Mins"
        'lbl_Hrs12
        Me.lbl_Hrs12.AutoSize = True
        Me.lbl_Hrs12.Location = New System.Drawing.Point(513, 55)
        Me.lbl_Hrs12.Name = "lbl_Hrs12"
        Me.lbl_Hrs12.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs12.TabIndex = 75
        Me.lbl_Hrs12.Text = "Hrs"
        'nud_Min12
        Me.nud_Min12.Location = New System.Drawing.Point(544, 51)
        Me.nud_Min12.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min12.Name = "nud_Min12"
        Me.nud_Min12.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min12.TabIndex = 74
        Me.nud_Min12.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs12
        Me.nud_Secs12.Location = New System.Drawing.Point(619, 51)
        Me.nud_Secs12.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs12.Name = "nud_Secs12"
        Me.nud_Secs12.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs12.TabIndex = 73
        Me.nud_Secs12.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs12
        Me.nud_Hrs12.Location = New System.Drawing.Point(475, 51)
        Me.nud_Hrs12.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs12.Name = "nud_Hrs12"
        Me.nud_Hrs12.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs12.TabIndex = 72
        Me.nud_Hrs12.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'lbl_Secs11
        Me.lbl_Secs11.AutoSize = True
        Me.lbl_Secs11.Location = New System.Drawing.Point(657, 29)
        Me.lbl_Secs11.Name = "lbl_Secs11"
        Me.lbl_Secs11.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Secs11.TabIndex = 71
        Me.lbl_Secs11.Text = "Secs"
        'lbl_Mins11
        Me.lbl_Mins11.AutoSize = True
        Me.lbl_Mins11.Location = New System.Drawing.Point(582, 29)
        Me.lbl_Mins11.Name = "lbl_Mins11"
        Me.lbl_Mins11.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Mins11.TabIndex = 70
        Me.lbl_Mins11.Text = "Mins"
        'lbl_Hrs11
        Me.lbl_Hrs11.AutoSize = True
        Me.lbl_Hrs11.Location = New System.Drawing.Point(513, 29)
        Me.lbl_Hrs11.Name = "lbl_Hrs11"
        Me.lbl_Hrs11.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs11.TabIndex = 69
        Me.lbl_Hrs11.Text = "Hrs"
        'nud_Min11
        Me.nud_Min11.Location = New System.Drawing.Point(544, 25)
        Me.nud_Min11.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min11.Name = "nud_Min11"
        Me.nud_Min11.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min11.TabIndex = 68
        Me.nud_Min11.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Secs11
        Me.nud_Secs11.Location = New System.Drawing.Point(619, 25)
        Me.nud_Secs11.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Secs11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_Secs11.Name = "nud_Secs11"
        Me.nud_Secs11.Size = New System.Drawing.Size(38, 20)
        Me.nud_Secs11.TabIndex = 67
        Me.nud_Secs11.Value = New Decimal(New Integer() {24, 0, 0, 0})
        'nud_Hrs11
        Me.nud_Hrs11.Location = New System.Drawing.Point(475, 25)
        Me.nud_Hrs11.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs11.Name = "nud_Hrs11"
        Me.nud_Hrs11.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs11.TabIndex = 66
        Me.nud_Hrs11.Value = New Decimal(New Integer() {17, 0, 0, 0})
        'Panel1
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(351, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 270)
        Me.Panel1.TabIndex = 126
        'lbl_Scene01
        Me.lbl_Scene01.AutoSize = True
        Me.lbl_Scene01.Location = New System.Drawing.Point(12, 29)
        Me.lbl_Scene01.Name = "lbl_Scene01"
        Me.lbl_Scene01.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene01.TabIndex = 127
        Me.lbl_Scene01.Text = "S01 - Scene 01"
        'lbl_Scene02
        Me.lbl_Scene02.AutoSize = True
        Me.lbl_Scene02.Location = New System.Drawing.Point(12, 55)
        Me.lbl_Scene02.Name = "lbl_Scene02"
        Me.lbl_Scene02.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene02.TabIndex = 128
        Me.lbl_Scene02.Text = "S01 - Scene 01"
        'lbl_Scene03
        Me.lbl_Scene03.AutoSize = True
        Me.lbl_Scene03.Location = New System.Drawing.Point(12, 81)
        Me.lbl_Scene03.Name = "lbl_Scene03"
        Me.lbl_Scene03.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene03.TabIndex = 129
        Me.lbl_Scene03.Text = "S01 - Scene 01"
        'lbl_Scene04
        Me.lbl_Scene04.AutoSize = True
        Me.lbl_Scene04.Location = New System.Drawing.Point(12, 107)
        Me.lbl_Scene04.Name = "lbl_Scene04"
        Me.lbl_Scene04.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene04.TabIndex = 130
        Me.lbl_Scene04.Text = "S01 - Scene 01"
        'lbl_Scene05
        Me.lbl_Scene05.AutoSize = True
        Me.lbl_Scene05.Location = New System.Drawing.Point(12, 133)
        Me.lbl_Scene05.Name = "lbl_Scene05"
        Me.lbl_Scene05.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene05.TabIndex = 131
        Me.lbl_Scene05.Text = "S01 - Scene 01"
        'lbl_Scene06
        Me.lbl_Scene06.AutoSize = True
        Me.lbl_Scene06.Location = New System.Drawing.Point(12, 159)
        Me.lbl_Scene06.Name = "lbl_Scene06"
        Me.lbl_Scene06.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene06.TabIndex = 132
        Me.lbl_Scene06.Text = "S01 - Scene 01"
        'lbl_Scene07
        Me.lbl_Scene07.AutoSize = True
        Me.lbl_Scene07.Location = New System.Drawing.Point(12, 185)
        Me.lbl_Scene07.Name = "lbl_Scene07"
        Me.lbl_Scene07.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene07.TabIndex = 133
        Me.lbl_Scene07.Text = "S01 - Scene 01"
        'lbl_Scene08
        Me.lbl_Scene08.AutoSize = True
        Me.lbl_Scene08.Location = New System.Drawing.Point(12, 211)
        Me.lbl_Scene08.Name = "lbl_Scene08"
        Me.lbl_Scene08.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene08.TabIndex = 134
        Me.lbl_Scene08.Text = "S01 - Scene 01"
        'lbl_Scene09
        Me.lbl_Scene09.AutoSize = True
        Me.lbl_Scene09.Location = New System.Drawing.Point(12, 237)
        Me.lbl_Scene09.Name = "lbl_Scene09"
        Me.lbl_Scene09.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene09.TabIndex = 135
        Me.lbl_Scene09.Text = "S01 - Scene 01"
        'lbl_Scene10
        Me.lbl_Scene10.AutoSize = True
        Me.lbl_Scene10.Location = New System.Drawing.Point(12, 263)
        Me.lbl_Scene10.Name = "lbl_Scene10"
        Me.lbl_Scene10.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene10.TabIndex = 136
        Me.lbl_Scene10.Text = "S01 - Scene 01"
        'lbl_Scene20
        Me.lbl_Scene20.AutoSize = True
        Me.lbl_Scene20.Location = New System.Drawing.Point(358, 263)
        Me.lbl_Scene20.Name = "lbl_Scene20"
        Me.lbl_Scene20.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene20.TabIndex = 146
        Me.lbl_Scene20.Text = "S01 - Scene 01"
        'lbl_Scene19
        Me.lbl_Scene19.AutoSize = True
        Me.lbl_Scene19.Location = New System.Drawing.Point(358, 237)
        Me.lbl_Scene19.Name = "lbl_Scene19"
        Me.lbl_Scene19.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene19.TabIndex = 145
        Me.lbl_Scene19.Text = "S01 - Scene 01"
        'lbl_Scene18
        Me.lbl_Scene18.AutoSize = True
        Me.lbl_Scene18.Location = New System.Drawing.Point(358, 211)
        Me.lbl_Scene18.Name = "lbl_Scene18"
        Me.lbl_Scene18.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene18.TabIndex = 144
        Me.lbl_Scene18.Text = "S01 - Scene 01"
        'lbl_Scene17
        Me.lbl_Scene17.AutoSize = True
        Me.lbl_Scene17.Location = New System.Drawing.Point(358, 185)
        Me.lbl_Scene17.Name = "lbl_Scene17"
        Me.lbl_Scene17.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene17.TabIndex = 143
        Me.lbl_Scene17.Text = "S01 - Scene 01"
        'lbl_Scene16
        Me.lbl_Scene16.AutoSize = True
        Me.lbl_Scene16.Location = New System.Drawing.Point(358, 159)
        Me.lbl_Scene16.Name = "lbl_Scene16"
        Me.lbl_Scene16.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene16.TabIndex = 142
        Me.lbl_Scene16.Text = "S01 - Scene 01"
        'lbl_Scene15
        Me.lbl_Scene15.AutoSize = True
        Me.lbl_Scene15.Location = New System.Drawing.Point(358, 133)
        Me.lbl_Scene15.Name = "lbl_Scene15"
        Me.lbl_Scene15.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene15.TabIndex = 141
        Me.lbl_Scene15.Text = "S01 - Scene 01"
        'lbl_Scene14
        Me.lbl_Scene14.AutoSize = True
        Me.lbl_Scene14.Location = New System.Drawing.Point(358, 107)
        Me.lbl_Scene14.Name = "lbl_Scene14"
        Me.lbl_Scene14.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene14.TabIndex = 140
        Me.lbl_Scene14.Text = "S01 - Scene 01"
        'lbl_Scene13
        Me.lbl_Scene13.AutoSize = True
        Me.lbl_Scene13.Location = New System.Drawing.Point(358, 81)
        Me.lbl_Scene13.Name = "lbl_Scene13"
        Me.lbl_Scene13.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene13.TabIndex = 139
        Me.lbl_Scene13.Text = "S01 - Scene 01"
        'lbl_Scene12
        Me.lbl_Scene12.AutoSize = True
        Me.lbl_Scene12.Location = New System.Drawing.Point(358, 55)
        Me.lbl_Scene12.Name = "lbl_Scene12"
        Me.lbl_Scene12.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene12.TabIndex = 138
        Me.lbl_Scene12.Text = "S01 - Scene 01"
        'lbl_Scene11
        Me.lbl_Scene11.AutoSize = True
        Me.lbl_Scene11.Location = New System.Drawing.Point(358, 29)
        Me.lbl_Scene11.Name = "lbl_Scene11"
        Me.lbl_Scene11.Size = New System.Drawing.Size(81, 13)
        Me.lbl_Scene11.TabIndex = 137
        Me.lbl_Scene11.Text = "S01 - Scene 01"
        'cmd_Save
        Me.cmd_Save.Enabled = False
        Me.cmd_Save.Location = New System.Drawing.Point(489, 303)
        Me.cmd_Save.Name = "cmd_Save"
        Me.cmd_Save.Size = New System.Drawing.Size(90, 23)
        Me.cmd_Save.TabIndex = 147
        Me.cmd_Save.Text = "Save Changes"
        Me.cmd_Save.UseVisualStyleBackColor = True
        'cmd_Exit
        Me.cmd_Exit.Location = New System.Drawing.Point(585, 303)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(75, 23)
        Me.cmd_Exit.TabIndex = 148
        Me.cmd_Exit.Text = "Exit"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        'chk_ForceSame
        Me.chk_ForceSame.AutoSize = True
        Me.chk_ForceSame.Location = New System.Drawing.Point(15, 303)
        Me.chk_ForceSame.Name = "chk_ForceSame"
        Me.chk_ForceSame.Size = New System.Drawing.Size(188, 17)
        Me.chk_ForceSame.TabIndex = 149
        Me.chk_ForceSame.Text = "Force all Fade Rates  be the same"
        Me.chk_ForceSame.UseVisualStyleBackColor = True
        'FadeRatesDialog
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(698, 348)
        Me.Controls.Add(Me.chk_ForceSame)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Save)
        Me.Controls.Add(Me.lbl_Scene20)
        Me.Controls.Add(Me.lbl_Scene19)
        Me.Controls.Add(Me.lbl_Scene18)
        Me.Controls.Add(Me.lbl_Scene17)
        Me.Controls.Add(Me.lbl_Scene16)
        Me.Controls.Add(Me.lbl_Scene15)
        Me.Controls.Add(Me.lbl_Scene14)
        Me.Controls.Add(Me.lbl_Scene13)
        Me.Controls.Add(Me.lbl_Scene12)
        Me.Controls.Add(Me.lbl_Scene11)
        Me.Controls.Add(Me.lbl_Scene10)
        Me.Controls.Add(Me.lbl_Scene09)
        Me.Controls.Add(Me.lbl_Scene08)
        Me.Controls.Add(Me.lbl_Scene07)
        Me.Controls.Add(Me.lbl_Scene06)
        Me.Controls.Add(Me.lbl_Scene05)
        Me.Controls.Add(Me.lbl_Scene04)
        Me.Controls.Add(Me.lbl_Scene03)
        Me.Controls.Add(Me.lbl_Scene02)
        Me.Controls.Add(Me.lbl_Scene01)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lbl_Secs20)
        Me.Controls.Add(Me.lbl_Mins20)
        Me.Controls.Add(Me.lbl_Hrs20)
        Me.Controls.Add(Me.nud_Min20)
        Me.Controls.Add(Me.nud_Secs20)
        Me.Controls.Add(Me.nud_Hrs20)
        Me.Controls.Add(Me.lbl_Secs19)
        Me.Controls.Add(Me.lbl_Mins19)
        Me.Controls.Add(Me.lbl_Hrs19)
        Me.Controls.Add(Me.nud_Min19)
        Me.Controls.Add(Me.nud_Secs19)
        Me.Controls.Add(Me.nud_Hrs19)
        Me.Controls.Add(Me.lbl_Secs18)
        Me.Controls.Add(Me.lbl_Mins18)
        Me.Controls.Add(Me.lbl_Hrs18)
        Me.Controls.Add(Me.nud_Min18)
        Me.Controls.Add(Me.nud_Secs18)
        Me.Controls.Add(Me.nud_Hrs18)
        Me.Controls.Add(Me.lbl_Secs17)
        Me.Controls.Add(Me.lbl_Mins17)
        Me.Controls.Add(Me.lbl_Hrs17)
        Me.Controls.Add(Me.nud_Min17)
        Me.Controls.Add(Me.nud_Secs17)
        Me.Controls.Add(Me.nud_Hrs17)
        Me.Controls.Add(Me.lbl_Secs16)
        Me.Controls.Add(Me.lbl_Mins16)
        Me.Controls.Add(Me.lbl_Hrs16)
        Me.Controls.Add(Me.nud_Min16)
        Me.Controls.Add(Me.nud_Secs16)
        Me.Controls.Add(Me.nud_Hrs16)
        Me.Controls.Add(Me.lbl_Secs15)
        Me.Controls.Add(Me.lbl_Mins15)
        Me.Controls.Add(Me.lbl_Hrs15)
        Me.Controls.Add(Me.nud_Min15)
        Me.Controls.Add(Me.nud_Secs15)
        Me.Controls.Add(Me.nud_Hrs15)
        Me.Controls.Add(Me.lbl_Secs14)
        Me.Controls.Add(Me.lbl_Mins14)
        Me.Controls.Add(Me.lbl_Hrs14)
        Me.Controls.Add(Me.nud_Min14)
        Me.Controls.Add(Me.nud_Secs14)
        Me.Controls.Add(Me.nud_Hrs14)
        Me.Controls.Add(Me.lbl_Secs13)
        Me.Controls.Add(Me.lbl_Mins13)
        Me.Controls.Add(Me.lbl_Hrs13)
        Me.Controls.Add(Me.nud_Min13)
        Me.Controls.Add(Me.nud_Secs13)
        Me.Controls.Add(Me.nud_Hrs13)
        Me.Controls.Add(Me.lbl_Secs12)
        Me.Controls.Add(Me.lbl_Mins12)
        Me.Controls.Add(Me.lbl_Hrs12)
        Me.Controls.Add(Me.nud_Min12)
        Me.Controls.Add(Me.nud_Secs12)
        Me.Controls.Add(Me.nud_Hrs12)
        Me.Controls.Add(Me.lbl_Secs11)
        Me.Controls.Add(Me.lbl_Mins11)
        Me.Controls.Add(Me.lbl_Hrs11)
        Me.Controls.Add(Me.nud_Min11)
        Me.Controls.Add(Me.nud_Secs11)
        Me.Controls.Add(Me.nud_Hrs11)
        Me.Controls.Add(Me.lbl_Secs10)
        Me.Controls.Add(Me.lbl_Mins10)
        Me.Controls.Add(Me.lbl_Hrs10)
        Me.Controls.Add(Me.nud_Min10)
        Me.Controls.Add(Me.nud_Secs10)
        Me.Controls.Add(Me.nud_Hrs10)
        Me.Controls.Add(Me.lbl_Secs09)
        Me.Controls.Add(Me.lbl_Mins09)
        Me.Controls.Add(Me.lbl_Hrs09)
        Me.Controls.Add(Me.nud_Min09)
        Me.Controls.Add(Me.nud_Secs09)
        Me.Controls.Add(Me.nud_Hrs09)
        Me.Controls.Add(Me.lbl_Secs08)
        Me.Controls.Add(Me.lbl_Mins08)
        Me.Controls.Add(Me.lbl_Hrs08)
        Me.Controls.Add(Me.nud_Min08)
        Me.Controls.Add(Me.nud_Secs08)
        Me.Controls.Add(Me.nud_Hrs08)
        Me.Controls.Add(Me.lbl_Secs07)
        Me.Controls.Add(Me.lbl_Mins07)
        Me.Controls.Add(Me.lbl_Hrs07)
        Me.Controls.Add(Me.nud_Min07)
        Me.Controls.Add(Me.nud_Secs07)
        Me.Controls.Add(Me.nud_Hrs07)
        Me.Controls.Add(Me.lbl_Secs06)
        Me.Controls.Add(Me.lbl_Mins06)
        Me.Controls.Add(Me.lbl_Hrs06)
        Me.Controls.Add(Me.nud_Min06)
        Me.Controls.Add(Me.nud_Secs06)
        Me.Controls.Add(Me.nud_Hrs06)
        Me.Controls.Add(Me.lbl_Secs05)
        Me.Controls.Add(Me.lbl_Mins05)
        Me.Controls.Add(Me.lbl_Hrs05)
        Me.Controls.Add(Me.nud_Min05)
        Me.Controls.Add(Me.nud_Secs05)
        Me.Controls.Add(Me.nud_Hrs05)
        Me.Controls.Add(Me.lbl_Secs04)
        Me.Controls.Add(Me.lbl_Mins04)
        Me.Controls.Add(Me.lbl_Hrs04)
        Me.Controls.Add(Me.nud_Min04)
        Me.Controls.Add(Me.nud_Secs04)
        Me.Controls.Add(Me.nud_Hrs04)
        Me.Controls.Add(Me.lbl_Secs03)
        Me.Controls.Add(Me.lbl_Mins03)
        Me.Controls.Add(Me.lbl_Hrs03)
        Me.Controls.Add(Me.nud_Min03)
        Me.Controls.Add(Me.nud_Secs03)
        Me.Controls.Add(Me.nud_Hrs03)
        Me.Controls.Add(Me.lbl_Secs02)
        Me.Controls.Add(Me.lbl_Mins02)
        Me.Controls.Add(Me.lbl_Hrs02)
        Me.Controls.Add(Me.nud_Min02)
        Me.Controls.Add(Me.nud_Secs02)
        Me.Controls.Add(Me.nud_Hrs02)
        Me.Controls.Add(Me.lbl_Secs01)
        Me.Controls.Add(Me.lbl_Mins01)
        Me.Controls.Add(Me.lbl_Hrs01)
        Me.Controls.Add(Me.nud_Min01)
        Me.Controls.Add(Me.nud_Secs01)
        Me.Controls.Add(Me.nud_Hrs01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FadeRatesDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Zendarex Systems Ltd. - Fade Rates"
        CType(Me.nud_Min01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Secs11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
