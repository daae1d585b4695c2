Partial Class SceneLinkDialog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_After01 = New System.Windows.Forms.Label
        Me.lbl_Scene01 = New System.Windows.Forms.Label
        Me.lbl_Sec01 = New System.Windows.Forms.Label
        Me.cb_Scene01 = New System.Windows.Forms.ComboBox
        Me.lbl_Min01 = New System.Windows.Forms.Label
        Me.nud_Min01 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs01 = New System.Windows.Forms.Label
        Me.nud_Hrs01 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec01 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After02 = New System.Windows.Forms.Label
        Me.lbl_Scene02 = New System.Windows.Forms.Label
        Me.lbl_Sec02 = New System.Windows.Forms.Label
        Me.cb_Scene02 = New System.Windows.Forms.ComboBox
        Me.lbl_Min02 = New System.Windows.Forms.Label
        Me.nud_Min02 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs02 = New System.Windows.Forms.Label
        Me.nud_Hrs02 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec02 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After03 = New System.Windows.Forms.Label
        Me.lbl_Scene03 = New System.Windows.Forms.Label
        Me.lbl_Sec03 = New System.Windows.Forms.Label
        Me.cb_Scene03 = New System.Windows.Forms.ComboBox
        Me.lbl_Min03 = New System.Windows.Forms.Label
        Me.nud_Min03 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs03 = New System.Windows.Forms.Label
        Me.nud_Hrs03 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec03 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After04 = New System.Windows.Forms.Label
        Me.lbl_Scene04 = New System.Windows.Forms.Label
        Me.lbl_Sec04 = New System.Windows.Forms.Label
        Me.cb_Scene04 = New System.Windows.Forms.ComboBox
        Me.lbl_Min04 = New System.Windows.Forms.Label
        Me.nud_Min04 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs04 = New System.Windows.Forms.Label
        Me.nud_Hrs04 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec04 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After05 = New System.Windows.Forms.Label
        Me.lbl_Scene05 = New System.Windows.Forms.Label
        Me.lbl_Sec05 = New System.Windows.Forms.Label
        Me.cb_Scene05 = New System.Windows.Forms.ComboBox
        Me.lbl_Min05 = New System.Windows.Forms.Label
        Me.nud_Min05 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs05 = New System.Windows.Forms.Label
        Me.nud_Hrs05 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec05 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After06 = New System.Windows.Forms.Label
        Me.lbl_Scene06 = New System.Windows.Forms.Label
        Me.lbl_Sec06 = New System.Windows.Forms.Label
        Me.cb_Scene06 = New System.Windows.Forms.ComboBox
        Me.lbl_Min06 = New System.Windows.Forms.Label
        Me.nud_Min06 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs06 = New System.Windows.Forms.Label
        Me.nud_Hrs06 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec06 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After07 = New System.Windows.Forms.Label
        Me.lbl_Scene07 = New System.Windows.Forms.Label
        Me.lbl_Sec07 = New System.Windows.Forms.Label
        Me.cb_Scene07 = New System.Windows.Forms.ComboBox
        Me.lbl_Min07 = New System.Windows.Forms.Label
        Me.nud_Min07 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs07 = New System.Windows.Forms.Label
        Me.nud_Hrs07 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec07 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After08 = New System.Windows.Forms.Label
        Me.lbl_Scene08 = New System.Windows.Forms.Label
        Me.lbl_Sec08 = New System.Windows.Forms.Label
        Me.cb_Scene08 = New System.Windows.Forms.ComboBox
        Me.lbl_Min08 = New System.Windows.Forms.Label
        Me.nud_Min08 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs08 = New System.Windows.Forms.Label
        Me.nud_Hrs08 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec08 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After09 = New System.Windows.Forms.Label
        Me.lbl_Scene09 = New System.Windows.Forms.Label
        Me.lbl_Sec09 = New System.Windows.Forms.Label
        Me.cb_Scene09 = New System.Windows.Forms.ComboBox
        Me.lbl_Min09 = New System.Windows.Forms.Label
        Me.nud_Min09 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs09 = New System.Windows.Forms.Label
        Me.nud_Hrs09 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec09 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After10 = New System.Windows.Forms.Label
        Me.lbl_Scene10 = New System.Windows.Forms.Label
        Me.cb_Scene10 = New System.Windows.Forms.ComboBox
        Me.lbl_Min10 = New System.Windows.Forms.Label
        Me.nud_Min10 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs10 = New System.Windows.Forms.Label
        Me.nud_Hrs10 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec10 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After19 = New System.Windows.Forms.Label
        Me.lbl_Scene19 = New System.Windows.Forms.Label
        Me.lbl_Sec19 = New System.Windows.Forms.Label
        Me.cb_Scene19 = New System.Windows.Forms.ComboBox
        Me.lbl_Min19 = New System.Windows.Forms.Label
        Me.nud_Min19 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs19 = New System.Windows.Forms.Label
        Me.nud_Hrs19 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec19 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After18 = New System.Windows.Forms.Label
        Me.lbl_Scene18 = New System.Windows.Forms.Label
        Me.lbl_Sec18 = New System.Windows.Forms.Label
        Me.cb_Scene18 = New System.Windows.Forms.ComboBox
        Me.lbl_Min18 = New System.Windows.Forms.Label
        Me.nud_Min18 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs18 = New System.Windows.Forms.Label
        Me.nud_Hrs18 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec18 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After17 = New System.Windows.Forms.Label
        Me.lbl_Scene17 = New System.Windows.Forms.Label
        Me.lbl_Sec17 = New System.Windows.Forms.Label
        Me.cb_Scene17 = New System.Windows.Forms.ComboBox
        Me.lbl_Min17 = New System.Windows.Forms.Label
        Me.nud_Min17 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs17 = New System.Windows.Forms.Label
        Me.nud_Hrs17 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec17 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After16 = New System.Windows.Forms.Label
        Me.lbl_Scene16 = New System.Windows.Forms.Label
        Me.lbl_Sec16 = New System.Windows.Forms.Label
        Me.cb_Scene16 = New System.Windows.Forms.ComboBox
        Me.lbl_Min16 = New System.Windows.Forms.Label
        Me.nud_Min16 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs16 = New System.Windows.Forms.Label
        Me.nud_Hrs16 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec16 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After15 = New System.Windows.Forms.Label
        Me.lbl_Scene15 = New System.Windows.Forms.Label
        Me.lbl_Sec15 = New System.Windows.Forms.Label
        Me.cb_Scene15 = New System.Windows.Forms.ComboBox
        Me.lbl_Min15 = New System.Windows.Forms.Label
        Me.nud_Min15 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs15 = New System.Windows.Forms.Label
        Me.nud_Hrs15 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec15 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After14 = New System.Windows.Forms.Label
        Me.lbl_Scene14 = New System.Windows.Forms.Label
        Me.lbl_Sec14 = New System.Windows.Forms.Label
        Me.cb_Scene14 = New System.Windows.Forms.ComboBox
        Me.lbl_Min14 = New System.Windows.Forms.Label
        Me.nud_Min14 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs14 = New System.Windows.Forms.Label
        Me.nud_Hrs14 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec14 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After13 = New System.Windows.Forms.Label
        Me.lbl_Scene13 = New System.Windows.Forms.Label
        Me.lbl_Sec13 = New System.Windows.Forms.Label
        Me.cb_Scene13 = New System.Windows.Forms.ComboBox
        Me.lbl_Min13 = New System.Windows.Forms.Label
        Me.nud_Min13 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs13 = New System.Windows.Forms.Label
        Me.nud_Hrs13 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec13 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After12 = New System.Windows.Forms.Label
        Me.lbl_Scene12 = New System.Windows.Forms.Label
        Me.lbl_Sec12 = New System.Windows.Forms.Label
        Me.cb_Scene12 = New System.Windows.Forms.ComboBox
        Me.lbl_Min12 = New System.Windows.Forms.Label
        Me.nud_Min12 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs12 = New System.Windows.Forms.Label
        Me.nud_Hrs12 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec12 = New System.Windows.Forms.NumericUpDown
        Me.lbl_After11 = New System.Windows.Forms.Label
        Me.lbl_Scene11 = New System.Windows.Forms.Label
        Me.lbl_Sec11 = New System.Windows.Forms.Label
        Me.cb_Scene11 = New System.Windows.Forms.ComboBox
        Me.lbl_Min11 = New System.Windows.Forms.Label
        Me.nud_Min11 = New System.Windows.Forms.NumericUpDown
        Me.lbl_Hrs11 = New System.Windows.Forms.Label
        Me.nud_Hrs11 = New System.Windows.Forms.NumericUpDown
        Me.nud_Sec11 = New System.Windows.Forms.NumericUpDown
        Me.cmd_Save = New System.Windows.Forms.Button
        Me.cmd_Exit = New System.Windows.Forms.Button
        Me.lbl_Sec10 = New System.Windows.Forms.Label
        CType(Me.nud_Min01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Min11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Hrs11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_Sec11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_After01
        '
        Me.lbl_After01.AutoSize = True
        Me.lbl_After01.Location = New System.Drawing.Point(282, 16)
        Me.lbl_After01.Name = "lbl_After01"
        Me.lbl_After01.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After01.TabIndex = 22
        Me.lbl_After01.Text = "after"
        Me.lbl_After01.Visible = False
        '
        'lbl_Scene01
        '
        Me.lbl_Scene01.Location = New System.Drawing.Point(8, 15)
        Me.lbl_Scene01.Name = "lbl_Scene01"
        Me.lbl_Scene01.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene01.TabIndex = 21
        Me.lbl_Scene01.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec01
        '
        Me.lbl_Sec01.AutoSize = True
        Me.lbl_Sec01.Location = New System.Drawing.Point(498, 16)
        Me.lbl_Sec01.Name = "lbl_Sec01"
        Me.lbl_Sec01.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec01.TabIndex = 20
        Me.lbl_Sec01.Text = "Secs"
        Me.lbl_Sec01.Visible = False
        '
        'cb_Scene01
        '
        Me.cb_Scene01.FormattingEnabled = True
        Me.cb_Scene01.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene01.Location = New System.Drawing.Point(155, 12)
        Me.cb_Scene01.Name = "cb_Scene01"
        Me.cb_Scene01.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene01.TabIndex = 14
        '
        'lbl_Min01
        '
        Me.lbl_Min01.AutoSize = True
        Me.lbl_Min01.Location = New System.Drawing.Point(423, 16)
        Me.lbl_Min01.Name = "lbl_Min01"
        Me.lbl_Min01.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min01.TabIndex = 19
        Me.lbl_Min01.Text = "Mins"
        Me.lbl_Min01.Visible = False
        '
        'nud_Min01
        '
        Me.nud_Min01.Location = New System.Drawing.Point(385, 12)
        Me.nud_Min01.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min01.Name = "nud_Min01"
        Me.nud_Min01.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min01.TabIndex = 17
        Me.nud_Min01.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min01.Visible = False
        '
        'lbl_Hrs01
        '
        Me.lbl_Hrs01.AutoSize = True
        Me.lbl_Hrs01.Location = New System.Drawing.Point(354, 16)
        Me.lbl_Hrs01.Name = "lbl_Hrs01"
        Me.lbl_Hrs01.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs01.TabIndex = 18
        Me.lbl_Hrs01.Text = "Hrs"
        Me.lbl_Hrs01.Visible = False
        '
        'nud_Hrs01
        '
        Me.nud_Hrs01.Location = New System.Drawing.Point(316, 12)
        Me.nud_Hrs01.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs01.Name = "nud_Hrs01"
        Me.nud_Hrs01.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs01.TabIndex = 15
        Me.nud_Hrs01.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs01.Visible = False
        '
        'nud_Sec01
        '
        Me.nud_Sec01.Location = New System.Drawing.Point(460, 12)
        Me.nud_Sec01.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec01.Name = "nud_Sec01"
        Me.nud_Sec01.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec01.TabIndex = 16
        Me.nud_Sec01.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec01.Visible = False
        '
        'lbl_After02
        '
        Me.lbl_After02.AutoSize = True
        Me.lbl_After02.Location = New System.Drawing.Point(282, 38)
        Me.lbl_After02.Name = "lbl_After02"
        Me.lbl_After02.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After02.TabIndex = 31
        Me.lbl_After02.Text = "after"
        Me.lbl_After02.Visible = False
        '
        'lbl_Scene02
        '
        Me.lbl_Scene02.Location = New System.Drawing.Point(8, 37)
        Me.lbl_Scene02.Name = "lbl_Scene02"
        Me.lbl_Scene02.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene02.TabIndex = 30
        Me.lbl_Scene02.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec02
        '
        Me.lbl_Sec02.AutoSize = True
        Me.lbl_Sec02.Location = New System.Drawing.Point(498, 38)
        Me.lbl_Sec02.Name = "lbl_Sec02"
        Me.lbl_Sec02.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec02.TabIndex = 29
        Me.lbl_Sec02.Text = "Secs"
        Me.lbl_Sec02.Visible = False
        '
        'cb_Scene02
        '
        Me.cb_Scene02.FormattingEnabled = True
        Me.cb_Scene02.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene02.Location = New System.Drawing.Point(155, 34)
        Me.cb_Scene02.Name = "cb_Scene02"
        Me.cb_Scene02.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene02.TabIndex = 23
        '
        'lbl_Min02
        '
        Me.lbl_Min02.AutoSize = True
        Me.lbl_Min02.Location = New System.Drawing.Point(423, 38)
        Me.lbl_Min02.Name = "lbl_Min02"
        Me.lbl_Min02.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min02.TabIndex = 28
        Me.lbl_Min02.Text = "Mins"
        Me.lbl_Min02.Visible = False
        '
        'nud_Min02
        '
        Me.nud_Min02.Location = New System.Drawing.Point(385, 34)
        Me.nud_Min02.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min02.Name = "nud_Min02"
        Me.nud_Min02.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min02.TabIndex = 26
        Me.nud_Min02.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min02.Visible = False
        '
        'lbl_Hrs02
        '
        Me.lbl_Hrs02.AutoSize = True
        Me.lbl_Hrs02.Location = New System.Drawing.Point(354, 38)
        Me.lbl_Hrs02.Name = "lbl_Hrs02"
        Me.lbl_Hrs02.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs02.TabIndex = 27
        Me.lbl_Hrs02.Text = "Hrs"
        Me.lbl_Hrs02.Visible = False
        '
        'nud_Hrs02
        '
        Me.nud_Hrs02.Location = New System.Drawing.Point(316, 34)
        Me.nud_Hrs02.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs02.Name = "nud_Hrs02"
        Me.nud_Hrs02.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs02.TabIndex = 24
        Me.nud_Hrs02.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs02.Visible = False
        '
        'nud_Sec02
        '
        Me.nud_Sec02.Location = New System.Drawing.Point(460, 34)
        Me.nud_Sec02.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec02.Name = "nud_Sec02"
        Me.nud_Sec02.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec02.TabIndex = 25
        Me.nud_Sec02.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec02.Visible = False
        '
        'lbl_After03
        '
        Me.lbl_After03.AutoSize = True
        Me.lbl_After03.Location = New System.Drawing.Point(282, 60)
        Me.lbl_After03.Name = "lbl_After03"
        Me.lbl_After03.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After03.TabIndex = 40
        Me.lbl_After03.Text = "after"
        Me.lbl_After03.Visible = False
        '
        'lbl_Scene03
        '
        Me.lbl_Scene03.Location = New System.Drawing.Point(8, 59)
        Me.lbl_Scene03.Name = "lbl_Scene03"
        Me.lbl_Scene03.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene03.TabIndex = 39
        Me.lbl_Scene03.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec03
        '
        Me.lbl_Sec03.AutoSize = True
        Me.lbl_Sec03.Location = New System.Drawing.Point(498, 60)
        Me.lbl_Sec03.Name = "lbl_Sec03"
        Me.lbl_Sec03.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec03.TabIndex = 38
        Me.lbl_Sec03.Text = "Secs"
        Me.lbl_Sec03.Visible = False
        '
        'cb_Scene03
        '
        Me.cb_Scene03.FormattingEnabled = True
        Me.cb_Scene03.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene03.Location = New System.Drawing.Point(155, 56)
        Me.cb_Scene03.Name = "cb_Scene03"
        Me.cb_Scene03.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene03.TabIndex = 32
        '
        'lbl_Min03
        '
        Me.lbl_Min03.AutoSize = True
        Me.lbl_Min03.Location = New System.Drawing.Point(423, 60)
        Me.lbl_Min03.Name = "lbl_Min03"
        Me.lbl_Min03.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min03.TabIndex = 37
        Me.lbl_Min03.Text = "Mins"
        Me.lbl_Min03.Visible = False
        '
        'nud_Min03
        '
        Me.nud_Min03.Location = New System.Drawing.Point(385, 56)
        Me.nud_Min03.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min03.Name = "nud_Min03"
        Me.nud_Min03.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min03.TabIndex = 35
        Me.nud_Min03.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min03.Visible = False
        '
        'lbl_Hrs03
        '
        Me.lbl_Hrs03.AutoSize = True
        Me.lbl_Hrs03.Location = New System.Drawing.Point(354, 60)
        Me.lbl_Hrs03.Name = "lbl_Hrs03"
        Me.lbl_Hrs03.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs03.TabIndex = 36
        Me.lbl_Hrs03.Text = "Hrs"
        Me.lbl_Hrs03.Visible = False
        '
        'nud_Hrs03
        '
        Me.nud_Hrs03.Location = New System.Drawing.Point(316, 56)
        Me.nud_Hrs03.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs03.Name = "nud_Hrs03"
        Me.nud_Hrs03.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs03.TabIndex = 33
        Me.nud_Hrs03.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs03.Visible = False
        '
        'nud_Sec03
        '
        Me.nud_Sec03.Location = New System.Drawing.Point(460, 56)
        Me.nud_Sec03.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec03.Name = "nud_Sec03"
        Me.nud_Sec03.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec03.TabIndex = 34
        Me.nud_Sec03.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec03.Visible = False
        '
        'lbl_After04
        '
        Me.lbl_After04.AutoSize = True
        Me.lbl_After04.Location = New System.Drawing.Point(282, 82)
        Me.lbl_After04.Name = "lbl_After04"
        Me.lbl_After04.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After04.TabIndex = 49
        Me.lbl_After04.Text = "after"
        Me.lbl_After04.Visible = False
        '
        'lbl_Scene04
        '
        Me.lbl_Scene04.Location = New System.Drawing.Point(8, 81)
        Me.lbl_Scene04.Name = "lbl_Scene04"
        Me.lbl_Scene04.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene04.TabIndex = 48
        Me.lbl_Scene04.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec04
        '
        Me.lbl_Sec04.AutoSize = True
        Me.lbl_Sec04.Location = New System.Drawing.Point(498, 82)
        Me.lbl_Sec04.Name = "lbl_Sec04"
        Me.lbl_Sec04.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec04.TabIndex = 47
        Me.lbl_Sec04.Text = "Secs"
        Me.lbl_Sec04.Visible = False
        '
        'cb_Scene04
        '
        Me.cb_Scene04.FormattingEnabled = True
        Me.cb_Scene04.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene04.Location = New System.Drawing.Point(155, 78)
        Me.cb_Scene04.Name = "cb_Scene04"
        Me.cb_Scene04.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene04.TabIndex = 41
        '
        'lbl_Min04
        '
        Me.lbl_Min04.AutoSize = True
        Me.lbl_Min04.Location = New System.Drawing.Point(423, 82)
        Me.lbl_Min04.Name = "lbl_Min04"
        Me.lbl_Min04.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min04.TabIndex = 46
        Me.lbl_Min04.Text = "Mins"
        Me.lbl_Min04.Visible = False
        '
        'nud_Min04
        '
        Me.nud_Min04.Location = New System.Drawing.Point(385, 78)
        Me.nud_Min04.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min04.Name = "nud_Min04"
        Me.nud_Min04.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min04.TabIndex = 44
        Me.nud_Min04.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min04.Visible = False
        '
        'lbl_Hrs04
        '
        Me.lbl_Hrs04.AutoSize = True
        Me.lbl_Hrs04.Location = New System.Drawing.Point(354, 82)
        Me.lbl_Hrs04.Name = "lbl_Hrs04"
        Me.lbl_Hrs04.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs04.TabIndex = 45
        Me.lbl_Hrs04.Text = "Hrs"
        Me.lbl_Hrs04.Visible = False
        '
        'nud_Hrs04
        '
        Me.nud_Hrs04.Location = New System.Drawing.Point(316, 78)
        Me.nud_Hrs04.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs04.Name = "nud_Hrs04"
        Me.nud_Hrs04.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs04.TabIndex = 42
        Me.nud_Hrs04.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs04.Visible = False
        '
        'nud_Sec04
        '
        Me.nud_Sec04.Location = New System.Drawing.Point(460, 78)
        Me.nud_Sec04.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec04.Name = "nud_Sec04"
        Me.nud_Sec04.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec04.TabIndex = 43
        Me.nud_Sec04.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec04.Visible = False
        '
        'lbl_After05
        '
        Me.lbl_After05.AutoSize = True
        Me.lbl_After05.Location = New System.Drawing.Point(282, 104)
        Me.lbl_After05.Name = "lbl_After05"
        Me.lbl_After05.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After05.TabIndex = 58
        Me.lbl_After05.Text = "after"
        Me.lbl_After05.Visible = False
        '
        'lbl_Scene05
        '
        Me.lbl_Scene05.Location = New System.Drawing.Point(8, 103)
        Me.lbl_Scene05.Name = "lbl_Scene05"
        Me.lbl_Scene05.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene05.TabIndex = 57
        Me.lbl_Scene05.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec05
        '
        Me.lbl_Sec05.AutoSize = True
        Me.lbl_Sec05.Location = New System.Drawing.Point(498, 104)
        Me.lbl_Sec05.Name = "lbl_Sec05"
        Me.lbl_Sec05.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec05.TabIndex = 56
        Me.lbl_Sec05.Text = "Secs"
        Me.lbl_Sec05.Visible = False
        '
        'cb_Scene05
        '
        Me.cb_Scene05.FormattingEnabled = True
        Me.cb_Scene05.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene05.Location = New System.Drawing.Point(155, 100)
        Me.cb_Scene05.Name = "cb_Scene05"
        Me.cb_Scene05.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene05.TabIndex = 50
        '
        'lbl_Min05
        '
        Me.lbl_Min05.AutoSize = True
        Me.lbl_Min05.Location = New System.Drawing.Point(423, 104)
        Me.lbl_Min05.Name = "lbl_Min05"
        Me.lbl_Min05.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min05.TabIndex = 55
        Me.lbl_Min05.Text = "Mins"
        Me.lbl_Min05.Visible = False
        '
        'nud_Min05
        '
        Me.nud_Min05.Location = New System.Drawing.Point(385, 100)
        Me.nud_Min05.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min05.Name = "nud_Min05"
        Me.nud_Min05.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min05.TabIndex = 53
        Me.nud_Min05.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min05.Visible = False
        '
        'lbl_Hrs05
        '
        Me.lbl_Hrs05.AutoSize = True
        Me.lbl_Hrs05.Location = New System.Drawing.Point(354, 104)
        Me.lbl_Hrs05.Name = "lbl_Hrs05"
        Me.lbl_Hrs05.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs05.TabIndex = 54
        Me.lbl_Hrs05.Text = "Hrs"
        Me.lbl_Hrs05.Visible = False
        '
        'nud_Hrs05
        '
        Me.nud_Hrs05.Location = New System.Drawing.Point(316, 100)
        Me.nud_Hrs05.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs05.Name = "nud_Hrs05"
        Me.nud_Hrs05.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs05.TabIndex = 51
        Me.nud_Hrs05.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs05.Visible = False
        '
        'nud_Sec05
        '
        Me.nud_Sec05.Location = New System.Drawing.Point(460, 100)
        Me.nud_Sec05.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec05.Name = "nud_Sec05"
        Me.nud_Sec05.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec05.TabIndex = 52
        Me.nud_Sec05.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec05.Visible = False
        '
        'lbl_After06
        '
        Me.lbl_After06.AutoSize = True
        Me.lbl_After06.Location = New System.Drawing.Point(282, 126)
        Me.lbl_After06.Name = "lbl_After06"
        Me.lbl_After06.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After06.TabIndex = 67
        Me.lbl_After06.Text = "after"
        Me.lbl_After06.Visible = False
        '
        'lbl_Scene06
        '
        Me.lbl_Scene06.Location = New System.Drawing.Point(8, 125)
        Me.lbl_Scene06.Name = "lbl_Scene06"
        Me.lbl_Scene06.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene06.TabIndex = 66
        Me.lbl_Scene06.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec06
        '
        Me.lbl_Sec06.AutoSize = True
        Me.lbl_Sec06.Location = New System.Drawing.Point(498, 126)
        Me.lbl_Sec06.Name = "lbl_Sec06"
        Me.lbl_Sec06.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec06.TabIndex = 65
        Me.lbl_Sec06.Text = "Secs"
        Me.lbl_Sec06.Visible = False
        '
        'cb_Scene06
        '
        Me.cb_Scene06.FormattingEnabled = True
        Me.cb_Scene06.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene06.Location = New System.Drawing.Point(155, 122)
        Me.cb_Scene06.Name = "cb_Scene06"
        Me.cb_Scene06.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene06.TabIndex = 59
        '
        'lbl_Min06
        '
        Me.lbl_Min06.AutoSize = True
        Me.lbl_Min06.Location = New System.Drawing.Point(423, 126)
        Me.lbl_Min06.Name = "lbl_Min06"
        Me.lbl_Min06.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min06.TabIndex = 64
        Me.lbl_Min06.Text = "Mins"
        Me.lbl_Min06.Visible = False
        '
        'nud_Min06
        '
        Me.nud_Min06.Location = New System.Drawing.Point(385, 122)
        Me.nud_Min06.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min06.Name = "nud_Min06"
        Me.nud_Min06.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min06.TabIndex = 62
        Me.nud_Min06.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min06.Visible = False
        '
        'lbl_Hrs06
        '
        Me.lbl_Hrs06.AutoSize = True
        Me.lbl_Hrs06.Location = New System.Drawing.Point(354, 126)
        Me.lbl_Hrs06.Name = "lbl_Hrs06"
        Me.lbl_Hrs06.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs06.TabIndex = 63
        Me.lbl_Hrs06.Text = "Hrs"
        Me.lbl_Hrs06.Visible = False
        '
        'nud_Hrs06
        '
        Me.nud_Hrs06.Location = New System.Drawing.Point(316, 122)
        Me.nud_Hrs06.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs06.Name = "nud_Hrs06"
        Me.nud_Hrs06.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs06.TabIndex = 60
        Me.nud_Hrs06.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs06.Visible = False
        '
        'nud_Sec06
        '
        Me.nud_Sec06.Location = New System.Drawing.Point(460, 122)
        Me.nud_Sec06.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec06.Name = "nud_Sec06"
        Me.nud_Sec06.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec06.TabIndex = 61
        Me.nud_Sec06.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec06.Visible = False
        '
        'lbl_After07
        '
        Me.lbl_After07.AutoSize = True
        Me.lbl_After07.Location = New System.Drawing.Point(282, 148)
        Me.lbl_After07.Name = "lbl_After07"
        Me.lbl_After07.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After07.TabIndex = 76
        Me.lbl_After07.Text = "after"
        Me.lbl_After07.Visible = False
        '
        'lbl_Scene07
        '
        Me.lbl_Scene07.Location = New System.Drawing.Point(8, 147)
        Me.lbl_Scene07.Name = "lbl_Scene07"
        Me.lbl_Scene07.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene07.TabIndex = 75
        Me.lbl_Scene07.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec07
        '
        Me.lbl_Sec07.AutoSize = True
        Me.lbl_Sec07.Location = New System.Drawing.Point(498, 148)
        Me.lbl_Sec07.Name = "lbl_Sec07"
        Me.lbl_Sec07.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec07.TabIndex = 74
        Me.lbl_Sec07.Text = "Secs"
        Me.lbl_Sec07.Visible = False
        '
        'cb_Scene07
        '
        Me.cb_Scene07.FormattingEnabled = True
        Me.cb_Scene07.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene07.Location = New System.Drawing.Point(155, 144)
        Me.cb_Scene07.Name = "cb_Scene07"
        Me.cb_Scene07.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene07.TabIndex = 68
        '
        'lbl_Min07
        '
        Me.lbl_Min07.AutoSize = True
        Me.lbl_Min07.Location = New System.Drawing.Point(423, 148)
        Me.lbl_Min07.Name = "lbl_Min07"
        Me.lbl_Min07.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min07.TabIndex = 73
        Me.lbl_Min07.Text = "Mins"
        Me.lbl_Min07.Visible = False
        '
        'nud_Min07
        '
        Me.nud_Min07.Location = New System.Drawing.Point(385, 144)
        Me.nud_Min07.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min07.Name = "nud_Min07"
        Me.nud_Min07.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min07.TabIndex = 71
        Me.nud_Min07.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min07.Visible = False
        '
        'lbl_Hrs07
        '
        Me.lbl_Hrs07.AutoSize = True
        Me.lbl_Hrs07.Location = New System.Drawing.Point(354, 148)
        Me.lbl_Hrs07.Name = "lbl_Hrs07"
        Me.lbl_Hrs07.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs07.TabIndex = 72
        Me.lbl_Hrs07.Text = "Hrs"
        Me.lbl_Hrs07.Visible = False
        '
        'nud_Hrs07
        '
        Me.nud_Hrs07.Location = New System.Drawing.Point(316, 144)
        Me.nud_Hrs07.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs07.Name = "nud_Hrs07"
        Me.nud_Hrs07.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs07.TabIndex = 69
        Me.nud_Hrs07.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs07.Visible = False
        '
        'nud_Sec07
        '
        Me.nud_Sec07.Location = New System.Drawing.Point(460, 144)
        Me.nud_Sec07.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec07.Name = "nud_Sec07"
        Me.nud_Sec07.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec07.TabIndex = 70
        Me.nud_Sec07.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec07.Visible = False
        '
        'lbl_After08
        '
        Me.lbl_After08.AutoSize = True
        Me.lbl_After08.Location = New System.Drawing.Point(282, 170)
        Me.lbl_After08.Name = "lbl_After08"
        Me.lbl_After08.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After08.TabIndex = 85
        Me.lbl_After08.Text = "after"
        Me.lbl_After08.Visible = False
        '
        'lbl_Scene08
        '
        Me.lbl_Scene08.Location = New System.Drawing.Point(8, 169)
        Me.lbl_Scene08.Name = "lbl_Scene08"
        Me.lbl_Scene08.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene08.TabIndex = 84
        Me.lbl_Scene08.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec08
        '
        Me.lbl_Sec08.AutoSize = True
        Me.lbl_Sec08.Location = New System.Drawing.Point(498, 170)
        Me.lbl_Sec08.Name = "lbl_Sec08"
        Me.lbl_Sec08.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec08.TabIndex = 83
        Me.lbl_Sec08.Text = "Secs"
        Me.lbl_Sec08.Visible = False
        '
        'cb_Scene08
        '
        Me.cb_Scene08.FormattingEnabled = True
        Me.cb_Scene08.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene08.Location = New System.Drawing.Point(155, 166)
        Me.cb_Scene08.Name = "cb_Scene08"
        Me.cb_Scene08.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene08.TabIndex = 77
        '
        'lbl_Min08
        '
        Me.lbl_Min08.AutoSize = True
        Me.lbl_Min08.Location = New System.Drawing.Point(423, 170)
        Me.lbl_Min08.Name = "lbl_Min08"
        Me.lbl_Min08.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min08.TabIndex = 82
        Me.lbl_Min08.Text = "Mins"
        Me.lbl_Min08.Visible = False
        '
        'nud_Min08
        '
        Me.nud_Min08.Location = New System.Drawing.Point(385, 166)
        Me.nud_Min08.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min08.Name = "nud_Min08"
        Me.nud_Min08.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min08.TabIndex = 80
        Me.nud_Min08.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min08.Visible = False
        '
        'lbl_Hrs08
        '
        Me.lbl_Hrs08.AutoSize = True
        Me.lbl_Hrs08.Location = New System.Drawing.Point(354, 170)
        Me.lbl_Hrs08.Name = "lbl_Hrs08"
        Me.lbl_Hrs08.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs08.TabIndex = 81
        Me.lbl_Hrs08.Text = "Hrs"
        Me.lbl_Hrs08.Visible = False
        '
        'nud_Hrs08
        '
        Me.nud_Hrs08.Location = New System.Drawing.Point(316, 166)
        Me.nud_Hrs08.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs08.Name = "nud_Hrs08"
        Me.nud_Hrs08.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs08.TabIndex = 78
        Me.nud_Hrs08.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs08.Visible = False
        '
        'nud_Sec08
        '
        Me.nud_Sec08.Location = New System.Drawing.Point(460, 166)
        Me.nud_Sec08.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec08.Name = "nud_Sec08"
        Me.nud_Sec08.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec08.TabIndex = 79
        Me.nud_Sec08.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec08.Visible = False
        '
        'lbl_After09
        '
        Me.lbl_After09.AutoSize = True
        Me.lbl_After09.Location = New System.Drawing.Point(282, 192)
        Me.lbl_After09.Name = "lbl_After09"
        Me.lbl_After09.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After09.TabIndex = 94
        Me.lbl_After09.Text = "after"
        Me.lbl_After09.Visible = False
        '
        'lbl_Scene09
        '
        Me.lbl_Scene09.Location = New System.Drawing.Point(8, 191)
        Me.lbl_Scene09.Name = "lbl_Scene09"
        Me.lbl_Scene09.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene09.TabIndex = 93
        Me.lbl_Scene09.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec09
        '
        Me.lbl_Sec09.AutoSize = True
        Me.lbl_Sec09.Location = New System.Drawing.Point(498, 192)
        Me.lbl_Sec09.Name = "lbl_Sec09"
        Me.lbl_Sec09.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec09.TabIndex = 92
        Me.lbl_Sec09.Text = "Secs"
        Me.lbl_Sec09.Visible = False
        '
        'cb_Scene09
        '
        Me.cb_Scene09.FormattingEnabled = True
        Me.cb_Scene09.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene09.Location = New System.Drawing.Point(155, 188)
        Me.cb_Scene09.Name = "cb_Scene09"
        Me.cb_Scene09.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene09.TabIndex = 86
        '
        'lbl_Min09
        '
        Me.lbl_Min09.AutoSize = True
        Me.lbl_Min09.Location = New System.Drawing.Point(423, 192)
        Me.lbl_Min09.Name = "lbl_Min09"
        Me.lbl_Min09.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min09.TabIndex = 91
        Me.lbl_Min09.Text = "Mins"
        Me.lbl_Min09.Visible = False
        '
        'nud_Min09
        '
        Me.nud_Min09.Location = New System.Drawing.Point(385, 188)
        Me.nud_Min09.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min09.Name = "nud_Min09"
        Me.nud_Min09.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min09.TabIndex = 89
        Me.nud_Min09.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min09.Visible = False
        '
        'lbl_Hrs09
        '
        Me.lbl_Hrs09.AutoSize = True
        Me.lbl_Hrs09.Location = New System.Drawing.Point(354, 192)
        Me.lbl_Hrs09.Name = "lbl_Hrs09"
        Me.lbl_Hrs09.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs09.TabIndex = 90
        Me.lbl_Hrs09.Text = "Hrs"
        Me.lbl_Hrs09.Visible = False
        '
        'nud_Hrs09
        '
        Me.nud_Hrs09.Location = New System.Drawing.Point(316, 188)
        Me.nud_Hrs09.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs09.Name = "nud_Hrs09"
        Me.nud_Hrs09.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs09.TabIndex = 87
        Me.nud_Hrs09.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs09.Visible = False
        '
        'nud_Sec09
        '
        Me.nud_Sec09.Location = New System.Drawing.Point(460, 188)
        Me.nud_Sec09.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec09.Name = "nud_Sec09"
        Me.nud_Sec09.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec09.TabIndex = 88
        Me.nud_Sec09.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec09.Visible = False
        '
        'lbl_After10
        '
        Me.lbl_After10.AutoSize = True
        Me.lbl_After10.Location = New System.Drawing.Point(282, 214)
        Me.lbl_After10.Name = "lbl_After10"
        Me.lbl_After10.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After10.TabIndex = 103
        Me.lbl_After10.Text = "after"
        Me.lbl_After10.Visible = False
        '
        'lbl_Scene10
        '
        Me.lbl_Scene10.Location = New System.Drawing.Point(8, 213)
        Me.lbl_Scene10.Name = "lbl_Scene10"
        Me.lbl_Scene10.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene10.TabIndex = 102
        Me.lbl_Scene10.Text = "S01 - Link Scene to - "
        '
        'cb_Scene10
        '
        Me.cb_Scene10.FormattingEnabled = True
        Me.cb_Scene10.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene10.Location = New System.Drawing.Point(155, 210)
        Me.cb_Scene10.Name = "cb_Scene10"
        Me.cb_Scene10.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene10.TabIndex = 95
        '
        'lbl_Min10
        '
        Me.lbl_Min10.AutoSize = True
        Me.lbl_Min10.Location = New System.Drawing.Point(423, 214)
        Me.lbl_Min10.Name = "lbl_Min10"
        Me.lbl_Min10.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min10.TabIndex = 100
        Me.lbl_Min10.Text = "Mins"
        Me.lbl_Min10.Visible = False
        '
        'nud_Min10
        '
        Me.nud_Min10.Location = New System.Drawing.Point(385, 210)
        Me.nud_Min10.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min10.Name = "nud_Min10"
        Me.nud_Min10.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min10.TabIndex = 98
        Me.nud_Min10.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min10.Visible = False
        '
        'lbl_Hrs10
        '
        Me.lbl_Hrs10.AutoSize = True
        Me.lbl_Hrs10.Location = New System.Drawing.Point(354, 214)
        Me.lbl_Hrs10.Name = "lbl_Hrs10"
        Me.lbl_Hrs10.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs10.TabIndex = 99
        Me.lbl_Hrs10.Text = "Hrs"
        Me.lbl_Hrs10.Visible = False
        '
        'nud_Hrs10
        '
        Me.nud_Hrs10.Location = New System.Drawing.Point(316, 210)
        Me.nud_Hrs10.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs10.Name = "nud_Hrs10"
        Me.nud_Hrs10.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs10.TabIndex = 96
        Me.nud_Hrs10.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs10.Visible = False
        '
        'nud_Sec10
        '
        Me.nud_Sec10.Location = New System.Drawing.Point(460, 210)
        Me.nud_Sec10.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec10.Name = "nud_Sec10"
        Me.nud_Sec10.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec10.TabIndex = 97
        Me.nud_Sec10.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec10.Visible = False
        '
        'lbl_After19
        '
        Me.lbl_After19.AutoSize = True
        Me.lbl_After19.Location = New System.Drawing.Point(282, 412)
        Me.lbl_After19.Name = "lbl_After19"
        Me.lbl_After19.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After19.TabIndex = 202
        Me.lbl_After19.Text = "after"
        Me.lbl_After19.Visible = False
        '
        'lbl_Scene19
        '
        Me.lbl_Scene19.Location = New System.Drawing.Point(8, 411)
        Me.lbl_Scene19.Name = "lbl_Scene19"
        Me.lbl_Scene19.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene19.TabIndex = 201
        Me.lbl_Scene19.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec19
        '
        Me.lbl_Sec19.AutoSize = True
        Me.lbl_Sec19.Location = New System.Drawing.Point(498, 412)
        Me.lbl_Sec19.Name = "lbl_Sec19"
        Me.lbl_Sec19.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec19.TabIndex = 200
        Me.lbl_Sec19.Text = "Secs"
        Me.lbl_Sec19.Visible = False
        '
        'cb_Scene19
        '
        Me.cb_Scene19.FormattingEnabled = True
        Me.cb_Scene19.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene19.Location = New System.Drawing.Point(155, 408)
        Me.cb_Scene19.Name = "cb_Scene19"
        Me.cb_Scene19.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene19.TabIndex = 194
        '
        'lbl_Min19
        '
        Me.lbl_Min19.AutoSize = True
        Me.lbl_Min19.Location = New System.Drawing.Point(423, 412)
        Me.lbl_Min19.Name = "lbl_Min19"
        Me.lbl_Min19.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min19.TabIndex = 199
        Me.lbl_Min19.Text = "Mins"
        Me.lbl_Min19.Visible = False
        '
        'nud_Min19
        '
        Me.nud_Min19.Location = New System.Drawing.Point(385, 408)
        Me.nud_Min19.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min19.Name = "nud_Min19"
        Me.nud_Min19.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min19.TabIndex = 197
        Me.nud_Min19.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min19.Visible = False
        '
        'lbl_Hrs19
        '
        Me.lbl_Hrs19.AutoSize = True
        Me.lbl_Hrs19.Location = New System.Drawing.Point(354, 412)
        Me.lbl_Hrs19.Name = "lbl_Hrs19"
        Me.lbl_Hrs19.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs19.TabIndex = 198
        Me.lbl_Hrs19.Text = "Hrs"
        Me.lbl_Hrs19.Visible = False
        '
        'nud_Hrs19
        '
        Me.nud_Hrs19.Location = New System.Drawing.Point(316, 408)
        Me.nud_Hrs19.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs19.Name = "nud_Hrs19"
        Me.nud_Hrs19.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs19.TabIndex = 195
        Me.nud_Hrs19.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs19.Visible = False
        '
        'nud_Sec19
        '
        Me.nud_Sec19.Location = New System.Drawing.Point(460, 408)
        Me.nud_Sec19.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec19.Name = "nud_Sec19"
        Me.nud_Sec19.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec19.TabIndex = 196
        Me.nud_Sec19.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec19.Visible = False
        '
        'lbl_After18
        '
        Me.lbl_After18.AutoSize = True
        Me.lbl_After18.Location = New System.Drawing.Point(282, 390)
        Me.lbl_After18.Name = "lbl_After18"
        Me.lbl_After18.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After18.TabIndex = 193
        Me.lbl_After18.Text = "after"
        Me.lbl_After18.Visible = False
        '
        'lbl_Scene18
        '
        Me.lbl_Scene18.Location = New System.Drawing.Point(8, 389)
        Me.lbl_Scene18.Name = "lbl_Scene18"
        Me.lbl_Scene18.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene18.TabIndex = 192
        Me.lbl_Scene18.Text = "Off - Link Scene to - "
        '
        'lbl_Sec18
        '
        Me.lbl_Sec18.AutoSize = True
        Me.lbl_Sec18.Location = New System.Drawing.Point(498, 390)
        Me.lbl_Sec18.Name = "lbl_Sec18"
        Me.lbl_Sec18.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec18.TabIndex = 191
        Me.lbl_Sec18.Text = "Secs"
        Me.lbl_Sec18.Visible = False
        '
        'cb_Scene18
        '
        Me.cb_Scene18.FormattingEnabled = True
        Me.cb_Scene18.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene18.Location = New System.Drawing.Point(155, 386)
        Me.cb_Scene18.Name = "cb_Scene18"
        Me.cb_Scene18.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene18.TabIndex = 185
        '
        'lbl_Min18
        '
        Me.lbl_Min18.AutoSize = True
        Me.lbl_Min18.Location = New System.Drawing.Point(423, 390)
        Me.lbl_Min18.Name = "lbl_Min18"
        Me.lbl_Min18.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min18.TabIndex = 190
        Me.lbl_Min18.Text = "Mins"
        Me.lbl_Min18.Visible = False
        '
        'nud_Min18
        '
        Me.nud_Min18.Location = New System.Drawing.Point(385, 386)
        Me.nud_Min18.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min18.Name = "nud_Min18"
        Me.nud_Min18.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min18.TabIndex = 188
        Me.nud_Min18.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min18.Visible = False
        '
        'lbl_Hrs18
        '
        Me.lbl_Hrs18.AutoSize = True
        Me.lbl_Hrs18.Location = New System.Drawing.Point(354, 390)
        Me.lbl_Hrs18.Name = "lbl_Hrs18"
        Me.lbl_Hrs18.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs18.TabIndex = 189
        Me.lbl_Hrs18.Text = "Hrs"
        Me.lbl_Hrs18.Visible = False
        '
        'nud_Hrs18
        '
        Me.nud_Hrs18.Location = New System.Drawing.Point(316, 386)
        Me.nud_Hrs18.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs18.Name = "nud_Hrs18"
        Me.nud_Hrs18.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs18.TabIndex = 186
        Me.nud_Hrs18.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs18.Visible = False
        '
        'nud_Sec18
        '
        Me.nud_Sec18.Location = New System.Drawing.Point(460, 386)
        Me.nud_Sec18.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec18.Name = "nud_Sec18"
        Me.nud_Sec18.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec18.TabIndex = 187
        Me.nud_Sec18.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec18.Visible = False
        '
        'lbl_After17
        '
        Me.lbl_After17.AutoSize = True
        Me.lbl_After17.Location = New System.Drawing.Point(282, 368)
        Me.lbl_After17.Name = "lbl_After17"
        Me.lbl_After17.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After17.TabIndex = 184
        Me.lbl_After17.Text = "after"
        Me.lbl_After17.Visible = False
        '
        'lbl_Scene17
        '
        Me.lbl_Scene17.Location = New System.Drawing.Point(8, 367)
        Me.lbl_Scene17.Name = "lbl_Scene17"
        Me.lbl_Scene17.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene17.TabIndex = 183
        Me.lbl_Scene17.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec17
        '
        Me.lbl_Sec17.AutoSize = True
        Me.lbl_Sec17.Location = New System.Drawing.Point(498, 368)
        Me.lbl_Sec17.Name = "lbl_Sec17"
        Me.lbl_Sec17.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec17.TabIndex = 182
        Me.lbl_Sec17.Text = "Secs"
        Me.lbl_Sec17.Visible = False
        '
        'cb_Scene17
        '
        Me.cb_Scene17.FormattingEnabled = True
        Me.cb_Scene17.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene17.Location = New System.Drawing.Point(155, 364)
        Me.cb_Scene17.Name = "cb_Scene17"
        Me.cb_Scene17.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene17.TabIndex = 176
        '
        'lbl_Min17
        '
        Me.lbl_Min17.AutoSize = True
        Me.lbl_Min17.Location = New System.Drawing.Point(423, 368)
        Me.lbl_Min17.Name = "lbl_Min17"
        Me.lbl_Min17.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min17.TabIndex = 181
        Me.lbl_Min17.Text = "Mins"
        Me.lbl_Min17.Visible = False
        '
        'nud_Min17
        '
        Me.nud_Min17.Location = New System.Drawing.Point(385, 364)
        Me.nud_Min17.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min17.Name = "nud_Min17"
        Me.nud_Min17.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min17.TabIndex = 179
        Me.nud_Min17.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min17.Visible = False
        '
        'lbl_Hrs17
        '
        Me.lbl_Hrs17.AutoSize = True
        Me.lbl_Hrs17.Location = New System.Drawing.Point(354, 368)
        Me.lbl_Hrs17.Name = "lbl_Hrs17"
        Me.lbl_Hrs17.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs17.TabIndex = 180
        Me.lbl_Hrs17.Text = "Hrs"
        Me.lbl_Hrs17.Visible = False
        '
        'nud_Hrs17
        '
        Me.nud_Hrs17.Location = New System.Drawing.Point(316, 364)
        Me.nud_Hrs17.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs17.Name = "nud_Hrs17"
        Me.nud_Hrs17.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs17.TabIndex = 177
        Me.nud_Hrs17.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs17.Visible = False
        '
        'nud_Sec17
        '
        Me.nud_Sec17.Location = New System.Drawing.Point(460, 364)
        Me.nud_Sec17.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec17.Name = "nud_Sec17"
        Me.nud_Sec17.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec17.TabIndex = 178
        Me.nud_Sec17.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec17.Visible = False
        '
        'lbl_After16
        '
        Me.lbl_After16.AutoSize = True
        Me.lbl_After16.Location = New System.Drawing.Point(282, 346)
        Me.lbl_After16.Name = "lbl_After16"
        Me.lbl_After16.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After16.TabIndex = 175
        Me.lbl_After16.Text = "after"
        Me.lbl_After16.Visible = False
        '
        'lbl_Scene16
        '
        Me.lbl_Scene16.Location = New System.Drawing.Point(8, 345)
        Me.lbl_Scene16.Name = "lbl_Scene16"
        Me.lbl_Scene16.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene16.TabIndex = 174
        Me.lbl_Scene16.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec16
        '
        Me.lbl_Sec16.AutoSize = True
        Me.lbl_Sec16.Location = New System.Drawing.Point(498, 346)
        Me.lbl_Sec16.Name = "lbl_Sec16"
        Me.lbl_Sec16.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec16.TabIndex = 173
        Me.lbl_Sec16.Text = "Secs"
        Me.lbl_Sec16.Visible = False
        '
        'cb_Scene16
        '
        Me.cb_Scene16.FormattingEnabled = True
        Me.cb_Scene16.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene16.Location = New System.Drawing.Point(155, 342)
        Me.cb_Scene16.Name = "cb_Scene16"
        Me.cb_Scene16.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene16.TabIndex = 167
        '
        'lbl_Min16
        '
        Me.lbl_Min16.AutoSize = True
        Me.lbl_Min16.Location = New System.Drawing.Point(423, 346)
        Me.lbl_Min16.Name = "lbl_Min16"
        Me.lbl_Min16.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min16.TabIndex = 172
        Me.lbl_Min16.Text = "Mins"
        Me.lbl_Min16.Visible = False
        '
        'nud_Min16
        '
        Me.nud_Min16.Location = New System.Drawing.Point(385, 342)
        Me.nud_Min16.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min16.Name = "nud_Min16"
        Me.nud_Min16.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min16.TabIndex = 170
        Me.nud_Min16.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min16.Visible = False
        '
        'lbl_Hrs16
        '
        Me.lbl_Hrs16.AutoSize = True
        Me.lbl_Hrs16.Location = New System.Drawing.Point(354, 346)
        Me.lbl_Hrs16.Name = "lbl_Hrs16"
        Me.lbl_Hrs16.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs16.TabIndex = 171
        Me.lbl_Hrs16.Text = "Hrs"
        Me.lbl_Hrs16.Visible = False
        '
        'nud_Hrs16
        '
        Me.nud_Hrs16.Location = New System.Drawing.Point(316, 342)
        Me.nud_Hrs16.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs16.Name = "nud_Hrs16"
        Me.nud_Hrs16.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs16.TabIndex = 168
        Me.nud_Hrs16.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs16.Visible = False
        '
        'nud_Sec16
        '
        Me.nud_Sec16.Location = New System.Drawing.Point(460, 342)
        Me.nud_Sec16.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec16.Name = "nud_Sec16"
        Me.nud_Sec16.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec16.TabIndex = 169
        Me.nud_Sec16.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec16.Visible = False
        '
        'lbl_After15
        '
        Me.lbl_After15.AutoSize = True
        Me.lbl_After15.Location = New System.Drawing.Point(282, 324)
        Me.lbl_After15.Name = "lbl_After15"
        Me.lbl_After15.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After15.TabIndex = 166
        Me.lbl_After15.Text = "after"
        Me.lbl_After15.Visible = False
        '
        'lbl_Scene15
        '
        Me.lbl_Scene15.Location = New System.Drawing.Point(8, 323)
        Me.lbl_Scene15.Name = "lbl_Scene15"
        Me.lbl_Scene15.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene15.TabIndex = 165
        Me.lbl_Scene15.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec15
        '
        Me.lbl_Sec15.AutoSize = True
        Me.lbl_Sec15.Location = New System.Drawing.Point(498, 324)
        Me.lbl_Sec15.Name = "lbl_Sec15"
        Me.lbl_Sec15.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec15.TabIndex = 164
        Me.lbl_Sec15.Text = "Secs"
        Me.lbl_Sec15.Visible = False
        '
        'cb_Scene15
        '
        Me.cb_Scene15.FormattingEnabled = True
        Me.cb_Scene15.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene15.Location = New System.Drawing.Point(155, 320)
        Me.cb_Scene15.Name = "cb_Scene15"
        Me.cb_Scene15.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene15.TabIndex = 158
        '
        'lbl_Min15
        '
        Me.lbl_Min15.AutoSize = True
        Me.lbl_Min15.Location = New System.Drawing.Point(423, 324)
        Me.lbl_Min15.Name = "lbl_Min15"
        Me.lbl_Min15.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min15.TabIndex = 163
        Me.lbl_Min15.Text = "Mins"
        Me.lbl_Min15.Visible = False
        '
        'nud_Min15
        '
        Me.nud_Min15.Location = New System.Drawing.Point(385, 320)
        Me.nud_Min15.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min15.Name = "nud_Min15"
        Me.nud_Min15.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min15.TabIndex = 161
        Me.nud_Min15.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min15.Visible = False
        '
        'lbl_Hrs15
        '
        Me.lbl_Hrs15.AutoSize = True
        Me.lbl_Hrs15.Location = New System.Drawing.Point(354, 324)
        Me.lbl_Hrs15.Name = "lbl_Hrs15"
        Me.lbl_Hrs15.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs15.TabIndex = 162
        Me.lbl_Hrs15.Text = "Hrs"
        Me.lbl_Hrs15.Visible = False
        '
        'nud_Hrs15
        '
        Me.nud_Hrs15.Location = New System.Drawing.Point(316, 320)
        Me.nud_Hrs15.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs15.Name = "nud_Hrs15"
        Me.nud_Hrs15.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs15.TabIndex = 159
        Me.nud_Hrs15.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs15.Visible = False
        '
        'nud_Sec15
        '
        Me.nud_Sec15.Location = New System.Drawing.Point(460, 320)
        Me.nud_Sec15.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec15.Name = "nud_Sec15"
        Me.nud_Sec15.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec15.TabIndex = 160
        Me.nud_Sec15.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec15.Visible = False
        '
        'lbl_After14
        '
        Me.lbl_After14.AutoSize = True
        Me.lbl_After14.Location = New System.Drawing.Point(282, 302)
        Me.lbl_After14.Name = "lbl_After14"
        Me.lbl_After14.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After14.TabIndex = 157
        Me.lbl_After14.Text = "after"
        Me.lbl_After14.Visible = False
        '
        'lbl_Scene14
        '
        Me.lbl_Scene14.Location = New System.Drawing.Point(8, 301)
        Me.lbl_Scene14.Name = "lbl_Scene14"
        Me.lbl_Scene14.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene14.TabIndex = 156
        Me.lbl_Scene14.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec14
        '
        Me.lbl_Sec14.AutoSize = True
        Me.lbl_Sec14.Location = New System.Drawing.Point(498, 302)
        Me.lbl_Sec14.Name = "lbl_Sec14"
        Me.lbl_Sec14.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec14.TabIndex = 155
        Me.lbl_Sec14.Text = "Secs"
        Me.lbl_Sec14.Visible = False
        '
        'cb_Scene14
        '
        Me.cb_Scene14.FormattingEnabled = True
        Me.cb_Scene14.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene14.Location = New System.Drawing.Point(155, 298)
        Me.cb_Scene14.Name = "cb_Scene14"
        Me.cb_Scene14.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene14.TabIndex = 149
        '
        'lbl_Min14
        '
        Me.lbl_Min14.AutoSize = True
        Me.lbl_Min14.Location = New System.Drawing.Point(423, 302)
        Me.lbl_Min14.Name = "lbl_Min14"
        Me.lbl_Min14.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min14.TabIndex = 154
        Me.lbl_Min14.Text = "Mins"
        Me.lbl_Min14.Visible = False
        '
        'nud_Min14
        '
        Me.nud_Min14.Location = New System.Drawing.Point(385, 298)
        Me.nud_Min14.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min14.Name = "nud_Min14"
        Me.nud_Min14.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min14.TabIndex = 152
        Me.nud_Min14.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min14.Visible = False
        '
        'lbl_Hrs14
        '
        Me.lbl_Hrs14.AutoSize = True
        Me.lbl_Hrs14.Location = New System.Drawing.Point(354, 302)
        Me.lbl_Hrs14.Name = "lbl_Hrs14"
        Me.lbl_Hrs14.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs14.TabIndex = 153
        Me.lbl_Hrs14.Text = "Hrs"
        Me.lbl_Hrs14.Visible = False
        '
        'nud_Hrs14
        '
        Me.nud_Hrs14.Location = New System.Drawing.Point(316, 298)
        Me.nud_Hrs14.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs14.Name = "nud_Hrs14"
        Me.nud_Hrs14.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs14.TabIndex = 150
        Me.nud_Hrs14.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs14.Visible = False
        '
        'nud_Sec14
        '
        Me.nud_Sec14.Location = New System.Drawing.Point(460, 298)
        Me.nud_Sec14.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec14.Name = "nud_Sec14"
        Me.nud_Sec14.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec14.TabIndex = 151
        Me.nud_Sec14.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec14.Visible = False
        '
        'lbl_After13
        '
        Me.lbl_After13.AutoSize = True
        Me.lbl_After13.Location = New System.Drawing.Point(282, 280)
        Me.lbl_After13.Name = "lbl_After13"
        Me.lbl_After13.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After13.TabIndex = 148
        Me.lbl_After13.Text = "after"
        Me.lbl_After13.Visible = False
        '
        'lbl_Scene13
        '
        Me.lbl_Scene13.Location = New System.Drawing.Point(8, 279)
        Me.lbl_Scene13.Name = "lbl_Scene13"
        Me.lbl_Scene13.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene13.TabIndex = 147
        Me.lbl_Scene13.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec13
        '
        Me.lbl_Sec13.AutoSize = True
        Me.lbl_Sec13.Location = New System.Drawing.Point(498, 280)
        Me.lbl_Sec13.Name = "lbl_Sec13"
        Me.lbl_Sec13.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec13.TabIndex = 146
        Me.lbl_Sec13.Text = "Secs"
        Me.lbl_Sec13.Visible = False
        '
        'cb_Scene13
        '
        Me.cb_Scene13.FormattingEnabled = True
        Me.cb_Scene13.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene13.Location = New System.Drawing.Point(155, 276)
        Me.cb_Scene13.Name = "cb_Scene13"
        Me.cb_Scene13.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene13.TabIndex = 140
        '
        'lbl_Min13
        '
        Me.lbl_Min13.AutoSize = True
        Me.lbl_Min13.Location = New System.Drawing.Point(423, 280)
        Me.lbl_Min13.Name = "lbl_Min13"
        Me.lbl_Min13.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min13.TabIndex = 145
        Me.lbl_Min13.Text = "Mins"
        Me.lbl_Min13.Visible = False
        '
        'nud_Min13
        '
        Me.nud_Min13.Location = New System.Drawing.Point(385, 276)
        Me.nud_Min13.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min13.Name = "nud_Min13"
        Me.nud_Min13.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min13.TabIndex = 143
        Me.nud_Min13.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min13.Visible = False
        '
        'lbl_Hrs13
        '
        Me.lbl_Hrs13.AutoSize = True
        Me.lbl_Hrs13.Location = New System.Drawing.Point(354, 280)
        Me.lbl_Hrs13.Name = "lbl_Hrs13"
        Me.lbl_Hrs13.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs13.TabIndex = 144
        Me.lbl_Hrs13.Text = "Hrs"
        Me.lbl_Hrs13.Visible = False
        '
        'nud_Hrs13
        '
        Me.nud_Hrs13.Location = New System.Drawing.Point(316, 276)
        Me.nud_Hrs13.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs13.Name = "nud_Hrs13"
        Me.nud_Hrs13.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs13.TabIndex = 141
        Me.nud_Hrs13.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs13.Visible = False
        '
        'nud_Sec13
        '
        Me.nud_Sec13.Location = New System.Drawing.Point(460, 276)
        Me.nud_Sec13.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec13.Name = "nud_Sec13"
        Me.nud_Sec13.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec13.TabIndex = 142
        Me.nud_Sec13.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec13.Visible = False
        '
        'lbl_After12
        '
        Me.lbl_After12.AutoSize = True
        Me.lbl_After12.Location = New System.Drawing.Point(282, 258)
        Me.lbl_After12.Name = "lbl_After12"
        Me.lbl_After12.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After12.TabIndex = 139
        Me.lbl_After12.Text = "after"
        Me.lbl_After12.Visible = False
        '
        'lbl_Scene12
        '
        Me.lbl_Scene12.Location = New System.Drawing.Point(8, 257)
        Me.lbl_Scene12.Name = "lbl_Scene12"
        Me.lbl_Scene12.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene12.TabIndex = 138
        Me.lbl_Scene12.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec12
        '
        Me.lbl_Sec12.AutoSize = True
        Me.lbl_Sec12.Location = New System.Drawing.Point(498, 258)
        Me.lbl_Sec12.Name = "lbl_Sec12"
        Me.lbl_Sec12.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec12.TabIndex = 137
        Me.lbl_Sec12.Text = "Secs"
        Me.lbl_Sec12.Visible = False
        '
        'cb_Scene12
        '
        Me.cb_Scene12.FormattingEnabled = True
        Me.cb_Scene12.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene12.Location = New System.Drawing.Point(155, 254)
        Me.cb_Scene12.Name = "cb_Scene12"
        Me.cb_Scene12.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene12.TabIndex = 131
        '
        'lbl_Min12
        '
        Me.lbl_Min12.AutoSize = True
        Me.lbl_Min12.Location = New System.Drawing.Point(423, 258)
        Me.lbl_Min12.Name = "lbl_Min12"
        Me.lbl_Min12.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min12.TabIndex = 136
        Me.lbl_Min12.Text = "Mins"
        Me.lbl_Min12.Visible = False
        '
        'nud_Min12
        '
        Me.nud_Min12.Location = New System.Drawing.Point(385, 254)
        Me.nud_Min12.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min12.Name = "nud_Min12"
        Me.nud_Min12.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min12.TabIndex = 134
        Me.nud_Min12.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min12.Visible = False
        '
        'lbl_Hrs12
        '
        Me.lbl_Hrs12.AutoSize = True
        Me.lbl_Hrs12.Location = New System.Drawing.Point(354, 258)
        Me.lbl_Hrs12.Name = "lbl_Hrs12"
        Me.lbl_Hrs12.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs12.TabIndex = 135
        Me.lbl_Hrs12.Text = "Hrs"
        Me.lbl_Hrs12.Visible = False
        '
        'nud_Hrs12
        '
        Me.nud_Hrs12.Location = New System.Drawing.Point(316, 254)
        Me.nud_Hrs12.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs12.Name = "nud_Hrs12"
        Me.nud_Hrs12.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs12.TabIndex = 132
        Me.nud_Hrs12.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs12.Visible = False
        '
        'nud_Sec12
        '
        Me.nud_Sec12.Location = New System.Drawing.Point(460, 254)
        Me.nud_Sec12.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec12.Name = "nud_Sec12"
        Me.nud_Sec12.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec12.TabIndex = 133
        Me.nud_Sec12.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec12.Visible = False
        '
        'lbl_After11
        '
        Me.lbl_After11.AutoSize = True
        Me.lbl_After11.Location = New System.Drawing.Point(282, 236)
        Me.lbl_After11.Name = "lbl_After11"
        Me.lbl_After11.Size = New System.Drawing.Size(28, 13)
        Me.lbl_After11.TabIndex = 130
        Me.lbl_After11.Text = "after"
        Me.lbl_After11.Visible = False
        '
        'lbl_Scene11
        '
        Me.lbl_Scene11.Location = New System.Drawing.Point(8, 235)
        Me.lbl_Scene11.Name = "lbl_Scene11"
        Me.lbl_Scene11.Size = New System.Drawing.Size(140, 13)
        Me.lbl_Scene11.TabIndex = 129
        Me.lbl_Scene11.Text = "S01 - Link Scene to - "
        '
        'lbl_Sec11
        '
        Me.lbl_Sec11.AutoSize = True
        Me.lbl_Sec11.Location = New System.Drawing.Point(498, 236)
        Me.lbl_Sec11.Name = "lbl_Sec11"
        Me.lbl_Sec11.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec11.TabIndex = 128
        Me.lbl_Sec11.Text = "Secs"
        Me.lbl_Sec11.Visible = False
        '
        'cb_Scene11
        '
        Me.cb_Scene11.FormattingEnabled = True
        Me.cb_Scene11.Items.AddRange(New Object() {"No Link", "Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene 19", "Scene 20"})
        Me.cb_Scene11.Location = New System.Drawing.Point(155, 232)
        Me.cb_Scene11.Name = "cb_Scene11"
        Me.cb_Scene11.Size = New System.Drawing.Size(121, 21)
        Me.cb_Scene11.TabIndex = 122
        '
        'lbl_Min11
        '
        Me.lbl_Min11.AutoSize = True
        Me.lbl_Min11.Location = New System.Drawing.Point(423, 236)
        Me.lbl_Min11.Name = "lbl_Min11"
        Me.lbl_Min11.Size = New System.Drawing.Size(29, 13)
        Me.lbl_Min11.TabIndex = 127
        Me.lbl_Min11.Text = "Mins"
        Me.lbl_Min11.Visible = False
        '
        'nud_Min11
        '
        Me.nud_Min11.Location = New System.Drawing.Point(385, 232)
        Me.nud_Min11.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Min11.Name = "nud_Min11"
        Me.nud_Min11.Size = New System.Drawing.Size(38, 20)
        Me.nud_Min11.TabIndex = 125
        Me.nud_Min11.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Min11.Visible = False
        '
        'lbl_Hrs11
        '
        Me.lbl_Hrs11.AutoSize = True
        Me.lbl_Hrs11.Location = New System.Drawing.Point(354, 236)
        Me.lbl_Hrs11.Name = "lbl_Hrs11"
        Me.lbl_Hrs11.Size = New System.Drawing.Size(23, 13)
        Me.lbl_Hrs11.TabIndex = 126
        Me.lbl_Hrs11.Text = "Hrs"
        Me.lbl_Hrs11.Visible = False
        '
        'nud_Hrs11
        '
        Me.nud_Hrs11.Location = New System.Drawing.Point(316, 232)
        Me.nud_Hrs11.Maximum = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs11.Name = "nud_Hrs11"
        Me.nud_Hrs11.Size = New System.Drawing.Size(38, 20)
        Me.nud_Hrs11.TabIndex = 123
        Me.nud_Hrs11.Value = New Decimal(New Integer() {17, 0, 0, 0})
        Me.nud_Hrs11.Visible = False
        '
        'nud_Sec11
        '
        Me.nud_Sec11.Location = New System.Drawing.Point(460, 232)
        Me.nud_Sec11.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_Sec11.Name = "nud_Sec11"
        Me.nud_Sec11.Size = New System.Drawing.Size(38, 20)
        Me.nud_Sec11.TabIndex = 124
        Me.nud_Sec11.Value = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nud_Sec11.Visible = False
        '
        'cmd_Save
        '
        Me.cmd_Save.Enabled = False
        Me.cmd_Save.Location = New System.Drawing.Point(311, 447)
        Me.cmd_Save.Name = "cmd_Save"
        Me.cmd_Save.Size = New System.Drawing.Size(112, 23)
        Me.cmd_Save.TabIndex = 231
        Me.cmd_Save.Text = "Save Changes"
        Me.cmd_Save.UseVisualStyleBackColor = True
        '
        'cmd_Exit
        '
        Me.cmd_Exit.Location = New System.Drawing.Point(423, 447)
        Me.cmd_Exit.Name = "cmd_Exit"
        Me.cmd_Exit.Size = New System.Drawing.Size(75, 23)
        Me.cmd_Exit.TabIndex = 232
        Me.cmd_Exit.Text = "Exit"
        Me.cmd_Exit.UseVisualStyleBackColor = True
        '
        'lbl_Sec10
        '
        Me.lbl_Sec10.AutoSize = True
        Me.lbl_Sec10.Location = New System.Drawing.Point(498, 214)
        Me.lbl_Sec10.Name = "lbl_Sec10"
        Me.lbl_Sec10.Size = New System.Drawing.Size(31, 13)
        Me.lbl_Sec10.TabIndex = 101
        Me.lbl_Sec10.Text = "Secs"
        Me.lbl_Sec10.Visible = False
        '
        'SceneLinkDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(574, 482)
        Me.Controls.Add(Me.cmd_Exit)
        Me.Controls.Add(Me.cmd_Save)
        Me.Controls.Add(Me.lbl_After19)
        Me.Controls.Add(Me.lbl_Scene19)
        Me.Controls.Add(Me.lbl_Sec19)
        Me.Controls.Add(Me.cb_Scene19)
        Me.Controls.Add(Me.lbl_Min19)
        Me.Controls.Add(Me.nud_Min19)
        Me.Controls.Add(Me.lbl_Hrs19)
        Me.Controls.Add(Me.nud_Hrs19)
        Me.Controls.Add(Me.nud_Sec19)
        Me.Controls.Add(Me.lbl_After18)
        Me.Controls.Add(Me.lbl_Scene18)
        Me.Controls.Add(Me.lbl_Sec18)
        Me.Controls.Add(Me.cb_Scene18)
        Me.Controls.Add(Me.lbl_Min18)
        Me.Controls.Add(Me.nud_Min18)
        Me.Controls.Add(Me.lbl_Hrs18)
        Me.Controls.Add(Me.nud_Hrs18)
        Me.Controls.Add(Me.nud_Sec18)
        Me.Controls.Add(Me.lbl_After17)
        Me.Controls.Add(Me.lbl_Scene17)
        Me.Controls.Add(Me.lbl_Sec17)
        Me.Controls.Add(Me.cb_Scene17)
        Me.Controls.Add(Me.lbl_Min17)
        Me.Controls.Add(Me.nud_Min17)
        Me.Controls.Add(Me.lbl_Hrs17)
        Me.Controls.Add(Me.nud_Hrs17)
        Me.Controls.Add(Me.nud_Sec17)
        Me.Controls.Add(Me.lbl_After16)
        Me.Controls.Add(Me.lbl_Scene16)
        Me.Controls.Add(Me.lbl_Sec16)
        Me.Controls.Add(Me.cb_Scene16)
        Me.Controls.Add(Me.lbl_Min16)
        Me.Controls.Add(Me.nud_Min16)
        Me.Controls.Add(Me.lbl_Hrs16)
        Me.Controls.Add(Me.nud_Hrs16)
        Me.Controls.Add(Me.nud_Sec16)
        Me.Controls.Add(Me.lbl_After15)
        Me.Controls.Add(Me.lbl_Scene15)
        Me.Controls.Add(Me.lbl_Sec15)
        Me.Controls.Add(Me.cb_Scene15)
        Me.Controls.Add(Me.lbl_Min15)
        Me.Controls.Add(Me.nud_Min15)
        Me.Controls.Add(Me.lbl_Hrs15)
        Me.Controls.Add(Me.nud_Hrs15)
        Me.Controls.Add(Me.nud_Sec15)
        Me.Controls.Add(Me.lbl_After14)
        Me.Controls.Add(Me.lbl_Scene14)
        Me.Controls.Add(Me.lbl_Sec14)
        Me.Controls.Add(Me.cb_Scene14)
        Me.Controls.Add(Me.lbl_Min14)
        Me.Controls.Add(Me.nud_Min14)
        Me.Controls.Add(Me.lbl_Hrs14)
        Me.Controls.Add(Me.nud_Hrs14)
        Me.Controls.Add(Me.nud_Sec14)
        Me.Controls.Add(Me.lbl_After13)
        Me.Controls.Add(Me.lbl_Scene13)
        Me.Controls.Add(Me.lbl_Sec13)
        Me.Controls.Add(Me.cb_Scene13)
        Me.Controls.Add(Me.lbl_Min13)
        Me.Controls.Add(Me.nud_Min13)
        Me.Controls.Add(Me.lbl_Hrs13)
        Me.Controls.Add(Me.nud_Hrs13)
        Me.Controls.Add(Me.nud_Sec13)
        Me.Controls.Add(Me.lbl_After12)
        Me.Controls.Add(Me.lbl_Scene12)
        Me.Controls.Add(Me.lbl_Sec12)
        Me.Controls.Add(Me.cb_Scene12)
        Me.Controls.Add(Me.lbl_Min12)
        Me.Controls.Add(Me.nud_Min12)
        Me.Controls.Add(Me.lbl_Hrs12)
        Me.Controls.Add(Me.nud_Hrs12)
        Me.Controls.Add(Me.nud_Sec12)
        Me.Controls.Add(Me.lbl_After11)
        Me.Controls.Add(Me.lbl_Scene11)
        Me.Controls.Add(Me.lbl_Sec11)
        Me.Controls.Add(Me.cb_Scene11)
        Me.Controls.Add(Me.lbl_Min11)
        Me.Controls.Add(Me.nud_Min11)
        Me.Controls.Add(Me.lbl_Hrs11)
        Me.Controls.Add(Me.nud_Hrs11)
        Me.Controls.Add(Me.nud_Sec11)
        Me.Controls.Add(Me.lbl_After10)
        Me.Controls.Add(Me.lbl_Scene10)
        Me.Controls.Add(Me.lbl_Sec10)
        Me.Controls.Add(Me.cb_Scene10)
        Me.Controls.Add(Me.lbl_Min10)
        Me.Controls.Add(Me.nud_Min10)
        Me.Controls.Add(Me.lbl_Hrs10)
        Me.Controls.Add(Me.nud_Hrs10)
        Me.Controls.Add(Me.nud_Sec10)
        Me.Controls.Add(Me.lbl_After09)
        Me.Controls.Add(Me.lbl_Scene09)
        Me.Controls.Add(Me.lbl_Sec09)
        Me.Controls.Add(Me.cb_Scene09)
        Me.Controls.Add(Me.lbl_Min09)
        Me.Controls.Add(Me.nud_Min09)
        Me.Controls.Add(Me.lbl_Hrs09)
        Me.Controls.Add(Me.nud_Hrs09)
        Me.Controls.Add(Me.nud_Sec09)
        Me.Controls.Add(Me.lbl_After08)
        Me.Controls.Add(Me.lbl_Scene08)
        Me.Controls.Add(Me.lbl_Sec08)
        Me.Controls.Add(Me.cb_Scene08)
        Me.Controls.Add(Me.lbl_Min08)
        Me.Controls.Add(Me.nud_Min08)
        Me.Controls.Add(Me.lbl_Hrs08)
        Me.Controls.Add(Me.nud_Hrs08)
        Me.Controls.Add(Me.nud_Sec08)
        Me.Controls.Add(Me.lbl_After07)
        Me.Controls.Add(Me.lbl_Scene07)
        Me.Controls.Add(Me.lbl_Sec07)
        Me.Controls.Add(Me.cb_Scene07)
        Me.Controls.Add(Me.lbl_Min07)
        Me.Controls.Add(Me.nud_Min07)
        Me.Controls.Add(Me.lbl_Hrs07)
        Me.Controls.Add(Me.nud_Hrs07)
        Me.Controls.Add(Me.nud_Sec07)
        Me.Controls.Add(Me.lbl_After06)
        Me.Controls.Add(Me.lbl_Scene06)
        Me.Controls.Add(Me.lbl_Sec06)
        Me.Controls.Add(Me.cb_Scene06)
        Me.Controls.Add(Me.lbl_Min06)
        Me.Controls.Add(Me.nud_Min06)
        Me.Controls.Add(Me.lbl_Hrs06)
        Me.Controls.Add(Me.nud_Hrs06)
        Me.Controls.Add(Me.nud_Sec06)
        Me.Controls.Add(Me.lbl_After05)
        Me.Controls.Add(Me.lbl_Scene05)
        Me.Controls.Add(Me.lbl_Sec05)
        Me.Controls.Add(Me.cb_Scene05)
        Me.Controls.Add(Me.lbl_Min05)
        Me.Controls.Add(Me.nud_Min05)
        Me.Controls.Add(Me.lbl_Hrs05)
        Me.Controls.Add(Me.nud_Hrs05)
        Me.Controls.Add(Me.nud_Sec05)
        Me.Controls.Add(Me.lbl_After04)
        Me.Controls.Add(Me.lbl_Scene04)
        Me.Controls.Add(Me.lbl_Sec04)
        Me.Controls.Add(Me.cb_Scene04)
        Me.Controls.Add(Me.lbl_Min04)
        Me.Controls.Add(Me.nud_Min04)
        Me.Controls.Add(Me.lbl_Hrs04)
        Me.Controls.Add(Me.nud_Hrs04)
        Me.Controls.Add(Me.nud_Sec04)
        Me.Controls.Add(Me.lbl_After03)
        Me.Controls.Add(Me.lbl_Scene03)
        Me.Controls.Add(Me.lbl_Sec03)
        Me.Controls.Add(Me.cb_Scene03)
        Me.Controls.Add(Me.lbl_Min03)
        Me.Controls.Add(Me.nud_Min03)
        Me.Controls.Add(Me.lbl_Hrs03)
        Me.Controls.Add(Me.nud_Hrs03)
        Me.Controls.Add(Me.nud_Sec03)
        Me.Controls.Add(Me.lbl_After02)
        Me.Controls.Add(Me.lbl_Scene02)
        Me.Controls.Add(Me.lbl_Sec02)
        Me.Controls.Add(Me.cb_Scene02)
        Me.Controls.Add(Me.lbl_Min02)
        Me.Controls.Add(Me.nud_Min02)
        Me.Controls.Add(Me.lbl_Hrs02)
        Me.Controls.Add(Me.nud_Hrs02)
        Me.Controls.Add(Me.nud_Sec02)
        Me.Controls.Add(Me.lbl_After01)
        Me.Controls.Add(Me.lbl_Scene01)
        Me.Controls.Add(Me.lbl_Sec01)
        Me.Controls.Add(Me.cb_Scene01)
        Me.Controls.Add(Me.lbl_Min01)
        Me.Controls.Add(Me.nud_Min01)
        Me.Controls.Add(Me.lbl_Hrs01)
        Me.Controls.Add(Me.nud_Hrs01)
        Me.Controls.Add(Me.nud_Sec01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SceneLinkDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Brightwell Controls - Scene Linking"
        CType(Me.nud_Min01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Min11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Hrs11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_Sec11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
