<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DorlaTo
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
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.Menu_File = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveCurrentProcessorToFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Settings = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Setting_ComPortSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Settings_Reset = New System.Windows.Forms.ToolStripMenuItem
        Me.WebPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZendarexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ObvavanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.CommsInfoText = New System.Windows.Forms.ToolStripStatusLabel
        Me.ts_lb_CurrentAddress = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblScreenSize = New System.Windows.Forms.ToolStripStatusLabel
        Me.VersionLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.cmdConnect = New System.Windows.Forms.Button
        Me.cmdOffline = New System.Windows.Forms.Button
        Me.cmdUpdateProcessor = New System.Windows.Forms.Button
        Me.cmdDiscardChanges = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lbl_DorlaTo = New System.Windows.Forms.Label
        Me.lbSelect = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.SystemTreeView = New System.Windows.Forms.TreeView
        Me.MainTabs = New System.Windows.Forms.TabControl
        Me.tab_SystemSetup = New System.Windows.Forms.TabPage
        Me.lbl_SS_SelectSystem = New System.Windows.Forms.Label
        Me.gbProcessorInfo = New System.Windows.Forms.GroupBox
        Me.gb_SI_Dim_Switch = New System.Windows.Forms.GroupBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.cmd_SI_SwitchMode_Exit = New System.Windows.Forms.Button
        Me.lbl_SI_ProcessorVersion = New System.Windows.Forms.Label
        Me.lbl_SI_ProcessorName = New System.Windows.Forms.Label
        Me.lbl_SI_NoOfZones = New System.Windows.Forms.Label
        Me.lb_SI_ControlChannelsUsed = New System.Windows.Forms.Label
        Me.lbl_SI_ProcessorSerialNumber = New System.Windows.Forms.Label
        Me.lbl_SI_LastUpdated = New System.Windows.Forms.Label
        Me.lbl_SI_ProjectName = New System.Windows.Forms.Label
        Me.lbl_SI_DesignerName = New System.Windows.Forms.Label
        Me.lbl_SI_CompanyName = New System.Windows.Forms.Label
        Me.lbl_SI_NumberOfZones = New System.Windows.Forms.Label
        Me.nud_SI_NumberOfZones = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_EditNames = New System.Windows.Forms.Button
        Me.cmd_ZoneMastering = New System.Windows.Forms.Button
        Me.gb_SI_EditNames = New System.Windows.Forms.GroupBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.tb_EN_SystemName = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.tb_EN_ProjectName = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.tb_EN_DesignerName = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.tb_EN_CompanyName = New System.Windows.Forms.TextBox
        Me.cmd_EN_Save = New System.Windows.Forms.Button
        Me.cmd_EN_Cancel = New System.Windows.Forms.Button
        Me.gb_SI_ZoneSetup = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lb_SI_ZoneName_01 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_01 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_01 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_01 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_02 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_02 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_02 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_02 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_03 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_03 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_03 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_03 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_04 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_04 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_04 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_04 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_05 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_05 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_05 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_05 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_06 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_06 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_06 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_06 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_07 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_07 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_07 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_07 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_08 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_08 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_08 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_08 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_09 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_09 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_09 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_09 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_10 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_10 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_10 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_10 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_11 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_11 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_11 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_11 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_12 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_12 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_12 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_12 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_13 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_13 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_13 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_13 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_14 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_14 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_14 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_14 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_15 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_15 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_15 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_15 = New System.Windows.Forms.Button
        Me.lb_SI_ZoneName_16 = New System.Windows.Forms.Label
        Me.tb_SI_ZoneName_16 = New System.Windows.Forms.TextBox
        Me.nud_SI_Channel_16 = New System.Windows.Forms.NumericUpDown
        Me.cmd_SI_SwitchMode_16 = New System.Windows.Forms.Button
        Me.gbZoneInfo = New System.Windows.Forms.GroupBox
        Me.lb_ZI_ZoneName = New System.Windows.Forms.Label
        Me.lb_ZI_NumberOfControlChannels = New System.Windows.Forms.Label
        Me.lb_ZI_NumberOfControlChannelsSpare = New System.Windows.Forms.Label
        Me.gb_ZI_ChannelSelect = New System.Windows.Forms.GroupBox
        Me.ZI_ChannelPanal = New System.Windows.Forms.Panel
        Me.lb_ZI_ChanName_1 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_1 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_1 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_1 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_1 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_1 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_1 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_1 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_2 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_2 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_2 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_2 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_2 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_2 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_2 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_2 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_3 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_3 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_3 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_3 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_3 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_3 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_3 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_3 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_4 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_4 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_4 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_4 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_4 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_4 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_4 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_4 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_5 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_5 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_5 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_5 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_5 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_5 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_5 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_5 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_6 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_6 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_6 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_6 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_6 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_6 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_6 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_6 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_7 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_7 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_7 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_7 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_7 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_7 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_7 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_7 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_8 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_8 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_8 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_8 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_8 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_8 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_8 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_8 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_9 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_9 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_9 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_9 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_9 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_9 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_9 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_9 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_10 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_10 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_10 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_10 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_10 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_10 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_10 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_10 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_11 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_11 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_11 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_11 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_11 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_11 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_11 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_11 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_12 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_12 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_12 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_12 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_12 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_12 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_12 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_12 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_13 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_13 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_13 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_13 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_13 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_13 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_13 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_13 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_14 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_14 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_14 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_14 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_14 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_14 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_14 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_14 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_15 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_15 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_15 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_15 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_15 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_15 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_15 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_15 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_16 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_16 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_16 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_16 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_16 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_16 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_16 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_16 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_17 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_17 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_17 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_17 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_17 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_17 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_17 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_17 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_18 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_18 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_18 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_18 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_18 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_18 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_18 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_18 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_19 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_19 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_19 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_19 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_19 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_19 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_19 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_19 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_20 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_20 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_20 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_20 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_20 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_20 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_20 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_20 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_21 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_21 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_21 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_21 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_21 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_21 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_21 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_21 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_22 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_22 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_22 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_22 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_22 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_22 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_22 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_22 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_23 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_23 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_23 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_23 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_23 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_23 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_23 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_23 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_24 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_24 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_24 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_24 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_24 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_24 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_24 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_24 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_25 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_25 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_25 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_25 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_25 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_25 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_25 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_25 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_26 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_26 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_26 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_26 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_26 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_26 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_26 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_26 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_27 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_27 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_27 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_27 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_27 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_27 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_27 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_27 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_28 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_28 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_28 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_28 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_28 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_28 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_28 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_28 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_29 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_29 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_29 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_29 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_29 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_29 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_29 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_29 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_30 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_30 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_30 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_30 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_30 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_30 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_30 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_30 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_31 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_31 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_31 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_31 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_31 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_31 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_31 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_31 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_32 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_32 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_32 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_32 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_32 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_32 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_32 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_32 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_33 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_33 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_33 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_33 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_33 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_33 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_33 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_33 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_34 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_34 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_34 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_34 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_34 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_34 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_34 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_34 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_35 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_35 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_35 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_35 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_35 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_35 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_35 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_35 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_36 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_36 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_36 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_36 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_36 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_36 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_36 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_36 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_37 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_37 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_37 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_37 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_37 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_37 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_37 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_37 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_38 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_38 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_38 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_38 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_38 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_38 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_38 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_38 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_39 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_39 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_39 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_39 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_39 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_39 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_39 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_39 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_40 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_40 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_40 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_40 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_40 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_40 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_40 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_40 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_41 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_41 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_41 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_41 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_41 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_41 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_41 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_41 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_42 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_42 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_42 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_42 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_42 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_42 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_42 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_42 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_43 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_43 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_43 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_43 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_43 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_43 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_43 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_43 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_44 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_44 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_44 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_44 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_44 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_44 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_44 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_44 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_45 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_45 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_45 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_45 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_45 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_45 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_45 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_45 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_46 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_46 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_46 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_46 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_46 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_46 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_46 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_46 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_47 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_47 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_47 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_47 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_47 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_47 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_47 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_47 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_48 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_48 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_48 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_48 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_48 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_48 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_48 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_48 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_49 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_49 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_49 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_49 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_49 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_49 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_49 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_49 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_50 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_50 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_50 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_50 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_50 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_50 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_50 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_50 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_51 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_51 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_51 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_51 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_51 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_51 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_51 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_51 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_52 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_52 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_52 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_52 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_52 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_52 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_52 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_52 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_53 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_53 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_53 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_53 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_53 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_53 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_53 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_53 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_54 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_54 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_54 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_54 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_54 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_54 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_54 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_54 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_55 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_55 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_55 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_55 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_55 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_55 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_55 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_55 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_56 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_56 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_56 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_56 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_56 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_56 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_56 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_56 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_57 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_57 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_57 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_57 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_57 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_57 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_57 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_57 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_58 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_58 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_58 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_58 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_58 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_58 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_58 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_58 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_59 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_59 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_59 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_59 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_59 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_59 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_59 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_59 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_60 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_60 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_60 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_60 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_60 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_60 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_60 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_60 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_61 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_61 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_61 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_61 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_61 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_61 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_61 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_61 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_62 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_62 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_62 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_62 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_62 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_62 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_62 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_62 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_63 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_63 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_63 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_63 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_63 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_63 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_63 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_63 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_64 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_64 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_64 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_64 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_64 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_64 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_64 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_64 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_65 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_65 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_65 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_65 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_65 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_65 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_65 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_65 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_66 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_66 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_66 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_66 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_66 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_66 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_66 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_66 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_67 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_67 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_67 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_67 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_67 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_67 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_67 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_67 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_68 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_68 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_68 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_68 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_68 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_68 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_68 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_68 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_69 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_69 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_69 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_69 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_69 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_69 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_69 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_69 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_70 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_70 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_70 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_70 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_70 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_70 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_70 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_70 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_71 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_71 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_71 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_71 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_71 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_71 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_71 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_71 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_72 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_72 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_72 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_72 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_72 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_72 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_72 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_72 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_73 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_73 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_73 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_73 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_73 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_73 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_73 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_73 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_74 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_74 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_74 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_74 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_74 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_74 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_74 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_74 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_75 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_75 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_75 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_75 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_75 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_75 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_75 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_75 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_76 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_76 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_76 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_76 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_76 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_76 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_76 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_76 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_77 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_77 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_77 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_77 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_77 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_77 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_77 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_77 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_78 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_78 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_78 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_78 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_78 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_78 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_78 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_78 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_79 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_79 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_79 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_79 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_79 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_79 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_79 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_79 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_80 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_80 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_80 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_80 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_80 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_80 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_80 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_80 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_81 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_81 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_81 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_81 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_81 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_81 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_81 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_81 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_82 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_82 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_82 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_82 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_82 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_82 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_82 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_82 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_83 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_83 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_83 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_83 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_83 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_83 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_83 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_83 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_84 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_84 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_84 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_84 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_84 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_84 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_84 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_84 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_85 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_85 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_85 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_85 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_85 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_85 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_85 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_85 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_86 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_86 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_86 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_86 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_86 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_86 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_86 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_86 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_87 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_87 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_87 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_87 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_87 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_87 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_87 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_87 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_88 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_88 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_88 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_88 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_88 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_88 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_88 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_88 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_89 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_89 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_89 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_89 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_89 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_89 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_89 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_89 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_90 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_90 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_90 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_90 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_90 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_90 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_90 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_90 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_91 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_91 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_91 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_91 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_91 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_91 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_91 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_91 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_92 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_92 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_92 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_92 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_92 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_92 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_92 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_92 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_93 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_93 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_93 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_93 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_93 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_93 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_93 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_93 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_94 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_94 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_94 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_94 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_94 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_94 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_94 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_94 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_95 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_95 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_95 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_95 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_95 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_95 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_95 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_95 = New System.Windows.Forms.CheckBox
        Me.lb_ZI_ChanName_96 = New System.Windows.Forms.Label
        Me.tb_ZI_ChanName_96 = New System.Windows.Forms.TextBox
        Me.rb_ZI_ChanName_96 = New System.Windows.Forms.RadioButton
        Me.hsb_ZI_LightLevel_96 = New System.Windows.Forms.HScrollBar
        Me.lb_ZI_LightLevel_96 = New System.Windows.Forms.Label
        Me.cmd_ZI_Lower_96 = New System.Windows.Forms.Button
        Me.cmd_ZI_Raise_96 = New System.Windows.Forms.Button
        Me.chk_ZI_LightLevel_96 = New System.Windows.Forms.CheckBox
        Me.gb_ZI_ChannelPatch = New System.Windows.Forms.GroupBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.lbl_SS_OCP_ControlLabel = New System.Windows.Forms.Label
        Me.ck_ZI_ChanPatch_1 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_2 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_3 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_4 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_5 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_6 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_7 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_8 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_9 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_10 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_11 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_12 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_13 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_14 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_15 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_16 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_17 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_18 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_19 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_20 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_21 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_22 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_23 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_24 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_25 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_26 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_27 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_28 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_29 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_30 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_31 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_32 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_33 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_34 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_35 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_36 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_37 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_38 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_39 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_40 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_41 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_42 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_43 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_44 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_45 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_46 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_47 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_48 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_49 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_50 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_51 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_52 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_53 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_54 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_55 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_56 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_57 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_58 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_59 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_60 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_61 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_62 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_63 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_64 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_65 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_66 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_67 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_68 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_69 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_70 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_71 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_72 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_73 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_74 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_75 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_76 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_77 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_78 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_79 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_80 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_81 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_82 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_83 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_84 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_85 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_86 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_87 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_88 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_89 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_90 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_91 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_92 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_93 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_94 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_95 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_96 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_97 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_98 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_99 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_100 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_101 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_102 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_103 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_104 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_105 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_106 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_107 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_108 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_109 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_110 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_111 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_112 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_113 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_114 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_115 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_116 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_117 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_118 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_119 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_120 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_121 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_122 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_123 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_124 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_125 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_126 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_127 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_128 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_129 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_130 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_131 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_132 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_133 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_134 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_135 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_136 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_137 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_138 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_139 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_140 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_141 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_142 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_143 = New System.Windows.Forms.CheckBox
        Me.ck_ZI_ChanPatch_144 = New System.Windows.Forms.CheckBox
        Me.chk_ZI_PatchSequential = New System.Windows.Forms.CheckBox
        Me.chk_ZI_ClearAllPatch = New System.Windows.Forms.CheckBox
        Me.gb_ZI_SceneNames = New System.Windows.Forms.GroupBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.rb_ZI_5Scene = New System.Windows.Forms.RadioButton
        Me.rb_ZI_9Scene = New System.Windows.Forms.RadioButton
        Me.rb_ZI_20Scene = New System.Windows.Forms.RadioButton
        Me.lbl_ZI_Scene01 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_01 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene02 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_02 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene03 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_03 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene04 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_04 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene05 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_05 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene06 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_06 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene07 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_07 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene08 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_08 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene09 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_09 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene10 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_10 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene11 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_11 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene12 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_12 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene13 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_13 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene14 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_14 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene15 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_15 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene16 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_16 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene17 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_17 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene18 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_18 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene19 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_19 = New System.Windows.Forms.TextBox
        Me.lbl_ZI_Scene20 = New System.Windows.Forms.Label
        Me.tb_ZI_SceneName_20 = New System.Windows.Forms.TextBox
        Me.tab_LightLevels = New System.Windows.Forms.TabPage
        Me.gb_LL_LightLevel = New System.Windows.Forms.GroupBox
        Me.rb_LL_Group_1 = New System.Windows.Forms.RadioButton
        Me.rb_LL_Group_2 = New System.Windows.Forms.RadioButton
        Me.rb_LL_Group_3 = New System.Windows.Forms.RadioButton
        Me.rb_LL_Group_None = New System.Windows.Forms.RadioButton
        Me.rb_LL_Group_All = New System.Windows.Forms.RadioButton
        Me.cmd_LL_Group_SetAll = New System.Windows.Forms.Button
        Me.cmd_LL_Group_ClearAll = New System.Windows.Forms.Button
        Me.cmd_LL_Lower = New System.Windows.Forms.Button
        Me.cmd_LL_Raise = New System.Windows.Forms.Button
        Me.cmd_LL_UpdateLevels = New System.Windows.Forms.Button
        Me.cmd_LL_GetCurrentLevels = New System.Windows.Forms.Button
        Me.lbl_LL_CurrentLightLevels = New System.Windows.Forms.Label
        Me.gb_LL_SceneSelection = New System.Windows.Forms.GroupBox
        Me.lbl_LL_Scene_01 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_01 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_02 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_02 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_03 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_03 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_04 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_04 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_05 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_05 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_06 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_06 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_07 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_07 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_08 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_08 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_09 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_09 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_10 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_10 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_11 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_11 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_12 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_12 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_13 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_13 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_14 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_14 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_15 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_15 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_16 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_16 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_17 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_17 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_18 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_18 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_19 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_19 = New System.Windows.Forms.Button
        Me.lbl_LL_Scene_20 = New System.Windows.Forms.Label
        Me.cmd_LL_Scene_20 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmd_LL_StoreToScene = New System.Windows.Forms.Button
        Me.cmd_LL_StoreToAnyScene = New System.Windows.Forms.Button
        Me.lbl_LL_CurrentScene = New System.Windows.Forms.Label
        Me.gb_LL_FadeRate = New System.Windows.Forms.GroupBox
        Me.lbl_LL_FadeRate = New System.Windows.Forms.Label
        Me.cmd_LL_FadeRates = New System.Windows.Forms.Button
        Me.gb_LL_SceneLink = New System.Windows.Forms.GroupBox
        Me.lbl_LL_SceneLink = New System.Windows.Forms.Label
        Me.cmd_LL_SceneLink = New System.Windows.Forms.Button
        Me.lbl_LL_SelectZone = New System.Windows.Forms.Label
        Me.tab_TimeClock = New System.Windows.Forms.TabPage
        Me.gb_TC_Cues = New System.Windows.Forms.GroupBox
        Me.clb_TC_Ques = New System.Windows.Forms.CheckedListBox
        Me.gb_TC_CurrentTime = New System.Windows.Forms.GroupBox
        Me.lbl_TC_DateTime = New System.Windows.Forms.Label
        Me.lbl_TC_SelectSystem = New System.Windows.Forms.Label
        Me.lbl_TC_NoClock = New System.Windows.Forms.Label
        Me.gb_TC_Settings = New System.Windows.Forms.GroupBox
        Me.gb_TC_DayDate = New System.Windows.Forms.GroupBox
        Me.rb_TC_Day = New System.Windows.Forms.RadioButton
        Me.lb_TC_DayOfWeek = New System.Windows.Forms.ListBox
        Me.rb_TC_Date = New System.Windows.Forms.RadioButton
        Me.lb_TC_Month = New System.Windows.Forms.ListBox
        Me.nud_TC_DayOfMonth = New System.Windows.Forms.NumericUpDown
        Me.gb_TC_Type = New System.Windows.Forms.GroupBox
        Me.rb_TC_Normal = New System.Windows.Forms.RadioButton
        Me.rb_TC_Sunrise = New System.Windows.Forms.RadioButton
        Me.rb_TC_Sunset = New System.Windows.Forms.RadioButton
        Me.gb_TC_Time = New System.Windows.Forms.GroupBox
        Me.nud_TC_Hours = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.nud_TC_Mins = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.rb_TC_Before = New System.Windows.Forms.RadioButton
        Me.rb_TC_After = New System.Windows.Forms.RadioButton
        Me.gb_TC_Zones = New System.Windows.Forms.GroupBox
        Me.clb_TC_ZoneSelection = New System.Windows.Forms.CheckedListBox
        Me.gb_TC_Scene = New System.Windows.Forms.GroupBox
        Me.lb_TC_SceneSelection = New System.Windows.Forms.ListBox
        Me.tab_Relays = New System.Windows.Forms.TabPage
        Me.rb_Rly_SetRlySwitch = New System.Windows.Forms.RadioButton
        Me.rb_Rly_PatchSwitchToRelay = New System.Windows.Forms.RadioButton
        Me.rb_Rly_None = New System.Windows.Forms.RadioButton
        Me.gb_Rly_Relays = New System.Windows.Forms.GroupBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.rb_RlyPatch_01 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_02 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_03 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_04 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_05 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_06 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_07 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_08 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_09 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_10 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_11 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_12 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_13 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_14 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_15 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_16 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_17 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_18 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_19 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_20 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_21 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_22 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_23 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_24 = New System.Windows.Forms.RadioButton
        Me.rb_RlyPatch_None = New System.Windows.Forms.RadioButton
        Me.gb_Rly_RelaySwitchSelect = New System.Windows.Forms.GroupBox
        Me.gb_Rly_RelayPatch = New System.Windows.Forms.GroupBox
        Me.gb_Rly_SwitchAddress = New System.Windows.Forms.GroupBox
        Me.gb_Rly_SwitchFunction = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.combox_Rly_SwitchFunction = New System.Windows.Forms.ComboBox
        Me.tab_MemRead = New System.Windows.Forms.TabPage
        Me.Label21 = New System.Windows.Forms.Label
        Me.nud_MemRead_StartAddress = New System.Windows.Forms.NumericUpDown
        Me.cmd_GetMemory = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.nud_MemRead_01 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_01 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.nud_MemRead_02 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_02 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.nud_MemRead_03 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_03 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.nud_MemRead_04 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_04 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.nud_MemRead_05 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_05 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.nud_MemRead_06 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_06 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.nud_MemRead_07 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_07 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.nud_MemRead_08 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_08 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.nud_MemRead_09 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_09 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.nud_MemRead_10 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_10 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.nud_MemRead_11 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.nud_MemRead_12 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_12 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.nud_MemRead_13 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_13 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.nud_MemRead_14 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_14 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.nud_MemRead_15 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_15 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.nud_MemRead_16 = New System.Windows.Forms.NumericUpDown
        Me.lbl_DecMemRead_16 = New System.Windows.Forms.Label
        Me.ComPort = New System.IO.Ports.SerialPort(Me.components)
        Me.CommsInfoText_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_OneSec = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_RaiseLower = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.DorlaToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cms_ChannelNames = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cms_ChannelNames_Item1 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ChannelNames_Item2 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ChannelNames_Item3 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ChannelNames_Item4 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ChannelNames_Item5 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ChannelNames_Item6 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ChannelNames_Item7 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ChannelNames_Item8 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ChannelNames_Item9 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ChannelNames_Item10 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ChannelNames_Item11 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ChannelNames_Item12 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cms_ZoneNames_Item1 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item2 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item3 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item4 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item5 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item6 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item7 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item8 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item9 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item10 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item11 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item12 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_ZoneNames_Item13 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_SceneNames = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cms_SceneNames_Item1 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_SceneNames_Item2 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_SceneNames_Item3 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_SceneNames_Item4 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_SceneNames_Item5 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_SceneNames_Item6 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_SceneNames_Item7 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_SceneNames_Item8 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_SceneNames_Item9 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_SceneNames_Item10 = New System.Windows.Forms.ToolStripMenuItem
        Me.cms_TC_DateTime = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cms_TC_DateTime_ItemSetTime = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MainTabs.SuspendLayout()
        Me.tab_SystemSetup.SuspendLayout()
        Me.gbProcessorInfo.SuspendLayout()
        Me.gb_SI_Dim_Switch.SuspendLayout()
        Me.gb_SI_EditNames.SuspendLayout()
        Me.gb_SI_ZoneSetup.SuspendLayout()
        Me.gbZoneInfo.SuspendLayout()
        Me.gb_ZI_ChannelSelect.SuspendLayout()
        Me.ZI_ChannelPanal.SuspendLayout()
        Me.gb_ZI_ChannelPatch.SuspendLayout()
        Me.gb_ZI_SceneNames.SuspendLayout()
        Me.tab_LightLevels.SuspendLayout()
        Me.gb_LL_LightLevel.SuspendLayout()
        Me.gb_LL_SceneSelection.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.gb_LL_FadeRate.SuspendLayout()
        Me.gb_LL_SceneLink.SuspendLayout()
        Me.tab_TimeClock.SuspendLayout()
        Me.gb_TC_Cues.SuspendLayout()
        Me.gb_TC_CurrentTime.SuspendLayout()
        Me.gb_TC_Settings.SuspendLayout()
        Me.gb_TC_DayDate.SuspendLayout()
        Me.gb_TC_Type.SuspendLayout()
        Me.gb_TC_Time.SuspendLayout()
        Me.gb_TC_Zones.SuspendLayout()
        Me.gb_TC_Scene.SuspendLayout()
        Me.tab_Relays.SuspendLayout()
        Me.gb_Rly_Relays.SuspendLayout()
        Me.gb_Rly_RelaySwitchSelect.SuspendLayout()
        Me.gb_Rly_RelayPatch.SuspendLayout()
        Me.gb_Rly_SwitchAddress.SuspendLayout()
        Me.gb_Rly_SwitchFunction.SuspendLayout()
        Me.tab_MemRead.SuspendLayout()
        Me.cms_ChannelNames.SuspendLayout()
        Me.cms_ZoneNames.SuspendLayout()
        Me.cms_SceneNames.SuspendLayout()
        Me.cms_TC_DateTime.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_NumberOfZones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_SI_Channel_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_TC_DayOfMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_TC_Hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_TC_Mins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_StartAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_MemRead_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DorlaToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_File, Me.Menu_Settings, Me.WebPageToolStripMenuItem})
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(280, 24)
        '
        'Menu_File
        '
        Me.Menu_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadFromFileToolStripMenuItem, Me.SaveCurrentProcessorToFileToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.Menu_File.Name = "Menu_File"
        Me.Menu_File.Size = New System.Drawing.Size(38, 20)
        Me.Menu_File.Text = "File"
        '
        'LoadFromFileToolStripMenuItem
        '
        Me.LoadFromFileToolStripMenuItem.Name = "LoadFromFileToolStripMenuItem"
        Me.LoadFromFileToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.LoadFromFileToolStripMenuItem.Text = "Load From File"
        '
        'SaveCurrentProcessorToFileToolStripMenuItem
        '
        Me.SaveCurrentProcessorToFileToolStripMenuItem.Name = "SaveCurrentProcessorToFileToolStripMenuItem"
        Me.SaveCurrentProcessorToFileToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.SaveCurrentProcessorToFileToolStripMenuItem.Text = "Save Current Processor To File"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(240, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Menu_Settings
        '
        Me.Menu_Settings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Setting_ComPortSettings, Me.Menu_Settings_Reset})
        Me.Menu_Settings.Name = "Menu_Settings"
        Me.Menu_Settings.Size = New System.Drawing.Size(66, 20)
        Me.Menu_Settings.Text = "Settings"
        '
        'Menu_Setting_ComPortSettings
        '
        Me.Menu_Setting_ComPortSettings.Name = "Menu_Setting_ComPortSettings"
        Me.Menu_Setting_ComPortSettings.Size = New System.Drawing.Size(240, 22)
        Me.Menu_Setting_ComPortSettings.Text = "Com Port Settings"
        '
        'Menu_Settings_Reset
        '
        Me.Menu_Settings_Reset.Name = "Menu_Settings_Reset"
        Me.Menu_Settings_Reset.Size = New System.Drawing.Size(240, 22)
        Me.Menu_Settings_Reset.Text = "Reset"
        '
        'WebPageToolStripMenuItem
        '
        Me.WebPageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZendarexToolStripMenuItem, Me.ObvavanToolStripMenuItem})
        Me.WebPageToolStripMenuItem.Name = "WebPageToolStripMenuItem"
        Me.WebPageToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.WebPageToolStripMenuItem.Text = "Web Page"
        '
        'ZendarexToolStripMenuItem
        '
        Me.ZendarexToolStripMenuItem.Name = "ZendarexToolStripMenuItem"
        Me.ZendarexToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ZendarexToolStripMenuItem.Text = "Zendarex"
        '
        'ObvavanToolStripMenuItem
        '
        Me.ObvavanToolStripMenuItem.Name = "ObvavanToolStripMenuItem"
        Me.ObvavanToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ObvavanToolStripMenuItem.Text = "Obvavan"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgressBar1, Me.CommsInfoText, Me.ts_lb_CurrentAddress, Me.lblScreenSize, Me.VersionLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 778)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1280, 22)
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'CommsInfoText
        '
        Me.CommsInfoText.Name = "CommsInfoText"
        Me.CommsInfoText.Size = New System.Drawing.Size(869, 17)
        Me.CommsInfoText.Spring = True
        '
        'ts_lb_CurrentAddress
        '
        Me.ts_lb_CurrentAddress.DoubleClickEnabled = True
        Me.ts_lb_CurrentAddress.Name = "ts_lb_CurrentAddress"
        Me.ts_lb_CurrentAddress.Size = New System.Drawing.Size(63, 17)
        Me.ts_lb_CurrentAddress.Text = "S-00, Z-00"
        '
        'lblScreenSize
        '
        Me.lblScreenSize.Name = "lblScreenSize"
        Me.lblScreenSize.Size = New System.Drawing.Size(150, 17)
        Me.lblScreenSize.Text = "Scene Size = "
        '
        'VersionLabel
        '
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(45, 17)
        Me.VersionLabel.Text = "Version"
        '
        'cmdConnect
        '
        Me.cmdConnect.Location = New System.Drawing.Point(290, 2)
        Me.cmdConnect.Name = "cmdConnect"
        Me.cmdConnect.Size = New System.Drawing.Size(80, 23)
        Me.cmdConnect.Text = "Connect"
        '
        'cmdOffline
        '
        Me.cmdOffline.Location = New System.Drawing.Point(375, 2)
        Me.cmdOffline.Name = "cmdOffline"
        Me.cmdOffline.Size = New System.Drawing.Size(90, 23)
        Me.cmdOffline.Text = "Work Offline"
        '
        'cmdUpdateProcessor
        '
        Me.cmdUpdateProcessor.Location = New System.Drawing.Point(470, 2)
        Me.cmdUpdateProcessor.Name = "cmdUpdateProcessor"
        Me.cmdUpdateProcessor.Size = New System.Drawing.Size(110, 23)
        Me.cmdUpdateProcessor.Text = "Update Processor"
        Me.cmdUpdateProcessor.Visible = False
        '
        'cmdDiscardChanges
        '
        Me.cmdDiscardChanges.Location = New System.Drawing.Point(585, 2)
        Me.cmdDiscardChanges.Name = "cmdDiscardChanges"
        Me.cmdDiscardChanges.Size = New System.Drawing.Size(110, 23)
        Me.cmdDiscardChanges.Text = "Discard Changes"
        Me.cmdDiscardChanges.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(705, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.TabStop = False
        '
        'lbl_DorlaTo
        '
        Me.lbl_DorlaTo.AutoSize = True
        Me.lbl_DorlaTo.Location = New System.Drawing.Point(735, 7)
        Me.lbl_DorlaTo.Name = "lbl_DorlaTo"
        Me.lbl_DorlaTo.Size = New System.Drawing.Size(45, 13)
        Me.lbl_DorlaTo.Text = "DorlaTo"
        '
        'lbSelect
        '
        Me.lbSelect.AutoSize = True
        Me.lbSelect.Location = New System.Drawing.Point(790, 7)
        Me.lbSelect.Name = "lbSelect"
        Me.lbSelect.Size = New System.Drawing.Size(189, 13)
        Me.lbSelect.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(990, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1070, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.Text = "Button2"
        Me.Button2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Location = New System.Drawing.Point(1150, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(125, 26)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(45, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 22)
        Me.Button4.Text = "Button4"
        '
        'SystemTreeView
        '
        Me.SystemTreeView.Location = New System.Drawing.Point(12, 27)
        Me.SystemTreeView.Name = "SystemTreeView"
        Me.SystemTreeView.Size = New System.Drawing.Size(492, 749)
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.tab_SystemSetup)
        Me.MainTabs.Controls.Add(Me.tab_LightLevels)
        Me.MainTabs.Controls.Add(Me.tab_TimeClock)
        Me.MainTabs.Controls.Add(Me.tab_Relays)
        Me.MainTabs.Controls.Add(Me.tab_MemRead)
        Me.MainTabs.Location = New System.Drawing.Point(510, 27)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.Size = New System.Drawing.Size(766, 749)
        '
        'tab_SystemSetup
        '
        Me.tab_SystemSetup.Controls.Add(Me.lbl_SS_SelectSystem)
        Me.tab_SystemSetup.Controls.Add(Me.gbProcessorInfo)
        Me.tab_SystemSetup.Controls.Add(Me.gbZoneInfo)
        Me.tab_SystemSetup.Location = New System.Drawing.Point(4, 22)
        Me.tab_SystemSetup.Name = "tab_SystemSetup"
        Me.tab_SystemSetup.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_SystemSetup.Size = New System.Drawing.Size(758, 723)
        Me.tab_SystemSetup.Text = "System Setup"
        '
        'lbl_SS_SelectSystem
        '
        Me.lbl_SS_SelectSystem.AutoSize = True
        Me.lbl_SS_SelectSystem.Location = New System.Drawing.Point(6, 1)
        Me.lbl_SS_SelectSystem.Name = "lbl_SS_SelectSystem"
        Me.lbl_SS_SelectSystem.Size = New System.Drawing.Size(225, 13)
        Me.lbl_SS_SelectSystem.Text = "Please select a system from the tree."
        '
        'gbProcessorInfo
        '
        Me.gbProcessorInfo.Controls.Add(Me.gb_SI_Dim_Switch)
        Me.gbProcessorInfo.Controls.Add(Me.lbl_SI_ProcessorVersion)
        Me.gbProcessorInfo.Controls.Add(Me.lbl_SI_ProcessorName)
        Me.gbProcessorInfo.Controls.Add(Me.lbl_SI_NoOfZones)
        Me.gbProcessorInfo.Controls.Add(Me.lb_SI_ControlChannelsUsed)
        Me.gbProcessorInfo.Controls.Add(Me.lbl_SI_ProcessorSerialNumber)
        Me.gbProcessorInfo.Controls.Add(Me.lbl_SI_LastUpdated)
        Me.gbProcessorInfo.Controls.Add(Me.lbl_SI_ProjectName)
        Me.gbProcessorInfo.Controls.Add(Me.lbl_SI_DesignerName)
        Me.gbProcessorInfo.Controls.Add(Me.lbl_SI_CompanyName)
        Me.gbProcessorInfo.Controls.Add(Me.lbl_SI_NumberOfZones)
        Me.gbProcessorInfo.Controls.Add(Me.nud_SI_NumberOfZones)
        Me.gbProcessorInfo.Controls.Add(Me.cmd_SI_EditNames)
        Me.gbProcessorInfo.Controls.Add(Me.cmd_ZoneMastering)
        Me.gbProcessorInfo.Controls.Add(Me.gb_SI_EditNames)
        Me.gbProcessorInfo.Controls.Add(Me.gb_SI_ZoneSetup)
        Me.gbProcessorInfo.Location = New System.Drawing.Point(6, 15)
        Me.gbProcessorInfo.Name = "gbProcessorInfo"
        Me.gbProcessorInfo.Size = New System.Drawing.Size(746, 708)
        Me.gbProcessorInfo.TabStop = False
        Me.gbProcessorInfo.Text = "Processor Information"
        '
        'gb_SI_Dim_Switch
        '
        Me.gb_SI_Dim_Switch.Controls.Add(Me.Label127)
        Me.gb_SI_Dim_Switch.Controls.Add(Me.cmd_SI_SwitchMode_Exit)
        Me.gb_SI_Dim_Switch.Location = New System.Drawing.Point(6, 19)
        Me.gb_SI_Dim_Switch.Name = "gb_SI_Dim_Switch"
        Me.gb_SI_Dim_Switch.Size = New System.Drawing.Size(368, 400)
        Me.gb_SI_Dim_Switch.TabStop = False
        Me.gb_SI_Dim_Switch.Text = "Dim/Switch Mode"
        Me.gb_SI_Dim_Switch.Visible = False
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(15, 340)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(237, 13)
        Me.Label127.Text = "Ticked channels switch, the others dim."
        '
        'cmd_SI_SwitchMode_Exit
        '
        Me.cmd_SI_SwitchMode_Exit.Location = New System.Drawing.Point(280, 365)
        Me.cmd_SI_SwitchMode_Exit.Name = "cmd_SI_SwitchMode_Exit"
        Me.cmd_SI_SwitchMode_Exit.Size = New System.Drawing.Size(75, 23)
        Me.cmd_SI_SwitchMode_Exit.Text = "Exit"
        '
        'lbl_SI_ProcessorVersion
        '
        Me.lbl_SI_ProcessorVersion.AutoSize = True
        Me.lbl_SI_ProcessorVersion.Location = New System.Drawing.Point(10, 22)
        Me.lbl_SI_ProcessorVersion.Name = "lbl_SI_ProcessorVersion"
        Me.lbl_SI_ProcessorVersion.Size = New System.Drawing.Size(117, 13)
        Me.lbl_SI_ProcessorVersion.Text = "Processor Version :"
        '
        'lbl_SI_ProcessorName
        '
        Me.lbl_SI_ProcessorName.AutoSize = True
        Me.lbl_SI_ProcessorName.Location = New System.Drawing.Point(10, 42)
        Me.lbl_SI_ProcessorName.Name = "lbl_SI_ProcessorName"
        Me.lbl_SI_ProcessorName.Size = New System.Drawing.Size(99, 13)
        Me.lbl_SI_ProcessorName.Text = "Processor Name :"
        '
        'lbl_SI_NoOfZones
        '
        Me.lbl_SI_NoOfZones.AutoSize = True
        Me.lbl_SI_NoOfZones.Location = New System.Drawing.Point(10, 62)
        Me.lbl_SI_NoOfZones.Name = "lbl_SI_NoOfZones"
        Me.lbl_SI_NoOfZones.Size = New System.Drawing.Size(135, 13)
        Me.lbl_SI_NoOfZones.Text = "Number Of Zones Used :"
        '
        'lb_SI_ControlChannelsUsed
        '
        Me.lb_SI_ControlChannelsUsed.AutoSize = True
        Me.lb_SI_ControlChannelsUsed.Location = New System.Drawing.Point(10, 82)
        Me.lb_SI_ControlChannelsUsed.Name = "lb_SI_ControlChannelsUsed"
        Me.lb_SI_ControlChannelsUsed.Size = New System.Drawing.Size(201, 13)
        Me.lb_SI_ControlChannelsUsed.Text = "Number Of Control Channels Used :"
        '
        'lbl_SI_ProcessorSerialNumber
        '
        Me.lbl_SI_ProcessorSerialNumber.AutoSize = True
        Me.lbl_SI_ProcessorSerialNumber.Location = New System.Drawing.Point(10, 102)
        Me.lbl_SI_ProcessorSerialNumber.Name = "lbl_SI_ProcessorSerialNumber"
        Me.lbl_SI_ProcessorSerialNumber.Size = New System.Drawing.Size(153, 13)
        Me.lbl_SI_ProcessorSerialNumber.Text = "Processor Serial Number :"
        '
        'lbl_SI_LastUpdated
        '
        Me.lbl_SI_LastUpdated.AutoSize = True
        Me.lbl_SI_LastUpdated.Location = New System.Drawing.Point(10, 122)
        Me.lbl_SI_LastUpdated.Name = "lbl_SI_LastUpdated"
        Me.lbl_SI_LastUpdated.Size = New System.Drawing.Size(141, 13)
        Me.lbl_SI_LastUpdated.Text = "Settings last updated :"
        '
        'lbl_SI_ProjectName
        '
        Me.lbl_SI_ProjectName.AutoSize = True
        Me.lbl_SI_ProjectName.Location = New System.Drawing.Point(10, 142)
        Me.lbl_SI_ProjectName.Name = "lbl_SI_ProjectName"
        Me.lbl_SI_ProjectName.Size = New System.Drawing.Size(81, 13)
        Me.lbl_SI_ProjectName.Text = "Project Name:"
        '
        'lbl_SI_DesignerName
        '
        Me.lbl_SI_DesignerName.AutoSize = True
        Me.lbl_SI_DesignerName.Location = New System.Drawing.Point(10, 162)
        Me.lbl_SI_DesignerName.Name = "lbl_SI_DesignerName"
        Me.lbl_SI_DesignerName.Size = New System.Drawing.Size(87, 13)
        Me.lbl_SI_DesignerName.Text = "Designer Name:"
        '
        'lbl_SI_CompanyName
        '
        Me.lbl_SI_CompanyName.AutoSize = True
        Me.lbl_SI_CompanyName.Location = New System.Drawing.Point(10, 182)
        Me.lbl_SI_CompanyName.Name = "lbl_SI_CompanyName"
        Me.lbl_SI_CompanyName.Size = New System.Drawing.Size(81, 13)
        Me.lbl_SI_CompanyName.Text = "Company Name:"
        '
        'lbl_SI_NumberOfZones
        '
        Me.lbl_SI_NumberOfZones.AutoSize = True
        Me.lbl_SI_NumberOfZones.Location = New System.Drawing.Point(10, 207)
        Me.lbl_SI_NumberOfZones.Name = "lbl_SI_NumberOfZones"
        Me.lbl_SI_NumberOfZones.Size = New System.Drawing.Size(105, 13)
        Me.lbl_SI_NumberOfZones.Text = "Number Of Zones :"
        '
        'nud_SI_NumberOfZones
        '
        Me.nud_SI_NumberOfZones.Location = New System.Drawing.Point(150, 205)
        Me.nud_SI_NumberOfZones.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.nud_SI_NumberOfZones.Name = "nud_SI_NumberOfZones"
        Me.nud_SI_NumberOfZones.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_EditNames
        '
        Me.cmd_SI_EditNames.Location = New System.Drawing.Point(10, 235)
        Me.cmd_SI_EditNames.Name = "cmd_SI_EditNames"
        Me.cmd_SI_EditNames.Size = New System.Drawing.Size(100, 23)
        Me.cmd_SI_EditNames.Text = "Edit Names"
        '
        'cmd_ZoneMastering
        '
        Me.cmd_ZoneMastering.Location = New System.Drawing.Point(120, 235)
        Me.cmd_ZoneMastering.Name = "cmd_ZoneMastering"
        Me.cmd_ZoneMastering.Size = New System.Drawing.Size(110, 23)
        Me.cmd_ZoneMastering.Text = "Zone Mastering"
        '
        'gb_SI_EditNames
        '
        Me.gb_SI_EditNames.Controls.Add(Me.Label53)
        Me.gb_SI_EditNames.Controls.Add(Me.tb_EN_SystemName)
        Me.gb_SI_EditNames.Controls.Add(Me.Label54)
        Me.gb_SI_EditNames.Controls.Add(Me.tb_EN_ProjectName)
        Me.gb_SI_EditNames.Controls.Add(Me.Label55)
        Me.gb_SI_EditNames.Controls.Add(Me.tb_EN_DesignerName)
        Me.gb_SI_EditNames.Controls.Add(Me.Label56)
        Me.gb_SI_EditNames.Controls.Add(Me.tb_EN_CompanyName)
        Me.gb_SI_EditNames.Controls.Add(Me.cmd_EN_Save)
        Me.gb_SI_EditNames.Controls.Add(Me.cmd_EN_Cancel)
        Me.gb_SI_EditNames.Location = New System.Drawing.Point(6, 425)
        Me.gb_SI_EditNames.Name = "gb_SI_EditNames"
        Me.gb_SI_EditNames.Size = New System.Drawing.Size(368, 165)
        Me.gb_SI_EditNames.TabStop = False
        Me.gb_SI_EditNames.Text = "Edit Names"
        Me.gb_SI_EditNames.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(10, 24)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(69, 13)
        Me.Label53.Text = "System Name"
        '
        'tb_EN_SystemName
        '
        Me.tb_EN_SystemName.Location = New System.Drawing.Point(110, 21)
        Me.tb_EN_SystemName.MaxLength = 32
        Me.tb_EN_SystemName.Name = "tb_EN_SystemName"
        Me.tb_EN_SystemName.Size = New System.Drawing.Size(245, 20)
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(10, 50)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(75, 13)
        Me.Label54.Text = "Project Name"
        '
        'tb_EN_ProjectName
        '
        Me.tb_EN_ProjectName.Location = New System.Drawing.Point(110, 47)
        Me.tb_EN_ProjectName.MaxLength = 32
        Me.tb_EN_ProjectName.Name = "tb_EN_ProjectName"
        Me.tb_EN_ProjectName.Size = New System.Drawing.Size(245, 20)
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(10, 76)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(81, 13)
        Me.Label55.Text = "Designer Name"
        '
        'tb_EN_DesignerName
        '
        Me.tb_EN_DesignerName.Location = New System.Drawing.Point(110, 73)
        Me.tb_EN_DesignerName.MaxLength = 32
        Me.tb_EN_DesignerName.Name = "tb_EN_DesignerName"
        Me.tb_EN_DesignerName.Size = New System.Drawing.Size(245, 20)
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(10, 102)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(75, 13)
        Me.Label56.Text = "Company Name"
        '
        'tb_EN_CompanyName
        '
        Me.tb_EN_CompanyName.Location = New System.Drawing.Point(110, 99)
        Me.tb_EN_CompanyName.MaxLength = 32
        Me.tb_EN_CompanyName.Name = "tb_EN_CompanyName"
        Me.tb_EN_CompanyName.Size = New System.Drawing.Size(245, 20)
        '
        'cmd_EN_Save
        '
        Me.cmd_EN_Save.Location = New System.Drawing.Point(110, 130)
        Me.cmd_EN_Save.Name = "cmd_EN_Save"
        Me.cmd_EN_Save.Size = New System.Drawing.Size(75, 23)
        Me.cmd_EN_Save.Text = "Save"
        '
        'cmd_EN_Cancel
        '
        Me.cmd_EN_Cancel.Location = New System.Drawing.Point(195, 130)
        Me.cmd_EN_Cancel.Name = "cmd_EN_Cancel"
        Me.cmd_EN_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.cmd_EN_Cancel.Text = "Cancel"
        '
        'gb_SI_ZoneSetup
        '
        Me.gb_SI_ZoneSetup.Controls.Add(Me.Label17)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.Label18)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_01)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_01)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_01)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_01)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_02)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_02)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_02)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_02)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_03)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_03)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_03)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_03)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_04)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_04)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_04)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_04)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_05)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_05)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_05)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_05)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_06)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_06)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_06)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_06)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_07)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_07)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_07)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_07)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_08)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_08)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_08)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_08)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_09)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_09)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_09)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_09)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_10)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_10)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_10)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_10)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_11)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_11)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_11)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_11)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_12)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_12)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_12)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_12)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_13)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_13)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_13)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_13)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_14)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_14)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_14)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_14)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_15)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_15)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_15)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_15)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.lb_SI_ZoneName_16)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.tb_SI_ZoneName_16)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.nud_SI_Channel_16)
        Me.gb_SI_ZoneSetup.Controls.Add(Me.cmd_SI_SwitchMode_16)
        Me.gb_SI_ZoneSetup.Location = New System.Drawing.Point(380, 19)
        Me.gb_SI_ZoneSetup.Name = "gb_SI_ZoneSetup"
        Me.gb_SI_ZoneSetup.Size = New System.Drawing.Size(360, 683)
        Me.gb_SI_ZoneSetup.TabStop = False
        Me.gb_SI_ZoneSetup.Text = "Zone Setup"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(60, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.Text = "Zone Name"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(196, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(51, 13)
        Me.Label18.Text = "Channels"
        '
        'lb_SI_ZoneName_01
        '
        Me.lb_SI_ZoneName_01.AutoSize = True
        Me.lb_SI_ZoneName_01.Location = New System.Drawing.Point(8, 43)
        Me.lb_SI_ZoneName_01.Name = "lb_SI_ZoneName_01"
        Me.lb_SI_ZoneName_01.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_01.Text = "Zone 01"
        '
        'tb_SI_ZoneName_01
        '
        Me.tb_SI_ZoneName_01.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_01.Location = New System.Drawing.Point(60, 40)
        Me.tb_SI_ZoneName_01.MaxLength = 14
        Me.tb_SI_ZoneName_01.Name = "tb_SI_ZoneName_01"
        Me.tb_SI_ZoneName_01.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_01
        '
        Me.nud_SI_Channel_01.Location = New System.Drawing.Point(196, 40)
        Me.nud_SI_Channel_01.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_01.Name = "nud_SI_Channel_01"
        Me.nud_SI_Channel_01.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_01
        '
        Me.cmd_SI_SwitchMode_01.Location = New System.Drawing.Point(252, 39)
        Me.cmd_SI_SwitchMode_01.Name = "cmd_SI_SwitchMode_01"
        Me.cmd_SI_SwitchMode_01.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_01.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_02
        '
        Me.lb_SI_ZoneName_02.AutoSize = True
        Me.lb_SI_ZoneName_02.Location = New System.Drawing.Point(8, 69)
        Me.lb_SI_ZoneName_02.Name = "lb_SI_ZoneName_02"
        Me.lb_SI_ZoneName_02.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_02.Text = "Zone 02"
        '
        'tb_SI_ZoneName_02
        '
        Me.tb_SI_ZoneName_02.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_02.Location = New System.Drawing.Point(60, 66)
        Me.tb_SI_ZoneName_02.MaxLength = 14
        Me.tb_SI_ZoneName_02.Name = "tb_SI_ZoneName_02"
        Me.tb_SI_ZoneName_02.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_02
        '
        Me.nud_SI_Channel_02.Location = New System.Drawing.Point(196, 66)
        Me.nud_SI_Channel_02.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_02.Name = "nud_SI_Channel_02"
        Me.nud_SI_Channel_02.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_02
        '
        Me.cmd_SI_SwitchMode_02.Location = New System.Drawing.Point(252, 65)
        Me.cmd_SI_SwitchMode_02.Name = "cmd_SI_SwitchMode_02"
        Me.cmd_SI_SwitchMode_02.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_02.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_03
        '
        Me.lb_SI_ZoneName_03.AutoSize = True
        Me.lb_SI_ZoneName_03.Location = New System.Drawing.Point(8, 95)
        Me.lb_SI_ZoneName_03.Name = "lb_SI_ZoneName_03"
        Me.lb_SI_ZoneName_03.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_03.Text = "Zone 03"
        '
        'tb_SI_ZoneName_03
        '
        Me.tb_SI_ZoneName_03.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_03.Location = New System.Drawing.Point(60, 92)
        Me.tb_SI_ZoneName_03.MaxLength = 14
        Me.tb_SI_ZoneName_03.Name = "tb_SI_ZoneName_03"
        Me.tb_SI_ZoneName_03.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_03
        '
        Me.nud_SI_Channel_03.Location = New System.Drawing.Point(196, 92)
        Me.nud_SI_Channel_03.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_03.Name = "nud_SI_Channel_03"
        Me.nud_SI_Channel_03.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_03
        '
        Me.cmd_SI_SwitchMode_03.Location = New System.Drawing.Point(252, 91)
        Me.cmd_SI_SwitchMode_03.Name = "cmd_SI_SwitchMode_03"
        Me.cmd_SI_SwitchMode_03.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_03.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_04
        '
        Me.lb_SI_ZoneName_04.AutoSize = True
        Me.lb_SI_ZoneName_04.Location = New System.Drawing.Point(8, 121)
        Me.lb_SI_ZoneName_04.Name = "lb_SI_ZoneName_04"
        Me.lb_SI_ZoneName_04.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_04.Text = "Zone 04"
        '
        'tb_SI_ZoneName_04
        '
        Me.tb_SI_ZoneName_04.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_04.Location = New System.Drawing.Point(60, 118)
        Me.tb_SI_ZoneName_04.MaxLength = 14
        Me.tb_SI_ZoneName_04.Name = "tb_SI_ZoneName_04"
        Me.tb_SI_ZoneName_04.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_04
        '
        Me.nud_SI_Channel_04.Location = New System.Drawing.Point(196, 118)
        Me.nud_SI_Channel_04.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_04.Name = "nud_SI_Channel_04"
        Me.nud_SI_Channel_04.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_04
        '
        Me.cmd_SI_SwitchMode_04.Location = New System.Drawing.Point(252, 117)
        Me.cmd_SI_SwitchMode_04.Name = "cmd_SI_SwitchMode_04"
        Me.cmd_SI_SwitchMode_04.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_04.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_05
        '
        Me.lb_SI_ZoneName_05.AutoSize = True
        Me.lb_SI_ZoneName_05.Location = New System.Drawing.Point(8, 147)
        Me.lb_SI_ZoneName_05.Name = "lb_SI_ZoneName_05"
        Me.lb_SI_ZoneName_05.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_05.Text = "Zone 05"
        '
        'tb_SI_ZoneName_05
        '
        Me.tb_SI_ZoneName_05.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_05.Location = New System.Drawing.Point(60, 144)
        Me.tb_SI_ZoneName_05.MaxLength = 14
        Me.tb_SI_ZoneName_05.Name = "tb_SI_ZoneName_05"
        Me.tb_SI_ZoneName_05.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_05
        '
        Me.nud_SI_Channel_05.Location = New System.Drawing.Point(196, 144)
        Me.nud_SI_Channel_05.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_05.Name = "nud_SI_Channel_05"
        Me.nud_SI_Channel_05.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_05
        '
        Me.cmd_SI_SwitchMode_05.Location = New System.Drawing.Point(252, 143)
        Me.cmd_SI_SwitchMode_05.Name = "cmd_SI_SwitchMode_05"
        Me.cmd_SI_SwitchMode_05.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_05.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_06
        '
        Me.lb_SI_ZoneName_06.AutoSize = True
        Me.lb_SI_ZoneName_06.Location = New System.Drawing.Point(8, 173)
        Me.lb_SI_ZoneName_06.Name = "lb_SI_ZoneName_06"
        Me.lb_SI_ZoneName_06.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_06.Text = "Zone 06"
        '
        'tb_SI_ZoneName_06
        '
        Me.tb_SI_ZoneName_06.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_06.Location = New System.Drawing.Point(60, 170)
        Me.tb_SI_ZoneName_06.MaxLength = 14
        Me.tb_SI_ZoneName_06.Name = "tb_SI_ZoneName_06"
        Me.tb_SI_ZoneName_06.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_06
        '
        Me.nud_SI_Channel_06.Location = New System.Drawing.Point(196, 170)
        Me.nud_SI_Channel_06.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_06.Name = "nud_SI_Channel_06"
        Me.nud_SI_Channel_06.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_06
        '
        Me.cmd_SI_SwitchMode_06.Location = New System.Drawing.Point(252, 169)
        Me.cmd_SI_SwitchMode_06.Name = "cmd_SI_SwitchMode_06"
        Me.cmd_SI_SwitchMode_06.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_06.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_07
        '
        Me.lb_SI_ZoneName_07.AutoSize = True
        Me.lb_SI_ZoneName_07.Location = New System.Drawing.Point(8, 199)
        Me.lb_SI_ZoneName_07.Name = "lb_SI_ZoneName_07"
        Me.lb_SI_ZoneName_07.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_07.Text = "Zone 07"
        '
        'tb_SI_ZoneName_07
        '
        Me.tb_SI_ZoneName_07.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_07.Location = New System.Drawing.Point(60, 196)
        Me.tb_SI_ZoneName_07.MaxLength = 14
        Me.tb_SI_ZoneName_07.Name = "tb_SI_ZoneName_07"
        Me.tb_SI_ZoneName_07.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_07
        '
        Me.nud_SI_Channel_07.Location = New System.Drawing.Point(196, 196)
        Me.nud_SI_Channel_07.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_07.Name = "nud_SI_Channel_07"
        Me.nud_SI_Channel_07.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_07
        '
        Me.cmd_SI_SwitchMode_07.Location = New System.Drawing.Point(252, 195)
        Me.cmd_SI_SwitchMode_07.Name = "cmd_SI_SwitchMode_07"
        Me.cmd_SI_SwitchMode_07.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_07.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_08
        '
        Me.lb_SI_ZoneName_08.AutoSize = True
        Me.lb_SI_ZoneName_08.Location = New System.Drawing.Point(8, 225)
        Me.lb_SI_ZoneName_08.Name = "lb_SI_ZoneName_08"
        Me.lb_SI_ZoneName_08.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_08.Text = "Zone 08"
        '
        'tb_SI_ZoneName_08
        '
        Me.tb_SI_ZoneName_08.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_08.Location = New System.Drawing.Point(60, 222)
        Me.tb_SI_ZoneName_08.MaxLength = 14
        Me.tb_SI_ZoneName_08.Name = "tb_SI_ZoneName_08"
        Me.tb_SI_ZoneName_08.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_08
        '
        Me.nud_SI_Channel_08.Location = New System.Drawing.Point(196, 222)
        Me.nud_SI_Channel_08.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_08.Name = "nud_SI_Channel_08"
        Me.nud_SI_Channel_08.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_08
        '
        Me.cmd_SI_SwitchMode_08.Location = New System.Drawing.Point(252, 221)
        Me.cmd_SI_SwitchMode_08.Name = "cmd_SI_SwitchMode_08"
        Me.cmd_SI_SwitchMode_08.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_08.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_09
        '
        Me.lb_SI_ZoneName_09.AutoSize = True
        Me.lb_SI_ZoneName_09.Location = New System.Drawing.Point(8, 251)
        Me.lb_SI_ZoneName_09.Name = "lb_SI_ZoneName_09"
        Me.lb_SI_ZoneName_09.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_09.Text = "Zone 09"
        '
        'tb_SI_ZoneName_09
        '
        Me.tb_SI_ZoneName_09.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_09.Location = New System.Drawing.Point(60, 248)
        Me.tb_SI_ZoneName_09.MaxLength = 14
        Me.tb_SI_ZoneName_09.Name = "tb_SI_ZoneName_09"
        Me.tb_SI_ZoneName_09.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_09
        '
        Me.nud_SI_Channel_09.Location = New System.Drawing.Point(196, 248)
        Me.nud_SI_Channel_09.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_09.Name = "nud_SI_Channel_09"
        Me.nud_SI_Channel_09.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_09
        '
        Me.cmd_SI_SwitchMode_09.Location = New System.Drawing.Point(252, 247)
        Me.cmd_SI_SwitchMode_09.Name = "cmd_SI_SwitchMode_09"
        Me.cmd_SI_SwitchMode_09.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_09.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_10
        '
        Me.lb_SI_ZoneName_10.AutoSize = True
        Me.lb_SI_ZoneName_10.Location = New System.Drawing.Point(8, 277)
        Me.lb_SI_ZoneName_10.Name = "lb_SI_ZoneName_10"
        Me.lb_SI_ZoneName_10.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_10.Text = "Zone 10"
        '
        'tb_SI_ZoneName_10
        '
        Me.tb_SI_ZoneName_10.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_10.Location = New System.Drawing.Point(60, 274)
        Me.tb_SI_ZoneName_10.MaxLength = 14
        Me.tb_SI_ZoneName_10.Name = "tb_SI_ZoneName_10"
        Me.tb_SI_ZoneName_10.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_10
        '
        Me.nud_SI_Channel_10.Location = New System.Drawing.Point(196, 274)
        Me.nud_SI_Channel_10.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_10.Name = "nud_SI_Channel_10"
        Me.nud_SI_Channel_10.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_10
        '
        Me.cmd_SI_SwitchMode_10.Location = New System.Drawing.Point(252, 273)
        Me.cmd_SI_SwitchMode_10.Name = "cmd_SI_SwitchMode_10"
        Me.cmd_SI_SwitchMode_10.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_10.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_11
        '
        Me.lb_SI_ZoneName_11.AutoSize = True
        Me.lb_SI_ZoneName_11.Location = New System.Drawing.Point(8, 303)
        Me.lb_SI_ZoneName_11.Name = "lb_SI_ZoneName_11"
        Me.lb_SI_ZoneName_11.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_11.Text = "Zone 11"
        '
        'tb_SI_ZoneName_11
        '
        Me.tb_SI_ZoneName_11.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_11.Location = New System.Drawing.Point(60, 300)
        Me.tb_SI_ZoneName_11.MaxLength = 14
        Me.tb_SI_ZoneName_11.Name = "tb_SI_ZoneName_11"
        Me.tb_SI_ZoneName_11.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_11
        '
        Me.nud_SI_Channel_11.Location = New System.Drawing.Point(196, 300)
        Me.nud_SI_Channel_11.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_11.Name = "nud_SI_Channel_11"
        Me.nud_SI_Channel_11.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_11
        '
        Me.cmd_SI_SwitchMode_11.Location = New System.Drawing.Point(252, 299)
        Me.cmd_SI_SwitchMode_11.Name = "cmd_SI_SwitchMode_11"
        Me.cmd_SI_SwitchMode_11.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_11.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_12
        '
        Me.lb_SI_ZoneName_12.AutoSize = True
        Me.lb_SI_ZoneName_12.Location = New System.Drawing.Point(8, 329)
        Me.lb_SI_ZoneName_12.Name = "lb_SI_ZoneName_12"
        Me.lb_SI_ZoneName_12.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_12.Text = "Zone 12"
        '
        'tb_SI_ZoneName_12
        '
        Me.tb_SI_ZoneName_12.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_12.Location = New System.Drawing.Point(60, 326)
        Me.tb_SI_ZoneName_12.MaxLength = 14
        Me.tb_SI_ZoneName_12.Name = "tb_SI_ZoneName_12"
        Me.tb_SI_ZoneName_12.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_12
        '
        Me.nud_SI_Channel_12.Location = New System.Drawing.Point(196, 326)
        Me.nud_SI_Channel_12.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_12.Name = "nud_SI_Channel_12"
        Me.nud_SI_Channel_12.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_12
        '
        Me.cmd_SI_SwitchMode_12.Location = New System.Drawing.Point(252, 325)
        Me.cmd_SI_SwitchMode_12.Name = "cmd_SI_SwitchMode_12"
        Me.cmd_SI_SwitchMode_12.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_12.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_13
        '
        Me.lb_SI_ZoneName_13.AutoSize = True
        Me.lb_SI_ZoneName_13.Location = New System.Drawing.Point(8, 355)
        Me.lb_SI_ZoneName_13.Name = "lb_SI_ZoneName_13"
        Me.lb_SI_ZoneName_13.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_13.Text = "Zone 13"
        '
        'tb_SI_ZoneName_13
        '
        Me.tb_SI_ZoneName_13.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_13.Location = New System.Drawing.Point(60, 352)
        Me.tb_SI_ZoneName_13.MaxLength = 14
        Me.tb_SI_ZoneName_13.Name = "tb_SI_ZoneName_13"
        Me.tb_SI_ZoneName_13.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_13
        '
        Me.nud_SI_Channel_13.Location = New System.Drawing.Point(196, 352)
        Me.nud_SI_Channel_13.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_13.Name = "nud_SI_Channel_13"
        Me.nud_SI_Channel_13.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_13
        '
        Me.cmd_SI_SwitchMode_13.Location = New System.Drawing.Point(252, 351)
        Me.cmd_SI_SwitchMode_13.Name = "cmd_SI_SwitchMode_13"
        Me.cmd_SI_SwitchMode_13.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_13.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_14
        '
        Me.lb_SI_ZoneName_14.AutoSize = True
        Me.lb_SI_ZoneName_14.Location = New System.Drawing.Point(8, 381)
        Me.lb_SI_ZoneName_14.Name = "lb_SI_ZoneName_14"
        Me.lb_SI_ZoneName_14.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_14.Text = "Zone 14"
        '
        'tb_SI_ZoneName_14
        '
        Me.tb_SI_ZoneName_14.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_14.Location = New System.Drawing.Point(60, 378)
        Me.tb_SI_ZoneName_14.MaxLength = 14
        Me.tb_SI_ZoneName_14.Name = "tb_SI_ZoneName_14"
        Me.tb_SI_ZoneName_14.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_14
        '
        Me.nud_SI_Channel_14.Location = New System.Drawing.Point(196, 378)
        Me.nud_SI_Channel_14.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_14.Name = "nud_SI_Channel_14"
        Me.nud_SI_Channel_14.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_14
        '
        Me.cmd_SI_SwitchMode_14.Location = New System.Drawing.Point(252, 377)
        Me.cmd_SI_SwitchMode_14.Name = "cmd_SI_SwitchMode_14"
        Me.cmd_SI_SwitchMode_14.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_14.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_15
        '
        Me.lb_SI_ZoneName_15.AutoSize = True
        Me.lb_SI_ZoneName_15.Location = New System.Drawing.Point(8, 407)
        Me.lb_SI_ZoneName_15.Name = "lb_SI_ZoneName_15"
        Me.lb_SI_ZoneName_15.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_15.Text = "Zone 15"
        '
        'tb_SI_ZoneName_15
        '
        Me.tb_SI_ZoneName_15.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_15.Location = New System.Drawing.Point(60, 404)
        Me.tb_SI_ZoneName_15.MaxLength = 14
        Me.tb_SI_ZoneName_15.Name = "tb_SI_ZoneName_15"
        Me.tb_SI_ZoneName_15.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_15
        '
        Me.nud_SI_Channel_15.Location = New System.Drawing.Point(196, 404)
        Me.nud_SI_Channel_15.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_15.Name = "nud_SI_Channel_15"
        Me.nud_SI_Channel_15.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_15
        '
        Me.cmd_SI_SwitchMode_15.Location = New System.Drawing.Point(252, 403)
        Me.cmd_SI_SwitchMode_15.Name = "cmd_SI_SwitchMode_15"
        Me.cmd_SI_SwitchMode_15.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_15.Text = "Switch Mode"
        '
        'lb_SI_ZoneName_16
        '
        Me.lb_SI_ZoneName_16.AutoSize = True
        Me.lb_SI_ZoneName_16.Location = New System.Drawing.Point(8, 433)
        Me.lb_SI_ZoneName_16.Name = "lb_SI_ZoneName_16"
        Me.lb_SI_ZoneName_16.Size = New System.Drawing.Size(45, 13)
        Me.lb_SI_ZoneName_16.Text = "Zone 16"
        '
        'tb_SI_ZoneName_16
        '
        Me.tb_SI_ZoneName_16.ContextMenuStrip = Me.cms_ZoneNames
        Me.tb_SI_ZoneName_16.Location = New System.Drawing.Point(60, 430)
        Me.tb_SI_ZoneName_16.MaxLength = 14
        Me.tb_SI_ZoneName_16.Name = "tb_SI_ZoneName_16"
        Me.tb_SI_ZoneName_16.Size = New System.Drawing.Size(130, 20)
        '
        'nud_SI_Channel_16
        '
        Me.nud_SI_Channel_16.Location = New System.Drawing.Point(196, 430)
        Me.nud_SI_Channel_16.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.nud_SI_Channel_16.Name = "nud_SI_Channel_16"
        Me.nud_SI_Channel_16.Size = New System.Drawing.Size(50, 20)
        '
        'cmd_SI_SwitchMode_16
        '
        Me.cmd_SI_SwitchMode_16.Location = New System.Drawing.Point(252, 429)
        Me.cmd_SI_SwitchMode_16.Name = "cmd_SI_SwitchMode_16"
        Me.cmd_SI_SwitchMode_16.Size = New System.Drawing.Size(95, 23)
        Me.cmd_SI_SwitchMode_16.Text = "Switch Mode"
        '
        'gbZoneInfo
        '
        Me.gbZoneInfo.Controls.Add(Me.lb_ZI_ZoneName)
        Me.gbZoneInfo.Controls.Add(Me.lb_ZI_NumberOfControlChannels)
        Me.gbZoneInfo.Controls.Add(Me.lb_ZI_NumberOfControlChannelsSpare)
        Me.gbZoneInfo.Controls.Add(Me.gb_ZI_ChannelSelect)
        Me.gbZoneInfo.Controls.Add(Me.gb_ZI_ChannelPatch)
        Me.gbZoneInfo.Controls.Add(Me.gb_ZI_SceneNames)
        Me.gbZoneInfo.Location = New System.Drawing.Point(6, 15)
        Me.gbZoneInfo.Name = "gbZoneInfo"
        Me.gbZoneInfo.Size = New System.Drawing.Size(746, 708)
        Me.gbZoneInfo.TabStop = False
        Me.gbZoneInfo.Text = "Zone Information"
        '
        'lb_ZI_ZoneName
        '
        Me.lb_ZI_ZoneName.AutoSize = True
        Me.lb_ZI_ZoneName.Location = New System.Drawing.Point(10, 22)
        Me.lb_ZI_ZoneName.Name = "lb_ZI_ZoneName"
        Me.lb_ZI_ZoneName.Size = New System.Drawing.Size(69, 13)
        Me.lb_ZI_ZoneName.Text = "Zone Name :"
        '
        'lb_ZI_NumberOfControlChannels
        '
        Me.lb_ZI_NumberOfControlChannels.AutoSize = True
        Me.lb_ZI_NumberOfControlChannels.Location = New System.Drawing.Point(10, 44)
        Me.lb_ZI_NumberOfControlChannels.Name = "lb_ZI_NumberOfControlChannels"
        Me.lb_ZI_NumberOfControlChannels.Size = New System.Drawing.Size(171, 13)
        Me.lb_ZI_NumberOfControlChannels.Text = "Number Of Control Channels :"
        '
        'lb_ZI_NumberOfControlChannelsSpare
        '
        Me.lb_ZI_NumberOfControlChannelsSpare.AutoSize = True
        Me.lb_ZI_NumberOfControlChannelsSpare.Location = New System.Drawing.Point(10, 66)
        Me.lb_ZI_NumberOfControlChannelsSpare.Name = "lb_ZI_NumberOfControlChannelsSpare"
        Me.lb_ZI_NumberOfControlChannelsSpare.Size = New System.Drawing.Size(207, 13)
        Me.lb_ZI_NumberOfControlChannelsSpare.Text = "Number Of Control Channels Spare :"
        '
        'gb_ZI_ChannelSelect
        '
        Me.gb_ZI_ChannelSelect.Controls.Add(Me.ZI_ChannelPanal)
        Me.gb_ZI_ChannelSelect.Location = New System.Drawing.Point(6, 100)
        Me.gb_ZI_ChannelSelect.Name = "gb_ZI_ChannelSelect"
        Me.gb_ZI_ChannelSelect.Size = New System.Drawing.Size(247, 602)
        Me.gb_ZI_ChannelSelect.TabStop = False
        Me.gb_ZI_ChannelSelect.Text = "Control Channels"
        '
        'ZI_ChannelPanal
        '
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_1)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_1)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_1)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_1)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_1)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_1)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_1)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_1)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_2)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_2)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_2)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_2)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_2)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_2)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_2)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_2)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_3)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_3)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_3)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_3)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_3)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_3)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_3)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_3)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_4)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_4)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_4)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_4)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_4)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_4)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_4)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_4)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_5)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_5)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_5)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_5)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_5)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_5)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_5)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_5)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_6)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_6)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_6)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_6)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_6)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_6)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_6)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_6)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_7)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_7)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_7)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_7)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_7)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_7)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_7)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_7)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_8)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_8)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_8)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_8)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_8)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_8)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_8)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_8)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_9)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_9)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_9)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_9)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_9)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_9)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_9)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_9)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_10)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_10)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_10)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_10)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_10)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_10)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_10)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_10)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_11)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_11)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_11)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_11)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_11)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_11)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_11)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_11)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_12)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_12)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_12)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_12)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_12)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_12)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_12)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_12)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_13)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_13)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_13)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_13)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_13)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_13)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_13)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_13)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_14)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_14)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_14)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_14)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_14)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_14)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_14)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_14)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_15)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_15)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_15)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_15)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_15)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_15)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_15)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_15)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_16)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_16)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_16)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_16)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_16)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_16)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_16)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_16)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_17)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_17)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_17)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_17)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_17)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_17)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_17)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_17)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_18)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_18)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_18)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_18)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_18)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_18)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_18)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_18)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_19)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_19)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_19)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_19)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_19)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_19)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_19)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_19)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_20)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_20)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_20)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_20)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_20)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_20)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_20)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_20)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_21)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_21)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_21)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_21)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_21)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_21)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_21)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_21)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_22)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_22)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_22)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_22)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_22)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_22)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_22)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_22)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_23)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_23)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_23)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_23)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_23)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_23)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_23)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_23)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_24)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_24)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_24)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_24)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_24)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_24)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_24)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_24)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_25)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_25)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_25)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_25)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_25)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_25)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_25)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_25)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_26)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_26)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_26)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_26)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_26)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_26)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_26)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_26)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_27)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_27)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_27)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_27)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_27)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_27)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_27)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_27)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_28)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_28)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_28)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_28)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_28)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_28)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_28)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_28)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_29)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_29)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_29)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_29)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_29)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_29)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_29)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_29)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_30)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_30)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_30)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_30)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_30)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_30)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_30)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_30)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_31)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_31)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_31)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_31)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_31)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_31)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_31)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_31)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_32)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_32)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_32)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_32)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_32)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_32)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_32)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_32)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_33)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_33)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_33)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_33)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_33)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_33)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_33)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_33)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_34)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_34)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_34)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_34)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_34)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_34)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_34)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_34)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_35)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_35)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_35)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_35)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_35)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_35)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_35)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_35)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_36)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_36)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_36)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_36)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_36)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_36)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_36)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_36)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_37)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_37)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_37)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_37)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_37)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_37)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_37)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_37)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_38)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_38)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_38)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_38)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_38)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_38)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_38)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_38)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_39)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_39)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_39)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_39)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_39)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_39)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_39)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_39)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_40)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_40)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_40)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_40)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_40)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_40)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_40)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_40)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_41)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_41)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_41)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_41)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_41)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_41)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_41)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_41)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_42)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_42)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_42)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_42)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_42)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_42)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_42)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_42)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_43)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_43)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_43)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_43)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_43)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_43)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_43)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_43)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_44)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_44)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_44)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_44)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_44)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_44)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_44)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_44)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_45)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_45)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_45)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_45)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_45)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_45)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_45)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_45)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_46)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_46)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_46)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_46)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_46)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_46)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_46)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_46)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_47)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_47)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_47)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_47)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_47)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_47)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_47)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_47)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_48)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_48)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_48)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_48)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_48)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_48)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_48)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_48)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_49)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_49)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_49)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_49)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_49)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_49)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_49)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_49)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_50)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_50)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_50)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_50)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_50)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_50)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_50)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_50)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_51)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_51)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_51)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_51)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_51)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_51)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_51)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_51)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_52)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_52)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_52)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_52)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_52)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_52)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_52)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_52)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_53)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_53)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_53)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_53)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_53)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_53)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_53)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_53)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_54)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_54)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_54)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_54)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_54)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_54)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_54)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_54)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_55)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_55)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_55)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_55)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_55)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_55)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_55)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_55)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_56)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_56)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_56)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_56)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_56)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_56)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_56)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_56)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_57)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_57)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_57)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_57)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_57)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_57)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_57)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_57)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_58)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_58)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_58)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_58)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_58)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_58)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_58)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_58)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_59)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_59)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_59)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_59)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_59)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_59)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_59)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_59)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_60)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_60)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_60)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_60)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_60)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_60)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_60)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_60)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_61)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_61)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_61)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_61)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_61)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_61)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_61)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_61)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_62)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_62)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_62)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_62)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_62)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_62)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_62)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_62)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_63)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_63)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_63)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_63)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_63)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_63)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_63)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_63)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_64)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_64)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_64)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_64)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_64)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_64)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_64)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_64)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_65)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_65)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_65)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_65)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_65)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_65)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_65)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_65)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_66)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_66)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_66)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_66)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_66)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_66)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_66)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_66)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_67)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_67)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_67)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_67)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_67)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_67)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_67)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_67)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_68)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_68)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_68)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_68)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_68)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_68)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_68)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_68)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_69)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_69)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_69)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_69)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_69)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_69)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_69)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_69)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_70)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_70)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_70)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_70)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_70)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_70)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_70)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_70)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_71)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_71)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_71)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_71)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_71)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_71)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_71)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_71)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_72)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_72)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_72)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_72)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_72)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_72)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_72)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_72)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_73)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_73)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_73)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_73)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_73)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_73)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_73)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_73)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_74)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_74)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_74)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_74)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_74)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_74)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_74)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_74)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_75)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_75)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_75)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_75)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_75)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_75)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_75)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_75)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_76)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_76)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_76)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_76)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_76)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_76)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_76)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_76)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_77)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_77)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_77)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_77)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_77)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_77)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_77)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_77)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_78)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_78)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_78)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_78)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_78)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_78)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_78)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_78)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_79)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_79)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_79)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_79)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_79)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_79)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_79)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_79)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_80)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_80)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_80)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_80)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_80)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_80)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_80)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_80)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_81)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_81)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_81)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_81)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_81)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_81)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_81)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_81)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_82)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_82)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_82)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_82)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_82)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_82)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_82)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_82)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_83)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_83)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_83)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_83)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_83)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_83)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_83)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_83)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_84)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_84)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_84)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_84)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_84)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_84)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_84)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_84)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_85)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_85)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_85)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_85)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_85)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_85)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_85)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_85)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_86)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_86)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_86)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_86)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_86)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_86)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_86)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_86)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_87)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_87)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_87)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_87)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_87)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_87)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_87)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_87)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_88)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_88)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_88)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_88)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_88)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_88)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_88)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_88)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_89)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_89)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_89)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_89)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_89)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_89)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_89)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_89)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_90)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_90)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_90)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_90)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_90)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_90)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_90)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_90)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_91)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_91)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_91)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_91)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_91)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_91)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_91)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_91)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_92)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_92)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_92)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_92)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_92)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_92)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_92)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_92)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_93)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_93)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_93)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_93)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_93)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_93)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_93)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_93)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_94)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_94)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_94)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_94)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_94)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_94)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_94)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_94)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_95)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_95)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_95)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_95)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_95)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_95)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_95)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_95)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_ChanName_96)
        Me.ZI_ChannelPanal.Controls.Add(Me.tb_ZI_ChanName_96)
        Me.ZI_ChannelPanal.Controls.Add(Me.rb_ZI_ChanName_96)
        Me.ZI_ChannelPanal.Controls.Add(Me.hsb_ZI_LightLevel_96)
        Me.ZI_ChannelPanal.Controls.Add(Me.lb_ZI_LightLevel_96)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Lower_96)
        Me.ZI_ChannelPanal.Controls.Add(Me.cmd_ZI_Raise_96)
        Me.ZI_ChannelPanal.Controls.Add(Me.chk_ZI_LightLevel_96)
        Me.ZI_ChannelPanal.AutoScroll = True
        Me.ZI_ChannelPanal.Location = New System.Drawing.Point(6, 20)
        Me.ZI_ChannelPanal.Name = "ZI_ChannelPanal"
        Me.ZI_ChannelPanal.Size = New System.Drawing.Size(223, 577)
        '
        'lb_ZI_ChanName_1
        '
        Me.lb_ZI_ChanName_1.Location = New System.Drawing.Point(3, 5)
        Me.lb_ZI_ChanName_1.Name = "lb_ZI_ChanName_1"
        Me.lb_ZI_ChanName_1.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_1.Text = "1"
        '
        'tb_ZI_ChanName_1
        '
        Me.tb_ZI_ChanName_1.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_1.Location = New System.Drawing.Point(40, 3)
        Me.tb_ZI_ChanName_1.MaxLength = 14
        Me.tb_ZI_ChanName_1.Name = "tb_ZI_ChanName_1"
        Me.tb_ZI_ChanName_1.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_1
        '
        Me.rb_ZI_ChanName_1.Location = New System.Drawing.Point(166, 5)
        Me.rb_ZI_ChanName_1.Name = "rb_ZI_ChanName_1"
        Me.rb_ZI_ChanName_1.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_1
        '
        Me.hsb_ZI_LightLevel_1.LargeChange = 1
        Me.hsb_ZI_LightLevel_1.Location = New System.Drawing.Point(190, 4)
        Me.hsb_ZI_LightLevel_1.Maximum = 255
        Me.hsb_ZI_LightLevel_1.Name = "hsb_ZI_LightLevel_1"
        Me.hsb_ZI_LightLevel_1.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_1
        '
        Me.lb_ZI_LightLevel_1.Location = New System.Drawing.Point(293, 5)
        Me.lb_ZI_LightLevel_1.Name = "lb_ZI_LightLevel_1"
        Me.lb_ZI_LightLevel_1.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_1.Text = "0"
        '
        'cmd_ZI_Lower_1
        '
        Me.cmd_ZI_Lower_1.Location = New System.Drawing.Point(324, 2)
        Me.cmd_ZI_Lower_1.Name = "cmd_ZI_Lower_1"
        Me.cmd_ZI_Lower_1.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_1.Text = "-"
        '
        'cmd_ZI_Raise_1
        '
        Me.cmd_ZI_Raise_1.Location = New System.Drawing.Point(348, 2)
        Me.cmd_ZI_Raise_1.Name = "cmd_ZI_Raise_1"
        Me.cmd_ZI_Raise_1.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_1.Text = "+"
        '
        'chk_ZI_LightLevel_1
        '
        Me.chk_ZI_LightLevel_1.Location = New System.Drawing.Point(375, 6)
        Me.chk_ZI_LightLevel_1.Name = "chk_ZI_LightLevel_1"
        Me.chk_ZI_LightLevel_1.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_2
        '
        Me.lb_ZI_ChanName_2.Location = New System.Drawing.Point(3, 29)
        Me.lb_ZI_ChanName_2.Name = "lb_ZI_ChanName_2"
        Me.lb_ZI_ChanName_2.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_2.Text = "2"
        '
        'tb_ZI_ChanName_2
        '
        Me.tb_ZI_ChanName_2.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_2.Location = New System.Drawing.Point(40, 27)
        Me.tb_ZI_ChanName_2.MaxLength = 14
        Me.tb_ZI_ChanName_2.Name = "tb_ZI_ChanName_2"
        Me.tb_ZI_ChanName_2.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_2
        '
        Me.rb_ZI_ChanName_2.Location = New System.Drawing.Point(166, 29)
        Me.rb_ZI_ChanName_2.Name = "rb_ZI_ChanName_2"
        Me.rb_ZI_ChanName_2.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_2
        '
        Me.hsb_ZI_LightLevel_2.LargeChange = 1
        Me.hsb_ZI_LightLevel_2.Location = New System.Drawing.Point(190, 28)
        Me.hsb_ZI_LightLevel_2.Maximum = 255
        Me.hsb_ZI_LightLevel_2.Name = "hsb_ZI_LightLevel_2"
        Me.hsb_ZI_LightLevel_2.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_2
        '
        Me.lb_ZI_LightLevel_2.Location = New System.Drawing.Point(293, 29)
        Me.lb_ZI_LightLevel_2.Name = "lb_ZI_LightLevel_2"
        Me.lb_ZI_LightLevel_2.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_2.Text = "0"
        '
        'cmd_ZI_Lower_2
        '
        Me.cmd_ZI_Lower_2.Location = New System.Drawing.Point(324, 26)
        Me.cmd_ZI_Lower_2.Name = "cmd_ZI_Lower_2"
        Me.cmd_ZI_Lower_2.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_2.Text = "-"
        '
        'cmd_ZI_Raise_2
        '
        Me.cmd_ZI_Raise_2.Location = New System.Drawing.Point(348, 26)
        Me.cmd_ZI_Raise_2.Name = "cmd_ZI_Raise_2"
        Me.cmd_ZI_Raise_2.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_2.Text = "+"
        '
        'chk_ZI_LightLevel_2
        '
        Me.chk_ZI_LightLevel_2.Location = New System.Drawing.Point(375, 30)
        Me.chk_ZI_LightLevel_2.Name = "chk_ZI_LightLevel_2"
        Me.chk_ZI_LightLevel_2.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_3
        '
        Me.lb_ZI_ChanName_3.Location = New System.Drawing.Point(3, 53)
        Me.lb_ZI_ChanName_3.Name = "lb_ZI_ChanName_3"
        Me.lb_ZI_ChanName_3.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_3.Text = "3"
        '
        'tb_ZI_ChanName_3
        '
        Me.tb_ZI_ChanName_3.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_3.Location = New System.Drawing.Point(40, 51)
        Me.tb_ZI_ChanName_3.MaxLength = 14
        Me.tb_ZI_ChanName_3.Name = "tb_ZI_ChanName_3"
        Me.tb_ZI_ChanName_3.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_3
        '
        Me.rb_ZI_ChanName_3.Location = New System.Drawing.Point(166, 53)
        Me.rb_ZI_ChanName_3.Name = "rb_ZI_ChanName_3"
        Me.rb_ZI_ChanName_3.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_3
        '
        Me.hsb_ZI_LightLevel_3.LargeChange = 1
        Me.hsb_ZI_LightLevel_3.Location = New System.Drawing.Point(190, 52)
        Me.hsb_ZI_LightLevel_3.Maximum = 255
        Me.hsb_ZI_LightLevel_3.Name = "hsb_ZI_LightLevel_3"
        Me.hsb_ZI_LightLevel_3.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_3
        '
        Me.lb_ZI_LightLevel_3.Location = New System.Drawing.Point(293, 53)
        Me.lb_ZI_LightLevel_3.Name = "lb_ZI_LightLevel_3"
        Me.lb_ZI_LightLevel_3.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_3.Text = "0"
        '
        'cmd_ZI_Lower_3
        '
        Me.cmd_ZI_Lower_3.Location = New System.Drawing.Point(324, 50)
        Me.cmd_ZI_Lower_3.Name = "cmd_ZI_Lower_3"
        Me.cmd_ZI_Lower_3.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_3.Text = "-"
        '
        'cmd_ZI_Raise_3
        '
        Me.cmd_ZI_Raise_3.Location = New System.Drawing.Point(348, 50)
        Me.cmd_ZI_Raise_3.Name = "cmd_ZI_Raise_3"
        Me.cmd_ZI_Raise_3.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_3.Text = "+"
        '
        'chk_ZI_LightLevel_3
        '
        Me.chk_ZI_LightLevel_3.Location = New System.Drawing.Point(375, 54)
        Me.chk_ZI_LightLevel_3.Name = "chk_ZI_LightLevel_3"
        Me.chk_ZI_LightLevel_3.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_4
        '
        Me.lb_ZI_ChanName_4.Location = New System.Drawing.Point(3, 77)
        Me.lb_ZI_ChanName_4.Name = "lb_ZI_ChanName_4"
        Me.lb_ZI_ChanName_4.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_4.Text = "4"
        '
        'tb_ZI_ChanName_4
        '
        Me.tb_ZI_ChanName_4.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_4.Location = New System.Drawing.Point(40, 75)
        Me.tb_ZI_ChanName_4.MaxLength = 14
        Me.tb_ZI_ChanName_4.Name = "tb_ZI_ChanName_4"
        Me.tb_ZI_ChanName_4.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_4
        '
        Me.rb_ZI_ChanName_4.Location = New System.Drawing.Point(166, 77)
        Me.rb_ZI_ChanName_4.Name = "rb_ZI_ChanName_4"
        Me.rb_ZI_ChanName_4.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_4
        '
        Me.hsb_ZI_LightLevel_4.LargeChange = 1
        Me.hsb_ZI_LightLevel_4.Location = New System.Drawing.Point(190, 76)
        Me.hsb_ZI_LightLevel_4.Maximum = 255
        Me.hsb_ZI_LightLevel_4.Name = "hsb_ZI_LightLevel_4"
        Me.hsb_ZI_LightLevel_4.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_4
        '
        Me.lb_ZI_LightLevel_4.Location = New System.Drawing.Point(293, 77)
        Me.lb_ZI_LightLevel_4.Name = "lb_ZI_LightLevel_4"
        Me.lb_ZI_LightLevel_4.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_4.Text = "0"
        '
        'cmd_ZI_Lower_4
        '
        Me.cmd_ZI_Lower_4.Location = New System.Drawing.Point(324, 74)
        Me.cmd_ZI_Lower_4.Name = "cmd_ZI_Lower_4"
        Me.cmd_ZI_Lower_4.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_4.Text = "-"
        '
        'cmd_ZI_Raise_4
        '
        Me.cmd_ZI_Raise_4.Location = New System.Drawing.Point(348, 74)
        Me.cmd_ZI_Raise_4.Name = "cmd_ZI_Raise_4"
        Me.cmd_ZI_Raise_4.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_4.Text = "+"
        '
        'chk_ZI_LightLevel_4
        '
        Me.chk_ZI_LightLevel_4.Location = New System.Drawing.Point(375, 78)
        Me.chk_ZI_LightLevel_4.Name = "chk_ZI_LightLevel_4"
        Me.chk_ZI_LightLevel_4.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_5
        '
        Me.lb_ZI_ChanName_5.Location = New System.Drawing.Point(3, 101)
        Me.lb_ZI_ChanName_5.Name = "lb_ZI_ChanName_5"
        Me.lb_ZI_ChanName_5.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_5.Text = "5"
        '
        'tb_ZI_ChanName_5
        '
        Me.tb_ZI_ChanName_5.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_5.Location = New System.Drawing.Point(40, 99)
        Me.tb_ZI_ChanName_5.MaxLength = 14
        Me.tb_ZI_ChanName_5.Name = "tb_ZI_ChanName_5"
        Me.tb_ZI_ChanName_5.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_5
        '
        Me.rb_ZI_ChanName_5.Location = New System.Drawing.Point(166, 101)
        Me.rb_ZI_ChanName_5.Name = "rb_ZI_ChanName_5"
        Me.rb_ZI_ChanName_5.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_5
        '
        Me.hsb_ZI_LightLevel_5.LargeChange = 1
        Me.hsb_ZI_LightLevel_5.Location = New System.Drawing.Point(190, 100)
        Me.hsb_ZI_LightLevel_5.Maximum = 255
        Me.hsb_ZI_LightLevel_5.Name = "hsb_ZI_LightLevel_5"
        Me.hsb_ZI_LightLevel_5.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_5
        '
        Me.lb_ZI_LightLevel_5.Location = New System.Drawing.Point(293, 101)
        Me.lb_ZI_LightLevel_5.Name = "lb_ZI_LightLevel_5"
        Me.lb_ZI_LightLevel_5.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_5.Text = "0"
        '
        'cmd_ZI_Lower_5
        '
        Me.cmd_ZI_Lower_5.Location = New System.Drawing.Point(324, 98)
        Me.cmd_ZI_Lower_5.Name = "cmd_ZI_Lower_5"
        Me.cmd_ZI_Lower_5.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_5.Text = "-"
        '
        'cmd_ZI_Raise_5
        '
        Me.cmd_ZI_Raise_5.Location = New System.Drawing.Point(348, 98)
        Me.cmd_ZI_Raise_5.Name = "cmd_ZI_Raise_5"
        Me.cmd_ZI_Raise_5.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_5.Text = "+"
        '
        'chk_ZI_LightLevel_5
        '
        Me.chk_ZI_LightLevel_5.Location = New System.Drawing.Point(375, 102)
        Me.chk_ZI_LightLevel_5.Name = "chk_ZI_LightLevel_5"
        Me.chk_ZI_LightLevel_5.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_6
        '
        Me.lb_ZI_ChanName_6.Location = New System.Drawing.Point(3, 125)
        Me.lb_ZI_ChanName_6.Name = "lb_ZI_ChanName_6"
        Me.lb_ZI_ChanName_6.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_6.Text = "6"
        '
        'tb_ZI_ChanName_6
        '
        Me.tb_ZI_ChanName_6.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_6.Location = New System.Drawing.Point(40, 123)
        Me.tb_ZI_ChanName_6.MaxLength = 14
        Me.tb_ZI_ChanName_6.Name = "tb_ZI_ChanName_6"
        Me.tb_ZI_ChanName_6.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_6
        '
        Me.rb_ZI_ChanName_6.Location = New System.Drawing.Point(166, 125)
        Me.rb_ZI_ChanName_6.Name = "rb_ZI_ChanName_6"
        Me.rb_ZI_ChanName_6.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_6
        '
        Me.hsb_ZI_LightLevel_6.LargeChange = 1
        Me.hsb_ZI_LightLevel_6.Location = New System.Drawing.Point(190, 124)
        Me.hsb_ZI_LightLevel_6.Maximum = 255
        Me.hsb_ZI_LightLevel_6.Name = "hsb_ZI_LightLevel_6"
        Me.hsb_ZI_LightLevel_6.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_6
        '
        Me.lb_ZI_LightLevel_6.Location = New System.Drawing.Point(293, 125)
        Me.lb_ZI_LightLevel_6.Name = "lb_ZI_LightLevel_6"
        Me.lb_ZI_LightLevel_6.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_6.Text = "0"
        '
        'cmd_ZI_Lower_6
        '
        Me.cmd_ZI_Lower_6.Location = New System.Drawing.Point(324, 122)
        Me.cmd_ZI_Lower_6.Name = "cmd_ZI_Lower_6"
        Me.cmd_ZI_Lower_6.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_6.Text = "-"
        '
        'cmd_ZI_Raise_6
        '
        Me.cmd_ZI_Raise_6.Location = New System.Drawing.Point(348, 122)
        Me.cmd_ZI_Raise_6.Name = "cmd_ZI_Raise_6"
        Me.cmd_ZI_Raise_6.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_6.Text = "+"
        '
        'chk_ZI_LightLevel_6
        '
        Me.chk_ZI_LightLevel_6.Location = New System.Drawing.Point(375, 126)
        Me.chk_ZI_LightLevel_6.Name = "chk_ZI_LightLevel_6"
        Me.chk_ZI_LightLevel_6.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_7
        '
        Me.lb_ZI_ChanName_7.Location = New System.Drawing.Point(3, 149)
        Me.lb_ZI_ChanName_7.Name = "lb_ZI_ChanName_7"
        Me.lb_ZI_ChanName_7.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_7.Text = "7"
        '
        'tb_ZI_ChanName_7
        '
        Me.tb_ZI_ChanName_7.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_7.Location = New System.Drawing.Point(40, 147)
        Me.tb_ZI_ChanName_7.MaxLength = 14
        Me.tb_ZI_ChanName_7.Name = "tb_ZI_ChanName_7"
        Me.tb_ZI_ChanName_7.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_7
        '
        Me.rb_ZI_ChanName_7.Location = New System.Drawing.Point(166, 149)
        Me.rb_ZI_ChanName_7.Name = "rb_ZI_ChanName_7"
        Me.rb_ZI_ChanName_7.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_7
        '
        Me.hsb_ZI_LightLevel_7.LargeChange = 1
        Me.hsb_ZI_LightLevel_7.Location = New System.Drawing.Point(190, 148)
        Me.hsb_ZI_LightLevel_7.Maximum = 255
        Me.hsb_ZI_LightLevel_7.Name = "hsb_ZI_LightLevel_7"
        Me.hsb_ZI_LightLevel_7.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_7
        '
        Me.lb_ZI_LightLevel_7.Location = New System.Drawing.Point(293, 149)
        Me.lb_ZI_LightLevel_7.Name = "lb_ZI_LightLevel_7"
        Me.lb_ZI_LightLevel_7.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_7.Text = "0"
        '
        'cmd_ZI_Lower_7
        '
        Me.cmd_ZI_Lower_7.Location = New System.Drawing.Point(324, 146)
        Me.cmd_ZI_Lower_7.Name = "cmd_ZI_Lower_7"
        Me.cmd_ZI_Lower_7.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_7.Text = "-"
        '
        'cmd_ZI_Raise_7
        '
        Me.cmd_ZI_Raise_7.Location = New System.Drawing.Point(348, 146)
        Me.cmd_ZI_Raise_7.Name = "cmd_ZI_Raise_7"
        Me.cmd_ZI_Raise_7.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_7.Text = "+"
        '
        'chk_ZI_LightLevel_7
        '
        Me.chk_ZI_LightLevel_7.Location = New System.Drawing.Point(375, 150)
        Me.chk_ZI_LightLevel_7.Name = "chk_ZI_LightLevel_7"
        Me.chk_ZI_LightLevel_7.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_8
        '
        Me.lb_ZI_ChanName_8.Location = New System.Drawing.Point(3, 173)
        Me.lb_ZI_ChanName_8.Name = "lb_ZI_ChanName_8"
        Me.lb_ZI_ChanName_8.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_8.Text = "8"
        '
        'tb_ZI_ChanName_8
        '
        Me.tb_ZI_ChanName_8.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_8.Location = New System.Drawing.Point(40, 171)
        Me.tb_ZI_ChanName_8.MaxLength = 14
        Me.tb_ZI_ChanName_8.Name = "tb_ZI_ChanName_8"
        Me.tb_ZI_ChanName_8.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_8
        '
        Me.rb_ZI_ChanName_8.Location = New System.Drawing.Point(166, 173)
        Me.rb_ZI_ChanName_8.Name = "rb_ZI_ChanName_8"
        Me.rb_ZI_ChanName_8.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_8
        '
        Me.hsb_ZI_LightLevel_8.LargeChange = 1
        Me.hsb_ZI_LightLevel_8.Location = New System.Drawing.Point(190, 172)
        Me.hsb_ZI_LightLevel_8.Maximum = 255
        Me.hsb_ZI_LightLevel_8.Name = "hsb_ZI_LightLevel_8"
        Me.hsb_ZI_LightLevel_8.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_8
        '
        Me.lb_ZI_LightLevel_8.Location = New System.Drawing.Point(293, 173)
        Me.lb_ZI_LightLevel_8.Name = "lb_ZI_LightLevel_8"
        Me.lb_ZI_LightLevel_8.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_8.Text = "0"
        '
        'cmd_ZI_Lower_8
        '
        Me.cmd_ZI_Lower_8.Location = New System.Drawing.Point(324, 170)
        Me.cmd_ZI_Lower_8.Name = "cmd_ZI_Lower_8"
        Me.cmd_ZI_Lower_8.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_8.Text = "-"
        '
        'cmd_ZI_Raise_8
        '
        Me.cmd_ZI_Raise_8.Location = New System.Drawing.Point(348, 170)
        Me.cmd_ZI_Raise_8.Name = "cmd_ZI_Raise_8"
        Me.cmd_ZI_Raise_8.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_8.Text = "+"
        '
        'chk_ZI_LightLevel_8
        '
        Me.chk_ZI_LightLevel_8.Location = New System.Drawing.Point(375, 174)
        Me.chk_ZI_LightLevel_8.Name = "chk_ZI_LightLevel_8"
        Me.chk_ZI_LightLevel_8.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_9
        '
        Me.lb_ZI_ChanName_9.Location = New System.Drawing.Point(3, 197)
        Me.lb_ZI_ChanName_9.Name = "lb_ZI_ChanName_9"
        Me.lb_ZI_ChanName_9.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_9.Text = "9"
        '
        'tb_ZI_ChanName_9
        '
        Me.tb_ZI_ChanName_9.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_9.Location = New System.Drawing.Point(40, 195)
        Me.tb_ZI_ChanName_9.MaxLength = 14
        Me.tb_ZI_ChanName_9.Name = "tb_ZI_ChanName_9"
        Me.tb_ZI_ChanName_9.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_9
        '
        Me.rb_ZI_ChanName_9.Location = New System.Drawing.Point(166, 197)
        Me.rb_ZI_ChanName_9.Name = "rb_ZI_ChanName_9"
        Me.rb_ZI_ChanName_9.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_9
        '
        Me.hsb_ZI_LightLevel_9.LargeChange = 1
        Me.hsb_ZI_LightLevel_9.Location = New System.Drawing.Point(190, 196)
        Me.hsb_ZI_LightLevel_9.Maximum = 255
        Me.hsb_ZI_LightLevel_9.Name = "hsb_ZI_LightLevel_9"
        Me.hsb_ZI_LightLevel_9.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_9
        '
        Me.lb_ZI_LightLevel_9.Location = New System.Drawing.Point(293, 197)
        Me.lb_ZI_LightLevel_9.Name = "lb_ZI_LightLevel_9"
        Me.lb_ZI_LightLevel_9.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_9.Text = "0"
        '
        'cmd_ZI_Lower_9
        '
        Me.cmd_ZI_Lower_9.Location = New System.Drawing.Point(324, 194)
        Me.cmd_ZI_Lower_9.Name = "cmd_ZI_Lower_9"
        Me.cmd_ZI_Lower_9.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_9.Text = "-"
        '
        'cmd_ZI_Raise_9
        '
        Me.cmd_ZI_Raise_9.Location = New System.Drawing.Point(348, 194)
        Me.cmd_ZI_Raise_9.Name = "cmd_ZI_Raise_9"
        Me.cmd_ZI_Raise_9.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_9.Text = "+"
        '
        'chk_ZI_LightLevel_9
        '
        Me.chk_ZI_LightLevel_9.Location = New System.Drawing.Point(375, 198)
        Me.chk_ZI_LightLevel_9.Name = "chk_ZI_LightLevel_9"
        Me.chk_ZI_LightLevel_9.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_10
        '
        Me.lb_ZI_ChanName_10.Location = New System.Drawing.Point(3, 221)
        Me.lb_ZI_ChanName_10.Name = "lb_ZI_ChanName_10"
        Me.lb_ZI_ChanName_10.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_10.Text = "10"
        '
        'tb_ZI_ChanName_10
        '
        Me.tb_ZI_ChanName_10.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_10.Location = New System.Drawing.Point(40, 219)
        Me.tb_ZI_ChanName_10.MaxLength = 14
        Me.tb_ZI_ChanName_10.Name = "tb_ZI_ChanName_10"
        Me.tb_ZI_ChanName_10.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_10
        '
        Me.rb_ZI_ChanName_10.Location = New System.Drawing.Point(166, 221)
        Me.rb_ZI_ChanName_10.Name = "rb_ZI_ChanName_10"
        Me.rb_ZI_ChanName_10.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_10
        '
        Me.hsb_ZI_LightLevel_10.LargeChange = 1
        Me.hsb_ZI_LightLevel_10.Location = New System.Drawing.Point(190, 220)
        Me.hsb_ZI_LightLevel_10.Maximum = 255
        Me.hsb_ZI_LightLevel_10.Name = "hsb_ZI_LightLevel_10"
        Me.hsb_ZI_LightLevel_10.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_10
        '
        Me.lb_ZI_LightLevel_10.Location = New System.Drawing.Point(293, 221)
        Me.lb_ZI_LightLevel_10.Name = "lb_ZI_LightLevel_10"
        Me.lb_ZI_LightLevel_10.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_10.Text = "0"
        '
        'cmd_ZI_Lower_10
        '
        Me.cmd_ZI_Lower_10.Location = New System.Drawing.Point(324, 218)
        Me.cmd_ZI_Lower_10.Name = "cmd_ZI_Lower_10"
        Me.cmd_ZI_Lower_10.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_10.Text = "-"
        '
        'cmd_ZI_Raise_10
        '
        Me.cmd_ZI_Raise_10.Location = New System.Drawing.Point(348, 218)
        Me.cmd_ZI_Raise_10.Name = "cmd_ZI_Raise_10"
        Me.cmd_ZI_Raise_10.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_10.Text = "+"
        '
        'chk_ZI_LightLevel_10
        '
        Me.chk_ZI_LightLevel_10.Location = New System.Drawing.Point(375, 222)
        Me.chk_ZI_LightLevel_10.Name = "chk_ZI_LightLevel_10"
        Me.chk_ZI_LightLevel_10.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_11
        '
        Me.lb_ZI_ChanName_11.Location = New System.Drawing.Point(3, 245)
        Me.lb_ZI_ChanName_11.Name = "lb_ZI_ChanName_11"
        Me.lb_ZI_ChanName_11.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_11.Text = "11"
        '
        'tb_ZI_ChanName_11
        '
        Me.tb_ZI_ChanName_11.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_11.Location = New System.Drawing.Point(40, 243)
        Me.tb_ZI_ChanName_11.MaxLength = 14
        Me.tb_ZI_ChanName_11.Name = "tb_ZI_ChanName_11"
        Me.tb_ZI_ChanName_11.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_11
        '
        Me.rb_ZI_ChanName_11.Location = New System.Drawing.Point(166, 245)
        Me.rb_ZI_ChanName_11.Name = "rb_ZI_ChanName_11"
        Me.rb_ZI_ChanName_11.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_11
        '
        Me.hsb_ZI_LightLevel_11.LargeChange = 1
        Me.hsb_ZI_LightLevel_11.Location = New System.Drawing.Point(190, 244)
        Me.hsb_ZI_LightLevel_11.Maximum = 255
        Me.hsb_ZI_LightLevel_11.Name = "hsb_ZI_LightLevel_11"
        Me.hsb_ZI_LightLevel_11.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_11
        '
        Me.lb_ZI_LightLevel_11.Location = New System.Drawing.Point(293, 245)
        Me.lb_ZI_LightLevel_11.Name = "lb_ZI_LightLevel_11"
        Me.lb_ZI_LightLevel_11.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_11.Text = "0"
        '
        'cmd_ZI_Lower_11
        '
        Me.cmd_ZI_Lower_11.Location = New System.Drawing.Point(324, 242)
        Me.cmd_ZI_Lower_11.Name = "cmd_ZI_Lower_11"
        Me.cmd_ZI_Lower_11.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_11.Text = "-"
        '
        'cmd_ZI_Raise_11
        '
        Me.cmd_ZI_Raise_11.Location = New System.Drawing.Point(348, 242)
        Me.cmd_ZI_Raise_11.Name = "cmd_ZI_Raise_11"
        Me.cmd_ZI_Raise_11.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_11.Text = "+"
        '
        'chk_ZI_LightLevel_11
        '
        Me.chk_ZI_LightLevel_11.Location = New System.Drawing.Point(375, 246)
        Me.chk_ZI_LightLevel_11.Name = "chk_ZI_LightLevel_11"
        Me.chk_ZI_LightLevel_11.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_12
        '
        Me.lb_ZI_ChanName_12.Location = New System.Drawing.Point(3, 269)
        Me.lb_ZI_ChanName_12.Name = "lb_ZI_ChanName_12"
        Me.lb_ZI_ChanName_12.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_12.Text = "12"
        '
        'tb_ZI_ChanName_12
        '
        Me.tb_ZI_ChanName_12.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_12.Location = New System.Drawing.Point(40, 267)
        Me.tb_ZI_ChanName_12.MaxLength = 14
        Me.tb_ZI_ChanName_12.Name = "tb_ZI_ChanName_12"
        Me.tb_ZI_ChanName_12.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_12
        '
        Me.rb_ZI_ChanName_12.Location = New System.Drawing.Point(166, 269)
        Me.rb_ZI_ChanName_12.Name = "rb_ZI_ChanName_12"
        Me.rb_ZI_ChanName_12.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_12
        '
        Me.hsb_ZI_LightLevel_12.LargeChange = 1
        Me.hsb_ZI_LightLevel_12.Location = New System.Drawing.Point(190, 268)
        Me.hsb_ZI_LightLevel_12.Maximum = 255
        Me.hsb_ZI_LightLevel_12.Name = "hsb_ZI_LightLevel_12"
        Me.hsb_ZI_LightLevel_12.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_12
        '
        Me.lb_ZI_LightLevel_12.Location = New System.Drawing.Point(293, 269)
        Me.lb_ZI_LightLevel_12.Name = "lb_ZI_LightLevel_12"
        Me.lb_ZI_LightLevel_12.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_12.Text = "0"
        '
        'cmd_ZI_Lower_12
        '
        Me.cmd_ZI_Lower_12.Location = New System.Drawing.Point(324, 266)
        Me.cmd_ZI_Lower_12.Name = "cmd_ZI_Lower_12"
        Me.cmd_ZI_Lower_12.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_12.Text = "-"
        '
        'cmd_ZI_Raise_12
        '
        Me.cmd_ZI_Raise_12.Location = New System.Drawing.Point(348, 266)
        Me.cmd_ZI_Raise_12.Name = "cmd_ZI_Raise_12"
        Me.cmd_ZI_Raise_12.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_12.Text = "+"
        '
        'chk_ZI_LightLevel_12
        '
        Me.chk_ZI_LightLevel_12.Location = New System.Drawing.Point(375, 270)
        Me.chk_ZI_LightLevel_12.Name = "chk_ZI_LightLevel_12"
        Me.chk_ZI_LightLevel_12.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_13
        '
        Me.lb_ZI_ChanName_13.Location = New System.Drawing.Point(3, 293)
        Me.lb_ZI_ChanName_13.Name = "lb_ZI_ChanName_13"
        Me.lb_ZI_ChanName_13.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_13.Text = "13"
        '
        'tb_ZI_ChanName_13
        '
        Me.tb_ZI_ChanName_13.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_13.Location = New System.Drawing.Point(40, 291)
        Me.tb_ZI_ChanName_13.MaxLength = 14
        Me.tb_ZI_ChanName_13.Name = "tb_ZI_ChanName_13"
        Me.tb_ZI_ChanName_13.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_13
        '
        Me.rb_ZI_ChanName_13.Location = New System.Drawing.Point(166, 293)
        Me.rb_ZI_ChanName_13.Name = "rb_ZI_ChanName_13"
        Me.rb_ZI_ChanName_13.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_13
        '
        Me.hsb_ZI_LightLevel_13.LargeChange = 1
        Me.hsb_ZI_LightLevel_13.Location = New System.Drawing.Point(190, 292)
        Me.hsb_ZI_LightLevel_13.Maximum = 255
        Me.hsb_ZI_LightLevel_13.Name = "hsb_ZI_LightLevel_13"
        Me.hsb_ZI_LightLevel_13.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_13
        '
        Me.lb_ZI_LightLevel_13.Location = New System.Drawing.Point(293, 293)
        Me.lb_ZI_LightLevel_13.Name = "lb_ZI_LightLevel_13"
        Me.lb_ZI_LightLevel_13.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_13.Text = "0"
        '
        'cmd_ZI_Lower_13
        '
        Me.cmd_ZI_Lower_13.Location = New System.Drawing.Point(324, 290)
        Me.cmd_ZI_Lower_13.Name = "cmd_ZI_Lower_13"
        Me.cmd_ZI_Lower_13.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_13.Text = "-"
        '
        'cmd_ZI_Raise_13
        '
        Me.cmd_ZI_Raise_13.Location = New System.Drawing.Point(348, 290)
        Me.cmd_ZI_Raise_13.Name = "cmd_ZI_Raise_13"
        Me.cmd_ZI_Raise_13.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_13.Text = "+"
        '
        'chk_ZI_LightLevel_13
        '
        Me.chk_ZI_LightLevel_13.Location = New System.Drawing.Point(375, 294)
        Me.chk_ZI_LightLevel_13.Name = "chk_ZI_LightLevel_13"
        Me.chk_ZI_LightLevel_13.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_14
        '
        Me.lb_ZI_ChanName_14.Location = New System.Drawing.Point(3, 317)
        Me.lb_ZI_ChanName_14.Name = "lb_ZI_ChanName_14"
        Me.lb_ZI_ChanName_14.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_14.Text = "14"
        '
        'tb_ZI_ChanName_14
        '
        Me.tb_ZI_ChanName_14.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_14.Location = New System.Drawing.Point(40, 315)
        Me.tb_ZI_ChanName_14.MaxLength = 14
        Me.tb_ZI_ChanName_14.Name = "tb_ZI_ChanName_14"
        Me.tb_ZI_ChanName_14.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_14
        '
        Me.rb_ZI_ChanName_14.Location = New System.Drawing.Point(166, 317)
        Me.rb_ZI_ChanName_14.Name = "rb_ZI_ChanName_14"
        Me.rb_ZI_ChanName_14.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_14
        '
        Me.hsb_ZI_LightLevel_14.LargeChange = 1
        Me.hsb_ZI_LightLevel_14.Location = New System.Drawing.Point(190, 316)
        Me.hsb_ZI_LightLevel_14.Maximum = 255
        Me.hsb_ZI_LightLevel_14.Name = "hsb_ZI_LightLevel_14"
        Me.hsb_ZI_LightLevel_14.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_14
        '
        Me.lb_ZI_LightLevel_14.Location = New System.Drawing.Point(293, 317)
        Me.lb_ZI_LightLevel_14.Name = "lb_ZI_LightLevel_14"
        Me.lb_ZI_LightLevel_14.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_14.Text = "0"
        '
        'cmd_ZI_Lower_14
        '
        Me.cmd_ZI_Lower_14.Location = New System.Drawing.Point(324, 314)
        Me.cmd_ZI_Lower_14.Name = "cmd_ZI_Lower_14"
        Me.cmd_ZI_Lower_14.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_14.Text = "-"
        '
        'cmd_ZI_Raise_14
        '
        Me.cmd_ZI_Raise_14.Location = New System.Drawing.Point(348, 314)
        Me.cmd_ZI_Raise_14.Name = "cmd_ZI_Raise_14"
        Me.cmd_ZI_Raise_14.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_14.Text = "+"
        '
        'chk_ZI_LightLevel_14
        '
        Me.chk_ZI_LightLevel_14.Location = New System.Drawing.Point(375, 318)
        Me.chk_ZI_LightLevel_14.Name = "chk_ZI_LightLevel_14"
        Me.chk_ZI_LightLevel_14.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_15
        '
        Me.lb_ZI_ChanName_15.Location = New System.Drawing.Point(3, 341)
        Me.lb_ZI_ChanName_15.Name = "lb_ZI_ChanName_15"
        Me.lb_ZI_ChanName_15.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_15.Text = "15"
        '
        'tb_ZI_ChanName_15
        '
        Me.tb_ZI_ChanName_15.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_15.Location = New System.Drawing.Point(40, 339)
        Me.tb_ZI_ChanName_15.MaxLength = 14
        Me.tb_ZI_ChanName_15.Name = "tb_ZI_ChanName_15"
        Me.tb_ZI_ChanName_15.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_15
        '
        Me.rb_ZI_ChanName_15.Location = New System.Drawing.Point(166, 341)
        Me.rb_ZI_ChanName_15.Name = "rb_ZI_ChanName_15"
        Me.rb_ZI_ChanName_15.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_15
        '
        Me.hsb_ZI_LightLevel_15.LargeChange = 1
        Me.hsb_ZI_LightLevel_15.Location = New System.Drawing.Point(190, 340)
        Me.hsb_ZI_LightLevel_15.Maximum = 255
        Me.hsb_ZI_LightLevel_15.Name = "hsb_ZI_LightLevel_15"
        Me.hsb_ZI_LightLevel_15.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_15
        '
        Me.lb_ZI_LightLevel_15.Location = New System.Drawing.Point(293, 341)
        Me.lb_ZI_LightLevel_15.Name = "lb_ZI_LightLevel_15"
        Me.lb_ZI_LightLevel_15.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_15.Text = "0"
        '
        'cmd_ZI_Lower_15
        '
        Me.cmd_ZI_Lower_15.Location = New System.Drawing.Point(324, 338)
        Me.cmd_ZI_Lower_15.Name = "cmd_ZI_Lower_15"
        Me.cmd_ZI_Lower_15.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_15.Text = "-"
        '
        'cmd_ZI_Raise_15
        '
        Me.cmd_ZI_Raise_15.Location = New System.Drawing.Point(348, 338)
        Me.cmd_ZI_Raise_15.Name = "cmd_ZI_Raise_15"
        Me.cmd_ZI_Raise_15.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_15.Text = "+"
        '
        'chk_ZI_LightLevel_15
        '
        Me.chk_ZI_LightLevel_15.Location = New System.Drawing.Point(375, 342)
        Me.chk_ZI_LightLevel_15.Name = "chk_ZI_LightLevel_15"
        Me.chk_ZI_LightLevel_15.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_16
        '
        Me.lb_ZI_ChanName_16.Location = New System.Drawing.Point(3, 365)
        Me.lb_ZI_ChanName_16.Name = "lb_ZI_ChanName_16"
        Me.lb_ZI_ChanName_16.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_16.Text = "16"
        '
        'tb_ZI_ChanName_16
        '
        Me.tb_ZI_ChanName_16.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_16.Location = New System.Drawing.Point(40, 363)
        Me.tb_ZI_ChanName_16.MaxLength = 14
        Me.tb_ZI_ChanName_16.Name = "tb_ZI_ChanName_16"
        Me.tb_ZI_ChanName_16.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_16
        '
        Me.rb_ZI_ChanName_16.Location = New System.Drawing.Point(166, 365)
        Me.rb_ZI_ChanName_16.Name = "rb_ZI_ChanName_16"
        Me.rb_ZI_ChanName_16.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_16
        '
        Me.hsb_ZI_LightLevel_16.LargeChange = 1
        Me.hsb_ZI_LightLevel_16.Location = New System.Drawing.Point(190, 364)
        Me.hsb_ZI_LightLevel_16.Maximum = 255
        Me.hsb_ZI_LightLevel_16.Name = "hsb_ZI_LightLevel_16"
        Me.hsb_ZI_LightLevel_16.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_16
        '
        Me.lb_ZI_LightLevel_16.Location = New System.Drawing.Point(293, 365)
        Me.lb_ZI_LightLevel_16.Name = "lb_ZI_LightLevel_16"
        Me.lb_ZI_LightLevel_16.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_16.Text = "0"
        '
        'cmd_ZI_Lower_16
        '
        Me.cmd_ZI_Lower_16.Location = New System.Drawing.Point(324, 362)
        Me.cmd_ZI_Lower_16.Name = "cmd_ZI_Lower_16"
        Me.cmd_ZI_Lower_16.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_16.Text = "-"
        '
        'cmd_ZI_Raise_16
        '
        Me.cmd_ZI_Raise_16.Location = New System.Drawing.Point(348, 362)
        Me.cmd_ZI_Raise_16.Name = "cmd_ZI_Raise_16"
        Me.cmd_ZI_Raise_16.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_16.Text = "+"
        '
        'chk_ZI_LightLevel_16
        '
        Me.chk_ZI_LightLevel_16.Location = New System.Drawing.Point(375, 366)
        Me.chk_ZI_LightLevel_16.Name = "chk_ZI_LightLevel_16"
        Me.chk_ZI_LightLevel_16.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_17
        '
        Me.lb_ZI_ChanName_17.Location = New System.Drawing.Point(3, 389)
        Me.lb_ZI_ChanName_17.Name = "lb_ZI_ChanName_17"
        Me.lb_ZI_ChanName_17.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_17.Text = "17"
        '
        'tb_ZI_ChanName_17
        '
        Me.tb_ZI_ChanName_17.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_17.Location = New System.Drawing.Point(40, 387)
        Me.tb_ZI_ChanName_17.MaxLength = 14
        Me.tb_ZI_ChanName_17.Name = "tb_ZI_ChanName_17"
        Me.tb_ZI_ChanName_17.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_17
        '
        Me.rb_ZI_ChanName_17.Location = New System.Drawing.Point(166, 389)
        Me.rb_ZI_ChanName_17.Name = "rb_ZI_ChanName_17"
        Me.rb_ZI_ChanName_17.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_17
        '
        Me.hsb_ZI_LightLevel_17.LargeChange = 1
        Me.hsb_ZI_LightLevel_17.Location = New System.Drawing.Point(190, 388)
        Me.hsb_ZI_LightLevel_17.Maximum = 255
        Me.hsb_ZI_LightLevel_17.Name = "hsb_ZI_LightLevel_17"
        Me.hsb_ZI_LightLevel_17.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_17
        '
        Me.lb_ZI_LightLevel_17.Location = New System.Drawing.Point(293, 389)
        Me.lb_ZI_LightLevel_17.Name = "lb_ZI_LightLevel_17"
        Me.lb_ZI_LightLevel_17.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_17.Text = "0"
        '
        'cmd_ZI_Lower_17
        '
        Me.cmd_ZI_Lower_17.Location = New System.Drawing.Point(324, 386)
        Me.cmd_ZI_Lower_17.Name = "cmd_ZI_Lower_17"
        Me.cmd_ZI_Lower_17.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_17.Text = "-"
        '
        'cmd_ZI_Raise_17
        '
        Me.cmd_ZI_Raise_17.Location = New System.Drawing.Point(348, 386)
        Me.cmd_ZI_Raise_17.Name = "cmd_ZI_Raise_17"
        Me.cmd_ZI_Raise_17.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_17.Text = "+"
        '
        'chk_ZI_LightLevel_17
        '
        Me.chk_ZI_LightLevel_17.Location = New System.Drawing.Point(375, 390)
        Me.chk_ZI_LightLevel_17.Name = "chk_ZI_LightLevel_17"
        Me.chk_ZI_LightLevel_17.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_18
        '
        Me.lb_ZI_ChanName_18.Location = New System.Drawing.Point(3, 413)
        Me.lb_ZI_ChanName_18.Name = "lb_ZI_ChanName_18"
        Me.lb_ZI_ChanName_18.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_18.Text = "18"
        '
        'tb_ZI_ChanName_18
        '
        Me.tb_ZI_ChanName_18.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_18.Location = New System.Drawing.Point(40, 411)
        Me.tb_ZI_ChanName_18.MaxLength = 14
        Me.tb_ZI_ChanName_18.Name = "tb_ZI_ChanName_18"
        Me.tb_ZI_ChanName_18.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_18
        '
        Me.rb_ZI_ChanName_18.Location = New System.Drawing.Point(166, 413)
        Me.rb_ZI_ChanName_18.Name = "rb_ZI_ChanName_18"
        Me.rb_ZI_ChanName_18.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_18
        '
        Me.hsb_ZI_LightLevel_18.LargeChange = 1
        Me.hsb_ZI_LightLevel_18.Location = New System.Drawing.Point(190, 412)
        Me.hsb_ZI_LightLevel_18.Maximum = 255
        Me.hsb_ZI_LightLevel_18.Name = "hsb_ZI_LightLevel_18"
        Me.hsb_ZI_LightLevel_18.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_18
        '
        Me.lb_ZI_LightLevel_18.Location = New System.Drawing.Point(293, 413)
        Me.lb_ZI_LightLevel_18.Name = "lb_ZI_LightLevel_18"
        Me.lb_ZI_LightLevel_18.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_18.Text = "0"
        '
        'cmd_ZI_Lower_18
        '
        Me.cmd_ZI_Lower_18.Location = New System.Drawing.Point(324, 410)
        Me.cmd_ZI_Lower_18.Name = "cmd_ZI_Lower_18"
        Me.cmd_ZI_Lower_18.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_18.Text = "-"
        '
        'cmd_ZI_Raise_18
        '
        Me.cmd_ZI_Raise_18.Location = New System.Drawing.Point(348, 410)
        Me.cmd_ZI_Raise_18.Name = "cmd_ZI_Raise_18"
        Me.cmd_ZI_Raise_18.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_18.Text = "+"
        '
        'chk_ZI_LightLevel_18
        '
        Me.chk_ZI_LightLevel_18.Location = New System.Drawing.Point(375, 414)
        Me.chk_ZI_LightLevel_18.Name = "chk_ZI_LightLevel_18"
        Me.chk_ZI_LightLevel_18.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_19
        '
        Me.lb_ZI_ChanName_19.Location = New System.Drawing.Point(3, 437)
        Me.lb_ZI_ChanName_19.Name = "lb_ZI_ChanName_19"
        Me.lb_ZI_ChanName_19.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_19.Text = "19"
        '
        'tb_ZI_ChanName_19
        '
        Me.tb_ZI_ChanName_19.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_19.Location = New System.Drawing.Point(40, 435)
        Me.tb_ZI_ChanName_19.MaxLength = 14
        Me.tb_ZI_ChanName_19.Name = "tb_ZI_ChanName_19"
        Me.tb_ZI_ChanName_19.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_19
        '
        Me.rb_ZI_ChanName_19.Location = New System.Drawing.Point(166, 437)
        Me.rb_ZI_ChanName_19.Name = "rb_ZI_ChanName_19"
        Me.rb_ZI_ChanName_19.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_19
        '
        Me.hsb_ZI_LightLevel_19.LargeChange = 1
        Me.hsb_ZI_LightLevel_19.Location = New System.Drawing.Point(190, 436)
        Me.hsb_ZI_LightLevel_19.Maximum = 255
        Me.hsb_ZI_LightLevel_19.Name = "hsb_ZI_LightLevel_19"
        Me.hsb_ZI_LightLevel_19.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_19
        '
        Me.lb_ZI_LightLevel_19.Location = New System.Drawing.Point(293, 437)
        Me.lb_ZI_LightLevel_19.Name = "lb_ZI_LightLevel_19"
        Me.lb_ZI_LightLevel_19.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_19.Text = "0"
        '
        'cmd_ZI_Lower_19
        '
        Me.cmd_ZI_Lower_19.Location = New System.Drawing.Point(324, 434)
        Me.cmd_ZI_Lower_19.Name = "cmd_ZI_Lower_19"
        Me.cmd_ZI_Lower_19.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_19.Text = "-"
        '
        'cmd_ZI_Raise_19
        '
        Me.cmd_ZI_Raise_19.Location = New System.Drawing.Point(348, 434)
        Me.cmd_ZI_Raise_19.Name = "cmd_ZI_Raise_19"
        Me.cmd_ZI_Raise_19.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_19.Text = "+"
        '
        'chk_ZI_LightLevel_19
        '
        Me.chk_ZI_LightLevel_19.Location = New System.Drawing.Point(375, 438)
        Me.chk_ZI_LightLevel_19.Name = "chk_ZI_LightLevel_19"
        Me.chk_ZI_LightLevel_19.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_20
        '
        Me.lb_ZI_ChanName_20.Location = New System.Drawing.Point(3, 461)
        Me.lb_ZI_ChanName_20.Name = "lb_ZI_ChanName_20"
        Me.lb_ZI_ChanName_20.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_20.Text = "20"
        '
        'tb_ZI_ChanName_20
        '
        Me.tb_ZI_ChanName_20.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_20.Location = New System.Drawing.Point(40, 459)
        Me.tb_ZI_ChanName_20.MaxLength = 14
        Me.tb_ZI_ChanName_20.Name = "tb_ZI_ChanName_20"
        Me.tb_ZI_ChanName_20.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_20
        '
        Me.rb_ZI_ChanName_20.Location = New System.Drawing.Point(166, 461)
        Me.rb_ZI_ChanName_20.Name = "rb_ZI_ChanName_20"
        Me.rb_ZI_ChanName_20.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_20
        '
        Me.hsb_ZI_LightLevel_20.LargeChange = 1
        Me.hsb_ZI_LightLevel_20.Location = New System.Drawing.Point(190, 460)
        Me.hsb_ZI_LightLevel_20.Maximum = 255
        Me.hsb_ZI_LightLevel_20.Name = "hsb_ZI_LightLevel_20"
        Me.hsb_ZI_LightLevel_20.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_20
        '
        Me.lb_ZI_LightLevel_20.Location = New System.Drawing.Point(293, 461)
        Me.lb_ZI_LightLevel_20.Name = "lb_ZI_LightLevel_20"
        Me.lb_ZI_LightLevel_20.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_20.Text = "0"
        '
        'cmd_ZI_Lower_20
        '
        Me.cmd_ZI_Lower_20.Location = New System.Drawing.Point(324, 458)
        Me.cmd_ZI_Lower_20.Name = "cmd_ZI_Lower_20"
        Me.cmd_ZI_Lower_20.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_20.Text = "-"
        '
        'cmd_ZI_Raise_20
        '
        Me.cmd_ZI_Raise_20.Location = New System.Drawing.Point(348, 458)
        Me.cmd_ZI_Raise_20.Name = "cmd_ZI_Raise_20"
        Me.cmd_ZI_Raise_20.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_20.Text = "+"
        '
        'chk_ZI_LightLevel_20
        '
        Me.chk_ZI_LightLevel_20.Location = New System.Drawing.Point(375, 462)
        Me.chk_ZI_LightLevel_20.Name = "chk_ZI_LightLevel_20"
        Me.chk_ZI_LightLevel_20.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_21
        '
        Me.lb_ZI_ChanName_21.Location = New System.Drawing.Point(3, 485)
        Me.lb_ZI_ChanName_21.Name = "lb_ZI_ChanName_21"
        Me.lb_ZI_ChanName_21.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_21.Text = "21"
        '
        'tb_ZI_ChanName_21
        '
        Me.tb_ZI_ChanName_21.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_21.Location = New System.Drawing.Point(40, 483)
        Me.tb_ZI_ChanName_21.MaxLength = 14
        Me.tb_ZI_ChanName_21.Name = "tb_ZI_ChanName_21"
        Me.tb_ZI_ChanName_21.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_21
        '
        Me.rb_ZI_ChanName_21.Location = New System.Drawing.Point(166, 485)
        Me.rb_ZI_ChanName_21.Name = "rb_ZI_ChanName_21"
        Me.rb_ZI_ChanName_21.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_21
        '
        Me.hsb_ZI_LightLevel_21.LargeChange = 1
        Me.hsb_ZI_LightLevel_21.Location = New System.Drawing.Point(190, 484)
        Me.hsb_ZI_LightLevel_21.Maximum = 255
        Me.hsb_ZI_LightLevel_21.Name = "hsb_ZI_LightLevel_21"
        Me.hsb_ZI_LightLevel_21.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_21
        '
        Me.lb_ZI_LightLevel_21.Location = New System.Drawing.Point(293, 485)
        Me.lb_ZI_LightLevel_21.Name = "lb_ZI_LightLevel_21"
        Me.lb_ZI_LightLevel_21.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_21.Text = "0"
        '
        'cmd_ZI_Lower_21
        '
        Me.cmd_ZI_Lower_21.Location = New System.Drawing.Point(324, 482)
        Me.cmd_ZI_Lower_21.Name = "cmd_ZI_Lower_21"
        Me.cmd_ZI_Lower_21.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_21.Text = "-"
        '
        'cmd_ZI_Raise_21
        '
        Me.cmd_ZI_Raise_21.Location = New System.Drawing.Point(348, 482)
        Me.cmd_ZI_Raise_21.Name = "cmd_ZI_Raise_21"
        Me.cmd_ZI_Raise_21.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_21.Text = "+"
        '
        'chk_ZI_LightLevel_21
        '
        Me.chk_ZI_LightLevel_21.Location = New System.Drawing.Point(375, 486)
        Me.chk_ZI_LightLevel_21.Name = "chk_ZI_LightLevel_21"
        Me.chk_ZI_LightLevel_21.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_22
        '
        Me.lb_ZI_ChanName_22.Location = New System.Drawing.Point(3, 509)
        Me.lb_ZI_ChanName_22.Name = "lb_ZI_ChanName_22"
        Me.lb_ZI_ChanName_22.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_22.Text = "22"
        '
        'tb_ZI_ChanName_22
        '
        Me.tb_ZI_ChanName_22.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_22.Location = New System.Drawing.Point(40, 507)
        Me.tb_ZI_ChanName_22.MaxLength = 14
        Me.tb_ZI_ChanName_22.Name = "tb_ZI_ChanName_22"
        Me.tb_ZI_ChanName_22.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_22
        '
        Me.rb_ZI_ChanName_22.Location = New System.Drawing.Point(166, 509)
        Me.rb_ZI_ChanName_22.Name = "rb_ZI_ChanName_22"
        Me.rb_ZI_ChanName_22.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_22
        '
        Me.hsb_ZI_LightLevel_22.LargeChange = 1
        Me.hsb_ZI_LightLevel_22.Location = New System.Drawing.Point(190, 508)
        Me.hsb_ZI_LightLevel_22.Maximum = 255
        Me.hsb_ZI_LightLevel_22.Name = "hsb_ZI_LightLevel_22"
        Me.hsb_ZI_LightLevel_22.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_22
        '
        Me.lb_ZI_LightLevel_22.Location = New System.Drawing.Point(293, 509)
        Me.lb_ZI_LightLevel_22.Name = "lb_ZI_LightLevel_22"
        Me.lb_ZI_LightLevel_22.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_22.Text = "0"
        '
        'cmd_ZI_Lower_22
        '
        Me.cmd_ZI_Lower_22.Location = New System.Drawing.Point(324, 506)
        Me.cmd_ZI_Lower_22.Name = "cmd_ZI_Lower_22"
        Me.cmd_ZI_Lower_22.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_22.Text = "-"
        '
        'cmd_ZI_Raise_22
        '
        Me.cmd_ZI_Raise_22.Location = New System.Drawing.Point(348, 506)
        Me.cmd_ZI_Raise_22.Name = "cmd_ZI_Raise_22"
        Me.cmd_ZI_Raise_22.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_22.Text = "+"
        '
        'chk_ZI_LightLevel_22
        '
        Me.chk_ZI_LightLevel_22.Location = New System.Drawing.Point(375, 510)
        Me.chk_ZI_LightLevel_22.Name = "chk_ZI_LightLevel_22"
        Me.chk_ZI_LightLevel_22.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_23
        '
        Me.lb_ZI_ChanName_23.Location = New System.Drawing.Point(3, 533)
        Me.lb_ZI_ChanName_23.Name = "lb_ZI_ChanName_23"
        Me.lb_ZI_ChanName_23.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_23.Text = "23"
        '
        'tb_ZI_ChanName_23
        '
        Me.tb_ZI_ChanName_23.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_23.Location = New System.Drawing.Point(40, 531)
        Me.tb_ZI_ChanName_23.MaxLength = 14
        Me.tb_ZI_ChanName_23.Name = "tb_ZI_ChanName_23"
        Me.tb_ZI_ChanName_23.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_23
        '
        Me.rb_ZI_ChanName_23.Location = New System.Drawing.Point(166, 533)
        Me.rb_ZI_ChanName_23.Name = "rb_ZI_ChanName_23"
        Me.rb_ZI_ChanName_23.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_23
        '
        Me.hsb_ZI_LightLevel_23.LargeChange = 1
        Me.hsb_ZI_LightLevel_23.Location = New System.Drawing.Point(190, 532)
        Me.hsb_ZI_LightLevel_23.Maximum = 255
        Me.hsb_ZI_LightLevel_23.Name = "hsb_ZI_LightLevel_23"
        Me.hsb_ZI_LightLevel_23.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_23
        '
        Me.lb_ZI_LightLevel_23.Location = New System.Drawing.Point(293, 533)
        Me.lb_ZI_LightLevel_23.Name = "lb_ZI_LightLevel_23"
        Me.lb_ZI_LightLevel_23.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_23.Text = "0"
        '
        'cmd_ZI_Lower_23
        '
        Me.cmd_ZI_Lower_23.Location = New System.Drawing.Point(324, 530)
        Me.cmd_ZI_Lower_23.Name = "cmd_ZI_Lower_23"
        Me.cmd_ZI_Lower_23.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_23.Text = "-"
        '
        'cmd_ZI_Raise_23
        '
        Me.cmd_ZI_Raise_23.Location = New System.Drawing.Point(348, 530)
        Me.cmd_ZI_Raise_23.Name = "cmd_ZI_Raise_23"
        Me.cmd_ZI_Raise_23.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_23.Text = "+"
        '
        'chk_ZI_LightLevel_23
        '
        Me.chk_ZI_LightLevel_23.Location = New System.Drawing.Point(375, 534)
        Me.chk_ZI_LightLevel_23.Name = "chk_ZI_LightLevel_23"
        Me.chk_ZI_LightLevel_23.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_24
        '
        Me.lb_ZI_ChanName_24.Location = New System.Drawing.Point(3, 557)
        Me.lb_ZI_ChanName_24.Name = "lb_ZI_ChanName_24"
        Me.lb_ZI_ChanName_24.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_24.Text = "24"
        '
        'tb_ZI_ChanName_24
        '
        Me.tb_ZI_ChanName_24.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_24.Location = New System.Drawing.Point(40, 555)
        Me.tb_ZI_ChanName_24.MaxLength = 14
        Me.tb_ZI_ChanName_24.Name = "tb_ZI_ChanName_24"
        Me.tb_ZI_ChanName_24.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_24
        '
        Me.rb_ZI_ChanName_24.Location = New System.Drawing.Point(166, 557)
        Me.rb_ZI_ChanName_24.Name = "rb_ZI_ChanName_24"
        Me.rb_ZI_ChanName_24.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_24
        '
        Me.hsb_ZI_LightLevel_24.LargeChange = 1
        Me.hsb_ZI_LightLevel_24.Location = New System.Drawing.Point(190, 556)
        Me.hsb_ZI_LightLevel_24.Maximum = 255
        Me.hsb_ZI_LightLevel_24.Name = "hsb_ZI_LightLevel_24"
        Me.hsb_ZI_LightLevel_24.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_24
        '
        Me.lb_ZI_LightLevel_24.Location = New System.Drawing.Point(293, 557)
        Me.lb_ZI_LightLevel_24.Name = "lb_ZI_LightLevel_24"
        Me.lb_ZI_LightLevel_24.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_24.Text = "0"
        '
        'cmd_ZI_Lower_24
        '
        Me.cmd_ZI_Lower_24.Location = New System.Drawing.Point(324, 554)
        Me.cmd_ZI_Lower_24.Name = "cmd_ZI_Lower_24"
        Me.cmd_ZI_Lower_24.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_24.Text = "-"
        '
        'cmd_ZI_Raise_24
        '
        Me.cmd_ZI_Raise_24.Location = New System.Drawing.Point(348, 554)
        Me.cmd_ZI_Raise_24.Name = "cmd_ZI_Raise_24"
        Me.cmd_ZI_Raise_24.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_24.Text = "+"
        '
        'chk_ZI_LightLevel_24
        '
        Me.chk_ZI_LightLevel_24.Location = New System.Drawing.Point(375, 558)
        Me.chk_ZI_LightLevel_24.Name = "chk_ZI_LightLevel_24"
        Me.chk_ZI_LightLevel_24.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_25
        '
        Me.lb_ZI_ChanName_25.Location = New System.Drawing.Point(3, 581)
        Me.lb_ZI_ChanName_25.Name = "lb_ZI_ChanName_25"
        Me.lb_ZI_ChanName_25.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_25.Text = "25"
        '
        'tb_ZI_ChanName_25
        '
        Me.tb_ZI_ChanName_25.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_25.Location = New System.Drawing.Point(40, 579)
        Me.tb_ZI_ChanName_25.MaxLength = 14
        Me.tb_ZI_ChanName_25.Name = "tb_ZI_ChanName_25"
        Me.tb_ZI_ChanName_25.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_25
        '
        Me.rb_ZI_ChanName_25.Location = New System.Drawing.Point(166, 581)
        Me.rb_ZI_ChanName_25.Name = "rb_ZI_ChanName_25"
        Me.rb_ZI_ChanName_25.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_25
        '
        Me.hsb_ZI_LightLevel_25.LargeChange = 1
        Me.hsb_ZI_LightLevel_25.Location = New System.Drawing.Point(190, 580)
        Me.hsb_ZI_LightLevel_25.Maximum = 255
        Me.hsb_ZI_LightLevel_25.Name = "hsb_ZI_LightLevel_25"
        Me.hsb_ZI_LightLevel_25.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_25
        '
        Me.lb_ZI_LightLevel_25.Location = New System.Drawing.Point(293, 581)
        Me.lb_ZI_LightLevel_25.Name = "lb_ZI_LightLevel_25"
        Me.lb_ZI_LightLevel_25.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_25.Text = "0"
        '
        'cmd_ZI_Lower_25
        '
        Me.cmd_ZI_Lower_25.Location = New System.Drawing.Point(324, 578)
        Me.cmd_ZI_Lower_25.Name = "cmd_ZI_Lower_25"
        Me.cmd_ZI_Lower_25.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_25.Text = "-"
        '
        'cmd_ZI_Raise_25
        '
        Me.cmd_ZI_Raise_25.Location = New System.Drawing.Point(348, 578)
        Me.cmd_ZI_Raise_25.Name = "cmd_ZI_Raise_25"
        Me.cmd_ZI_Raise_25.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_25.Text = "+"
        '
        'chk_ZI_LightLevel_25
        '
        Me.chk_ZI_LightLevel_25.Location = New System.Drawing.Point(375, 582)
        Me.chk_ZI_LightLevel_25.Name = "chk_ZI_LightLevel_25"
        Me.chk_ZI_LightLevel_25.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_26
        '
        Me.lb_ZI_ChanName_26.Location = New System.Drawing.Point(3, 605)
        Me.lb_ZI_ChanName_26.Name = "lb_ZI_ChanName_26"
        Me.lb_ZI_ChanName_26.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_26.Text = "26"
        '
        'tb_ZI_ChanName_26
        '
        Me.tb_ZI_ChanName_26.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_26.Location = New System.Drawing.Point(40, 603)
        Me.tb_ZI_ChanName_26.MaxLength = 14
        Me.tb_ZI_ChanName_26.Name = "tb_ZI_ChanName_26"
        Me.tb_ZI_ChanName_26.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_26
        '
        Me.rb_ZI_ChanName_26.Location = New System.Drawing.Point(166, 605)
        Me.rb_ZI_ChanName_26.Name = "rb_ZI_ChanName_26"
        Me.rb_ZI_ChanName_26.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_26
        '
        Me.hsb_ZI_LightLevel_26.LargeChange = 1
        Me.hsb_ZI_LightLevel_26.Location = New System.Drawing.Point(190, 604)
        Me.hsb_ZI_LightLevel_26.Maximum = 255
        Me.hsb_ZI_LightLevel_26.Name = "hsb_ZI_LightLevel_26"
        Me.hsb_ZI_LightLevel_26.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_26
        '
        Me.lb_ZI_LightLevel_26.Location = New System.Drawing.Point(293, 605)
        Me.lb_ZI_LightLevel_26.Name = "lb_ZI_LightLevel_26"
        Me.lb_ZI_LightLevel_26.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_26.Text = "0"
        '
        'cmd_ZI_Lower_26
        '
        Me.cmd_ZI_Lower_26.Location = New System.Drawing.Point(324, 602)
        Me.cmd_ZI_Lower_26.Name = "cmd_ZI_Lower_26"
        Me.cmd_ZI_Lower_26.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_26.Text = "-"
        '
        'cmd_ZI_Raise_26
        '
        Me.cmd_ZI_Raise_26.Location = New System.Drawing.Point(348, 602)
        Me.cmd_ZI_Raise_26.Name = "cmd_ZI_Raise_26"
        Me.cmd_ZI_Raise_26.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_26.Text = "+"
        '
        'chk_ZI_LightLevel_26
        '
        Me.chk_ZI_LightLevel_26.Location = New System.Drawing.Point(375, 606)
        Me.chk_ZI_LightLevel_26.Name = "chk_ZI_LightLevel_26"
        Me.chk_ZI_LightLevel_26.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_27
        '
        Me.lb_ZI_ChanName_27.Location = New System.Drawing.Point(3, 629)
        Me.lb_ZI_ChanName_27.Name = "lb_ZI_ChanName_27"
        Me.lb_ZI_ChanName_27.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_27.Text = "27"
        '
        'tb_ZI_ChanName_27
        '
        Me.tb_ZI_ChanName_27.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_27.Location = New System.Drawing.Point(40, 627)
        Me.tb_ZI_ChanName_27.MaxLength = 14
        Me.tb_ZI_ChanName_27.Name = "tb_ZI_ChanName_27"
        Me.tb_ZI_ChanName_27.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_27
        '
        Me.rb_ZI_ChanName_27.Location = New System.Drawing.Point(166, 629)
        Me.rb_ZI_ChanName_27.Name = "rb_ZI_ChanName_27"
        Me.rb_ZI_ChanName_27.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_27
        '
        Me.hsb_ZI_LightLevel_27.LargeChange = 1
        Me.hsb_ZI_LightLevel_27.Location = New System.Drawing.Point(190, 628)
        Me.hsb_ZI_LightLevel_27.Maximum = 255
        Me.hsb_ZI_LightLevel_27.Name = "hsb_ZI_LightLevel_27"
        Me.hsb_ZI_LightLevel_27.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_27
        '
        Me.lb_ZI_LightLevel_27.Location = New System.Drawing.Point(293, 629)
        Me.lb_ZI_LightLevel_27.Name = "lb_ZI_LightLevel_27"
        Me.lb_ZI_LightLevel_27.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_27.Text = "0"
        '
        'cmd_ZI_Lower_27
        '
        Me.cmd_ZI_Lower_27.Location = New System.Drawing.Point(324, 626)
        Me.cmd_ZI_Lower_27.Name = "cmd_ZI_Lower_27"
        Me.cmd_ZI_Lower_27.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_27.Text = "-"
        '
        'cmd_ZI_Raise_27
        '
        Me.cmd_ZI_Raise_27.Location = New System.Drawing.Point(348, 626)
        Me.cmd_ZI_Raise_27.Name = "cmd_ZI_Raise_27"
        Me.cmd_ZI_Raise_27.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_27.Text = "+"
        '
        'chk_ZI_LightLevel_27
        '
        Me.chk_ZI_LightLevel_27.Location = New System.Drawing.Point(375, 630)
        Me.chk_ZI_LightLevel_27.Name = "chk_ZI_LightLevel_27"
        Me.chk_ZI_LightLevel_27.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_28
        '
        Me.lb_ZI_ChanName_28.Location = New System.Drawing.Point(3, 653)
        Me.lb_ZI_ChanName_28.Name = "lb_ZI_ChanName_28"
        Me.lb_ZI_ChanName_28.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_28.Text = "28"
        '
        'tb_ZI_ChanName_28
        '
        Me.tb_ZI_ChanName_28.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_28.Location = New System.Drawing.Point(40, 651)
        Me.tb_ZI_ChanName_28.MaxLength = 14
        Me.tb_ZI_ChanName_28.Name = "tb_ZI_ChanName_28"
        Me.tb_ZI_ChanName_28.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_28
        '
        Me.rb_ZI_ChanName_28.Location = New System.Drawing.Point(166, 653)
        Me.rb_ZI_ChanName_28.Name = "rb_ZI_ChanName_28"
        Me.rb_ZI_ChanName_28.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_28
        '
        Me.hsb_ZI_LightLevel_28.LargeChange = 1
        Me.hsb_ZI_LightLevel_28.Location = New System.Drawing.Point(190, 652)
        Me.hsb_ZI_LightLevel_28.Maximum = 255
        Me.hsb_ZI_LightLevel_28.Name = "hsb_ZI_LightLevel_28"
        Me.hsb_ZI_LightLevel_28.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_28
        '
        Me.lb_ZI_LightLevel_28.Location = New System.Drawing.Point(293, 653)
        Me.lb_ZI_LightLevel_28.Name = "lb_ZI_LightLevel_28"
        Me.lb_ZI_LightLevel_28.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_28.Text = "0"
        '
        'cmd_ZI_Lower_28
        '
        Me.cmd_ZI_Lower_28.Location = New System.Drawing.Point(324, 650)
        Me.cmd_ZI_Lower_28.Name = "cmd_ZI_Lower_28"
        Me.cmd_ZI_Lower_28.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_28.Text = "-"
        '
        'cmd_ZI_Raise_28
        '
        Me.cmd_ZI_Raise_28.Location = New System.Drawing.Point(348, 650)
        Me.cmd_ZI_Raise_28.Name = "cmd_ZI_Raise_28"
        Me.cmd_ZI_Raise_28.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_28.Text = "+"
        '
        'chk_ZI_LightLevel_28
        '
        Me.chk_ZI_LightLevel_28.Location = New System.Drawing.Point(375, 654)
        Me.chk_ZI_LightLevel_28.Name = "chk_ZI_LightLevel_28"
        Me.chk_ZI_LightLevel_28.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_29
        '
        Me.lb_ZI_ChanName_29.Location = New System.Drawing.Point(3, 677)
        Me.lb_ZI_ChanName_29.Name = "lb_ZI_ChanName_29"
        Me.lb_ZI_ChanName_29.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_29.Text = "29"
        '
        'tb_ZI_ChanName_29
        '
        Me.tb_ZI_ChanName_29.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_29.Location = New System.Drawing.Point(40, 675)
        Me.tb_ZI_ChanName_29.MaxLength = 14
        Me.tb_ZI_ChanName_29.Name = "tb_ZI_ChanName_29"
        Me.tb_ZI_ChanName_29.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_29
        '
        Me.rb_ZI_ChanName_29.Location = New System.Drawing.Point(166, 677)
        Me.rb_ZI_ChanName_29.Name = "rb_ZI_ChanName_29"
        Me.rb_ZI_ChanName_29.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_29
        '
        Me.hsb_ZI_LightLevel_29.LargeChange = 1
        Me.hsb_ZI_LightLevel_29.Location = New System.Drawing.Point(190, 676)
        Me.hsb_ZI_LightLevel_29.Maximum = 255
        Me.hsb_ZI_LightLevel_29.Name = "hsb_ZI_LightLevel_29"
        Me.hsb_ZI_LightLevel_29.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_29
        '
        Me.lb_ZI_LightLevel_29.Location = New System.Drawing.Point(293, 677)
        Me.lb_ZI_LightLevel_29.Name = "lb_ZI_LightLevel_29"
        Me.lb_ZI_LightLevel_29.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_29.Text = "0"
        '
        'cmd_ZI_Lower_29
        '
        Me.cmd_ZI_Lower_29.Location = New System.Drawing.Point(324, 674)
        Me.cmd_ZI_Lower_29.Name = "cmd_ZI_Lower_29"
        Me.cmd_ZI_Lower_29.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_29.Text = "-"
        '
        'cmd_ZI_Raise_29
        '
        Me.cmd_ZI_Raise_29.Location = New System.Drawing.Point(348, 674)
        Me.cmd_ZI_Raise_29.Name = "cmd_ZI_Raise_29"
        Me.cmd_ZI_Raise_29.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_29.Text = "+"
        '
        'chk_ZI_LightLevel_29
        '
        Me.chk_ZI_LightLevel_29.Location = New System.Drawing.Point(375, 678)
        Me.chk_ZI_LightLevel_29.Name = "chk_ZI_LightLevel_29"
        Me.chk_ZI_LightLevel_29.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_30
        '
        Me.lb_ZI_ChanName_30.Location = New System.Drawing.Point(3, 701)
        Me.lb_ZI_ChanName_30.Name = "lb_ZI_ChanName_30"
        Me.lb_ZI_ChanName_30.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_30.Text = "30"
        '
        'tb_ZI_ChanName_30
        '
        Me.tb_ZI_ChanName_30.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_30.Location = New System.Drawing.Point(40, 699)
        Me.tb_ZI_ChanName_30.MaxLength = 14
        Me.tb_ZI_ChanName_30.Name = "tb_ZI_ChanName_30"
        Me.tb_ZI_ChanName_30.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_30
        '
        Me.rb_ZI_ChanName_30.Location = New System.Drawing.Point(166, 701)
        Me.rb_ZI_ChanName_30.Name = "rb_ZI_ChanName_30"
        Me.rb_ZI_ChanName_30.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_30
        '
        Me.hsb_ZI_LightLevel_30.LargeChange = 1
        Me.hsb_ZI_LightLevel_30.Location = New System.Drawing.Point(190, 700)
        Me.hsb_ZI_LightLevel_30.Maximum = 255
        Me.hsb_ZI_LightLevel_30.Name = "hsb_ZI_LightLevel_30"
        Me.hsb_ZI_LightLevel_30.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_30
        '
        Me.lb_ZI_LightLevel_30.Location = New System.Drawing.Point(293, 701)
        Me.lb_ZI_LightLevel_30.Name = "lb_ZI_LightLevel_30"
        Me.lb_ZI_LightLevel_30.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_30.Text = "0"
        '
        'cmd_ZI_Lower_30
        '
        Me.cmd_ZI_Lower_30.Location = New System.Drawing.Point(324, 698)
        Me.cmd_ZI_Lower_30.Name = "cmd_ZI_Lower_30"
        Me.cmd_ZI_Lower_30.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_30.Text = "-"
        '
        'cmd_ZI_Raise_30
        '
        Me.cmd_ZI_Raise_30.Location = New System.Drawing.Point(348, 698)
        Me.cmd_ZI_Raise_30.Name = "cmd_ZI_Raise_30"
        Me.cmd_ZI_Raise_30.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_30.Text = "+"
        '
        'chk_ZI_LightLevel_30
        '
        Me.chk_ZI_LightLevel_30.Location = New System.Drawing.Point(375, 702)
        Me.chk_ZI_LightLevel_30.Name = "chk_ZI_LightLevel_30"
        Me.chk_ZI_LightLevel_30.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_31
        '
        Me.lb_ZI_ChanName_31.Location = New System.Drawing.Point(3, 725)
        Me.lb_ZI_ChanName_31.Name = "lb_ZI_ChanName_31"
        Me.lb_ZI_ChanName_31.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_31.Text = "31"
        '
        'tb_ZI_ChanName_31
        '
        Me.tb_ZI_ChanName_31.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_31.Location = New System.Drawing.Point(40, 723)
        Me.tb_ZI_ChanName_31.MaxLength = 14
        Me.tb_ZI_ChanName_31.Name = "tb_ZI_ChanName_31"
        Me.tb_ZI_ChanName_31.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_31
        '
        Me.rb_ZI_ChanName_31.Location = New System.Drawing.Point(166, 725)
        Me.rb_ZI_ChanName_31.Name = "rb_ZI_ChanName_31"
        Me.rb_ZI_ChanName_31.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_31
        '
        Me.hsb_ZI_LightLevel_31.LargeChange = 1
        Me.hsb_ZI_LightLevel_31.Location = New System.Drawing.Point(190, 724)
        Me.hsb_ZI_LightLevel_31.Maximum = 255
        Me.hsb_ZI_LightLevel_31.Name = "hsb_ZI_LightLevel_31"
        Me.hsb_ZI_LightLevel_31.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_31
        '
        Me.lb_ZI_LightLevel_31.Location = New System.Drawing.Point(293, 725)
        Me.lb_ZI_LightLevel_31.Name = "lb_ZI_LightLevel_31"
        Me.lb_ZI_LightLevel_31.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_31.Text = "0"
        '
        'cmd_ZI_Lower_31
        '
        Me.cmd_ZI_Lower_31.Location = New System.Drawing.Point(324, 722)
        Me.cmd_ZI_Lower_31.Name = "cmd_ZI_Lower_31"
        Me.cmd_ZI_Lower_31.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_31.Text = "-"
        '
        'cmd_ZI_Raise_31
        '
        Me.cmd_ZI_Raise_31.Location = New System.Drawing.Point(348, 722)
        Me.cmd_ZI_Raise_31.Name = "cmd_ZI_Raise_31"
        Me.cmd_ZI_Raise_31.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_31.Text = "+"
        '
        'chk_ZI_LightLevel_31
        '
        Me.chk_ZI_LightLevel_31.Location = New System.Drawing.Point(375, 726)
        Me.chk_ZI_LightLevel_31.Name = "chk_ZI_LightLevel_31"
        Me.chk_ZI_LightLevel_31.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_32
        '
        Me.lb_ZI_ChanName_32.Location = New System.Drawing.Point(3, 749)
        Me.lb_ZI_ChanName_32.Name = "lb_ZI_ChanName_32"
        Me.lb_ZI_ChanName_32.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_32.Text = "32"
        '
        'tb_ZI_ChanName_32
        '
        Me.tb_ZI_ChanName_32.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_32.Location = New System.Drawing.Point(40, 747)
        Me.tb_ZI_ChanName_32.MaxLength = 14
        Me.tb_ZI_ChanName_32.Name = "tb_ZI_ChanName_32"
        Me.tb_ZI_ChanName_32.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_32
        '
        Me.rb_ZI_ChanName_32.Location = New System.Drawing.Point(166, 749)
        Me.rb_ZI_ChanName_32.Name = "rb_ZI_ChanName_32"
        Me.rb_ZI_ChanName_32.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_32
        '
        Me.hsb_ZI_LightLevel_32.LargeChange = 1
        Me.hsb_ZI_LightLevel_32.Location = New System.Drawing.Point(190, 748)
        Me.hsb_ZI_LightLevel_32.Maximum = 255
        Me.hsb_ZI_LightLevel_32.Name = "hsb_ZI_LightLevel_32"
        Me.hsb_ZI_LightLevel_32.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_32
        '
        Me.lb_ZI_LightLevel_32.Location = New System.Drawing.Point(293, 749)
        Me.lb_ZI_LightLevel_32.Name = "lb_ZI_LightLevel_32"
        Me.lb_ZI_LightLevel_32.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_32.Text = "0"
        '
        'cmd_ZI_Lower_32
        '
        Me.cmd_ZI_Lower_32.Location = New System.Drawing.Point(324, 746)
        Me.cmd_ZI_Lower_32.Name = "cmd_ZI_Lower_32"
        Me.cmd_ZI_Lower_32.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_32.Text = "-"
        '
        'cmd_ZI_Raise_32
        '
        Me.cmd_ZI_Raise_32.Location = New System.Drawing.Point(348, 746)
        Me.cmd_ZI_Raise_32.Name = "cmd_ZI_Raise_32"
        Me.cmd_ZI_Raise_32.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_32.Text = "+"
        '
        'chk_ZI_LightLevel_32
        '
        Me.chk_ZI_LightLevel_32.Location = New System.Drawing.Point(375, 750)
        Me.chk_ZI_LightLevel_32.Name = "chk_ZI_LightLevel_32"
        Me.chk_ZI_LightLevel_32.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_33
        '
        Me.lb_ZI_ChanName_33.Location = New System.Drawing.Point(3, 773)
        Me.lb_ZI_ChanName_33.Name = "lb_ZI_ChanName_33"
        Me.lb_ZI_ChanName_33.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_33.Text = "33"
        '
        'tb_ZI_ChanName_33
        '
        Me.tb_ZI_ChanName_33.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_33.Location = New System.Drawing.Point(40, 771)
        Me.tb_ZI_ChanName_33.MaxLength = 14
        Me.tb_ZI_ChanName_33.Name = "tb_ZI_ChanName_33"
        Me.tb_ZI_ChanName_33.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_33
        '
        Me.rb_ZI_ChanName_33.Location = New System.Drawing.Point(166, 773)
        Me.rb_ZI_ChanName_33.Name = "rb_ZI_ChanName_33"
        Me.rb_ZI_ChanName_33.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_33
        '
        Me.hsb_ZI_LightLevel_33.LargeChange = 1
        Me.hsb_ZI_LightLevel_33.Location = New System.Drawing.Point(190, 772)
        Me.hsb_ZI_LightLevel_33.Maximum = 255
        Me.hsb_ZI_LightLevel_33.Name = "hsb_ZI_LightLevel_33"
        Me.hsb_ZI_LightLevel_33.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_33
        '
        Me.lb_ZI_LightLevel_33.Location = New System.Drawing.Point(293, 773)
        Me.lb_ZI_LightLevel_33.Name = "lb_ZI_LightLevel_33"
        Me.lb_ZI_LightLevel_33.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_33.Text = "0"
        '
        'cmd_ZI_Lower_33
        '
        Me.cmd_ZI_Lower_33.Location = New System.Drawing.Point(324, 770)
        Me.cmd_ZI_Lower_33.Name = "cmd_ZI_Lower_33"
        Me.cmd_ZI_Lower_33.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_33.Text = "-"
        '
        'cmd_ZI_Raise_33
        '
        Me.cmd_ZI_Raise_33.Location = New System.Drawing.Point(348, 770)
        Me.cmd_ZI_Raise_33.Name = "cmd_ZI_Raise_33"
        Me.cmd_ZI_Raise_33.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_33.Text = "+"
        '
        'chk_ZI_LightLevel_33
        '
        Me.chk_ZI_LightLevel_33.Location = New System.Drawing.Point(375, 774)
        Me.chk_ZI_LightLevel_33.Name = "chk_ZI_LightLevel_33"
        Me.chk_ZI_LightLevel_33.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_34
        '
        Me.lb_ZI_ChanName_34.Location = New System.Drawing.Point(3, 797)
        Me.lb_ZI_ChanName_34.Name = "lb_ZI_ChanName_34"
        Me.lb_ZI_ChanName_34.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_34.Text = "34"
        '
        'tb_ZI_ChanName_34
        '
        Me.tb_ZI_ChanName_34.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_34.Location = New System.Drawing.Point(40, 795)
        Me.tb_ZI_ChanName_34.MaxLength = 14
        Me.tb_ZI_ChanName_34.Name = "tb_ZI_ChanName_34"
        Me.tb_ZI_ChanName_34.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_34
        '
        Me.rb_ZI_ChanName_34.Location = New System.Drawing.Point(166, 797)
        Me.rb_ZI_ChanName_34.Name = "rb_ZI_ChanName_34"
        Me.rb_ZI_ChanName_34.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_34
        '
        Me.hsb_ZI_LightLevel_34.LargeChange = 1
        Me.hsb_ZI_LightLevel_34.Location = New System.Drawing.Point(190, 796)
        Me.hsb_ZI_LightLevel_34.Maximum = 255
        Me.hsb_ZI_LightLevel_34.Name = "hsb_ZI_LightLevel_34"
        Me.hsb_ZI_LightLevel_34.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_34
        '
        Me.lb_ZI_LightLevel_34.Location = New System.Drawing.Point(293, 797)
        Me.lb_ZI_LightLevel_34.Name = "lb_ZI_LightLevel_34"
        Me.lb_ZI_LightLevel_34.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_34.Text = "0"
        '
        'cmd_ZI_Lower_34
        '
        Me.cmd_ZI_Lower_34.Location = New System.Drawing.Point(324, 794)
        Me.cmd_ZI_Lower_34.Name = "cmd_ZI_Lower_34"
        Me.cmd_ZI_Lower_34.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_34.Text = "-"
        '
        'cmd_ZI_Raise_34
        '
        Me.cmd_ZI_Raise_34.Location = New System.Drawing.Point(348, 794)
        Me.cmd_ZI_Raise_34.Name = "cmd_ZI_Raise_34"
        Me.cmd_ZI_Raise_34.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_34.Text = "+"
        '
        'chk_ZI_LightLevel_34
        '
        Me.chk_ZI_LightLevel_34.Location = New System.Drawing.Point(375, 798)
        Me.chk_ZI_LightLevel_34.Name = "chk_ZI_LightLevel_34"
        Me.chk_ZI_LightLevel_34.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_35
        '
        Me.lb_ZI_ChanName_35.Location = New System.Drawing.Point(3, 821)
        Me.lb_ZI_ChanName_35.Name = "lb_ZI_ChanName_35"
        Me.lb_ZI_ChanName_35.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_35.Text = "35"
        '
        'tb_ZI_ChanName_35
        '
        Me.tb_ZI_ChanName_35.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_35.Location = New System.Drawing.Point(40, 819)
        Me.tb_ZI_ChanName_35.MaxLength = 14
        Me.tb_ZI_ChanName_35.Name = "tb_ZI_ChanName_35"
        Me.tb_ZI_ChanName_35.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_35
        '
        Me.rb_ZI_ChanName_35.Location = New System.Drawing.Point(166, 821)
        Me.rb_ZI_ChanName_35.Name = "rb_ZI_ChanName_35"
        Me.rb_ZI_ChanName_35.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_35
        '
        Me.hsb_ZI_LightLevel_35.LargeChange = 1
        Me.hsb_ZI_LightLevel_35.Location = New System.Drawing.Point(190, 820)
        Me.hsb_ZI_LightLevel_35.Maximum = 255
        Me.hsb_ZI_LightLevel_35.Name = "hsb_ZI_LightLevel_35"
        Me.hsb_ZI_LightLevel_35.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_35
        '
        Me.lb_ZI_LightLevel_35.Location = New System.Drawing.Point(293, 821)
        Me.lb_ZI_LightLevel_35.Name = "lb_ZI_LightLevel_35"
        Me.lb_ZI_LightLevel_35.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_35.Text = "0"
        '
        'cmd_ZI_Lower_35
        '
        Me.cmd_ZI_Lower_35.Location = New System.Drawing.Point(324, 818)
        Me.cmd_ZI_Lower_35.Name = "cmd_ZI_Lower_35"
        Me.cmd_ZI_Lower_35.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_35.Text = "-"
        '
        'cmd_ZI_Raise_35
        '
        Me.cmd_ZI_Raise_35.Location = New System.Drawing.Point(348, 818)
        Me.cmd_ZI_Raise_35.Name = "cmd_ZI_Raise_35"
        Me.cmd_ZI_Raise_35.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_35.Text = "+"
        '
        'chk_ZI_LightLevel_35
        '
        Me.chk_ZI_LightLevel_35.Location = New System.Drawing.Point(375, 822)
        Me.chk_ZI_LightLevel_35.Name = "chk_ZI_LightLevel_35"
        Me.chk_ZI_LightLevel_35.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_36
        '
        Me.lb_ZI_ChanName_36.Location = New System.Drawing.Point(3, 845)
        Me.lb_ZI_ChanName_36.Name = "lb_ZI_ChanName_36"
        Me.lb_ZI_ChanName_36.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_36.Text = "36"
        '
        'tb_ZI_ChanName_36
        '
        Me.tb_ZI_ChanName_36.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_36.Location = New System.Drawing.Point(40, 843)
        Me.tb_ZI_ChanName_36.MaxLength = 14
        Me.tb_ZI_ChanName_36.Name = "tb_ZI_ChanName_36"
        Me.tb_ZI_ChanName_36.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_36
        '
        Me.rb_ZI_ChanName_36.Location = New System.Drawing.Point(166, 845)
        Me.rb_ZI_ChanName_36.Name = "rb_ZI_ChanName_36"
        Me.rb_ZI_ChanName_36.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_36
        '
        Me.hsb_ZI_LightLevel_36.LargeChange = 1
        Me.hsb_ZI_LightLevel_36.Location = New System.Drawing.Point(190, 844)
        Me.hsb_ZI_LightLevel_36.Maximum = 255
        Me.hsb_ZI_LightLevel_36.Name = "hsb_ZI_LightLevel_36"
        Me.hsb_ZI_LightLevel_36.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_36
        '
        Me.lb_ZI_LightLevel_36.Location = New System.Drawing.Point(293, 845)
        Me.lb_ZI_LightLevel_36.Name = "lb_ZI_LightLevel_36"
        Me.lb_ZI_LightLevel_36.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_36.Text = "0"
        '
        'cmd_ZI_Lower_36
        '
        Me.cmd_ZI_Lower_36.Location = New System.Drawing.Point(324, 842)
        Me.cmd_ZI_Lower_36.Name = "cmd_ZI_Lower_36"
        Me.cmd_ZI_Lower_36.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_36.Text = "-"
        '
        'cmd_ZI_Raise_36
        '
        Me.cmd_ZI_Raise_36.Location = New System.Drawing.Point(348, 842)
        Me.cmd_ZI_Raise_36.Name = "cmd_ZI_Raise_36"
        Me.cmd_ZI_Raise_36.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_36.Text = "+"
        '
        'chk_ZI_LightLevel_36
        '
        Me.chk_ZI_LightLevel_36.Location = New System.Drawing.Point(375, 846)
        Me.chk_ZI_LightLevel_36.Name = "chk_ZI_LightLevel_36"
        Me.chk_ZI_LightLevel_36.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_37
        '
        Me.lb_ZI_ChanName_37.Location = New System.Drawing.Point(3, 869)
        Me.lb_ZI_ChanName_37.Name = "lb_ZI_ChanName_37"
        Me.lb_ZI_ChanName_37.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_37.Text = "37"
        '
        'tb_ZI_ChanName_37
        '
        Me.tb_ZI_ChanName_37.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_37.Location = New System.Drawing.Point(40, 867)
        Me.tb_ZI_ChanName_37.MaxLength = 14
        Me.tb_ZI_ChanName_37.Name = "tb_ZI_ChanName_37"
        Me.tb_ZI_ChanName_37.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_37
        '
        Me.rb_ZI_ChanName_37.Location = New System.Drawing.Point(166, 869)
        Me.rb_ZI_ChanName_37.Name = "rb_ZI_ChanName_37"
        Me.rb_ZI_ChanName_37.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_37
        '
        Me.hsb_ZI_LightLevel_37.LargeChange = 1
        Me.hsb_ZI_LightLevel_37.Location = New System.Drawing.Point(190, 868)
        Me.hsb_ZI_LightLevel_37.Maximum = 255
        Me.hsb_ZI_LightLevel_37.Name = "hsb_ZI_LightLevel_37"
        Me.hsb_ZI_LightLevel_37.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_37
        '
        Me.lb_ZI_LightLevel_37.Location = New System.Drawing.Point(293, 869)
        Me.lb_ZI_LightLevel_37.Name = "lb_ZI_LightLevel_37"
        Me.lb_ZI_LightLevel_37.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_37.Text = "0"
        '
        'cmd_ZI_Lower_37
        '
        Me.cmd_ZI_Lower_37.Location = New System.Drawing.Point(324, 866)
        Me.cmd_ZI_Lower_37.Name = "cmd_ZI_Lower_37"
        Me.cmd_ZI_Lower_37.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_37.Text = "-"
        '
        'cmd_ZI_Raise_37
        '
        Me.cmd_ZI_Raise_37.Location = New System.Drawing.Point(348, 866)
        Me.cmd_ZI_Raise_37.Name = "cmd_ZI_Raise_37"
        Me.cmd_ZI_Raise_37.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_37.Text = "+"
        '
        'chk_ZI_LightLevel_37
        '
        Me.chk_ZI_LightLevel_37.Location = New System.Drawing.Point(375, 870)
        Me.chk_ZI_LightLevel_37.Name = "chk_ZI_LightLevel_37"
        Me.chk_ZI_LightLevel_37.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_38
        '
        Me.lb_ZI_ChanName_38.Location = New System.Drawing.Point(3, 893)
        Me.lb_ZI_ChanName_38.Name = "lb_ZI_ChanName_38"
        Me.lb_ZI_ChanName_38.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_38.Text = "38"
        '
        'tb_ZI_ChanName_38
        '
        Me.tb_ZI_ChanName_38.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_38.Location = New System.Drawing.Point(40, 891)
        Me.tb_ZI_ChanName_38.MaxLength = 14
        Me.tb_ZI_ChanName_38.Name = "tb_ZI_ChanName_38"
        Me.tb_ZI_ChanName_38.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_38
        '
        Me.rb_ZI_ChanName_38.Location = New System.Drawing.Point(166, 893)
        Me.rb_ZI_ChanName_38.Name = "rb_ZI_ChanName_38"
        Me.rb_ZI_ChanName_38.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_38
        '
        Me.hsb_ZI_LightLevel_38.LargeChange = 1
        Me.hsb_ZI_LightLevel_38.Location = New System.Drawing.Point(190, 892)
        Me.hsb_ZI_LightLevel_38.Maximum = 255
        Me.hsb_ZI_LightLevel_38.Name = "hsb_ZI_LightLevel_38"
        Me.hsb_ZI_LightLevel_38.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_38
        '
        Me.lb_ZI_LightLevel_38.Location = New System.Drawing.Point(293, 893)
        Me.lb_ZI_LightLevel_38.Name = "lb_ZI_LightLevel_38"
        Me.lb_ZI_LightLevel_38.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_38.Text = "0"
        '
        'cmd_ZI_Lower_38
        '
        Me.cmd_ZI_Lower_38.Location = New System.Drawing.Point(324, 890)
        Me.cmd_ZI_Lower_38.Name = "cmd_ZI_Lower_38"
        Me.cmd_ZI_Lower_38.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_38.Text = "-"
        '
        'cmd_ZI_Raise_38
        '
        Me.cmd_ZI_Raise_38.Location = New System.Drawing.Point(348, 890)
        Me.cmd_ZI_Raise_38.Name = "cmd_ZI_Raise_38"
        Me.cmd_ZI_Raise_38.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_38.Text = "+"
        '
        'chk_ZI_LightLevel_38
        '
        Me.chk_ZI_LightLevel_38.Location = New System.Drawing.Point(375, 894)
        Me.chk_ZI_LightLevel_38.Name = "chk_ZI_LightLevel_38"
        Me.chk_ZI_LightLevel_38.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_39
        '
        Me.lb_ZI_ChanName_39.Location = New System.Drawing.Point(3, 917)
        Me.lb_ZI_ChanName_39.Name = "lb_ZI_ChanName_39"
        Me.lb_ZI_ChanName_39.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_39.Text = "39"
        '
        'tb_ZI_ChanName_39
        '
        Me.tb_ZI_ChanName_39.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_39.Location = New System.Drawing.Point(40, 915)
        Me.tb_ZI_ChanName_39.MaxLength = 14
        Me.tb_ZI_ChanName_39.Name = "tb_ZI_ChanName_39"
        Me.tb_ZI_ChanName_39.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_39
        '
        Me.rb_ZI_ChanName_39.Location = New System.Drawing.Point(166, 917)
        Me.rb_ZI_ChanName_39.Name = "rb_ZI_ChanName_39"
        Me.rb_ZI_ChanName_39.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_39
        '
        Me.hsb_ZI_LightLevel_39.LargeChange = 1
        Me.hsb_ZI_LightLevel_39.Location = New System.Drawing.Point(190, 916)
        Me.hsb_ZI_LightLevel_39.Maximum = 255
        Me.hsb_ZI_LightLevel_39.Name = "hsb_ZI_LightLevel_39"
        Me.hsb_ZI_LightLevel_39.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_39
        '
        Me.lb_ZI_LightLevel_39.Location = New System.Drawing.Point(293, 917)
        Me.lb_ZI_LightLevel_39.Name = "lb_ZI_LightLevel_39"
        Me.lb_ZI_LightLevel_39.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_39.Text = "0"
        '
        'cmd_ZI_Lower_39
        '
        Me.cmd_ZI_Lower_39.Location = New System.Drawing.Point(324, 914)
        Me.cmd_ZI_Lower_39.Name = "cmd_ZI_Lower_39"
        Me.cmd_ZI_Lower_39.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_39.Text = "-"
        '
        'cmd_ZI_Raise_39
        '
        Me.cmd_ZI_Raise_39.Location = New System.Drawing.Point(348, 914)
        Me.cmd_ZI_Raise_39.Name = "cmd_ZI_Raise_39"
        Me.cmd_ZI_Raise_39.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_39.Text = "+"
        '
        'chk_ZI_LightLevel_39
        '
        Me.chk_ZI_LightLevel_39.Location = New System.Drawing.Point(375, 918)
        Me.chk_ZI_LightLevel_39.Name = "chk_ZI_LightLevel_39"
        Me.chk_ZI_LightLevel_39.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_40
        '
        Me.lb_ZI_ChanName_40.Location = New System.Drawing.Point(3, 941)
        Me.lb_ZI_ChanName_40.Name = "lb_ZI_ChanName_40"
        Me.lb_ZI_ChanName_40.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_40.Text = "40"
        '
        'tb_ZI_ChanName_40
        '
        Me.tb_ZI_ChanName_40.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_40.Location = New System.Drawing.Point(40, 939)
        Me.tb_ZI_ChanName_40.MaxLength = 14
        Me.tb_ZI_ChanName_40.Name = "tb_ZI_ChanName_40"
        Me.tb_ZI_ChanName_40.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_40
        '
        Me.rb_ZI_ChanName_40.Location = New System.Drawing.Point(166, 941)
        Me.rb_ZI_ChanName_40.Name = "rb_ZI_ChanName_40"
        Me.rb_ZI_ChanName_40.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_40
        '
        Me.hsb_ZI_LightLevel_40.LargeChange = 1
        Me.hsb_ZI_LightLevel_40.Location = New System.Drawing.Point(190, 940)
        Me.hsb_ZI_LightLevel_40.Maximum = 255
        Me.hsb_ZI_LightLevel_40.Name = "hsb_ZI_LightLevel_40"
        Me.hsb_ZI_LightLevel_40.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_40
        '
        Me.lb_ZI_LightLevel_40.Location = New System.Drawing.Point(293, 941)
        Me.lb_ZI_LightLevel_40.Name = "lb_ZI_LightLevel_40"
        Me.lb_ZI_LightLevel_40.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_40.Text = "0"
        '
        'cmd_ZI_Lower_40
        '
        Me.cmd_ZI_Lower_40.Location = New System.Drawing.Point(324, 938)
        Me.cmd_ZI_Lower_40.Name = "cmd_ZI_Lower_40"
        Me.cmd_ZI_Lower_40.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_40.Text = "-"
        '
        'cmd_ZI_Raise_40
        '
        Me.cmd_ZI_Raise_40.Location = New System.Drawing.Point(348, 938)
        Me.cmd_ZI_Raise_40.Name = "cmd_ZI_Raise_40"
        Me.cmd_ZI_Raise_40.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_40.Text = "+"
        '
        'chk_ZI_LightLevel_40
        '
        Me.chk_ZI_LightLevel_40.Location = New System.Drawing.Point(375, 942)
        Me.chk_ZI_LightLevel_40.Name = "chk_ZI_LightLevel_40"
        Me.chk_ZI_LightLevel_40.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_41
        '
        Me.lb_ZI_ChanName_41.Location = New System.Drawing.Point(3, 965)
        Me.lb_ZI_ChanName_41.Name = "lb_ZI_ChanName_41"
        Me.lb_ZI_ChanName_41.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_41.Text = "41"
        '
        'tb_ZI_ChanName_41
        '
        Me.tb_ZI_ChanName_41.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_41.Location = New System.Drawing.Point(40, 963)
        Me.tb_ZI_ChanName_41.MaxLength = 14
        Me.tb_ZI_ChanName_41.Name = "tb_ZI_ChanName_41"
        Me.tb_ZI_ChanName_41.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_41
        '
        Me.rb_ZI_ChanName_41.Location = New System.Drawing.Point(166, 965)
        Me.rb_ZI_ChanName_41.Name = "rb_ZI_ChanName_41"
        Me.rb_ZI_ChanName_41.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_41
        '
        Me.hsb_ZI_LightLevel_41.LargeChange = 1
        Me.hsb_ZI_LightLevel_41.Location = New System.Drawing.Point(190, 964)
        Me.hsb_ZI_LightLevel_41.Maximum = 255
        Me.hsb_ZI_LightLevel_41.Name = "hsb_ZI_LightLevel_41"
        Me.hsb_ZI_LightLevel_41.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_41
        '
        Me.lb_ZI_LightLevel_41.Location = New System.Drawing.Point(293, 965)
        Me.lb_ZI_LightLevel_41.Name = "lb_ZI_LightLevel_41"
        Me.lb_ZI_LightLevel_41.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_41.Text = "0"
        '
        'cmd_ZI_Lower_41
        '
        Me.cmd_ZI_Lower_41.Location = New System.Drawing.Point(324, 962)
        Me.cmd_ZI_Lower_41.Name = "cmd_ZI_Lower_41"
        Me.cmd_ZI_Lower_41.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_41.Text = "-"
        '
        'cmd_ZI_Raise_41
        '
        Me.cmd_ZI_Raise_41.Location = New System.Drawing.Point(348, 962)
        Me.cmd_ZI_Raise_41.Name = "cmd_ZI_Raise_41"
        Me.cmd_ZI_Raise_41.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_41.Text = "+"
        '
        'chk_ZI_LightLevel_41
        '
        Me.chk_ZI_LightLevel_41.Location = New System.Drawing.Point(375, 966)
        Me.chk_ZI_LightLevel_41.Name = "chk_ZI_LightLevel_41"
        Me.chk_ZI_LightLevel_41.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_42
        '
        Me.lb_ZI_ChanName_42.Location = New System.Drawing.Point(3, 989)
        Me.lb_ZI_ChanName_42.Name = "lb_ZI_ChanName_42"
        Me.lb_ZI_ChanName_42.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_42.Text = "42"
        '
        'tb_ZI_ChanName_42
        '
        Me.tb_ZI_ChanName_42.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_42.Location = New System.Drawing.Point(40, 987)
        Me.tb_ZI_ChanName_42.MaxLength = 14
        Me.tb_ZI_ChanName_42.Name = "tb_ZI_ChanName_42"
        Me.tb_ZI_ChanName_42.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_42
        '
        Me.rb_ZI_ChanName_42.Location = New System.Drawing.Point(166, 989)
        Me.rb_ZI_ChanName_42.Name = "rb_ZI_ChanName_42"
        Me.rb_ZI_ChanName_42.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_42
        '
        Me.hsb_ZI_LightLevel_42.LargeChange = 1
        Me.hsb_ZI_LightLevel_42.Location = New System.Drawing.Point(190, 988)
        Me.hsb_ZI_LightLevel_42.Maximum = 255
        Me.hsb_ZI_LightLevel_42.Name = "hsb_ZI_LightLevel_42"
        Me.hsb_ZI_LightLevel_42.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_42
        '
        Me.lb_ZI_LightLevel_42.Location = New System.Drawing.Point(293, 989)
        Me.lb_ZI_LightLevel_42.Name = "lb_ZI_LightLevel_42"
        Me.lb_ZI_LightLevel_42.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_42.Text = "0"
        '
        'cmd_ZI_Lower_42
        '
        Me.cmd_ZI_Lower_42.Location = New System.Drawing.Point(324, 986)
        Me.cmd_ZI_Lower_42.Name = "cmd_ZI_Lower_42"
        Me.cmd_ZI_Lower_42.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_42.Text = "-"
        '
        'cmd_ZI_Raise_42
        '
        Me.cmd_ZI_Raise_42.Location = New System.Drawing.Point(348, 986)
        Me.cmd_ZI_Raise_42.Name = "cmd_ZI_Raise_42"
        Me.cmd_ZI_Raise_42.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_42.Text = "+"
        '
        'chk_ZI_LightLevel_42
        '
        Me.chk_ZI_LightLevel_42.Location = New System.Drawing.Point(375, 990)
        Me.chk_ZI_LightLevel_42.Name = "chk_ZI_LightLevel_42"
        Me.chk_ZI_LightLevel_42.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_43
        '
        Me.lb_ZI_ChanName_43.Location = New System.Drawing.Point(3, 1013)
        Me.lb_ZI_ChanName_43.Name = "lb_ZI_ChanName_43"
        Me.lb_ZI_ChanName_43.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_43.Text = "43"
        '
        'tb_ZI_ChanName_43
        '
        Me.tb_ZI_ChanName_43.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_43.Location = New System.Drawing.Point(40, 1011)
        Me.tb_ZI_ChanName_43.MaxLength = 14
        Me.tb_ZI_ChanName_43.Name = "tb_ZI_ChanName_43"
        Me.tb_ZI_ChanName_43.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_43
        '
        Me.rb_ZI_ChanName_43.Location = New System.Drawing.Point(166, 1013)
        Me.rb_ZI_ChanName_43.Name = "rb_ZI_ChanName_43"
        Me.rb_ZI_ChanName_43.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_43
        '
        Me.hsb_ZI_LightLevel_43.LargeChange = 1
        Me.hsb_ZI_LightLevel_43.Location = New System.Drawing.Point(190, 1012)
        Me.hsb_ZI_LightLevel_43.Maximum = 255
        Me.hsb_ZI_LightLevel_43.Name = "hsb_ZI_LightLevel_43"
        Me.hsb_ZI_LightLevel_43.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_43
        '
        Me.lb_ZI_LightLevel_43.Location = New System.Drawing.Point(293, 1013)
        Me.lb_ZI_LightLevel_43.Name = "lb_ZI_LightLevel_43"
        Me.lb_ZI_LightLevel_43.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_43.Text = "0"
        '
        'cmd_ZI_Lower_43
        '
        Me.cmd_ZI_Lower_43.Location = New System.Drawing.Point(324, 1010)
        Me.cmd_ZI_Lower_43.Name = "cmd_ZI_Lower_43"
        Me.cmd_ZI_Lower_43.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_43.Text = "-"
        '
        'cmd_ZI_Raise_43
        '
        Me.cmd_ZI_Raise_43.Location = New System.Drawing.Point(348, 1010)
        Me.cmd_ZI_Raise_43.Name = "cmd_ZI_Raise_43"
        Me.cmd_ZI_Raise_43.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_43.Text = "+"
        '
        'chk_ZI_LightLevel_43
        '
        Me.chk_ZI_LightLevel_43.Location = New System.Drawing.Point(375, 1014)
        Me.chk_ZI_LightLevel_43.Name = "chk_ZI_LightLevel_43"
        Me.chk_ZI_LightLevel_43.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_44
        '
        Me.lb_ZI_ChanName_44.Location = New System.Drawing.Point(3, 1037)
        Me.lb_ZI_ChanName_44.Name = "lb_ZI_ChanName_44"
        Me.lb_ZI_ChanName_44.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_44.Text = "44"
        '
        'tb_ZI_ChanName_44
        '
        Me.tb_ZI_ChanName_44.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_44.Location = New System.Drawing.Point(40, 1035)
        Me.tb_ZI_ChanName_44.MaxLength = 14
        Me.tb_ZI_ChanName_44.Name = "tb_ZI_ChanName_44"
        Me.tb_ZI_ChanName_44.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_44
        '
        Me.rb_ZI_ChanName_44.Location = New System.Drawing.Point(166, 1037)
        Me.rb_ZI_ChanName_44.Name = "rb_ZI_ChanName_44"
        Me.rb_ZI_ChanName_44.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_44
        '
        Me.hsb_ZI_LightLevel_44.LargeChange = 1
        Me.hsb_ZI_LightLevel_44.Location = New System.Drawing.Point(190, 1036)
        Me.hsb_ZI_LightLevel_44.Maximum = 255
        Me.hsb_ZI_LightLevel_44.Name = "hsb_ZI_LightLevel_44"
        Me.hsb_ZI_LightLevel_44.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_44
        '
        Me.lb_ZI_LightLevel_44.Location = New System.Drawing.Point(293, 1037)
        Me.lb_ZI_LightLevel_44.Name = "lb_ZI_LightLevel_44"
        Me.lb_ZI_LightLevel_44.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_44.Text = "0"
        '
        'cmd_ZI_Lower_44
        '
        Me.cmd_ZI_Lower_44.Location = New System.Drawing.Point(324, 1034)
        Me.cmd_ZI_Lower_44.Name = "cmd_ZI_Lower_44"
        Me.cmd_ZI_Lower_44.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_44.Text = "-"
        '
        'cmd_ZI_Raise_44
        '
        Me.cmd_ZI_Raise_44.Location = New System.Drawing.Point(348, 1034)
        Me.cmd_ZI_Raise_44.Name = "cmd_ZI_Raise_44"
        Me.cmd_ZI_Raise_44.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_44.Text = "+"
        '
        'chk_ZI_LightLevel_44
        '
        Me.chk_ZI_LightLevel_44.Location = New System.Drawing.Point(375, 1038)
        Me.chk_ZI_LightLevel_44.Name = "chk_ZI_LightLevel_44"
        Me.chk_ZI_LightLevel_44.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_45
        '
        Me.lb_ZI_ChanName_45.Location = New System.Drawing.Point(3, 1061)
        Me.lb_ZI_ChanName_45.Name = "lb_ZI_ChanName_45"
        Me.lb_ZI_ChanName_45.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_45.Text = "45"
        '
        'tb_ZI_ChanName_45
        '
        Me.tb_ZI_ChanName_45.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_45.Location = New System.Drawing.Point(40, 1059)
        Me.tb_ZI_ChanName_45.MaxLength = 14
        Me.tb_ZI_ChanName_45.Name = "tb_ZI_ChanName_45"
        Me.tb_ZI_ChanName_45.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_45
        '
        Me.rb_ZI_ChanName_45.Location = New System.Drawing.Point(166, 1061)
        Me.rb_ZI_ChanName_45.Name = "rb_ZI_ChanName_45"
        Me.rb_ZI_ChanName_45.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_45
        '
        Me.hsb_ZI_LightLevel_45.LargeChange = 1
        Me.hsb_ZI_LightLevel_45.Location = New System.Drawing.Point(190, 1060)
        Me.hsb_ZI_LightLevel_45.Maximum = 255
        Me.hsb_ZI_LightLevel_45.Name = "hsb_ZI_LightLevel_45"
        Me.hsb_ZI_LightLevel_45.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_45
        '
        Me.lb_ZI_LightLevel_45.Location = New System.Drawing.Point(293, 1061)
        Me.lb_ZI_LightLevel_45.Name = "lb_ZI_LightLevel_45"
        Me.lb_ZI_LightLevel_45.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_45.Text = "0"
        '
        'cmd_ZI_Lower_45
        '
        Me.cmd_ZI_Lower_45.Location = New System.Drawing.Point(324, 1058)
        Me.cmd_ZI_Lower_45.Name = "cmd_ZI_Lower_45"
        Me.cmd_ZI_Lower_45.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_45.Text = "-"
        '
        'cmd_ZI_Raise_45
        '
        Me.cmd_ZI_Raise_45.Location = New System.Drawing.Point(348, 1058)
        Me.cmd_ZI_Raise_45.Name = "cmd_ZI_Raise_45"
        Me.cmd_ZI_Raise_45.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_45.Text = "+"
        '
        'chk_ZI_LightLevel_45
        '
        Me.chk_ZI_LightLevel_45.Location = New System.Drawing.Point(375, 1062)
        Me.chk_ZI_LightLevel_45.Name = "chk_ZI_LightLevel_45"
        Me.chk_ZI_LightLevel_45.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_46
        '
        Me.lb_ZI_ChanName_46.Location = New System.Drawing.Point(3, 1085)
        Me.lb_ZI_ChanName_46.Name = "lb_ZI_ChanName_46"
        Me.lb_ZI_ChanName_46.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_46.Text = "46"
        '
        'tb_ZI_ChanName_46
        '
        Me.tb_ZI_ChanName_46.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_46.Location = New System.Drawing.Point(40, 1083)
        Me.tb_ZI_ChanName_46.MaxLength = 14
        Me.tb_ZI_ChanName_46.Name = "tb_ZI_ChanName_46"
        Me.tb_ZI_ChanName_46.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_46
        '
        Me.rb_ZI_ChanName_46.Location = New System.Drawing.Point(166, 1085)
        Me.rb_ZI_ChanName_46.Name = "rb_ZI_ChanName_46"
        Me.rb_ZI_ChanName_46.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_46
        '
        Me.hsb_ZI_LightLevel_46.LargeChange = 1
        Me.hsb_ZI_LightLevel_46.Location = New System.Drawing.Point(190, 1084)
        Me.hsb_ZI_LightLevel_46.Maximum = 255
        Me.hsb_ZI_LightLevel_46.Name = "hsb_ZI_LightLevel_46"
        Me.hsb_ZI_LightLevel_46.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_46
        '
        Me.lb_ZI_LightLevel_46.Location = New System.Drawing.Point(293, 1085)
        Me.lb_ZI_LightLevel_46.Name = "lb_ZI_LightLevel_46"
        Me.lb_ZI_LightLevel_46.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_46.Text = "0"
        '
        'cmd_ZI_Lower_46
        '
        Me.cmd_ZI_Lower_46.Location = New System.Drawing.Point(324, 1082)
        Me.cmd_ZI_Lower_46.Name = "cmd_ZI_Lower_46"
        Me.cmd_ZI_Lower_46.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_46.Text = "-"
        '
        'cmd_ZI_Raise_46
        '
        Me.cmd_ZI_Raise_46.Location = New System.Drawing.Point(348, 1082)
        Me.cmd_ZI_Raise_46.Name = "cmd_ZI_Raise_46"
        Me.cmd_ZI_Raise_46.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_46.Text = "+"
        '
        'chk_ZI_LightLevel_46
        '
        Me.chk_ZI_LightLevel_46.Location = New System.Drawing.Point(375, 1086)
        Me.chk_ZI_LightLevel_46.Name = "chk_ZI_LightLevel_46"
        Me.chk_ZI_LightLevel_46.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_47
        '
        Me.lb_ZI_ChanName_47.Location = New System.Drawing.Point(3, 1109)
        Me.lb_ZI_ChanName_47.Name = "lb_ZI_ChanName_47"
        Me.lb_ZI_ChanName_47.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_47.Text = "47"
        '
        'tb_ZI_ChanName_47
        '
        Me.tb_ZI_ChanName_47.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_47.Location = New System.Drawing.Point(40, 1107)
        Me.tb_ZI_ChanName_47.MaxLength = 14
        Me.tb_ZI_ChanName_47.Name = "tb_ZI_ChanName_47"
        Me.tb_ZI_ChanName_47.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_47
        '
        Me.rb_ZI_ChanName_47.Location = New System.Drawing.Point(166, 1109)
        Me.rb_ZI_ChanName_47.Name = "rb_ZI_ChanName_47"
        Me.rb_ZI_ChanName_47.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_47
        '
        Me.hsb_ZI_LightLevel_47.LargeChange = 1
        Me.hsb_ZI_LightLevel_47.Location = New System.Drawing.Point(190, 1108)
        Me.hsb_ZI_LightLevel_47.Maximum = 255
        Me.hsb_ZI_LightLevel_47.Name = "hsb_ZI_LightLevel_47"
        Me.hsb_ZI_LightLevel_47.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_47
        '
        Me.lb_ZI_LightLevel_47.Location = New System.Drawing.Point(293, 1109)
        Me.lb_ZI_LightLevel_47.Name = "lb_ZI_LightLevel_47"
        Me.lb_ZI_LightLevel_47.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_47.Text = "0"
        '
        'cmd_ZI_Lower_47
        '
        Me.cmd_ZI_Lower_47.Location = New System.Drawing.Point(324, 1106)
        Me.cmd_ZI_Lower_47.Name = "cmd_ZI_Lower_47"
        Me.cmd_ZI_Lower_47.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_47.Text = "-"
        '
        'cmd_ZI_Raise_47
        '
        Me.cmd_ZI_Raise_47.Location = New System.Drawing.Point(348, 1106)
        Me.cmd_ZI_Raise_47.Name = "cmd_ZI_Raise_47"
        Me.cmd_ZI_Raise_47.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_47.Text = "+"
        '
        'chk_ZI_LightLevel_47
        '
        Me.chk_ZI_LightLevel_47.Location = New System.Drawing.Point(375, 1110)
        Me.chk_ZI_LightLevel_47.Name = "chk_ZI_LightLevel_47"
        Me.chk_ZI_LightLevel_47.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_48
        '
        Me.lb_ZI_ChanName_48.Location = New System.Drawing.Point(3, 1133)
        Me.lb_ZI_ChanName_48.Name = "lb_ZI_ChanName_48"
        Me.lb_ZI_ChanName_48.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_48.Text = "48"
        '
        'tb_ZI_ChanName_48
        '
        Me.tb_ZI_ChanName_48.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_48.Location = New System.Drawing.Point(40, 1131)
        Me.tb_ZI_ChanName_48.MaxLength = 14
        Me.tb_ZI_ChanName_48.Name = "tb_ZI_ChanName_48"
        Me.tb_ZI_ChanName_48.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_48
        '
        Me.rb_ZI_ChanName_48.Location = New System.Drawing.Point(166, 1133)
        Me.rb_ZI_ChanName_48.Name = "rb_ZI_ChanName_48"
        Me.rb_ZI_ChanName_48.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_48
        '
        Me.hsb_ZI_LightLevel_48.LargeChange = 1
        Me.hsb_ZI_LightLevel_48.Location = New System.Drawing.Point(190, 1132)
        Me.hsb_ZI_LightLevel_48.Maximum = 255
        Me.hsb_ZI_LightLevel_48.Name = "hsb_ZI_LightLevel_48"
        Me.hsb_ZI_LightLevel_48.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_48
        '
        Me.lb_ZI_LightLevel_48.Location = New System.Drawing.Point(293, 1133)
        Me.lb_ZI_LightLevel_48.Name = "lb_ZI_LightLevel_48"
        Me.lb_ZI_LightLevel_48.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_48.Text = "0"
        '
        'cmd_ZI_Lower_48
        '
        Me.cmd_ZI_Lower_48.Location = New System.Drawing.Point(324, 1130)
        Me.cmd_ZI_Lower_48.Name = "cmd_ZI_Lower_48"
        Me.cmd_ZI_Lower_48.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_48.Text = "-"
        '
        'cmd_ZI_Raise_48
        '
        Me.cmd_ZI_Raise_48.Location = New System.Drawing.Point(348, 1130)
        Me.cmd_ZI_Raise_48.Name = "cmd_ZI_Raise_48"
        Me.cmd_ZI_Raise_48.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_48.Text = "+"
        '
        'chk_ZI_LightLevel_48
        '
        Me.chk_ZI_LightLevel_48.Location = New System.Drawing.Point(375, 1134)
        Me.chk_ZI_LightLevel_48.Name = "chk_ZI_LightLevel_48"
        Me.chk_ZI_LightLevel_48.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_49
        '
        Me.lb_ZI_ChanName_49.Location = New System.Drawing.Point(3, 1157)
        Me.lb_ZI_ChanName_49.Name = "lb_ZI_ChanName_49"
        Me.lb_ZI_ChanName_49.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_49.Text = "49"
        '
        'tb_ZI_ChanName_49
        '
        Me.tb_ZI_ChanName_49.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_49.Location = New System.Drawing.Point(40, 1155)
        Me.tb_ZI_ChanName_49.MaxLength = 14
        Me.tb_ZI_ChanName_49.Name = "tb_ZI_ChanName_49"
        Me.tb_ZI_ChanName_49.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_49
        '
        Me.rb_ZI_ChanName_49.Location = New System.Drawing.Point(166, 1157)
        Me.rb_ZI_ChanName_49.Name = "rb_ZI_ChanName_49"
        Me.rb_ZI_ChanName_49.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_49
        '
        Me.hsb_ZI_LightLevel_49.LargeChange = 1
        Me.hsb_ZI_LightLevel_49.Location = New System.Drawing.Point(190, 1156)
        Me.hsb_ZI_LightLevel_49.Maximum = 255
        Me.hsb_ZI_LightLevel_49.Name = "hsb_ZI_LightLevel_49"
        Me.hsb_ZI_LightLevel_49.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_49
        '
        Me.lb_ZI_LightLevel_49.Location = New System.Drawing.Point(293, 1157)
        Me.lb_ZI_LightLevel_49.Name = "lb_ZI_LightLevel_49"
        Me.lb_ZI_LightLevel_49.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_49.Text = "0"
        '
        'cmd_ZI_Lower_49
        '
        Me.cmd_ZI_Lower_49.Location = New System.Drawing.Point(324, 1154)
        Me.cmd_ZI_Lower_49.Name = "cmd_ZI_Lower_49"
        Me.cmd_ZI_Lower_49.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_49.Text = "-"
        '
        'cmd_ZI_Raise_49
        '
        Me.cmd_ZI_Raise_49.Location = New System.Drawing.Point(348, 1154)
        Me.cmd_ZI_Raise_49.Name = "cmd_ZI_Raise_49"
        Me.cmd_ZI_Raise_49.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_49.Text = "+"
        '
        'chk_ZI_LightLevel_49
        '
        Me.chk_ZI_LightLevel_49.Location = New System.Drawing.Point(375, 1158)
        Me.chk_ZI_LightLevel_49.Name = "chk_ZI_LightLevel_49"
        Me.chk_ZI_LightLevel_49.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_50
        '
        Me.lb_ZI_ChanName_50.Location = New System.Drawing.Point(3, 1181)
        Me.lb_ZI_ChanName_50.Name = "lb_ZI_ChanName_50"
        Me.lb_ZI_ChanName_50.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_50.Text = "50"
        '
        'tb_ZI_ChanName_50
        '
        Me.tb_ZI_ChanName_50.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_50.Location = New System.Drawing.Point(40, 1179)
        Me.tb_ZI_ChanName_50.MaxLength = 14
        Me.tb_ZI_ChanName_50.Name = "tb_ZI_ChanName_50"
        Me.tb_ZI_ChanName_50.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_50
        '
        Me.rb_ZI_ChanName_50.Location = New System.Drawing.Point(166, 1181)
        Me.rb_ZI_ChanName_50.Name = "rb_ZI_ChanName_50"
        Me.rb_ZI_ChanName_50.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_50
        '
        Me.hsb_ZI_LightLevel_50.LargeChange = 1
        Me.hsb_ZI_LightLevel_50.Location = New System.Drawing.Point(190, 1180)
        Me.hsb_ZI_LightLevel_50.Maximum = 255
        Me.hsb_ZI_LightLevel_50.Name = "hsb_ZI_LightLevel_50"
        Me.hsb_ZI_LightLevel_50.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_50
        '
        Me.lb_ZI_LightLevel_50.Location = New System.Drawing.Point(293, 1181)
        Me.lb_ZI_LightLevel_50.Name = "lb_ZI_LightLevel_50"
        Me.lb_ZI_LightLevel_50.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_50.Text = "0"
        '
        'cmd_ZI_Lower_50
        '
        Me.cmd_ZI_Lower_50.Location = New System.Drawing.Point(324, 1178)
        Me.cmd_ZI_Lower_50.Name = "cmd_ZI_Lower_50"
        Me.cmd_ZI_Lower_50.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_50.Text = "-"
        '
        'cmd_ZI_Raise_50
        '
        Me.cmd_ZI_Raise_50.Location = New System.Drawing.Point(348, 1178)
        Me.cmd_ZI_Raise_50.Name = "cmd_ZI_Raise_50"
        Me.cmd_ZI_Raise_50.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_50.Text = "+"
        '
        'chk_ZI_LightLevel_50
        '
        Me.chk_ZI_LightLevel_50.Location = New System.Drawing.Point(375, 1182)
        Me.chk_ZI_LightLevel_50.Name = "chk_ZI_LightLevel_50"
        Me.chk_ZI_LightLevel_50.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_51
        '
        Me.lb_ZI_ChanName_51.Location = New System.Drawing.Point(3, 1205)
        Me.lb_ZI_ChanName_51.Name = "lb_ZI_ChanName_51"
        Me.lb_ZI_ChanName_51.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_51.Text = "51"
        '
        'tb_ZI_ChanName_51
        '
        Me.tb_ZI_ChanName_51.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_51.Location = New System.Drawing.Point(40, 1203)
        Me.tb_ZI_ChanName_51.MaxLength = 14
        Me.tb_ZI_ChanName_51.Name = "tb_ZI_ChanName_51"
        Me.tb_ZI_ChanName_51.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_51
        '
        Me.rb_ZI_ChanName_51.Location = New System.Drawing.Point(166, 1205)
        Me.rb_ZI_ChanName_51.Name = "rb_ZI_ChanName_51"
        Me.rb_ZI_ChanName_51.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_51
        '
        Me.hsb_ZI_LightLevel_51.LargeChange = 1
        Me.hsb_ZI_LightLevel_51.Location = New System.Drawing.Point(190, 1204)
        Me.hsb_ZI_LightLevel_51.Maximum = 255
        Me.hsb_ZI_LightLevel_51.Name = "hsb_ZI_LightLevel_51"
        Me.hsb_ZI_LightLevel_51.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_51
        '
        Me.lb_ZI_LightLevel_51.Location = New System.Drawing.Point(293, 1205)
        Me.lb_ZI_LightLevel_51.Name = "lb_ZI_LightLevel_51"
        Me.lb_ZI_LightLevel_51.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_51.Text = "0"
        '
        'cmd_ZI_Lower_51
        '
        Me.cmd_ZI_Lower_51.Location = New System.Drawing.Point(324, 1202)
        Me.cmd_ZI_Lower_51.Name = "cmd_ZI_Lower_51"
        Me.cmd_ZI_Lower_51.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_51.Text = "-"
        '
        'cmd_ZI_Raise_51
        '
        Me.cmd_ZI_Raise_51.Location = New System.Drawing.Point(348, 1202)
        Me.cmd_ZI_Raise_51.Name = "cmd_ZI_Raise_51"
        Me.cmd_ZI_Raise_51.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_51.Text = "+"
        '
        'chk_ZI_LightLevel_51
        '
        Me.chk_ZI_LightLevel_51.Location = New System.Drawing.Point(375, 1206)
        Me.chk_ZI_LightLevel_51.Name = "chk_ZI_LightLevel_51"
        Me.chk_ZI_LightLevel_51.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_52
        '
        Me.lb_ZI_ChanName_52.Location = New System.Drawing.Point(3, 1229)
        Me.lb_ZI_ChanName_52.Name = "lb_ZI_ChanName_52"
        Me.lb_ZI_ChanName_52.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_52.Text = "52"
        '
        'tb_ZI_ChanName_52
        '
        Me.tb_ZI_ChanName_52.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_52.Location = New System.Drawing.Point(40, 1227)
        Me.tb_ZI_ChanName_52.MaxLength = 14
        Me.tb_ZI_ChanName_52.Name = "tb_ZI_ChanName_52"
        Me.tb_ZI_ChanName_52.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_52
        '
        Me.rb_ZI_ChanName_52.Location = New System.Drawing.Point(166, 1229)
        Me.rb_ZI_ChanName_52.Name = "rb_ZI_ChanName_52"
        Me.rb_ZI_ChanName_52.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_52
        '
        Me.hsb_ZI_LightLevel_52.LargeChange = 1
        Me.hsb_ZI_LightLevel_52.Location = New System.Drawing.Point(190, 1228)
        Me.hsb_ZI_LightLevel_52.Maximum = 255
        Me.hsb_ZI_LightLevel_52.Name = "hsb_ZI_LightLevel_52"
        Me.hsb_ZI_LightLevel_52.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_52
        '
        Me.lb_ZI_LightLevel_52.Location = New System.Drawing.Point(293, 1229)
        Me.lb_ZI_LightLevel_52.Name = "lb_ZI_LightLevel_52"
        Me.lb_ZI_LightLevel_52.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_52.Text = "0"
        '
        'cmd_ZI_Lower_52
        '
        Me.cmd_ZI_Lower_52.Location = New System.Drawing.Point(324, 1226)
        Me.cmd_ZI_Lower_52.Name = "cmd_ZI_Lower_52"
        Me.cmd_ZI_Lower_52.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_52.Text = "-"
        '
        'cmd_ZI_Raise_52
        '
        Me.cmd_ZI_Raise_52.Location = New System.Drawing.Point(348, 1226)
        Me.cmd_ZI_Raise_52.Name = "cmd_ZI_Raise_52"
        Me.cmd_ZI_Raise_52.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_52.Text = "+"
        '
        'chk_ZI_LightLevel_52
        '
        Me.chk_ZI_LightLevel_52.Location = New System.Drawing.Point(375, 1230)
        Me.chk_ZI_LightLevel_52.Name = "chk_ZI_LightLevel_52"
        Me.chk_ZI_LightLevel_52.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_53
        '
        Me.lb_ZI_ChanName_53.Location = New System.Drawing.Point(3, 1253)
        Me.lb_ZI_ChanName_53.Name = "lb_ZI_ChanName_53"
        Me.lb_ZI_ChanName_53.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_53.Text = "53"
        '
        'tb_ZI_ChanName_53
        '
        Me.tb_ZI_ChanName_53.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_53.Location = New System.Drawing.Point(40, 1251)
        Me.tb_ZI_ChanName_53.MaxLength = 14
        Me.tb_ZI_ChanName_53.Name = "tb_ZI_ChanName_53"
        Me.tb_ZI_ChanName_53.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_53
        '
        Me.rb_ZI_ChanName_53.Location = New System.Drawing.Point(166, 1253)
        Me.rb_ZI_ChanName_53.Name = "rb_ZI_ChanName_53"
        Me.rb_ZI_ChanName_53.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_53
        '
        Me.hsb_ZI_LightLevel_53.LargeChange = 1
        Me.hsb_ZI_LightLevel_53.Location = New System.Drawing.Point(190, 1252)
        Me.hsb_ZI_LightLevel_53.Maximum = 255
        Me.hsb_ZI_LightLevel_53.Name = "hsb_ZI_LightLevel_53"
        Me.hsb_ZI_LightLevel_53.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_53
        '
        Me.lb_ZI_LightLevel_53.Location = New System.Drawing.Point(293, 1253)
        Me.lb_ZI_LightLevel_53.Name = "lb_ZI_LightLevel_53"
        Me.lb_ZI_LightLevel_53.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_53.Text = "0"
        '
        'cmd_ZI_Lower_53
        '
        Me.cmd_ZI_Lower_53.Location = New System.Drawing.Point(324, 1250)
        Me.cmd_ZI_Lower_53.Name = "cmd_ZI_Lower_53"
        Me.cmd_ZI_Lower_53.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_53.Text = "-"
        '
        'cmd_ZI_Raise_53
        '
        Me.cmd_ZI_Raise_53.Location = New System.Drawing.Point(348, 1250)
        Me.cmd_ZI_Raise_53.Name = "cmd_ZI_Raise_53"
        Me.cmd_ZI_Raise_53.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_53.Text = "+"
        '
        'chk_ZI_LightLevel_53
        '
        Me.chk_ZI_LightLevel_53.Location = New System.Drawing.Point(375, 1254)
        Me.chk_ZI_LightLevel_53.Name = "chk_ZI_LightLevel_53"
        Me.chk_ZI_LightLevel_53.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_54
        '
        Me.lb_ZI_ChanName_54.Location = New System.Drawing.Point(3, 1277)
        Me.lb_ZI_ChanName_54.Name = "lb_ZI_ChanName_54"
        Me.lb_ZI_ChanName_54.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_54.Text = "54"
        '
        'tb_ZI_ChanName_54
        '
        Me.tb_ZI_ChanName_54.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_54.Location = New System.Drawing.Point(40, 1275)
        Me.tb_ZI_ChanName_54.MaxLength = 14
        Me.tb_ZI_ChanName_54.Name = "tb_ZI_ChanName_54"
        Me.tb_ZI_ChanName_54.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_54
        '
        Me.rb_ZI_ChanName_54.Location = New System.Drawing.Point(166, 1277)
        Me.rb_ZI_ChanName_54.Name = "rb_ZI_ChanName_54"
        Me.rb_ZI_ChanName_54.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_54
        '
        Me.hsb_ZI_LightLevel_54.LargeChange = 1
        Me.hsb_ZI_LightLevel_54.Location = New System.Drawing.Point(190, 1276)
        Me.hsb_ZI_LightLevel_54.Maximum = 255
        Me.hsb_ZI_LightLevel_54.Name = "hsb_ZI_LightLevel_54"
        Me.hsb_ZI_LightLevel_54.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_54
        '
        Me.lb_ZI_LightLevel_54.Location = New System.Drawing.Point(293, 1277)
        Me.lb_ZI_LightLevel_54.Name = "lb_ZI_LightLevel_54"
        Me.lb_ZI_LightLevel_54.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_54.Text = "0"
        '
        'cmd_ZI_Lower_54
        '
        Me.cmd_ZI_Lower_54.Location = New System.Drawing.Point(324, 1274)
        Me.cmd_ZI_Lower_54.Name = "cmd_ZI_Lower_54"
        Me.cmd_ZI_Lower_54.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_54.Text = "-"
        '
        'cmd_ZI_Raise_54
        '
        Me.cmd_ZI_Raise_54.Location = New System.Drawing.Point(348, 1274)
        Me.cmd_ZI_Raise_54.Name = "cmd_ZI_Raise_54"
        Me.cmd_ZI_Raise_54.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_54.Text = "+"
        '
        'chk_ZI_LightLevel_54
        '
        Me.chk_ZI_LightLevel_54.Location = New System.Drawing.Point(375, 1278)
        Me.chk_ZI_LightLevel_54.Name = "chk_ZI_LightLevel_54"
        Me.chk_ZI_LightLevel_54.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_55
        '
        Me.lb_ZI_ChanName_55.Location = New System.Drawing.Point(3, 1301)
        Me.lb_ZI_ChanName_55.Name = "lb_ZI_ChanName_55"
        Me.lb_ZI_ChanName_55.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_55.Text = "55"
        '
        'tb_ZI_ChanName_55
        '
        Me.tb_ZI_ChanName_55.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_55.Location = New System.Drawing.Point(40, 1299)
        Me.tb_ZI_ChanName_55.MaxLength = 14
        Me.tb_ZI_ChanName_55.Name = "tb_ZI_ChanName_55"
        Me.tb_ZI_ChanName_55.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_55
        '
        Me.rb_ZI_ChanName_55.Location = New System.Drawing.Point(166, 1301)
        Me.rb_ZI_ChanName_55.Name = "rb_ZI_ChanName_55"
        Me.rb_ZI_ChanName_55.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_55
        '
        Me.hsb_ZI_LightLevel_55.LargeChange = 1
        Me.hsb_ZI_LightLevel_55.Location = New System.Drawing.Point(190, 1300)
        Me.hsb_ZI_LightLevel_55.Maximum = 255
        Me.hsb_ZI_LightLevel_55.Name = "hsb_ZI_LightLevel_55"
        Me.hsb_ZI_LightLevel_55.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_55
        '
        Me.lb_ZI_LightLevel_55.Location = New System.Drawing.Point(293, 1301)
        Me.lb_ZI_LightLevel_55.Name = "lb_ZI_LightLevel_55"
        Me.lb_ZI_LightLevel_55.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_55.Text = "0"
        '
        'cmd_ZI_Lower_55
        '
        Me.cmd_ZI_Lower_55.Location = New System.Drawing.Point(324, 1298)
        Me.cmd_ZI_Lower_55.Name = "cmd_ZI_Lower_55"
        Me.cmd_ZI_Lower_55.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_55.Text = "-"
        '
        'cmd_ZI_Raise_55
        '
        Me.cmd_ZI_Raise_55.Location = New System.Drawing.Point(348, 1298)
        Me.cmd_ZI_Raise_55.Name = "cmd_ZI_Raise_55"
        Me.cmd_ZI_Raise_55.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_55.Text = "+"
        '
        'chk_ZI_LightLevel_55
        '
        Me.chk_ZI_LightLevel_55.Location = New System.Drawing.Point(375, 1302)
        Me.chk_ZI_LightLevel_55.Name = "chk_ZI_LightLevel_55"
        Me.chk_ZI_LightLevel_55.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_56
        '
        Me.lb_ZI_ChanName_56.Location = New System.Drawing.Point(3, 1325)
        Me.lb_ZI_ChanName_56.Name = "lb_ZI_ChanName_56"
        Me.lb_ZI_ChanName_56.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_56.Text = "56"
        '
        'tb_ZI_ChanName_56
        '
        Me.tb_ZI_ChanName_56.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_56.Location = New System.Drawing.Point(40, 1323)
        Me.tb_ZI_ChanName_56.MaxLength = 14
        Me.tb_ZI_ChanName_56.Name = "tb_ZI_ChanName_56"
        Me.tb_ZI_ChanName_56.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_56
        '
        Me.rb_ZI_ChanName_56.Location = New System.Drawing.Point(166, 1325)
        Me.rb_ZI_ChanName_56.Name = "rb_ZI_ChanName_56"
        Me.rb_ZI_ChanName_56.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_56
        '
        Me.hsb_ZI_LightLevel_56.LargeChange = 1
        Me.hsb_ZI_LightLevel_56.Location = New System.Drawing.Point(190, 1324)
        Me.hsb_ZI_LightLevel_56.Maximum = 255
        Me.hsb_ZI_LightLevel_56.Name = "hsb_ZI_LightLevel_56"
        Me.hsb_ZI_LightLevel_56.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_56
        '
        Me.lb_ZI_LightLevel_56.Location = New System.Drawing.Point(293, 1325)
        Me.lb_ZI_LightLevel_56.Name = "lb_ZI_LightLevel_56"
        Me.lb_ZI_LightLevel_56.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_56.Text = "0"
        '
        'cmd_ZI_Lower_56
        '
        Me.cmd_ZI_Lower_56.Location = New System.Drawing.Point(324, 1322)
        Me.cmd_ZI_Lower_56.Name = "cmd_ZI_Lower_56"
        Me.cmd_ZI_Lower_56.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_56.Text = "-"
        '
        'cmd_ZI_Raise_56
        '
        Me.cmd_ZI_Raise_56.Location = New System.Drawing.Point(348, 1322)
        Me.cmd_ZI_Raise_56.Name = "cmd_ZI_Raise_56"
        Me.cmd_ZI_Raise_56.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_56.Text = "+"
        '
        'chk_ZI_LightLevel_56
        '
        Me.chk_ZI_LightLevel_56.Location = New System.Drawing.Point(375, 1326)
        Me.chk_ZI_LightLevel_56.Name = "chk_ZI_LightLevel_56"
        Me.chk_ZI_LightLevel_56.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_57
        '
        Me.lb_ZI_ChanName_57.Location = New System.Drawing.Point(3, 1349)
        Me.lb_ZI_ChanName_57.Name = "lb_ZI_ChanName_57"
        Me.lb_ZI_ChanName_57.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_57.Text = "57"
        '
        'tb_ZI_ChanName_57
        '
        Me.tb_ZI_ChanName_57.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_57.Location = New System.Drawing.Point(40, 1347)
        Me.tb_ZI_ChanName_57.MaxLength = 14
        Me.tb_ZI_ChanName_57.Name = "tb_ZI_ChanName_57"
        Me.tb_ZI_ChanName_57.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_57
        '
        Me.rb_ZI_ChanName_57.Location = New System.Drawing.Point(166, 1349)
        Me.rb_ZI_ChanName_57.Name = "rb_ZI_ChanName_57"
        Me.rb_ZI_ChanName_57.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_57
        '
        Me.hsb_ZI_LightLevel_57.LargeChange = 1
        Me.hsb_ZI_LightLevel_57.Location = New System.Drawing.Point(190, 1348)
        Me.hsb_ZI_LightLevel_57.Maximum = 255
        Me.hsb_ZI_LightLevel_57.Name = "hsb_ZI_LightLevel_57"
        Me.hsb_ZI_LightLevel_57.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_57
        '
        Me.lb_ZI_LightLevel_57.Location = New System.Drawing.Point(293, 1349)
        Me.lb_ZI_LightLevel_57.Name = "lb_ZI_LightLevel_57"
        Me.lb_ZI_LightLevel_57.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_57.Text = "0"
        '
        'cmd_ZI_Lower_57
        '
        Me.cmd_ZI_Lower_57.Location = New System.Drawing.Point(324, 1346)
        Me.cmd_ZI_Lower_57.Name = "cmd_ZI_Lower_57"
        Me.cmd_ZI_Lower_57.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_57.Text = "-"
        '
        'cmd_ZI_Raise_57
        '
        Me.cmd_ZI_Raise_57.Location = New System.Drawing.Point(348, 1346)
        Me.cmd_ZI_Raise_57.Name = "cmd_ZI_Raise_57"
        Me.cmd_ZI_Raise_57.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_57.Text = "+"
        '
        'chk_ZI_LightLevel_57
        '
        Me.chk_ZI_LightLevel_57.Location = New System.Drawing.Point(375, 1350)
        Me.chk_ZI_LightLevel_57.Name = "chk_ZI_LightLevel_57"
        Me.chk_ZI_LightLevel_57.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_58
        '
        Me.lb_ZI_ChanName_58.Location = New System.Drawing.Point(3, 1373)
        Me.lb_ZI_ChanName_58.Name = "lb_ZI_ChanName_58"
        Me.lb_ZI_ChanName_58.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_58.Text = "58"
        '
        'tb_ZI_ChanName_58
        '
        Me.tb_ZI_ChanName_58.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_58.Location = New System.Drawing.Point(40, 1371)
        Me.tb_ZI_ChanName_58.MaxLength = 14
        Me.tb_ZI_ChanName_58.Name = "tb_ZI_ChanName_58"
        Me.tb_ZI_ChanName_58.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_58
        '
        Me.rb_ZI_ChanName_58.Location = New System.Drawing.Point(166, 1373)
        Me.rb_ZI_ChanName_58.Name = "rb_ZI_ChanName_58"
        Me.rb_ZI_ChanName_58.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_58
        '
        Me.hsb_ZI_LightLevel_58.LargeChange = 1
        Me.hsb_ZI_LightLevel_58.Location = New System.Drawing.Point(190, 1372)
        Me.hsb_ZI_LightLevel_58.Maximum = 255
        Me.hsb_ZI_LightLevel_58.Name = "hsb_ZI_LightLevel_58"
        Me.hsb_ZI_LightLevel_58.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_58
        '
        Me.lb_ZI_LightLevel_58.Location = New System.Drawing.Point(293, 1373)
        Me.lb_ZI_LightLevel_58.Name = "lb_ZI_LightLevel_58"
        Me.lb_ZI_LightLevel_58.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_58.Text = "0"
        '
        'cmd_ZI_Lower_58
        '
        Me.cmd_ZI_Lower_58.Location = New System.Drawing.Point(324, 1370)
        Me.cmd_ZI_Lower_58.Name = "cmd_ZI_Lower_58"
        Me.cmd_ZI_Lower_58.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_58.Text = "-"
        '
        'cmd_ZI_Raise_58
        '
        Me.cmd_ZI_Raise_58.Location = New System.Drawing.Point(348, 1370)
        Me.cmd_ZI_Raise_58.Name = "cmd_ZI_Raise_58"
        Me.cmd_ZI_Raise_58.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_58.Text = "+"
        '
        'chk_ZI_LightLevel_58
        '
        Me.chk_ZI_LightLevel_58.Location = New System.Drawing.Point(375, 1374)
        Me.chk_ZI_LightLevel_58.Name = "chk_ZI_LightLevel_58"
        Me.chk_ZI_LightLevel_58.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_59
        '
        Me.lb_ZI_ChanName_59.Location = New System.Drawing.Point(3, 1397)
        Me.lb_ZI_ChanName_59.Name = "lb_ZI_ChanName_59"
        Me.lb_ZI_ChanName_59.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_59.Text = "59"
        '
        'tb_ZI_ChanName_59
        '
        Me.tb_ZI_ChanName_59.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_59.Location = New System.Drawing.Point(40, 1395)
        Me.tb_ZI_ChanName_59.MaxLength = 14
        Me.tb_ZI_ChanName_59.Name = "tb_ZI_ChanName_59"
        Me.tb_ZI_ChanName_59.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_59
        '
        Me.rb_ZI_ChanName_59.Location = New System.Drawing.Point(166, 1397)
        Me.rb_ZI_ChanName_59.Name = "rb_ZI_ChanName_59"
        Me.rb_ZI_ChanName_59.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_59
        '
        Me.hsb_ZI_LightLevel_59.LargeChange = 1
        Me.hsb_ZI_LightLevel_59.Location = New System.Drawing.Point(190, 1396)
        Me.hsb_ZI_LightLevel_59.Maximum = 255
        Me.hsb_ZI_LightLevel_59.Name = "hsb_ZI_LightLevel_59"
        Me.hsb_ZI_LightLevel_59.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_59
        '
        Me.lb_ZI_LightLevel_59.Location = New System.Drawing.Point(293, 1397)
        Me.lb_ZI_LightLevel_59.Name = "lb_ZI_LightLevel_59"
        Me.lb_ZI_LightLevel_59.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_59.Text = "0"
        '
        'cmd_ZI_Lower_59
        '
        Me.cmd_ZI_Lower_59.Location = New System.Drawing.Point(324, 1394)
        Me.cmd_ZI_Lower_59.Name = "cmd_ZI_Lower_59"
        Me.cmd_ZI_Lower_59.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_59.Text = "-"
        '
        'cmd_ZI_Raise_59
        '
        Me.cmd_ZI_Raise_59.Location = New System.Drawing.Point(348, 1394)
        Me.cmd_ZI_Raise_59.Name = "cmd_ZI_Raise_59"
        Me.cmd_ZI_Raise_59.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_59.Text = "+"
        '
        'chk_ZI_LightLevel_59
        '
        Me.chk_ZI_LightLevel_59.Location = New System.Drawing.Point(375, 1398)
        Me.chk_ZI_LightLevel_59.Name = "chk_ZI_LightLevel_59"
        Me.chk_ZI_LightLevel_59.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_60
        '
        Me.lb_ZI_ChanName_60.Location = New System.Drawing.Point(3, 1421)
        Me.lb_ZI_ChanName_60.Name = "lb_ZI_ChanName_60"
        Me.lb_ZI_ChanName_60.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_60.Text = "60"
        '
        'tb_ZI_ChanName_60
        '
        Me.tb_ZI_ChanName_60.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_60.Location = New System.Drawing.Point(40, 1419)
        Me.tb_ZI_ChanName_60.MaxLength = 14
        Me.tb_ZI_ChanName_60.Name = "tb_ZI_ChanName_60"
        Me.tb_ZI_ChanName_60.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_60
        '
        Me.rb_ZI_ChanName_60.Location = New System.Drawing.Point(166, 1421)
        Me.rb_ZI_ChanName_60.Name = "rb_ZI_ChanName_60"
        Me.rb_ZI_ChanName_60.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_60
        '
        Me.hsb_ZI_LightLevel_60.LargeChange = 1
        Me.hsb_ZI_LightLevel_60.Location = New System.Drawing.Point(190, 1420)
        Me.hsb_ZI_LightLevel_60.Maximum = 255
        Me.hsb_ZI_LightLevel_60.Name = "hsb_ZI_LightLevel_60"
        Me.hsb_ZI_LightLevel_60.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_60
        '
        Me.lb_ZI_LightLevel_60.Location = New System.Drawing.Point(293, 1421)
        Me.lb_ZI_LightLevel_60.Name = "lb_ZI_LightLevel_60"
        Me.lb_ZI_LightLevel_60.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_60.Text = "0"
        '
        'cmd_ZI_Lower_60
        '
        Me.cmd_ZI_Lower_60.Location = New System.Drawing.Point(324, 1418)
        Me.cmd_ZI_Lower_60.Name = "cmd_ZI_Lower_60"
        Me.cmd_ZI_Lower_60.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_60.Text = "-"
        '
        'cmd_ZI_Raise_60
        '
        Me.cmd_ZI_Raise_60.Location = New System.Drawing.Point(348, 1418)
        Me.cmd_ZI_Raise_60.Name = "cmd_ZI_Raise_60"
        Me.cmd_ZI_Raise_60.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_60.Text = "+"
        '
        'chk_ZI_LightLevel_60
        '
        Me.chk_ZI_LightLevel_60.Location = New System.Drawing.Point(375, 1422)
        Me.chk_ZI_LightLevel_60.Name = "chk_ZI_LightLevel_60"
        Me.chk_ZI_LightLevel_60.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_61
        '
        Me.lb_ZI_ChanName_61.Location = New System.Drawing.Point(3, 1445)
        Me.lb_ZI_ChanName_61.Name = "lb_ZI_ChanName_61"
        Me.lb_ZI_ChanName_61.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_61.Text = "61"
        '
        'tb_ZI_ChanName_61
        '
        Me.tb_ZI_ChanName_61.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_61.Location = New System.Drawing.Point(40, 1443)
        Me.tb_ZI_ChanName_61.MaxLength = 14
        Me.tb_ZI_ChanName_61.Name = "tb_ZI_ChanName_61"
        Me.tb_ZI_ChanName_61.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_61
        '
        Me.rb_ZI_ChanName_61.Location = New System.Drawing.Point(166, 1445)
        Me.rb_ZI_ChanName_61.Name = "rb_ZI_ChanName_61"
        Me.rb_ZI_ChanName_61.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_61
        '
        Me.hsb_ZI_LightLevel_61.LargeChange = 1
        Me.hsb_ZI_LightLevel_61.Location = New System.Drawing.Point(190, 1444)
        Me.hsb_ZI_LightLevel_61.Maximum = 255
        Me.hsb_ZI_LightLevel_61.Name = "hsb_ZI_LightLevel_61"
        Me.hsb_ZI_LightLevel_61.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_61
        '
        Me.lb_ZI_LightLevel_61.Location = New System.Drawing.Point(293, 1445)
        Me.lb_ZI_LightLevel_61.Name = "lb_ZI_LightLevel_61"
        Me.lb_ZI_LightLevel_61.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_61.Text = "0"
        '
        'cmd_ZI_Lower_61
        '
        Me.cmd_ZI_Lower_61.Location = New System.Drawing.Point(324, 1442)
        Me.cmd_ZI_Lower_61.Name = "cmd_ZI_Lower_61"
        Me.cmd_ZI_Lower_61.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_61.Text = "-"
        '
        'cmd_ZI_Raise_61
        '
        Me.cmd_ZI_Raise_61.Location = New System.Drawing.Point(348, 1442)
        Me.cmd_ZI_Raise_61.Name = "cmd_ZI_Raise_61"
        Me.cmd_ZI_Raise_61.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_61.Text = "+"
        '
        'chk_ZI_LightLevel_61
        '
        Me.chk_ZI_LightLevel_61.Location = New System.Drawing.Point(375, 1446)
        Me.chk_ZI_LightLevel_61.Name = "chk_ZI_LightLevel_61"
        Me.chk_ZI_LightLevel_61.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_62
        '
        Me.lb_ZI_ChanName_62.Location = New System.Drawing.Point(3, 1469)
        Me.lb_ZI_ChanName_62.Name = "lb_ZI_ChanName_62"
        Me.lb_ZI_ChanName_62.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_62.Text = "62"
        '
        'tb_ZI_ChanName_62
        '
        Me.tb_ZI_ChanName_62.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_62.Location = New System.Drawing.Point(40, 1467)
        Me.tb_ZI_ChanName_62.MaxLength = 14
        Me.tb_ZI_ChanName_62.Name = "tb_ZI_ChanName_62"
        Me.tb_ZI_ChanName_62.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_62
        '
        Me.rb_ZI_ChanName_62.Location = New System.Drawing.Point(166, 1469)
        Me.rb_ZI_ChanName_62.Name = "rb_ZI_ChanName_62"
        Me.rb_ZI_ChanName_62.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_62
        '
        Me.hsb_ZI_LightLevel_62.LargeChange = 1
        Me.hsb_ZI_LightLevel_62.Location = New System.Drawing.Point(190, 1468)
        Me.hsb_ZI_LightLevel_62.Maximum = 255
        Me.hsb_ZI_LightLevel_62.Name = "hsb_ZI_LightLevel_62"
        Me.hsb_ZI_LightLevel_62.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_62
        '
        Me.lb_ZI_LightLevel_62.Location = New System.Drawing.Point(293, 1469)
        Me.lb_ZI_LightLevel_62.Name = "lb_ZI_LightLevel_62"
        Me.lb_ZI_LightLevel_62.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_62.Text = "0"
        '
        'cmd_ZI_Lower_62
        '
        Me.cmd_ZI_Lower_62.Location = New System.Drawing.Point(324, 1466)
        Me.cmd_ZI_Lower_62.Name = "cmd_ZI_Lower_62"
        Me.cmd_ZI_Lower_62.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_62.Text = "-"
        '
        'cmd_ZI_Raise_62
        '
        Me.cmd_ZI_Raise_62.Location = New System.Drawing.Point(348, 1466)
        Me.cmd_ZI_Raise_62.Name = "cmd_ZI_Raise_62"
        Me.cmd_ZI_Raise_62.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_62.Text = "+"
        '
        'chk_ZI_LightLevel_62
        '
        Me.chk_ZI_LightLevel_62.Location = New System.Drawing.Point(375, 1470)
        Me.chk_ZI_LightLevel_62.Name = "chk_ZI_LightLevel_62"
        Me.chk_ZI_LightLevel_62.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_63
        '
        Me.lb_ZI_ChanName_63.Location = New System.Drawing.Point(3, 1493)
        Me.lb_ZI_ChanName_63.Name = "lb_ZI_ChanName_63"
        Me.lb_ZI_ChanName_63.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_63.Text = "63"
        '
        'tb_ZI_ChanName_63
        '
        Me.tb_ZI_ChanName_63.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_63.Location = New System.Drawing.Point(40, 1491)
        Me.tb_ZI_ChanName_63.MaxLength = 14
        Me.tb_ZI_ChanName_63.Name = "tb_ZI_ChanName_63"
        Me.tb_ZI_ChanName_63.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_63
        '
        Me.rb_ZI_ChanName_63.Location = New System.Drawing.Point(166, 1493)
        Me.rb_ZI_ChanName_63.Name = "rb_ZI_ChanName_63"
        Me.rb_ZI_ChanName_63.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_63
        '
        Me.hsb_ZI_LightLevel_63.LargeChange = 1
        Me.hsb_ZI_LightLevel_63.Location = New System.Drawing.Point(190, 1492)
        Me.hsb_ZI_LightLevel_63.Maximum = 255
        Me.hsb_ZI_LightLevel_63.Name = "hsb_ZI_LightLevel_63"
        Me.hsb_ZI_LightLevel_63.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_63
        '
        Me.lb_ZI_LightLevel_63.Location = New System.Drawing.Point(293, 1493)
        Me.lb_ZI_LightLevel_63.Name = "lb_ZI_LightLevel_63"
        Me.lb_ZI_LightLevel_63.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_63.Text = "0"
        '
        'cmd_ZI_Lower_63
        '
        Me.cmd_ZI_Lower_63.Location = New System.Drawing.Point(324, 1490)
        Me.cmd_ZI_Lower_63.Name = "cmd_ZI_Lower_63"
        Me.cmd_ZI_Lower_63.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_63.Text = "-"
        '
        'cmd_ZI_Raise_63
        '
        Me.cmd_ZI_Raise_63.Location = New System.Drawing.Point(348, 1490)
        Me.cmd_ZI_Raise_63.Name = "cmd_ZI_Raise_63"
        Me.cmd_ZI_Raise_63.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_63.Text = "+"
        '
        'chk_ZI_LightLevel_63
        '
        Me.chk_ZI_LightLevel_63.Location = New System.Drawing.Point(375, 1494)
        Me.chk_ZI_LightLevel_63.Name = "chk_ZI_LightLevel_63"
        Me.chk_ZI_LightLevel_63.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_64
        '
        Me.lb_ZI_ChanName_64.Location = New System.Drawing.Point(3, 1517)
        Me.lb_ZI_ChanName_64.Name = "lb_ZI_ChanName_64"
        Me.lb_ZI_ChanName_64.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_64.Text = "64"
        '
        'tb_ZI_ChanName_64
        '
        Me.tb_ZI_ChanName_64.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_64.Location = New System.Drawing.Point(40, 1515)
        Me.tb_ZI_ChanName_64.MaxLength = 14
        Me.tb_ZI_ChanName_64.Name = "tb_ZI_ChanName_64"
        Me.tb_ZI_ChanName_64.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_64
        '
        Me.rb_ZI_ChanName_64.Location = New System.Drawing.Point(166, 1517)
        Me.rb_ZI_ChanName_64.Name = "rb_ZI_ChanName_64"
        Me.rb_ZI_ChanName_64.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_64
        '
        Me.hsb_ZI_LightLevel_64.LargeChange = 1
        Me.hsb_ZI_LightLevel_64.Location = New System.Drawing.Point(190, 1516)
        Me.hsb_ZI_LightLevel_64.Maximum = 255
        Me.hsb_ZI_LightLevel_64.Name = "hsb_ZI_LightLevel_64"
        Me.hsb_ZI_LightLevel_64.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_64
        '
        Me.lb_ZI_LightLevel_64.Location = New System.Drawing.Point(293, 1517)
        Me.lb_ZI_LightLevel_64.Name = "lb_ZI_LightLevel_64"
        Me.lb_ZI_LightLevel_64.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_64.Text = "0"
        '
        'cmd_ZI_Lower_64
        '
        Me.cmd_ZI_Lower_64.Location = New System.Drawing.Point(324, 1514)
        Me.cmd_ZI_Lower_64.Name = "cmd_ZI_Lower_64"
        Me.cmd_ZI_Lower_64.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_64.Text = "-"
        '
        'cmd_ZI_Raise_64
        '
        Me.cmd_ZI_Raise_64.Location = New System.Drawing.Point(348, 1514)
        Me.cmd_ZI_Raise_64.Name = "cmd_ZI_Raise_64"
        Me.cmd_ZI_Raise_64.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_64.Text = "+"
        '
        'chk_ZI_LightLevel_64
        '
        Me.chk_ZI_LightLevel_64.Location = New System.Drawing.Point(375, 1518)
        Me.chk_ZI_LightLevel_64.Name = "chk_ZI_LightLevel_64"
        Me.chk_ZI_LightLevel_64.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_65
        '
        Me.lb_ZI_ChanName_65.Location = New System.Drawing.Point(3, 1541)
        Me.lb_ZI_ChanName_65.Name = "lb_ZI_ChanName_65"
        Me.lb_ZI_ChanName_65.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_65.Text = "65"
        '
        'tb_ZI_ChanName_65
        '
        Me.tb_ZI_ChanName_65.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_65.Location = New System.Drawing.Point(40, 1539)
        Me.tb_ZI_ChanName_65.MaxLength = 14
        Me.tb_ZI_ChanName_65.Name = "tb_ZI_ChanName_65"
        Me.tb_ZI_ChanName_65.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_65
        '
        Me.rb_ZI_ChanName_65.Location = New System.Drawing.Point(166, 1541)
        Me.rb_ZI_ChanName_65.Name = "rb_ZI_ChanName_65"
        Me.rb_ZI_ChanName_65.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_65
        '
        Me.hsb_ZI_LightLevel_65.LargeChange = 1
        Me.hsb_ZI_LightLevel_65.Location = New System.Drawing.Point(190, 1540)
        Me.hsb_ZI_LightLevel_65.Maximum = 255
        Me.hsb_ZI_LightLevel_65.Name = "hsb_ZI_LightLevel_65"
        Me.hsb_ZI_LightLevel_65.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_65
        '
        Me.lb_ZI_LightLevel_65.Location = New System.Drawing.Point(293, 1541)
        Me.lb_ZI_LightLevel_65.Name = "lb_ZI_LightLevel_65"
        Me.lb_ZI_LightLevel_65.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_65.Text = "0"
        '
        'cmd_ZI_Lower_65
        '
        Me.cmd_ZI_Lower_65.Location = New System.Drawing.Point(324, 1538)
        Me.cmd_ZI_Lower_65.Name = "cmd_ZI_Lower_65"
        Me.cmd_ZI_Lower_65.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_65.Text = "-"
        '
        'cmd_ZI_Raise_65
        '
        Me.cmd_ZI_Raise_65.Location = New System.Drawing.Point(348, 1538)
        Me.cmd_ZI_Raise_65.Name = "cmd_ZI_Raise_65"
        Me.cmd_ZI_Raise_65.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_65.Text = "+"
        '
        'chk_ZI_LightLevel_65
        '
        Me.chk_ZI_LightLevel_65.Location = New System.Drawing.Point(375, 1542)
        Me.chk_ZI_LightLevel_65.Name = "chk_ZI_LightLevel_65"
        Me.chk_ZI_LightLevel_65.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_66
        '
        Me.lb_ZI_ChanName_66.Location = New System.Drawing.Point(3, 1565)
        Me.lb_ZI_ChanName_66.Name = "lb_ZI_ChanName_66"
        Me.lb_ZI_ChanName_66.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_66.Text = "66"
        '
        'tb_ZI_ChanName_66
        '
        Me.tb_ZI_ChanName_66.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_66.Location = New System.Drawing.Point(40, 1563)
        Me.tb_ZI_ChanName_66.MaxLength = 14
        Me.tb_ZI_ChanName_66.Name = "tb_ZI_ChanName_66"
        Me.tb_ZI_ChanName_66.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_66
        '
        Me.rb_ZI_ChanName_66.Location = New System.Drawing.Point(166, 1565)
        Me.rb_ZI_ChanName_66.Name = "rb_ZI_ChanName_66"
        Me.rb_ZI_ChanName_66.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_66
        '
        Me.hsb_ZI_LightLevel_66.LargeChange = 1
        Me.hsb_ZI_LightLevel_66.Location = New System.Drawing.Point(190, 1564)
        Me.hsb_ZI_LightLevel_66.Maximum = 255
        Me.hsb_ZI_LightLevel_66.Name = "hsb_ZI_LightLevel_66"
        Me.hsb_ZI_LightLevel_66.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_66
        '
        Me.lb_ZI_LightLevel_66.Location = New System.Drawing.Point(293, 1565)
        Me.lb_ZI_LightLevel_66.Name = "lb_ZI_LightLevel_66"
        Me.lb_ZI_LightLevel_66.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_66.Text = "0"
        '
        'cmd_ZI_Lower_66
        '
        Me.cmd_ZI_Lower_66.Location = New System.Drawing.Point(324, 1562)
        Me.cmd_ZI_Lower_66.Name = "cmd_ZI_Lower_66"
        Me.cmd_ZI_Lower_66.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_66.Text = "-"
        '
        'cmd_ZI_Raise_66
        '
        Me.cmd_ZI_Raise_66.Location = New System.Drawing.Point(348, 1562)
        Me.cmd_ZI_Raise_66.Name = "cmd_ZI_Raise_66"
        Me.cmd_ZI_Raise_66.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_66.Text = "+"
        '
        'chk_ZI_LightLevel_66
        '
        Me.chk_ZI_LightLevel_66.Location = New System.Drawing.Point(375, 1566)
        Me.chk_ZI_LightLevel_66.Name = "chk_ZI_LightLevel_66"
        Me.chk_ZI_LightLevel_66.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_67
        '
        Me.lb_ZI_ChanName_67.Location = New System.Drawing.Point(3, 1589)
        Me.lb_ZI_ChanName_67.Name = "lb_ZI_ChanName_67"
        Me.lb_ZI_ChanName_67.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_67.Text = "67"
        '
        'tb_ZI_ChanName_67
        '
        Me.tb_ZI_ChanName_67.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_67.Location = New System.Drawing.Point(40, 1587)
        Me.tb_ZI_ChanName_67.MaxLength = 14
        Me.tb_ZI_ChanName_67.Name = "tb_ZI_ChanName_67"
        Me.tb_ZI_ChanName_67.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_67
        '
        Me.rb_ZI_ChanName_67.Location = New System.Drawing.Point(166, 1589)
        Me.rb_ZI_ChanName_67.Name = "rb_ZI_ChanName_67"
        Me.rb_ZI_ChanName_67.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_67
        '
        Me.hsb_ZI_LightLevel_67.LargeChange = 1
        Me.hsb_ZI_LightLevel_67.Location = New System.Drawing.Point(190, 1588)
        Me.hsb_ZI_LightLevel_67.Maximum = 255
        Me.hsb_ZI_LightLevel_67.Name = "hsb_ZI_LightLevel_67"
        Me.hsb_ZI_LightLevel_67.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_67
        '
        Me.lb_ZI_LightLevel_67.Location = New System.Drawing.Point(293, 1589)
        Me.lb_ZI_LightLevel_67.Name = "lb_ZI_LightLevel_67"
        Me.lb_ZI_LightLevel_67.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_67.Text = "0"
        '
        'cmd_ZI_Lower_67
        '
        Me.cmd_ZI_Lower_67.Location = New System.Drawing.Point(324, 1586)
        Me.cmd_ZI_Lower_67.Name = "cmd_ZI_Lower_67"
        Me.cmd_ZI_Lower_67.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_67.Text = "-"
        '
        'cmd_ZI_Raise_67
        '
        Me.cmd_ZI_Raise_67.Location = New System.Drawing.Point(348, 1586)
        Me.cmd_ZI_Raise_67.Name = "cmd_ZI_Raise_67"
        Me.cmd_ZI_Raise_67.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_67.Text = "+"
        '
        'chk_ZI_LightLevel_67
        '
        Me.chk_ZI_LightLevel_67.Location = New System.Drawing.Point(375, 1590)
        Me.chk_ZI_LightLevel_67.Name = "chk_ZI_LightLevel_67"
        Me.chk_ZI_LightLevel_67.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_68
        '
        Me.lb_ZI_ChanName_68.Location = New System.Drawing.Point(3, 1613)
        Me.lb_ZI_ChanName_68.Name = "lb_ZI_ChanName_68"
        Me.lb_ZI_ChanName_68.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_68.Text = "68"
        '
        'tb_ZI_ChanName_68
        '
        Me.tb_ZI_ChanName_68.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_68.Location = New System.Drawing.Point(40, 1611)
        Me.tb_ZI_ChanName_68.MaxLength = 14
        Me.tb_ZI_ChanName_68.Name = "tb_ZI_ChanName_68"
        Me.tb_ZI_ChanName_68.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_68
        '
        Me.rb_ZI_ChanName_68.Location = New System.Drawing.Point(166, 1613)
        Me.rb_ZI_ChanName_68.Name = "rb_ZI_ChanName_68"
        Me.rb_ZI_ChanName_68.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_68
        '
        Me.hsb_ZI_LightLevel_68.LargeChange = 1
        Me.hsb_ZI_LightLevel_68.Location = New System.Drawing.Point(190, 1612)
        Me.hsb_ZI_LightLevel_68.Maximum = 255
        Me.hsb_ZI_LightLevel_68.Name = "hsb_ZI_LightLevel_68"
        Me.hsb_ZI_LightLevel_68.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_68
        '
        Me.lb_ZI_LightLevel_68.Location = New System.Drawing.Point(293, 1613)
        Me.lb_ZI_LightLevel_68.Name = "lb_ZI_LightLevel_68"
        Me.lb_ZI_LightLevel_68.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_68.Text = "0"
        '
        'cmd_ZI_Lower_68
        '
        Me.cmd_ZI_Lower_68.Location = New System.Drawing.Point(324, 1610)
        Me.cmd_ZI_Lower_68.Name = "cmd_ZI_Lower_68"
        Me.cmd_ZI_Lower_68.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_68.Text = "-"
        '
        'cmd_ZI_Raise_68
        '
        Me.cmd_ZI_Raise_68.Location = New System.Drawing.Point(348, 1610)
        Me.cmd_ZI_Raise_68.Name = "cmd_ZI_Raise_68"
        Me.cmd_ZI_Raise_68.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_68.Text = "+"
        '
        'chk_ZI_LightLevel_68
        '
        Me.chk_ZI_LightLevel_68.Location = New System.Drawing.Point(375, 1614)
        Me.chk_ZI_LightLevel_68.Name = "chk_ZI_LightLevel_68"
        Me.chk_ZI_LightLevel_68.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_69
        '
        Me.lb_ZI_ChanName_69.Location = New System.Drawing.Point(3, 1637)
        Me.lb_ZI_ChanName_69.Name = "lb_ZI_ChanName_69"
        Me.lb_ZI_ChanName_69.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_69.Text = "69"
        '
        'tb_ZI_ChanName_69
        '
        Me.tb_ZI_ChanName_69.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_69.Location = New System.Drawing.Point(40, 1635)
        Me.tb_ZI_ChanName_69.MaxLength = 14
        Me.tb_ZI_ChanName_69.Name = "tb_ZI_ChanName_69"
        Me.tb_ZI_ChanName_69.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_69
        '
        Me.rb_ZI_ChanName_69.Location = New System.Drawing.Point(166, 1637)
        Me.rb_ZI_ChanName_69.Name = "rb_ZI_ChanName_69"
        Me.rb_ZI_ChanName_69.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_69
        '
        Me.hsb_ZI_LightLevel_69.LargeChange = 1
        Me.hsb_ZI_LightLevel_69.Location = New System.Drawing.Point(190, 1636)
        Me.hsb_ZI_LightLevel_69.Maximum = 255
        Me.hsb_ZI_LightLevel_69.Name = "hsb_ZI_LightLevel_69"
        Me.hsb_ZI_LightLevel_69.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_69
        '
        Me.lb_ZI_LightLevel_69.Location = New System.Drawing.Point(293, 1637)
        Me.lb_ZI_LightLevel_69.Name = "lb_ZI_LightLevel_69"
        Me.lb_ZI_LightLevel_69.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_69.Text = "0"
        '
        'cmd_ZI_Lower_69
        '
        Me.cmd_ZI_Lower_69.Location = New System.Drawing.Point(324, 1634)
        Me.cmd_ZI_Lower_69.Name = "cmd_ZI_Lower_69"
        Me.cmd_ZI_Lower_69.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_69.Text = "-"
        '
        'cmd_ZI_Raise_69
        '
        Me.cmd_ZI_Raise_69.Location = New System.Drawing.Point(348, 1634)
        Me.cmd_ZI_Raise_69.Name = "cmd_ZI_Raise_69"
        Me.cmd_ZI_Raise_69.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_69.Text = "+"
        '
        'chk_ZI_LightLevel_69
        '
        Me.chk_ZI_LightLevel_69.Location = New System.Drawing.Point(375, 1638)
        Me.chk_ZI_LightLevel_69.Name = "chk_ZI_LightLevel_69"
        Me.chk_ZI_LightLevel_69.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_70
        '
        Me.lb_ZI_ChanName_70.Location = New System.Drawing.Point(3, 1661)
        Me.lb_ZI_ChanName_70.Name = "lb_ZI_ChanName_70"
        Me.lb_ZI_ChanName_70.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_70.Text = "70"
        '
        'tb_ZI_ChanName_70
        '
        Me.tb_ZI_ChanName_70.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_70.Location = New System.Drawing.Point(40, 1659)
        Me.tb_ZI_ChanName_70.MaxLength = 14
        Me.tb_ZI_ChanName_70.Name = "tb_ZI_ChanName_70"
        Me.tb_ZI_ChanName_70.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_70
        '
        Me.rb_ZI_ChanName_70.Location = New System.Drawing.Point(166, 1661)
        Me.rb_ZI_ChanName_70.Name = "rb_ZI_ChanName_70"
        Me.rb_ZI_ChanName_70.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_70
        '
        Me.hsb_ZI_LightLevel_70.LargeChange = 1
        Me.hsb_ZI_LightLevel_70.Location = New System.Drawing.Point(190, 1660)
        Me.hsb_ZI_LightLevel_70.Maximum = 255
        Me.hsb_ZI_LightLevel_70.Name = "hsb_ZI_LightLevel_70"
        Me.hsb_ZI_LightLevel_70.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_70
        '
        Me.lb_ZI_LightLevel_70.Location = New System.Drawing.Point(293, 1661)
        Me.lb_ZI_LightLevel_70.Name = "lb_ZI_LightLevel_70"
        Me.lb_ZI_LightLevel_70.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_70.Text = "0"
        '
        'cmd_ZI_Lower_70
        '
        Me.cmd_ZI_Lower_70.Location = New System.Drawing.Point(324, 1658)
        Me.cmd_ZI_Lower_70.Name = "cmd_ZI_Lower_70"
        Me.cmd_ZI_Lower_70.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_70.Text = "-"
        '
        'cmd_ZI_Raise_70
        '
        Me.cmd_ZI_Raise_70.Location = New System.Drawing.Point(348, 1658)
        Me.cmd_ZI_Raise_70.Name = "cmd_ZI_Raise_70"
        Me.cmd_ZI_Raise_70.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_70.Text = "+"
        '
        'chk_ZI_LightLevel_70
        '
        Me.chk_ZI_LightLevel_70.Location = New System.Drawing.Point(375, 1662)
        Me.chk_ZI_LightLevel_70.Name = "chk_ZI_LightLevel_70"
        Me.chk_ZI_LightLevel_70.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_71
        '
        Me.lb_ZI_ChanName_71.Location = New System.Drawing.Point(3, 1685)
        Me.lb_ZI_ChanName_71.Name = "lb_ZI_ChanName_71"
        Me.lb_ZI_ChanName_71.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_71.Text = "71"
        '
        'tb_ZI_ChanName_71
        '
        Me.tb_ZI_ChanName_71.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_71.Location = New System.Drawing.Point(40, 1683)
        Me.tb_ZI_ChanName_71.MaxLength = 14
        Me.tb_ZI_ChanName_71.Name = "tb_ZI_ChanName_71"
        Me.tb_ZI_ChanName_71.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_71
        '
        Me.rb_ZI_ChanName_71.Location = New System.Drawing.Point(166, 1685)
        Me.rb_ZI_ChanName_71.Name = "rb_ZI_ChanName_71"
        Me.rb_ZI_ChanName_71.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_71
        '
        Me.hsb_ZI_LightLevel_71.LargeChange = 1
        Me.hsb_ZI_LightLevel_71.Location = New System.Drawing.Point(190, 1684)
        Me.hsb_ZI_LightLevel_71.Maximum = 255
        Me.hsb_ZI_LightLevel_71.Name = "hsb_ZI_LightLevel_71"
        Me.hsb_ZI_LightLevel_71.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_71
        '
        Me.lb_ZI_LightLevel_71.Location = New System.Drawing.Point(293, 1685)
        Me.lb_ZI_LightLevel_71.Name = "lb_ZI_LightLevel_71"
        Me.lb_ZI_LightLevel_71.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_71.Text = "0"
        '
        'cmd_ZI_Lower_71
        '
        Me.cmd_ZI_Lower_71.Location = New System.Drawing.Point(324, 1682)
        Me.cmd_ZI_Lower_71.Name = "cmd_ZI_Lower_71"
        Me.cmd_ZI_Lower_71.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_71.Text = "-"
        '
        'cmd_ZI_Raise_71
        '
        Me.cmd_ZI_Raise_71.Location = New System.Drawing.Point(348, 1682)
        Me.cmd_ZI_Raise_71.Name = "cmd_ZI_Raise_71"
        Me.cmd_ZI_Raise_71.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_71.Text = "+"
        '
        'chk_ZI_LightLevel_71
        '
        Me.chk_ZI_LightLevel_71.Location = New System.Drawing.Point(375, 1686)
        Me.chk_ZI_LightLevel_71.Name = "chk_ZI_LightLevel_71"
        Me.chk_ZI_LightLevel_71.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_72
        '
        Me.lb_ZI_ChanName_72.Location = New System.Drawing.Point(3, 1709)
        Me.lb_ZI_ChanName_72.Name = "lb_ZI_ChanName_72"
        Me.lb_ZI_ChanName_72.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_72.Text = "72"
        '
        'tb_ZI_ChanName_72
        '
        Me.tb_ZI_ChanName_72.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_72.Location = New System.Drawing.Point(40, 1707)
        Me.tb_ZI_ChanName_72.MaxLength = 14
        Me.tb_ZI_ChanName_72.Name = "tb_ZI_ChanName_72"
        Me.tb_ZI_ChanName_72.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_72
        '
        Me.rb_ZI_ChanName_72.Location = New System.Drawing.Point(166, 1709)
        Me.rb_ZI_ChanName_72.Name = "rb_ZI_ChanName_72"
        Me.rb_ZI_ChanName_72.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_72
        '
        Me.hsb_ZI_LightLevel_72.LargeChange = 1
        Me.hsb_ZI_LightLevel_72.Location = New System.Drawing.Point(190, 1708)
        Me.hsb_ZI_LightLevel_72.Maximum = 255
        Me.hsb_ZI_LightLevel_72.Name = "hsb_ZI_LightLevel_72"
        Me.hsb_ZI_LightLevel_72.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_72
        '
        Me.lb_ZI_LightLevel_72.Location = New System.Drawing.Point(293, 1709)
        Me.lb_ZI_LightLevel_72.Name = "lb_ZI_LightLevel_72"
        Me.lb_ZI_LightLevel_72.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_72.Text = "0"
        '
        'cmd_ZI_Lower_72
        '
        Me.cmd_ZI_Lower_72.Location = New System.Drawing.Point(324, 1706)
        Me.cmd_ZI_Lower_72.Name = "cmd_ZI_Lower_72"
        Me.cmd_ZI_Lower_72.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_72.Text = "-"
        '
        'cmd_ZI_Raise_72
        '
        Me.cmd_ZI_Raise_72.Location = New System.Drawing.Point(348, 1706)
        Me.cmd_ZI_Raise_72.Name = "cmd_ZI_Raise_72"
        Me.cmd_ZI_Raise_72.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_72.Text = "+"
        '
        'chk_ZI_LightLevel_72
        '
        Me.chk_ZI_LightLevel_72.Location = New System.Drawing.Point(375, 1710)
        Me.chk_ZI_LightLevel_72.Name = "chk_ZI_LightLevel_72"
        Me.chk_ZI_LightLevel_72.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_73
        '
        Me.lb_ZI_ChanName_73.Location = New System.Drawing.Point(3, 1733)
        Me.lb_ZI_ChanName_73.Name = "lb_ZI_ChanName_73"
        Me.lb_ZI_ChanName_73.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_73.Text = "73"
        '
        'tb_ZI_ChanName_73
        '
        Me.tb_ZI_ChanName_73.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_73.Location = New System.Drawing.Point(40, 1731)
        Me.tb_ZI_ChanName_73.MaxLength = 14
        Me.tb_ZI_ChanName_73.Name = "tb_ZI_ChanName_73"
        Me.tb_ZI_ChanName_73.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_73
        '
        Me.rb_ZI_ChanName_73.Location = New System.Drawing.Point(166, 1733)
        Me.rb_ZI_ChanName_73.Name = "rb_ZI_ChanName_73"
        Me.rb_ZI_ChanName_73.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_73
        '
        Me.hsb_ZI_LightLevel_73.LargeChange = 1
        Me.hsb_ZI_LightLevel_73.Location = New System.Drawing.Point(190, 1732)
        Me.hsb_ZI_LightLevel_73.Maximum = 255
        Me.hsb_ZI_LightLevel_73.Name = "hsb_ZI_LightLevel_73"
        Me.hsb_ZI_LightLevel_73.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_73
        '
        Me.lb_ZI_LightLevel_73.Location = New System.Drawing.Point(293, 1733)
        Me.lb_ZI_LightLevel_73.Name = "lb_ZI_LightLevel_73"
        Me.lb_ZI_LightLevel_73.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_73.Text = "0"
        '
        'cmd_ZI_Lower_73
        '
        Me.cmd_ZI_Lower_73.Location = New System.Drawing.Point(324, 1730)
        Me.cmd_ZI_Lower_73.Name = "cmd_ZI_Lower_73"
        Me.cmd_ZI_Lower_73.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_73.Text = "-"
        '
        'cmd_ZI_Raise_73
        '
        Me.cmd_ZI_Raise_73.Location = New System.Drawing.Point(348, 1730)
        Me.cmd_ZI_Raise_73.Name = "cmd_ZI_Raise_73"
        Me.cmd_ZI_Raise_73.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_73.Text = "+"
        '
        'chk_ZI_LightLevel_73
        '
        Me.chk_ZI_LightLevel_73.Location = New System.Drawing.Point(375, 1734)
        Me.chk_ZI_LightLevel_73.Name = "chk_ZI_LightLevel_73"
        Me.chk_ZI_LightLevel_73.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_74
        '
        Me.lb_ZI_ChanName_74.Location = New System.Drawing.Point(3, 1757)
        Me.lb_ZI_ChanName_74.Name = "lb_ZI_ChanName_74"
        Me.lb_ZI_ChanName_74.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_74.Text = "74"
        '
        'tb_ZI_ChanName_74
        '
        Me.tb_ZI_ChanName_74.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_74.Location = New System.Drawing.Point(40, 1755)
        Me.tb_ZI_ChanName_74.MaxLength = 14
        Me.tb_ZI_ChanName_74.Name = "tb_ZI_ChanName_74"
        Me.tb_ZI_ChanName_74.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_74
        '
        Me.rb_ZI_ChanName_74.Location = New System.Drawing.Point(166, 1757)
        Me.rb_ZI_ChanName_74.Name = "rb_ZI_ChanName_74"
        Me.rb_ZI_ChanName_74.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_74
        '
        Me.hsb_ZI_LightLevel_74.LargeChange = 1
        Me.hsb_ZI_LightLevel_74.Location = New System.Drawing.Point(190, 1756)
        Me.hsb_ZI_LightLevel_74.Maximum = 255
        Me.hsb_ZI_LightLevel_74.Name = "hsb_ZI_LightLevel_74"
        Me.hsb_ZI_LightLevel_74.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_74
        '
        Me.lb_ZI_LightLevel_74.Location = New System.Drawing.Point(293, 1757)
        Me.lb_ZI_LightLevel_74.Name = "lb_ZI_LightLevel_74"
        Me.lb_ZI_LightLevel_74.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_74.Text = "0"
        '
        'cmd_ZI_Lower_74
        '
        Me.cmd_ZI_Lower_74.Location = New System.Drawing.Point(324, 1754)
        Me.cmd_ZI_Lower_74.Name = "cmd_ZI_Lower_74"
        Me.cmd_ZI_Lower_74.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_74.Text = "-"
        '
        'cmd_ZI_Raise_74
        '
        Me.cmd_ZI_Raise_74.Location = New System.Drawing.Point(348, 1754)
        Me.cmd_ZI_Raise_74.Name = "cmd_ZI_Raise_74"
        Me.cmd_ZI_Raise_74.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_74.Text = "+"
        '
        'chk_ZI_LightLevel_74
        '
        Me.chk_ZI_LightLevel_74.Location = New System.Drawing.Point(375, 1758)
        Me.chk_ZI_LightLevel_74.Name = "chk_ZI_LightLevel_74"
        Me.chk_ZI_LightLevel_74.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_75
        '
        Me.lb_ZI_ChanName_75.Location = New System.Drawing.Point(3, 1781)
        Me.lb_ZI_ChanName_75.Name = "lb_ZI_ChanName_75"
        Me.lb_ZI_ChanName_75.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_75.Text = "75"
        '
        'tb_ZI_ChanName_75
        '
        Me.tb_ZI_ChanName_75.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_75.Location = New System.Drawing.Point(40, 1779)
        Me.tb_ZI_ChanName_75.MaxLength = 14
        Me.tb_ZI_ChanName_75.Name = "tb_ZI_ChanName_75"
        Me.tb_ZI_ChanName_75.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_75
        '
        Me.rb_ZI_ChanName_75.Location = New System.Drawing.Point(166, 1781)
        Me.rb_ZI_ChanName_75.Name = "rb_ZI_ChanName_75"
        Me.rb_ZI_ChanName_75.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_75
        '
        Me.hsb_ZI_LightLevel_75.LargeChange = 1
        Me.hsb_ZI_LightLevel_75.Location = New System.Drawing.Point(190, 1780)
        Me.hsb_ZI_LightLevel_75.Maximum = 255
        Me.hsb_ZI_LightLevel_75.Name = "hsb_ZI_LightLevel_75"
        Me.hsb_ZI_LightLevel_75.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_75
        '
        Me.lb_ZI_LightLevel_75.Location = New System.Drawing.Point(293, 1781)
        Me.lb_ZI_LightLevel_75.Name = "lb_ZI_LightLevel_75"
        Me.lb_ZI_LightLevel_75.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_75.Text = "0"
        '
        'cmd_ZI_Lower_75
        '
        Me.cmd_ZI_Lower_75.Location = New System.Drawing.Point(324, 1778)
        Me.cmd_ZI_Lower_75.Name = "cmd_ZI_Lower_75"
        Me.cmd_ZI_Lower_75.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_75.Text = "-"
        '
        'cmd_ZI_Raise_75
        '
        Me.cmd_ZI_Raise_75.Location = New System.Drawing.Point(348, 1778)
        Me.cmd_ZI_Raise_75.Name = "cmd_ZI_Raise_75"
        Me.cmd_ZI_Raise_75.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_75.Text = "+"
        '
        'chk_ZI_LightLevel_75
        '
        Me.chk_ZI_LightLevel_75.Location = New System.Drawing.Point(375, 1782)
        Me.chk_ZI_LightLevel_75.Name = "chk_ZI_LightLevel_75"
        Me.chk_ZI_LightLevel_75.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_76
        '
        Me.lb_ZI_ChanName_76.Location = New System.Drawing.Point(3, 1805)
        Me.lb_ZI_ChanName_76.Name = "lb_ZI_ChanName_76"
        Me.lb_ZI_ChanName_76.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_76.Text = "76"
        '
        'tb_ZI_ChanName_76
        '
        Me.tb_ZI_ChanName_76.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_76.Location = New System.Drawing.Point(40, 1803)
        Me.tb_ZI_ChanName_76.MaxLength = 14
        Me.tb_ZI_ChanName_76.Name = "tb_ZI_ChanName_76"
        Me.tb_ZI_ChanName_76.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_76
        '
        Me.rb_ZI_ChanName_76.Location = New System.Drawing.Point(166, 1805)
        Me.rb_ZI_ChanName_76.Name = "rb_ZI_ChanName_76"
        Me.rb_ZI_ChanName_76.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_76
        '
        Me.hsb_ZI_LightLevel_76.LargeChange = 1
        Me.hsb_ZI_LightLevel_76.Location = New System.Drawing.Point(190, 1804)
        Me.hsb_ZI_LightLevel_76.Maximum = 255
        Me.hsb_ZI_LightLevel_76.Name = "hsb_ZI_LightLevel_76"
        Me.hsb_ZI_LightLevel_76.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_76
        '
        Me.lb_ZI_LightLevel_76.Location = New System.Drawing.Point(293, 1805)
        Me.lb_ZI_LightLevel_76.Name = "lb_ZI_LightLevel_76"
        Me.lb_ZI_LightLevel_76.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_76.Text = "0"
        '
        'cmd_ZI_Lower_76
        '
        Me.cmd_ZI_Lower_76.Location = New System.Drawing.Point(324, 1802)
        Me.cmd_ZI_Lower_76.Name = "cmd_ZI_Lower_76"
        Me.cmd_ZI_Lower_76.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_76.Text = "-"
        '
        'cmd_ZI_Raise_76
        '
        Me.cmd_ZI_Raise_76.Location = New System.Drawing.Point(348, 1802)
        Me.cmd_ZI_Raise_76.Name = "cmd_ZI_Raise_76"
        Me.cmd_ZI_Raise_76.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_76.Text = "+"
        '
        'chk_ZI_LightLevel_76
        '
        Me.chk_ZI_LightLevel_76.Location = New System.Drawing.Point(375, 1806)
        Me.chk_ZI_LightLevel_76.Name = "chk_ZI_LightLevel_76"
        Me.chk_ZI_LightLevel_76.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_77
        '
        Me.lb_ZI_ChanName_77.Location = New System.Drawing.Point(3, 1829)
        Me.lb_ZI_ChanName_77.Name = "lb_ZI_ChanName_77"
        Me.lb_ZI_ChanName_77.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_77.Text = "77"
        '
        'tb_ZI_ChanName_77
        '
        Me.tb_ZI_ChanName_77.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_77.Location = New System.Drawing.Point(40, 1827)
        Me.tb_ZI_ChanName_77.MaxLength = 14
        Me.tb_ZI_ChanName_77.Name = "tb_ZI_ChanName_77"
        Me.tb_ZI_ChanName_77.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_77
        '
        Me.rb_ZI_ChanName_77.Location = New System.Drawing.Point(166, 1829)
        Me.rb_ZI_ChanName_77.Name = "rb_ZI_ChanName_77"
        Me.rb_ZI_ChanName_77.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_77
        '
        Me.hsb_ZI_LightLevel_77.LargeChange = 1
        Me.hsb_ZI_LightLevel_77.Location = New System.Drawing.Point(190, 1828)
        Me.hsb_ZI_LightLevel_77.Maximum = 255
        Me.hsb_ZI_LightLevel_77.Name = "hsb_ZI_LightLevel_77"
        Me.hsb_ZI_LightLevel_77.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_77
        '
        Me.lb_ZI_LightLevel_77.Location = New System.Drawing.Point(293, 1829)
        Me.lb_ZI_LightLevel_77.Name = "lb_ZI_LightLevel_77"
        Me.lb_ZI_LightLevel_77.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_77.Text = "0"
        '
        'cmd_ZI_Lower_77
        '
        Me.cmd_ZI_Lower_77.Location = New System.Drawing.Point(324, 1826)
        Me.cmd_ZI_Lower_77.Name = "cmd_ZI_Lower_77"
        Me.cmd_ZI_Lower_77.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_77.Text = "-"
        '
        'cmd_ZI_Raise_77
        '
        Me.cmd_ZI_Raise_77.Location = New System.Drawing.Point(348, 1826)
        Me.cmd_ZI_Raise_77.Name = "cmd_ZI_Raise_77"
        Me.cmd_ZI_Raise_77.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_77.Text = "+"
        '
        'chk_ZI_LightLevel_77
        '
        Me.chk_ZI_LightLevel_77.Location = New System.Drawing.Point(375, 1830)
        Me.chk_ZI_LightLevel_77.Name = "chk_ZI_LightLevel_77"
        Me.chk_ZI_LightLevel_77.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_78
        '
        Me.lb_ZI_ChanName_78.Location = New System.Drawing.Point(3, 1853)
        Me.lb_ZI_ChanName_78.Name = "lb_ZI_ChanName_78"
        Me.lb_ZI_ChanName_78.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_78.Text = "78"
        '
        'tb_ZI_ChanName_78
        '
        Me.tb_ZI_ChanName_78.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_78.Location = New System.Drawing.Point(40, 1851)
        Me.tb_ZI_ChanName_78.MaxLength = 14
        Me.tb_ZI_ChanName_78.Name = "tb_ZI_ChanName_78"
        Me.tb_ZI_ChanName_78.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_78
        '
        Me.rb_ZI_ChanName_78.Location = New System.Drawing.Point(166, 1853)
        Me.rb_ZI_ChanName_78.Name = "rb_ZI_ChanName_78"
        Me.rb_ZI_ChanName_78.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_78
        '
        Me.hsb_ZI_LightLevel_78.LargeChange = 1
        Me.hsb_ZI_LightLevel_78.Location = New System.Drawing.Point(190, 1852)
        Me.hsb_ZI_LightLevel_78.Maximum = 255
        Me.hsb_ZI_LightLevel_78.Name = "hsb_ZI_LightLevel_78"
        Me.hsb_ZI_LightLevel_78.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_78
        '
        Me.lb_ZI_LightLevel_78.Location = New System.Drawing.Point(293, 1853)
        Me.lb_ZI_LightLevel_78.Name = "lb_ZI_LightLevel_78"
        Me.lb_ZI_LightLevel_78.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_78.Text = "0"
        '
        'cmd_ZI_Lower_78
        '
        Me.cmd_ZI_Lower_78.Location = New System.Drawing.Point(324, 1850)
        Me.cmd_ZI_Lower_78.Name = "cmd_ZI_Lower_78"
        Me.cmd_ZI_Lower_78.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_78.Text = "-"
        '
        'cmd_ZI_Raise_78
        '
        Me.cmd_ZI_Raise_78.Location = New System.Drawing.Point(348, 1850)
        Me.cmd_ZI_Raise_78.Name = "cmd_ZI_Raise_78"
        Me.cmd_ZI_Raise_78.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_78.Text = "+"
        '
        'chk_ZI_LightLevel_78
        '
        Me.chk_ZI_LightLevel_78.Location = New System.Drawing.Point(375, 1854)
        Me.chk_ZI_LightLevel_78.Name = "chk_ZI_LightLevel_78"
        Me.chk_ZI_LightLevel_78.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_79
        '
        Me.lb_ZI_ChanName_79.Location = New System.Drawing.Point(3, 1877)
        Me.lb_ZI_ChanName_79.Name = "lb_ZI_ChanName_79"
        Me.lb_ZI_ChanName_79.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_79.Text = "79"
        '
        'tb_ZI_ChanName_79
        '
        Me.tb_ZI_ChanName_79.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_79.Location = New System.Drawing.Point(40, 1875)
        Me.tb_ZI_ChanName_79.MaxLength = 14
        Me.tb_ZI_ChanName_79.Name = "tb_ZI_ChanName_79"
        Me.tb_ZI_ChanName_79.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_79
        '
        Me.rb_ZI_ChanName_79.Location = New System.Drawing.Point(166, 1877)
        Me.rb_ZI_ChanName_79.Name = "rb_ZI_ChanName_79"
        Me.rb_ZI_ChanName_79.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_79
        '
        Me.hsb_ZI_LightLevel_79.LargeChange = 1
        Me.hsb_ZI_LightLevel_79.Location = New System.Drawing.Point(190, 1876)
        Me.hsb_ZI_LightLevel_79.Maximum = 255
        Me.hsb_ZI_LightLevel_79.Name = "hsb_ZI_LightLevel_79"
        Me.hsb_ZI_LightLevel_79.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_79
        '
        Me.lb_ZI_LightLevel_79.Location = New System.Drawing.Point(293, 1877)
        Me.lb_ZI_LightLevel_79.Name = "lb_ZI_LightLevel_79"
        Me.lb_ZI_LightLevel_79.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_79.Text = "0"
        '
        'cmd_ZI_Lower_79
        '
        Me.cmd_ZI_Lower_79.Location = New System.Drawing.Point(324, 1874)
        Me.cmd_ZI_Lower_79.Name = "cmd_ZI_Lower_79"
        Me.cmd_ZI_Lower_79.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_79.Text = "-"
        '
        'cmd_ZI_Raise_79
        '
        Me.cmd_ZI_Raise_79.Location = New System.Drawing.Point(348, 1874)
        Me.cmd_ZI_Raise_79.Name = "cmd_ZI_Raise_79"
        Me.cmd_ZI_Raise_79.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_79.Text = "+"
        '
        'chk_ZI_LightLevel_79
        '
        Me.chk_ZI_LightLevel_79.Location = New System.Drawing.Point(375, 1878)
        Me.chk_ZI_LightLevel_79.Name = "chk_ZI_LightLevel_79"
        Me.chk_ZI_LightLevel_79.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_80
        '
        Me.lb_ZI_ChanName_80.Location = New System.Drawing.Point(3, 1901)
        Me.lb_ZI_ChanName_80.Name = "lb_ZI_ChanName_80"
        Me.lb_ZI_ChanName_80.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_80.Text = "80"
        '
        'tb_ZI_ChanName_80
        '
        Me.tb_ZI_ChanName_80.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_80.Location = New System.Drawing.Point(40, 1899)
        Me.tb_ZI_ChanName_80.MaxLength = 14
        Me.tb_ZI_ChanName_80.Name = "tb_ZI_ChanName_80"
        Me.tb_ZI_ChanName_80.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_80
        '
        Me.rb_ZI_ChanName_80.Location = New System.Drawing.Point(166, 1901)
        Me.rb_ZI_ChanName_80.Name = "rb_ZI_ChanName_80"
        Me.rb_ZI_ChanName_80.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_80
        '
        Me.hsb_ZI_LightLevel_80.LargeChange = 1
        Me.hsb_ZI_LightLevel_80.Location = New System.Drawing.Point(190, 1900)
        Me.hsb_ZI_LightLevel_80.Maximum = 255
        Me.hsb_ZI_LightLevel_80.Name = "hsb_ZI_LightLevel_80"
        Me.hsb_ZI_LightLevel_80.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_80
        '
        Me.lb_ZI_LightLevel_80.Location = New System.Drawing.Point(293, 1901)
        Me.lb_ZI_LightLevel_80.Name = "lb_ZI_LightLevel_80"
        Me.lb_ZI_LightLevel_80.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_80.Text = "0"
        '
        'cmd_ZI_Lower_80
        '
        Me.cmd_ZI_Lower_80.Location = New System.Drawing.Point(324, 1898)
        Me.cmd_ZI_Lower_80.Name = "cmd_ZI_Lower_80"
        Me.cmd_ZI_Lower_80.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_80.Text = "-"
        '
        'cmd_ZI_Raise_80
        '
        Me.cmd_ZI_Raise_80.Location = New System.Drawing.Point(348, 1898)
        Me.cmd_ZI_Raise_80.Name = "cmd_ZI_Raise_80"
        Me.cmd_ZI_Raise_80.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_80.Text = "+"
        '
        'chk_ZI_LightLevel_80
        '
        Me.chk_ZI_LightLevel_80.Location = New System.Drawing.Point(375, 1902)
        Me.chk_ZI_LightLevel_80.Name = "chk_ZI_LightLevel_80"
        Me.chk_ZI_LightLevel_80.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_81
        '
        Me.lb_ZI_ChanName_81.Location = New System.Drawing.Point(3, 1925)
        Me.lb_ZI_ChanName_81.Name = "lb_ZI_ChanName_81"
        Me.lb_ZI_ChanName_81.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_81.Text = "81"
        '
        'tb_ZI_ChanName_81
        '
        Me.tb_ZI_ChanName_81.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_81.Location = New System.Drawing.Point(40, 1923)
        Me.tb_ZI_ChanName_81.MaxLength = 14
        Me.tb_ZI_ChanName_81.Name = "tb_ZI_ChanName_81"
        Me.tb_ZI_ChanName_81.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_81
        '
        Me.rb_ZI_ChanName_81.Location = New System.Drawing.Point(166, 1925)
        Me.rb_ZI_ChanName_81.Name = "rb_ZI_ChanName_81"
        Me.rb_ZI_ChanName_81.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_81
        '
        Me.hsb_ZI_LightLevel_81.LargeChange = 1
        Me.hsb_ZI_LightLevel_81.Location = New System.Drawing.Point(190, 1924)
        Me.hsb_ZI_LightLevel_81.Maximum = 255
        Me.hsb_ZI_LightLevel_81.Name = "hsb_ZI_LightLevel_81"
        Me.hsb_ZI_LightLevel_81.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_81
        '
        Me.lb_ZI_LightLevel_81.Location = New System.Drawing.Point(293, 1925)
        Me.lb_ZI_LightLevel_81.Name = "lb_ZI_LightLevel_81"
        Me.lb_ZI_LightLevel_81.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_81.Text = "0"
        '
        'cmd_ZI_Lower_81
        '
        Me.cmd_ZI_Lower_81.Location = New System.Drawing.Point(324, 1922)
        Me.cmd_ZI_Lower_81.Name = "cmd_ZI_Lower_81"
        Me.cmd_ZI_Lower_81.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_81.Text = "-"
        '
        'cmd_ZI_Raise_81
        '
        Me.cmd_ZI_Raise_81.Location = New System.Drawing.Point(348, 1922)
        Me.cmd_ZI_Raise_81.Name = "cmd_ZI_Raise_81"
        Me.cmd_ZI_Raise_81.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_81.Text = "+"
        '
        'chk_ZI_LightLevel_81
        '
        Me.chk_ZI_LightLevel_81.Location = New System.Drawing.Point(375, 1926)
        Me.chk_ZI_LightLevel_81.Name = "chk_ZI_LightLevel_81"
        Me.chk_ZI_LightLevel_81.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_82
        '
        Me.lb_ZI_ChanName_82.Location = New System.Drawing.Point(3, 1949)
        Me.lb_ZI_ChanName_82.Name = "lb_ZI_ChanName_82"
        Me.lb_ZI_ChanName_82.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_82.Text = "82"
        '
        'tb_ZI_ChanName_82
        '
        Me.tb_ZI_ChanName_82.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_82.Location = New System.Drawing.Point(40, 1947)
        Me.tb_ZI_ChanName_82.MaxLength = 14
        Me.tb_ZI_ChanName_82.Name = "tb_ZI_ChanName_82"
        Me.tb_ZI_ChanName_82.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_82
        '
        Me.rb_ZI_ChanName_82.Location = New System.Drawing.Point(166, 1949)
        Me.rb_ZI_ChanName_82.Name = "rb_ZI_ChanName_82"
        Me.rb_ZI_ChanName_82.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_82
        '
        Me.hsb_ZI_LightLevel_82.LargeChange = 1
        Me.hsb_ZI_LightLevel_82.Location = New System.Drawing.Point(190, 1948)
        Me.hsb_ZI_LightLevel_82.Maximum = 255
        Me.hsb_ZI_LightLevel_82.Name = "hsb_ZI_LightLevel_82"
        Me.hsb_ZI_LightLevel_82.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_82
        '
        Me.lb_ZI_LightLevel_82.Location = New System.Drawing.Point(293, 1949)
        Me.lb_ZI_LightLevel_82.Name = "lb_ZI_LightLevel_82"
        Me.lb_ZI_LightLevel_82.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_82.Text = "0"
        '
        'cmd_ZI_Lower_82
        '
        Me.cmd_ZI_Lower_82.Location = New System.Drawing.Point(324, 1946)
        Me.cmd_ZI_Lower_82.Name = "cmd_ZI_Lower_82"
        Me.cmd_ZI_Lower_82.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_82.Text = "-"
        '
        'cmd_ZI_Raise_82
        '
        Me.cmd_ZI_Raise_82.Location = New System.Drawing.Point(348, 1946)
        Me.cmd_ZI_Raise_82.Name = "cmd_ZI_Raise_82"
        Me.cmd_ZI_Raise_82.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_82.Text = "+"
        '
        'chk_ZI_LightLevel_82
        '
        Me.chk_ZI_LightLevel_82.Location = New System.Drawing.Point(375, 1950)
        Me.chk_ZI_LightLevel_82.Name = "chk_ZI_LightLevel_82"
        Me.chk_ZI_LightLevel_82.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_83
        '
        Me.lb_ZI_ChanName_83.Location = New System.Drawing.Point(3, 1973)
        Me.lb_ZI_ChanName_83.Name = "lb_ZI_ChanName_83"
        Me.lb_ZI_ChanName_83.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_83.Text = "83"
        '
        'tb_ZI_ChanName_83
        '
        Me.tb_ZI_ChanName_83.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_83.Location = New System.Drawing.Point(40, 1971)
        Me.tb_ZI_ChanName_83.MaxLength = 14
        Me.tb_ZI_ChanName_83.Name = "tb_ZI_ChanName_83"
        Me.tb_ZI_ChanName_83.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_83
        '
        Me.rb_ZI_ChanName_83.Location = New System.Drawing.Point(166, 1973)
        Me.rb_ZI_ChanName_83.Name = "rb_ZI_ChanName_83"
        Me.rb_ZI_ChanName_83.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_83
        '
        Me.hsb_ZI_LightLevel_83.LargeChange = 1
        Me.hsb_ZI_LightLevel_83.Location = New System.Drawing.Point(190, 1972)
        Me.hsb_ZI_LightLevel_83.Maximum = 255
        Me.hsb_ZI_LightLevel_83.Name = "hsb_ZI_LightLevel_83"
        Me.hsb_ZI_LightLevel_83.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_83
        '
        Me.lb_ZI_LightLevel_83.Location = New System.Drawing.Point(293, 1973)
        Me.lb_ZI_LightLevel_83.Name = "lb_ZI_LightLevel_83"
        Me.lb_ZI_LightLevel_83.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_83.Text = "0"
        '
        'cmd_ZI_Lower_83
        '
        Me.cmd_ZI_Lower_83.Location = New System.Drawing.Point(324, 1970)
        Me.cmd_ZI_Lower_83.Name = "cmd_ZI_Lower_83"
        Me.cmd_ZI_Lower_83.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_83.Text = "-"
        '
        'cmd_ZI_Raise_83
        '
        Me.cmd_ZI_Raise_83.Location = New System.Drawing.Point(348, 1970)
        Me.cmd_ZI_Raise_83.Name = "cmd_ZI_Raise_83"
        Me.cmd_ZI_Raise_83.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_83.Text = "+"
        '
        'chk_ZI_LightLevel_83
        '
        Me.chk_ZI_LightLevel_83.Location = New System.Drawing.Point(375, 1974)
        Me.chk_ZI_LightLevel_83.Name = "chk_ZI_LightLevel_83"
        Me.chk_ZI_LightLevel_83.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_84
        '
        Me.lb_ZI_ChanName_84.Location = New System.Drawing.Point(3, 1997)
        Me.lb_ZI_ChanName_84.Name = "lb_ZI_ChanName_84"
        Me.lb_ZI_ChanName_84.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_84.Text = "84"
        '
        'tb_ZI_ChanName_84
        '
        Me.tb_ZI_ChanName_84.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_84.Location = New System.Drawing.Point(40, 1995)
        Me.tb_ZI_ChanName_84.MaxLength = 14
        Me.tb_ZI_ChanName_84.Name = "tb_ZI_ChanName_84"
        Me.tb_ZI_ChanName_84.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_84
        '
        Me.rb_ZI_ChanName_84.Location = New System.Drawing.Point(166, 1997)
        Me.rb_ZI_ChanName_84.Name = "rb_ZI_ChanName_84"
        Me.rb_ZI_ChanName_84.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_84
        '
        Me.hsb_ZI_LightLevel_84.LargeChange = 1
        Me.hsb_ZI_LightLevel_84.Location = New System.Drawing.Point(190, 1996)
        Me.hsb_ZI_LightLevel_84.Maximum = 255
        Me.hsb_ZI_LightLevel_84.Name = "hsb_ZI_LightLevel_84"
        Me.hsb_ZI_LightLevel_84.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_84
        '
        Me.lb_ZI_LightLevel_84.Location = New System.Drawing.Point(293, 1997)
        Me.lb_ZI_LightLevel_84.Name = "lb_ZI_LightLevel_84"
        Me.lb_ZI_LightLevel_84.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_84.Text = "0"
        '
        'cmd_ZI_Lower_84
        '
        Me.cmd_ZI_Lower_84.Location = New System.Drawing.Point(324, 1994)
        Me.cmd_ZI_Lower_84.Name = "cmd_ZI_Lower_84"
        Me.cmd_ZI_Lower_84.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_84.Text = "-"
        '
        'cmd_ZI_Raise_84
        '
        Me.cmd_ZI_Raise_84.Location = New System.Drawing.Point(348, 1994)
        Me.cmd_ZI_Raise_84.Name = "cmd_ZI_Raise_84"
        Me.cmd_ZI_Raise_84.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_84.Text = "+"
        '
        'chk_ZI_LightLevel_84
        '
        Me.chk_ZI_LightLevel_84.Location = New System.Drawing.Point(375, 1998)
        Me.chk_ZI_LightLevel_84.Name = "chk_ZI_LightLevel_84"
        Me.chk_ZI_LightLevel_84.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_85
        '
        Me.lb_ZI_ChanName_85.Location = New System.Drawing.Point(3, 2021)
        Me.lb_ZI_ChanName_85.Name = "lb_ZI_ChanName_85"
        Me.lb_ZI_ChanName_85.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_85.Text = "85"
        '
        'tb_ZI_ChanName_85
        '
        Me.tb_ZI_ChanName_85.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_85.Location = New System.Drawing.Point(40, 2019)
        Me.tb_ZI_ChanName_85.MaxLength = 14
        Me.tb_ZI_ChanName_85.Name = "tb_ZI_ChanName_85"
        Me.tb_ZI_ChanName_85.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_85
        '
        Me.rb_ZI_ChanName_85.Location = New System.Drawing.Point(166, 2021)
        Me.rb_ZI_ChanName_85.Name = "rb_ZI_ChanName_85"
        Me.rb_ZI_ChanName_85.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_85
        '
        Me.hsb_ZI_LightLevel_85.LargeChange = 1
        Me.hsb_ZI_LightLevel_85.Location = New System.Drawing.Point(190, 2020)
        Me.hsb_ZI_LightLevel_85.Maximum = 255
        Me.hsb_ZI_LightLevel_85.Name = "hsb_ZI_LightLevel_85"
        Me.hsb_ZI_LightLevel_85.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_85
        '
        Me.lb_ZI_LightLevel_85.Location = New System.Drawing.Point(293, 2021)
        Me.lb_ZI_LightLevel_85.Name = "lb_ZI_LightLevel_85"
        Me.lb_ZI_LightLevel_85.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_85.Text = "0"
        '
        'cmd_ZI_Lower_85
        '
        Me.cmd_ZI_Lower_85.Location = New System.Drawing.Point(324, 2018)
        Me.cmd_ZI_Lower_85.Name = "cmd_ZI_Lower_85"
        Me.cmd_ZI_Lower_85.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_85.Text = "-"
        '
        'cmd_ZI_Raise_85
        '
        Me.cmd_ZI_Raise_85.Location = New System.Drawing.Point(348, 2018)
        Me.cmd_ZI_Raise_85.Name = "cmd_ZI_Raise_85"
        Me.cmd_ZI_Raise_85.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_85.Text = "+"
        '
        'chk_ZI_LightLevel_85
        '
        Me.chk_ZI_LightLevel_85.Location = New System.Drawing.Point(375, 2022)
        Me.chk_ZI_LightLevel_85.Name = "chk_ZI_LightLevel_85"
        Me.chk_ZI_LightLevel_85.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_86
        '
        Me.lb_ZI_ChanName_86.Location = New System.Drawing.Point(3, 2045)
        Me.lb_ZI_ChanName_86.Name = "lb_ZI_ChanName_86"
        Me.lb_ZI_ChanName_86.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_86.Text = "86"
        '
        'tb_ZI_ChanName_86
        '
        Me.tb_ZI_ChanName_86.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_86.Location = New System.Drawing.Point(40, 2043)
        Me.tb_ZI_ChanName_86.MaxLength = 14
        Me.tb_ZI_ChanName_86.Name = "tb_ZI_ChanName_86"
        Me.tb_ZI_ChanName_86.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_86
        '
        Me.rb_ZI_ChanName_86.Location = New System.Drawing.Point(166, 2045)
        Me.rb_ZI_ChanName_86.Name = "rb_ZI_ChanName_86"
        Me.rb_ZI_ChanName_86.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_86
        '
        Me.hsb_ZI_LightLevel_86.LargeChange = 1
        Me.hsb_ZI_LightLevel_86.Location = New System.Drawing.Point(190, 2044)
        Me.hsb_ZI_LightLevel_86.Maximum = 255
        Me.hsb_ZI_LightLevel_86.Name = "hsb_ZI_LightLevel_86"
        Me.hsb_ZI_LightLevel_86.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_86
        '
        Me.lb_ZI_LightLevel_86.Location = New System.Drawing.Point(293, 2045)
        Me.lb_ZI_LightLevel_86.Name = "lb_ZI_LightLevel_86"
        Me.lb_ZI_LightLevel_86.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_86.Text = "0"
        '
        'cmd_ZI_Lower_86
        '
        Me.cmd_ZI_Lower_86.Location = New System.Drawing.Point(324, 2042)
        Me.cmd_ZI_Lower_86.Name = "cmd_ZI_Lower_86"
        Me.cmd_ZI_Lower_86.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_86.Text = "-"
        '
        'cmd_ZI_Raise_86
        '
        Me.cmd_ZI_Raise_86.Location = New System.Drawing.Point(348, 2042)
        Me.cmd_ZI_Raise_86.Name = "cmd_ZI_Raise_86"
        Me.cmd_ZI_Raise_86.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_86.Text = "+"
        '
        'chk_ZI_LightLevel_86
        '
        Me.chk_ZI_LightLevel_86.Location = New System.Drawing.Point(375, 2046)
        Me.chk_ZI_LightLevel_86.Name = "chk_ZI_LightLevel_86"
        Me.chk_ZI_LightLevel_86.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_87
        '
        Me.lb_ZI_ChanName_87.Location = New System.Drawing.Point(3, 2069)
        Me.lb_ZI_ChanName_87.Name = "lb_ZI_ChanName_87"
        Me.lb_ZI_ChanName_87.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_87.Text = "87"
        '
        'tb_ZI_ChanName_87
        '
        Me.tb_ZI_ChanName_87.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_87.Location = New System.Drawing.Point(40, 2067)
        Me.tb_ZI_ChanName_87.MaxLength = 14
        Me.tb_ZI_ChanName_87.Name = "tb_ZI_ChanName_87"
        Me.tb_ZI_ChanName_87.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_87
        '
        Me.rb_ZI_ChanName_87.Location = New System.Drawing.Point(166, 2069)
        Me.rb_ZI_ChanName_87.Name = "rb_ZI_ChanName_87"
        Me.rb_ZI_ChanName_87.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_87
        '
        Me.hsb_ZI_LightLevel_87.LargeChange = 1
        Me.hsb_ZI_LightLevel_87.Location = New System.Drawing.Point(190, 2068)
        Me.hsb_ZI_LightLevel_87.Maximum = 255
        Me.hsb_ZI_LightLevel_87.Name = "hsb_ZI_LightLevel_87"
        Me.hsb_ZI_LightLevel_87.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_87
        '
        Me.lb_ZI_LightLevel_87.Location = New System.Drawing.Point(293, 2069)
        Me.lb_ZI_LightLevel_87.Name = "lb_ZI_LightLevel_87"
        Me.lb_ZI_LightLevel_87.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_87.Text = "0"
        '
        'cmd_ZI_Lower_87
        '
        Me.cmd_ZI_Lower_87.Location = New System.Drawing.Point(324, 2066)
        Me.cmd_ZI_Lower_87.Name = "cmd_ZI_Lower_87"
        Me.cmd_ZI_Lower_87.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_87.Text = "-"
        '
        'cmd_ZI_Raise_87
        '
        Me.cmd_ZI_Raise_87.Location = New System.Drawing.Point(348, 2066)
        Me.cmd_ZI_Raise_87.Name = "cmd_ZI_Raise_87"
        Me.cmd_ZI_Raise_87.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_87.Text = "+"
        '
        'chk_ZI_LightLevel_87
        '
        Me.chk_ZI_LightLevel_87.Location = New System.Drawing.Point(375, 2070)
        Me.chk_ZI_LightLevel_87.Name = "chk_ZI_LightLevel_87"
        Me.chk_ZI_LightLevel_87.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_88
        '
        Me.lb_ZI_ChanName_88.Location = New System.Drawing.Point(3, 2093)
        Me.lb_ZI_ChanName_88.Name = "lb_ZI_ChanName_88"
        Me.lb_ZI_ChanName_88.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_88.Text = "88"
        '
        'tb_ZI_ChanName_88
        '
        Me.tb_ZI_ChanName_88.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_88.Location = New System.Drawing.Point(40, 2091)
        Me.tb_ZI_ChanName_88.MaxLength = 14
        Me.tb_ZI_ChanName_88.Name = "tb_ZI_ChanName_88"
        Me.tb_ZI_ChanName_88.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_88
        '
        Me.rb_ZI_ChanName_88.Location = New System.Drawing.Point(166, 2093)
        Me.rb_ZI_ChanName_88.Name = "rb_ZI_ChanName_88"
        Me.rb_ZI_ChanName_88.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_88
        '
        Me.hsb_ZI_LightLevel_88.LargeChange = 1
        Me.hsb_ZI_LightLevel_88.Location = New System.Drawing.Point(190, 2092)
        Me.hsb_ZI_LightLevel_88.Maximum = 255
        Me.hsb_ZI_LightLevel_88.Name = "hsb_ZI_LightLevel_88"
        Me.hsb_ZI_LightLevel_88.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_88
        '
        Me.lb_ZI_LightLevel_88.Location = New System.Drawing.Point(293, 2093)
        Me.lb_ZI_LightLevel_88.Name = "lb_ZI_LightLevel_88"
        Me.lb_ZI_LightLevel_88.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_88.Text = "0"
        '
        'cmd_ZI_Lower_88
        '
        Me.cmd_ZI_Lower_88.Location = New System.Drawing.Point(324, 2090)
        Me.cmd_ZI_Lower_88.Name = "cmd_ZI_Lower_88"
        Me.cmd_ZI_Lower_88.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_88.Text = "-"
        '
        'cmd_ZI_Raise_88
        '
        Me.cmd_ZI_Raise_88.Location = New System.Drawing.Point(348, 2090)
        Me.cmd_ZI_Raise_88.Name = "cmd_ZI_Raise_88"
        Me.cmd_ZI_Raise_88.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_88.Text = "+"
        '
        'chk_ZI_LightLevel_88
        '
        Me.chk_ZI_LightLevel_88.Location = New System.Drawing.Point(375, 2094)
        Me.chk_ZI_LightLevel_88.Name = "chk_ZI_LightLevel_88"
        Me.chk_ZI_LightLevel_88.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_89
        '
        Me.lb_ZI_ChanName_89.Location = New System.Drawing.Point(3, 2117)
        Me.lb_ZI_ChanName_89.Name = "lb_ZI_ChanName_89"
        Me.lb_ZI_ChanName_89.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_89.Text = "89"
        '
        'tb_ZI_ChanName_89
        '
        Me.tb_ZI_ChanName_89.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_89.Location = New System.Drawing.Point(40, 2115)
        Me.tb_ZI_ChanName_89.MaxLength = 14
        Me.tb_ZI_ChanName_89.Name = "tb_ZI_ChanName_89"
        Me.tb_ZI_ChanName_89.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_89
        '
        Me.rb_ZI_ChanName_89.Location = New System.Drawing.Point(166, 2117)
        Me.rb_ZI_ChanName_89.Name = "rb_ZI_ChanName_89"
        Me.rb_ZI_ChanName_89.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_89
        '
        Me.hsb_ZI_LightLevel_89.LargeChange = 1
        Me.hsb_ZI_LightLevel_89.Location = New System.Drawing.Point(190, 2116)
        Me.hsb_ZI_LightLevel_89.Maximum = 255
        Me.hsb_ZI_LightLevel_89.Name = "hsb_ZI_LightLevel_89"
        Me.hsb_ZI_LightLevel_89.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_89
        '
        Me.lb_ZI_LightLevel_89.Location = New System.Drawing.Point(293, 2117)
        Me.lb_ZI_LightLevel_89.Name = "lb_ZI_LightLevel_89"
        Me.lb_ZI_LightLevel_89.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_89.Text = "0"
        '
        'cmd_ZI_Lower_89
        '
        Me.cmd_ZI_Lower_89.Location = New System.Drawing.Point(324, 2114)
        Me.cmd_ZI_Lower_89.Name = "cmd_ZI_Lower_89"
        Me.cmd_ZI_Lower_89.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_89.Text = "-"
        '
        'cmd_ZI_Raise_89
        '
        Me.cmd_ZI_Raise_89.Location = New System.Drawing.Point(348, 2114)
        Me.cmd_ZI_Raise_89.Name = "cmd_ZI_Raise_89"
        Me.cmd_ZI_Raise_89.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_89.Text = "+"
        '
        'chk_ZI_LightLevel_89
        '
        Me.chk_ZI_LightLevel_89.Location = New System.Drawing.Point(375, 2118)
        Me.chk_ZI_LightLevel_89.Name = "chk_ZI_LightLevel_89"
        Me.chk_ZI_LightLevel_89.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_90
        '
        Me.lb_ZI_ChanName_90.Location = New System.Drawing.Point(3, 2141)
        Me.lb_ZI_ChanName_90.Name = "lb_ZI_ChanName_90"
        Me.lb_ZI_ChanName_90.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_90.Text = "90"
        '
        'tb_ZI_ChanName_90
        '
        Me.tb_ZI_ChanName_90.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_90.Location = New System.Drawing.Point(40, 2139)
        Me.tb_ZI_ChanName_90.MaxLength = 14
        Me.tb_ZI_ChanName_90.Name = "tb_ZI_ChanName_90"
        Me.tb_ZI_ChanName_90.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_90
        '
        Me.rb_ZI_ChanName_90.Location = New System.Drawing.Point(166, 2141)
        Me.rb_ZI_ChanName_90.Name = "rb_ZI_ChanName_90"
        Me.rb_ZI_ChanName_90.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_90
        '
        Me.hsb_ZI_LightLevel_90.LargeChange = 1
        Me.hsb_ZI_LightLevel_90.Location = New System.Drawing.Point(190, 2140)
        Me.hsb_ZI_LightLevel_90.Maximum = 255
        Me.hsb_ZI_LightLevel_90.Name = "hsb_ZI_LightLevel_90"
        Me.hsb_ZI_LightLevel_90.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_90
        '
        Me.lb_ZI_LightLevel_90.Location = New System.Drawing.Point(293, 2141)
        Me.lb_ZI_LightLevel_90.Name = "lb_ZI_LightLevel_90"
        Me.lb_ZI_LightLevel_90.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_90.Text = "0"
        '
        'cmd_ZI_Lower_90
        '
        Me.cmd_ZI_Lower_90.Location = New System.Drawing.Point(324, 2138)
        Me.cmd_ZI_Lower_90.Name = "cmd_ZI_Lower_90"
        Me.cmd_ZI_Lower_90.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_90.Text = "-"
        '
        'cmd_ZI_Raise_90
        '
        Me.cmd_ZI_Raise_90.Location = New System.Drawing.Point(348, 2138)
        Me.cmd_ZI_Raise_90.Name = "cmd_ZI_Raise_90"
        Me.cmd_ZI_Raise_90.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_90.Text = "+"
        '
        'chk_ZI_LightLevel_90
        '
        Me.chk_ZI_LightLevel_90.Location = New System.Drawing.Point(375, 2142)
        Me.chk_ZI_LightLevel_90.Name = "chk_ZI_LightLevel_90"
        Me.chk_ZI_LightLevel_90.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_91
        '
        Me.lb_ZI_ChanName_91.Location = New System.Drawing.Point(3, 2165)
        Me.lb_ZI_ChanName_91.Name = "lb_ZI_ChanName_91"
        Me.lb_ZI_ChanName_91.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_91.Text = "91"
        '
        'tb_ZI_ChanName_91
        '
        Me.tb_ZI_ChanName_91.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_91.Location = New System.Drawing.Point(40, 2163)
        Me.tb_ZI_ChanName_91.MaxLength = 14
        Me.tb_ZI_ChanName_91.Name = "tb_ZI_ChanName_91"
        Me.tb_ZI_ChanName_91.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_91
        '
        Me.rb_ZI_ChanName_91.Location = New System.Drawing.Point(166, 2165)
        Me.rb_ZI_ChanName_91.Name = "rb_ZI_ChanName_91"
        Me.rb_ZI_ChanName_91.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_91
        '
        Me.hsb_ZI_LightLevel_91.LargeChange = 1
        Me.hsb_ZI_LightLevel_91.Location = New System.Drawing.Point(190, 2164)
        Me.hsb_ZI_LightLevel_91.Maximum = 255
        Me.hsb_ZI_LightLevel_91.Name = "hsb_ZI_LightLevel_91"
        Me.hsb_ZI_LightLevel_91.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_91
        '
        Me.lb_ZI_LightLevel_91.Location = New System.Drawing.Point(293, 2165)
        Me.lb_ZI_LightLevel_91.Name = "lb_ZI_LightLevel_91"
        Me.lb_ZI_LightLevel_91.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_91.Text = "0"
        '
        'cmd_ZI_Lower_91
        '
        Me.cmd_ZI_Lower_91.Location = New System.Drawing.Point(324, 2162)
        Me.cmd_ZI_Lower_91.Name = "cmd_ZI_Lower_91"
        Me.cmd_ZI_Lower_91.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_91.Text = "-"
        '
        'cmd_ZI_Raise_91
        '
        Me.cmd_ZI_Raise_91.Location = New System.Drawing.Point(348, 2162)
        Me.cmd_ZI_Raise_91.Name = "cmd_ZI_Raise_91"
        Me.cmd_ZI_Raise_91.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_91.Text = "+"
        '
        'chk_ZI_LightLevel_91
        '
        Me.chk_ZI_LightLevel_91.Location = New System.Drawing.Point(375, 2166)
        Me.chk_ZI_LightLevel_91.Name = "chk_ZI_LightLevel_91"
        Me.chk_ZI_LightLevel_91.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_92
        '
        Me.lb_ZI_ChanName_92.Location = New System.Drawing.Point(3, 2189)
        Me.lb_ZI_ChanName_92.Name = "lb_ZI_ChanName_92"
        Me.lb_ZI_ChanName_92.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_92.Text = "92"
        '
        'tb_ZI_ChanName_92
        '
        Me.tb_ZI_ChanName_92.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_92.Location = New System.Drawing.Point(40, 2187)
        Me.tb_ZI_ChanName_92.MaxLength = 14
        Me.tb_ZI_ChanName_92.Name = "tb_ZI_ChanName_92"
        Me.tb_ZI_ChanName_92.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_92
        '
        Me.rb_ZI_ChanName_92.Location = New System.Drawing.Point(166, 2189)
        Me.rb_ZI_ChanName_92.Name = "rb_ZI_ChanName_92"
        Me.rb_ZI_ChanName_92.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_92
        '
        Me.hsb_ZI_LightLevel_92.LargeChange = 1
        Me.hsb_ZI_LightLevel_92.Location = New System.Drawing.Point(190, 2188)
        Me.hsb_ZI_LightLevel_92.Maximum = 255
        Me.hsb_ZI_LightLevel_92.Name = "hsb_ZI_LightLevel_92"
        Me.hsb_ZI_LightLevel_92.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_92
        '
        Me.lb_ZI_LightLevel_92.Location = New System.Drawing.Point(293, 2189)
        Me.lb_ZI_LightLevel_92.Name = "lb_ZI_LightLevel_92"
        Me.lb_ZI_LightLevel_92.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_92.Text = "0"
        '
        'cmd_ZI_Lower_92
        '
        Me.cmd_ZI_Lower_92.Location = New System.Drawing.Point(324, 2186)
        Me.cmd_ZI_Lower_92.Name = "cmd_ZI_Lower_92"
        Me.cmd_ZI_Lower_92.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_92.Text = "-"
        '
        'cmd_ZI_Raise_92
        '
        Me.cmd_ZI_Raise_92.Location = New System.Drawing.Point(348, 2186)
        Me.cmd_ZI_Raise_92.Name = "cmd_ZI_Raise_92"
        Me.cmd_ZI_Raise_92.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_92.Text = "+"
        '
        'chk_ZI_LightLevel_92
        '
        Me.chk_ZI_LightLevel_92.Location = New System.Drawing.Point(375, 2190)
        Me.chk_ZI_LightLevel_92.Name = "chk_ZI_LightLevel_92"
        Me.chk_ZI_LightLevel_92.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_93
        '
        Me.lb_ZI_ChanName_93.Location = New System.Drawing.Point(3, 2213)
        Me.lb_ZI_ChanName_93.Name = "lb_ZI_ChanName_93"
        Me.lb_ZI_ChanName_93.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_93.Text = "93"
        '
        'tb_ZI_ChanName_93
        '
        Me.tb_ZI_ChanName_93.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_93.Location = New System.Drawing.Point(40, 2211)
        Me.tb_ZI_ChanName_93.MaxLength = 14
        Me.tb_ZI_ChanName_93.Name = "tb_ZI_ChanName_93"
        Me.tb_ZI_ChanName_93.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_93
        '
        Me.rb_ZI_ChanName_93.Location = New System.Drawing.Point(166, 2213)
        Me.rb_ZI_ChanName_93.Name = "rb_ZI_ChanName_93"
        Me.rb_ZI_ChanName_93.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_93
        '
        Me.hsb_ZI_LightLevel_93.LargeChange = 1
        Me.hsb_ZI_LightLevel_93.Location = New System.Drawing.Point(190, 2212)
        Me.hsb_ZI_LightLevel_93.Maximum = 255
        Me.hsb_ZI_LightLevel_93.Name = "hsb_ZI_LightLevel_93"
        Me.hsb_ZI_LightLevel_93.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_93
        '
        Me.lb_ZI_LightLevel_93.Location = New System.Drawing.Point(293, 2213)
        Me.lb_ZI_LightLevel_93.Name = "lb_ZI_LightLevel_93"
        Me.lb_ZI_LightLevel_93.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_93.Text = "0"
        '
        'cmd_ZI_Lower_93
        '
        Me.cmd_ZI_Lower_93.Location = New System.Drawing.Point(324, 2210)
        Me.cmd_ZI_Lower_93.Name = "cmd_ZI_Lower_93"
        Me.cmd_ZI_Lower_93.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_93.Text = "-"
        '
        'cmd_ZI_Raise_93
        '
        Me.cmd_ZI_Raise_93.Location = New System.Drawing.Point(348, 2210)
        Me.cmd_ZI_Raise_93.Name = "cmd_ZI_Raise_93"
        Me.cmd_ZI_Raise_93.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_93.Text = "+"
        '
        'chk_ZI_LightLevel_93
        '
        Me.chk_ZI_LightLevel_93.Location = New System.Drawing.Point(375, 2214)
        Me.chk_ZI_LightLevel_93.Name = "chk_ZI_LightLevel_93"
        Me.chk_ZI_LightLevel_93.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_94
        '
        Me.lb_ZI_ChanName_94.Location = New System.Drawing.Point(3, 2237)
        Me.lb_ZI_ChanName_94.Name = "lb_ZI_ChanName_94"
        Me.lb_ZI_ChanName_94.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_94.Text = "94"
        '
        'tb_ZI_ChanName_94
        '
        Me.tb_ZI_ChanName_94.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_94.Location = New System.Drawing.Point(40, 2235)
        Me.tb_ZI_ChanName_94.MaxLength = 14
        Me.tb_ZI_ChanName_94.Name = "tb_ZI_ChanName_94"
        Me.tb_ZI_ChanName_94.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_94
        '
        Me.rb_ZI_ChanName_94.Location = New System.Drawing.Point(166, 2237)
        Me.rb_ZI_ChanName_94.Name = "rb_ZI_ChanName_94"
        Me.rb_ZI_ChanName_94.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_94
        '
        Me.hsb_ZI_LightLevel_94.LargeChange = 1
        Me.hsb_ZI_LightLevel_94.Location = New System.Drawing.Point(190, 2236)
        Me.hsb_ZI_LightLevel_94.Maximum = 255
        Me.hsb_ZI_LightLevel_94.Name = "hsb_ZI_LightLevel_94"
        Me.hsb_ZI_LightLevel_94.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_94
        '
        Me.lb_ZI_LightLevel_94.Location = New System.Drawing.Point(293, 2237)
        Me.lb_ZI_LightLevel_94.Name = "lb_ZI_LightLevel_94"
        Me.lb_ZI_LightLevel_94.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_94.Text = "0"
        '
        'cmd_ZI_Lower_94
        '
        Me.cmd_ZI_Lower_94.Location = New System.Drawing.Point(324, 2234)
        Me.cmd_ZI_Lower_94.Name = "cmd_ZI_Lower_94"
        Me.cmd_ZI_Lower_94.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_94.Text = "-"
        '
        'cmd_ZI_Raise_94
        '
        Me.cmd_ZI_Raise_94.Location = New System.Drawing.Point(348, 2234)
        Me.cmd_ZI_Raise_94.Name = "cmd_ZI_Raise_94"
        Me.cmd_ZI_Raise_94.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_94.Text = "+"
        '
        'chk_ZI_LightLevel_94
        '
        Me.chk_ZI_LightLevel_94.Location = New System.Drawing.Point(375, 2238)
        Me.chk_ZI_LightLevel_94.Name = "chk_ZI_LightLevel_94"
        Me.chk_ZI_LightLevel_94.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_95
        '
        Me.lb_ZI_ChanName_95.Location = New System.Drawing.Point(3, 2261)
        Me.lb_ZI_ChanName_95.Name = "lb_ZI_ChanName_95"
        Me.lb_ZI_ChanName_95.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_95.Text = "95"
        '
        'tb_ZI_ChanName_95
        '
        Me.tb_ZI_ChanName_95.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_95.Location = New System.Drawing.Point(40, 2259)
        Me.tb_ZI_ChanName_95.MaxLength = 14
        Me.tb_ZI_ChanName_95.Name = "tb_ZI_ChanName_95"
        Me.tb_ZI_ChanName_95.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_95
        '
        Me.rb_ZI_ChanName_95.Location = New System.Drawing.Point(166, 2261)
        Me.rb_ZI_ChanName_95.Name = "rb_ZI_ChanName_95"
        Me.rb_ZI_ChanName_95.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_95
        '
        Me.hsb_ZI_LightLevel_95.LargeChange = 1
        Me.hsb_ZI_LightLevel_95.Location = New System.Drawing.Point(190, 2260)
        Me.hsb_ZI_LightLevel_95.Maximum = 255
        Me.hsb_ZI_LightLevel_95.Name = "hsb_ZI_LightLevel_95"
        Me.hsb_ZI_LightLevel_95.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_95
        '
        Me.lb_ZI_LightLevel_95.Location = New System.Drawing.Point(293, 2261)
        Me.lb_ZI_LightLevel_95.Name = "lb_ZI_LightLevel_95"
        Me.lb_ZI_LightLevel_95.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_95.Text = "0"
        '
        'cmd_ZI_Lower_95
        '
        Me.cmd_ZI_Lower_95.Location = New System.Drawing.Point(324, 2258)
        Me.cmd_ZI_Lower_95.Name = "cmd_ZI_Lower_95"
        Me.cmd_ZI_Lower_95.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_95.Text = "-"
        '
        'cmd_ZI_Raise_95
        '
        Me.cmd_ZI_Raise_95.Location = New System.Drawing.Point(348, 2258)
        Me.cmd_ZI_Raise_95.Name = "cmd_ZI_Raise_95"
        Me.cmd_ZI_Raise_95.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_95.Text = "+"
        '
        'chk_ZI_LightLevel_95
        '
        Me.chk_ZI_LightLevel_95.Location = New System.Drawing.Point(375, 2262)
        Me.chk_ZI_LightLevel_95.Name = "chk_ZI_LightLevel_95"
        Me.chk_ZI_LightLevel_95.Size = New System.Drawing.Size(15, 14)
        '
        'lb_ZI_ChanName_96
        '
        Me.lb_ZI_ChanName_96.Location = New System.Drawing.Point(3, 2285)
        Me.lb_ZI_ChanName_96.Name = "lb_ZI_ChanName_96"
        Me.lb_ZI_ChanName_96.Size = New System.Drawing.Size(34, 17)
        Me.lb_ZI_ChanName_96.Text = "96"
        '
        'tb_ZI_ChanName_96
        '
        Me.tb_ZI_ChanName_96.ContextMenuStrip = Me.cms_ChannelNames
        Me.tb_ZI_ChanName_96.Location = New System.Drawing.Point(40, 2283)
        Me.tb_ZI_ChanName_96.MaxLength = 14
        Me.tb_ZI_ChanName_96.Name = "tb_ZI_ChanName_96"
        Me.tb_ZI_ChanName_96.Size = New System.Drawing.Size(120, 20)
        '
        'rb_ZI_ChanName_96
        '
        Me.rb_ZI_ChanName_96.Location = New System.Drawing.Point(166, 2285)
        Me.rb_ZI_ChanName_96.Name = "rb_ZI_ChanName_96"
        Me.rb_ZI_ChanName_96.Size = New System.Drawing.Size(16, 16)
        '
        'hsb_ZI_LightLevel_96
        '
        Me.hsb_ZI_LightLevel_96.LargeChange = 1
        Me.hsb_ZI_LightLevel_96.Location = New System.Drawing.Point(190, 2284)
        Me.hsb_ZI_LightLevel_96.Maximum = 255
        Me.hsb_ZI_LightLevel_96.Name = "hsb_ZI_LightLevel_96"
        Me.hsb_ZI_LightLevel_96.Size = New System.Drawing.Size(100, 17)
        '
        'lb_ZI_LightLevel_96
        '
        Me.lb_ZI_LightLevel_96.Location = New System.Drawing.Point(293, 2285)
        Me.lb_ZI_LightLevel_96.Name = "lb_ZI_LightLevel_96"
        Me.lb_ZI_LightLevel_96.Size = New System.Drawing.Size(28, 17)
        Me.lb_ZI_LightLevel_96.Text = "0"
        '
        'cmd_ZI_Lower_96
        '
        Me.cmd_ZI_Lower_96.Location = New System.Drawing.Point(324, 2282)
        Me.cmd_ZI_Lower_96.Name = "cmd_ZI_Lower_96"
        Me.cmd_ZI_Lower_96.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Lower_96.Text = "-"
        '
        'cmd_ZI_Raise_96
        '
        Me.cmd_ZI_Raise_96.Location = New System.Drawing.Point(348, 2282)
        Me.cmd_ZI_Raise_96.Name = "cmd_ZI_Raise_96"
        Me.cmd_ZI_Raise_96.Size = New System.Drawing.Size(22, 22)
        Me.cmd_ZI_Raise_96.Text = "+"
        '
        'chk_ZI_LightLevel_96
        '
        Me.chk_ZI_LightLevel_96.Location = New System.Drawing.Point(375, 2286)
        Me.chk_ZI_LightLevel_96.Name = "chk_ZI_LightLevel_96"
        Me.chk_ZI_LightLevel_96.Size = New System.Drawing.Size(15, 14)
        '
        'gb_ZI_ChannelPatch
        '
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.Label58)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.lbl_SS_OCP_ControlLabel)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_1)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_2)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_3)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_4)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_5)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_6)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_7)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_8)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_9)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_10)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_11)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_12)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_13)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_14)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_15)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_16)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_17)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_18)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_19)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_20)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_21)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_22)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_23)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_24)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_25)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_26)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_27)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_28)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_29)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_30)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_31)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_32)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_33)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_34)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_35)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_36)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_37)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_38)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_39)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_40)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_41)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_42)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_43)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_44)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_45)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_46)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_47)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_48)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_49)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_50)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_51)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_52)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_53)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_54)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_55)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_56)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_57)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_58)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_59)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_60)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_61)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_62)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_63)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_64)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_65)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_66)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_67)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_68)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_69)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_70)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_71)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_72)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_73)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_74)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_75)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_76)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_77)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_78)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_79)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_80)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_81)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_82)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_83)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_84)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_85)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_86)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_87)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_88)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_89)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_90)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_91)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_92)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_93)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_94)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_95)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_96)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_97)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_98)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_99)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_100)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_101)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_102)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_103)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_104)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_105)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_106)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_107)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_108)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_109)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_110)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_111)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_112)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_113)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_114)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_115)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_116)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_117)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_118)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_119)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_120)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_121)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_122)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_123)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_124)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_125)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_126)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_127)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_128)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_129)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_130)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_131)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_132)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_133)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_134)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_135)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_136)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_137)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_138)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_139)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_140)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_141)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_142)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_143)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.ck_ZI_ChanPatch_144)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.chk_ZI_PatchSequential)
        Me.gb_ZI_ChannelPatch.Controls.Add(Me.chk_ZI_ClearAllPatch)
        Me.gb_ZI_ChannelPatch.Location = New System.Drawing.Point(263, 19)
        Me.gb_ZI_ChannelPatch.Name = "gb_ZI_ChannelPatch"
        Me.gb_ZI_ChannelPatch.Size = New System.Drawing.Size(477, 683)
        Me.gb_ZI_ChannelPatch.TabStop = False
        Me.gb_ZI_ChannelPatch.Text = "Output Channel Patch"
        Me.gb_ZI_ChannelPatch.Visible = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(10, 20)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(171, 13)
        Me.Label58.Text = "Tick the outputs patched to:"
        '
        'lbl_SS_OCP_ControlLabel
        '
        Me.lbl_SS_OCP_ControlLabel.AutoSize = True
        Me.lbl_SS_OCP_ControlLabel.Location = New System.Drawing.Point(10, 40)
        Me.lbl_SS_OCP_ControlLabel.Name = "lbl_SS_OCP_ControlLabel"
        Me.lbl_SS_OCP_ControlLabel.Size = New System.Drawing.Size(171, 13)
        Me.lbl_SS_OCP_ControlLabel.Text = "the selected control channel"
        '
        'ck_ZI_ChanPatch_1
        '
        Me.ck_ZI_ChanPatch_1.Location = New System.Drawing.Point(10, 62)
        Me.ck_ZI_ChanPatch_1.Name = "ck_ZI_ChanPatch_1"
        Me.ck_ZI_ChanPatch_1.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_1.Text = "1"
        '
        'ck_ZI_ChanPatch_2
        '
        Me.ck_ZI_ChanPatch_2.Location = New System.Drawing.Point(67, 62)
        Me.ck_ZI_ChanPatch_2.Name = "ck_ZI_ChanPatch_2"
        Me.ck_ZI_ChanPatch_2.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_2.Text = "2"
        '
        'ck_ZI_ChanPatch_3
        '
        Me.ck_ZI_ChanPatch_3.Location = New System.Drawing.Point(124, 62)
        Me.ck_ZI_ChanPatch_3.Name = "ck_ZI_ChanPatch_3"
        Me.ck_ZI_ChanPatch_3.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_3.Text = "3"
        '
        'ck_ZI_ChanPatch_4
        '
        Me.ck_ZI_ChanPatch_4.Location = New System.Drawing.Point(181, 62)
        Me.ck_ZI_ChanPatch_4.Name = "ck_ZI_ChanPatch_4"
        Me.ck_ZI_ChanPatch_4.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_4.Text = "4"
        '
        'ck_ZI_ChanPatch_5
        '
        Me.ck_ZI_ChanPatch_5.Location = New System.Drawing.Point(238, 62)
        Me.ck_ZI_ChanPatch_5.Name = "ck_ZI_ChanPatch_5"
        Me.ck_ZI_ChanPatch_5.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_5.Text = "5"
        '
        'ck_ZI_ChanPatch_6
        '
        Me.ck_ZI_ChanPatch_6.Location = New System.Drawing.Point(295, 62)
        Me.ck_ZI_ChanPatch_6.Name = "ck_ZI_ChanPatch_6"
        Me.ck_ZI_ChanPatch_6.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_6.Text = "6"
        '
        'ck_ZI_ChanPatch_7
        '
        Me.ck_ZI_ChanPatch_7.Location = New System.Drawing.Point(352, 62)
        Me.ck_ZI_ChanPatch_7.Name = "ck_ZI_ChanPatch_7"
        Me.ck_ZI_ChanPatch_7.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_7.Text = "7"
        '
        'ck_ZI_ChanPatch_8
        '
        Me.ck_ZI_ChanPatch_8.Location = New System.Drawing.Point(409, 62)
        Me.ck_ZI_ChanPatch_8.Name = "ck_ZI_ChanPatch_8"
        Me.ck_ZI_ChanPatch_8.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_8.Text = "8"
        '
        'ck_ZI_ChanPatch_9
        '
        Me.ck_ZI_ChanPatch_9.Location = New System.Drawing.Point(10, 84)
        Me.ck_ZI_ChanPatch_9.Name = "ck_ZI_ChanPatch_9"
        Me.ck_ZI_ChanPatch_9.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_9.Text = "9"
        '
        'ck_ZI_ChanPatch_10
        '
        Me.ck_ZI_ChanPatch_10.Location = New System.Drawing.Point(67, 84)
        Me.ck_ZI_ChanPatch_10.Name = "ck_ZI_ChanPatch_10"
        Me.ck_ZI_ChanPatch_10.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_10.Text = "10"
        '
        'ck_ZI_ChanPatch_11
        '
        Me.ck_ZI_ChanPatch_11.Location = New System.Drawing.Point(124, 84)
        Me.ck_ZI_ChanPatch_11.Name = "ck_ZI_ChanPatch_11"
        Me.ck_ZI_ChanPatch_11.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_11.Text = "11"
        '
        'ck_ZI_ChanPatch_12
        '
        Me.ck_ZI_ChanPatch_12.Location = New System.Drawing.Point(181, 84)
        Me.ck_ZI_ChanPatch_12.Name = "ck_ZI_ChanPatch_12"
        Me.ck_ZI_ChanPatch_12.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_12.Text = "12"
        '
        'ck_ZI_ChanPatch_13
        '
        Me.ck_ZI_ChanPatch_13.Location = New System.Drawing.Point(238, 84)
        Me.ck_ZI_ChanPatch_13.Name = "ck_ZI_ChanPatch_13"
        Me.ck_ZI_ChanPatch_13.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_13.Text = "13"
        '
        'ck_ZI_ChanPatch_14
        '
        Me.ck_ZI_ChanPatch_14.Location = New System.Drawing.Point(295, 84)
        Me.ck_ZI_ChanPatch_14.Name = "ck_ZI_ChanPatch_14"
        Me.ck_ZI_ChanPatch_14.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_14.Text = "14"
        '
        'ck_ZI_ChanPatch_15
        '
        Me.ck_ZI_ChanPatch_15.Location = New System.Drawing.Point(352, 84)
        Me.ck_ZI_ChanPatch_15.Name = "ck_ZI_ChanPatch_15"
        Me.ck_ZI_ChanPatch_15.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_15.Text = "15"
        '
        'ck_ZI_ChanPatch_16
        '
        Me.ck_ZI_ChanPatch_16.Location = New System.Drawing.Point(409, 84)
        Me.ck_ZI_ChanPatch_16.Name = "ck_ZI_ChanPatch_16"
        Me.ck_ZI_ChanPatch_16.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_16.Text = "16"
        '
        'ck_ZI_ChanPatch_17
        '
        Me.ck_ZI_ChanPatch_17.Location = New System.Drawing.Point(10, 106)
        Me.ck_ZI_ChanPatch_17.Name = "ck_ZI_ChanPatch_17"
        Me.ck_ZI_ChanPatch_17.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_17.Text = "17"
        '
        'ck_ZI_ChanPatch_18
        '
        Me.ck_ZI_ChanPatch_18.Location = New System.Drawing.Point(67, 106)
        Me.ck_ZI_ChanPatch_18.Name = "ck_ZI_ChanPatch_18"
        Me.ck_ZI_ChanPatch_18.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_18.Text = "18"
        '
        'ck_ZI_ChanPatch_19
        '
        Me.ck_ZI_ChanPatch_19.Location = New System.Drawing.Point(124, 106)
        Me.ck_ZI_ChanPatch_19.Name = "ck_ZI_ChanPatch_19"
        Me.ck_ZI_ChanPatch_19.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_19.Text = "19"
        '
        'ck_ZI_ChanPatch_20
        '
        Me.ck_ZI_ChanPatch_20.Location = New System.Drawing.Point(181, 106)
        Me.ck_ZI_ChanPatch_20.Name = "ck_ZI_ChanPatch_20"
        Me.ck_ZI_ChanPatch_20.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_20.Text = "20"
        '
        'ck_ZI_ChanPatch_21
        '
        Me.ck_ZI_ChanPatch_21.Location = New System.Drawing.Point(238, 106)
        Me.ck_ZI_ChanPatch_21.Name = "ck_ZI_ChanPatch_21"
        Me.ck_ZI_ChanPatch_21.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_21.Text = "21"
        '
        'ck_ZI_ChanPatch_22
        '
        Me.ck_ZI_ChanPatch_22.Location = New System.Drawing.Point(295, 106)
        Me.ck_ZI_ChanPatch_22.Name = "ck_ZI_ChanPatch_22"
        Me.ck_ZI_ChanPatch_22.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_22.Text = "22"
        '
        'ck_ZI_ChanPatch_23
        '
        Me.ck_ZI_ChanPatch_23.Location = New System.Drawing.Point(352, 106)
        Me.ck_ZI_ChanPatch_23.Name = "ck_ZI_ChanPatch_23"
        Me.ck_ZI_ChanPatch_23.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_23.Text = "23"
        '
        'ck_ZI_ChanPatch_24
        '
        Me.ck_ZI_ChanPatch_24.Location = New System.Drawing.Point(409, 106)
        Me.ck_ZI_ChanPatch_24.Name = "ck_ZI_ChanPatch_24"
        Me.ck_ZI_ChanPatch_24.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_24.Text = "24"
        '
        'ck_ZI_ChanPatch_25
        '
        Me.ck_ZI_ChanPatch_25.Location = New System.Drawing.Point(10, 128)
        Me.ck_ZI_ChanPatch_25.Name = "ck_ZI_ChanPatch_25"
        Me.ck_ZI_ChanPatch_25.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_25.Text = "25"
        '
        'ck_ZI_ChanPatch_26
        '
        Me.ck_ZI_ChanPatch_26.Location = New System.Drawing.Point(67, 128)
        Me.ck_ZI_ChanPatch_26.Name = "ck_ZI_ChanPatch_26"
        Me.ck_ZI_ChanPatch_26.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_26.Text = "26"
        '
        'ck_ZI_ChanPatch_27
        '
        Me.ck_ZI_ChanPatch_27.Location = New System.Drawing.Point(124, 128)
        Me.ck_ZI_ChanPatch_27.Name = "ck_ZI_ChanPatch_27"
        Me.ck_ZI_ChanPatch_27.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_27.Text = "27"
        '
        'ck_ZI_ChanPatch_28
        '
        Me.ck_ZI_ChanPatch_28.Location = New System.Drawing.Point(181, 128)
        Me.ck_ZI_ChanPatch_28.Name = "ck_ZI_ChanPatch_28"
        Me.ck_ZI_ChanPatch_28.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_28.Text = "28"
        '
        'ck_ZI_ChanPatch_29
        '
        Me.ck_ZI_ChanPatch_29.Location = New System.Drawing.Point(238, 128)
        Me.ck_ZI_ChanPatch_29.Name = "ck_ZI_ChanPatch_29"
        Me.ck_ZI_ChanPatch_29.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_29.Text = "29"
        '
        'ck_ZI_ChanPatch_30
        '
        Me.ck_ZI_ChanPatch_30.Location = New System.Drawing.Point(295, 128)
        Me.ck_ZI_ChanPatch_30.Name = "ck_ZI_ChanPatch_30"
        Me.ck_ZI_ChanPatch_30.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_30.Text = "30"
        '
        'ck_ZI_ChanPatch_31
        '
        Me.ck_ZI_ChanPatch_31.Location = New System.Drawing.Point(352, 128)
        Me.ck_ZI_ChanPatch_31.Name = "ck_ZI_ChanPatch_31"
        Me.ck_ZI_ChanPatch_31.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_31.Text = "31"
        '
        'ck_ZI_ChanPatch_32
        '
        Me.ck_ZI_ChanPatch_32.Location = New System.Drawing.Point(409, 128)
        Me.ck_ZI_ChanPatch_32.Name = "ck_ZI_ChanPatch_32"
        Me.ck_ZI_ChanPatch_32.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_32.Text = "32"
        '
        'ck_ZI_ChanPatch_33
        '
        Me.ck_ZI_ChanPatch_33.Location = New System.Drawing.Point(10, 150)
        Me.ck_ZI_ChanPatch_33.Name = "ck_ZI_ChanPatch_33"
        Me.ck_ZI_ChanPatch_33.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_33.Text = "33"
        '
        'ck_ZI_ChanPatch_34
        '
        Me.ck_ZI_ChanPatch_34.Location = New System.Drawing.Point(67, 150)
        Me.ck_ZI_ChanPatch_34.Name = "ck_ZI_ChanPatch_34"
        Me.ck_ZI_ChanPatch_34.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_34.Text = "34"
        '
        'ck_ZI_ChanPatch_35
        '
        Me.ck_ZI_ChanPatch_35.Location = New System.Drawing.Point(124, 150)
        Me.ck_ZI_ChanPatch_35.Name = "ck_ZI_ChanPatch_35"
        Me.ck_ZI_ChanPatch_35.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_35.Text = "35"
        '
        'ck_ZI_ChanPatch_36
        '
        Me.ck_ZI_ChanPatch_36.Location = New System.Drawing.Point(181, 150)
        Me.ck_ZI_ChanPatch_36.Name = "ck_ZI_ChanPatch_36"
        Me.ck_ZI_ChanPatch_36.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_36.Text = "36"
        '
        'ck_ZI_ChanPatch_37
        '
        Me.ck_ZI_ChanPatch_37.Location = New System.Drawing.Point(238, 150)
        Me.ck_ZI_ChanPatch_37.Name = "ck_ZI_ChanPatch_37"
        Me.ck_ZI_ChanPatch_37.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_37.Text = "37"
        '
        'ck_ZI_ChanPatch_38
        '
        Me.ck_ZI_ChanPatch_38.Location = New System.Drawing.Point(295, 150)
        Me.ck_ZI_ChanPatch_38.Name = "ck_ZI_ChanPatch_38"
        Me.ck_ZI_ChanPatch_38.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_38.Text = "38"
        '
        'ck_ZI_ChanPatch_39
        '
        Me.ck_ZI_ChanPatch_39.Location = New System.Drawing.Point(352, 150)
        Me.ck_ZI_ChanPatch_39.Name = "ck_ZI_ChanPatch_39"
        Me.ck_ZI_ChanPatch_39.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_39.Text = "39"
        '
        'ck_ZI_ChanPatch_40
        '
        Me.ck_ZI_ChanPatch_40.Location = New System.Drawing.Point(409, 150)
        Me.ck_ZI_ChanPatch_40.Name = "ck_ZI_ChanPatch_40"
        Me.ck_ZI_ChanPatch_40.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_40.Text = "40"
        '
        'ck_ZI_ChanPatch_41
        '
        Me.ck_ZI_ChanPatch_41.Location = New System.Drawing.Point(10, 172)
        Me.ck_ZI_ChanPatch_41.Name = "ck_ZI_ChanPatch_41"
        Me.ck_ZI_ChanPatch_41.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_41.Text = "41"
        '
        'ck_ZI_ChanPatch_42
        '
        Me.ck_ZI_ChanPatch_42.Location = New System.Drawing.Point(67, 172)
        Me.ck_ZI_ChanPatch_42.Name = "ck_ZI_ChanPatch_42"
        Me.ck_ZI_ChanPatch_42.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_42.Text = "42"
        '
        'ck_ZI_ChanPatch_43
        '
        Me.ck_ZI_ChanPatch_43.Location = New System.Drawing.Point(124, 172)
        Me.ck_ZI_ChanPatch_43.Name = "ck_ZI_ChanPatch_43"
        Me.ck_ZI_ChanPatch_43.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_43.Text = "43"
        '
        'ck_ZI_ChanPatch_44
        '
        Me.ck_ZI_ChanPatch_44.Location = New System.Drawing.Point(181, 172)
        Me.ck_ZI_ChanPatch_44.Name = "ck_ZI_ChanPatch_44"
        Me.ck_ZI_ChanPatch_44.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_44.Text = "44"
        '
        'ck_ZI_ChanPatch_45
        '
        Me.ck_ZI_ChanPatch_45.Location = New System.Drawing.Point(238, 172)
        Me.ck_ZI_ChanPatch_45.Name = "ck_ZI_ChanPatch_45"
        Me.ck_ZI_ChanPatch_45.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_45.Text = "45"
        '
        'ck_ZI_ChanPatch_46
        '
        Me.ck_ZI_ChanPatch_46.Location = New System.Drawing.Point(295, 172)
        Me.ck_ZI_ChanPatch_46.Name = "ck_ZI_ChanPatch_46"
        Me.ck_ZI_ChanPatch_46.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_46.Text = "46"
        '
        'ck_ZI_ChanPatch_47
        '
        Me.ck_ZI_ChanPatch_47.Location = New System.Drawing.Point(352, 172)
        Me.ck_ZI_ChanPatch_47.Name = "ck_ZI_ChanPatch_47"
        Me.ck_ZI_ChanPatch_47.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_47.Text = "47"
        '
        'ck_ZI_ChanPatch_48
        '
        Me.ck_ZI_ChanPatch_48.Location = New System.Drawing.Point(409, 172)
        Me.ck_ZI_ChanPatch_48.Name = "ck_ZI_ChanPatch_48"
        Me.ck_ZI_ChanPatch_48.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_48.Text = "48"
        '
        'ck_ZI_ChanPatch_49
        '
        Me.ck_ZI_ChanPatch_49.Location = New System.Drawing.Point(10, 194)
        Me.ck_ZI_ChanPatch_49.Name = "ck_ZI_ChanPatch_49"
        Me.ck_ZI_ChanPatch_49.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_49.Text = "49"
        '
        'ck_ZI_ChanPatch_50
        '
        Me.ck_ZI_ChanPatch_50.Location = New System.Drawing.Point(67, 194)
        Me.ck_ZI_ChanPatch_50.Name = "ck_ZI_ChanPatch_50"
        Me.ck_ZI_ChanPatch_50.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_50.Text = "50"
        '
        'ck_ZI_ChanPatch_51
        '
        Me.ck_ZI_ChanPatch_51.Location = New System.Drawing.Point(124, 194)
        Me.ck_ZI_ChanPatch_51.Name = "ck_ZI_ChanPatch_51"
        Me.ck_ZI_ChanPatch_51.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_51.Text = "51"
        '
        'ck_ZI_ChanPatch_52
        '
        Me.ck_ZI_ChanPatch_52.Location = New System.Drawing.Point(181, 194)
        Me.ck_ZI_ChanPatch_52.Name = "ck_ZI_ChanPatch_52"
        Me.ck_ZI_ChanPatch_52.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_52.Text = "52"
        '
        'ck_ZI_ChanPatch_53
        '
        Me.ck_ZI_ChanPatch_53.Location = New System.Drawing.Point(238, 194)
        Me.ck_ZI_ChanPatch_53.Name = "ck_ZI_ChanPatch_53"
        Me.ck_ZI_ChanPatch_53.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_53.Text = "53"
        '
        'ck_ZI_ChanPatch_54
        '
        Me.ck_ZI_ChanPatch_54.Location = New System.Drawing.Point(295, 194)
        Me.ck_ZI_ChanPatch_54.Name = "ck_ZI_ChanPatch_54"
        Me.ck_ZI_ChanPatch_54.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_54.Text = "54"
        '
        'ck_ZI_ChanPatch_55
        '
        Me.ck_ZI_ChanPatch_55.Location = New System.Drawing.Point(352, 194)
        Me.ck_ZI_ChanPatch_55.Name = "ck_ZI_ChanPatch_55"
        Me.ck_ZI_ChanPatch_55.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_55.Text = "55"
        '
        'ck_ZI_ChanPatch_56
        '
        Me.ck_ZI_ChanPatch_56.Location = New System.Drawing.Point(409, 194)
        Me.ck_ZI_ChanPatch_56.Name = "ck_ZI_ChanPatch_56"
        Me.ck_ZI_ChanPatch_56.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_56.Text = "56"
        '
        'ck_ZI_ChanPatch_57
        '
        Me.ck_ZI_ChanPatch_57.Location = New System.Drawing.Point(10, 216)
        Me.ck_ZI_ChanPatch_57.Name = "ck_ZI_ChanPatch_57"
        Me.ck_ZI_ChanPatch_57.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_57.Text = "57"
        '
        'ck_ZI_ChanPatch_58
        '
        Me.ck_ZI_ChanPatch_58.Location = New System.Drawing.Point(67, 216)
        Me.ck_ZI_ChanPatch_58.Name = "ck_ZI_ChanPatch_58"
        Me.ck_ZI_ChanPatch_58.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_58.Text = "58"
        '
        'ck_ZI_ChanPatch_59
        '
        Me.ck_ZI_ChanPatch_59.Location = New System.Drawing.Point(124, 216)
        Me.ck_ZI_ChanPatch_59.Name = "ck_ZI_ChanPatch_59"
        Me.ck_ZI_ChanPatch_59.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_59.Text = "59"
        '
        'ck_ZI_ChanPatch_60
        '
        Me.ck_ZI_ChanPatch_60.Location = New System.Drawing.Point(181, 216)
        Me.ck_ZI_ChanPatch_60.Name = "ck_ZI_ChanPatch_60"
        Me.ck_ZI_ChanPatch_60.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_60.Text = "60"
        '
        'ck_ZI_ChanPatch_61
        '
        Me.ck_ZI_ChanPatch_61.Location = New System.Drawing.Point(238, 216)
        Me.ck_ZI_ChanPatch_61.Name = "ck_ZI_ChanPatch_61"
        Me.ck_ZI_ChanPatch_61.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_61.Text = "61"
        '
        'ck_ZI_ChanPatch_62
        '
        Me.ck_ZI_ChanPatch_62.Location = New System.Drawing.Point(295, 216)
        Me.ck_ZI_ChanPatch_62.Name = "ck_ZI_ChanPatch_62"
        Me.ck_ZI_ChanPatch_62.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_62.Text = "62"
        '
        'ck_ZI_ChanPatch_63
        '
        Me.ck_ZI_ChanPatch_63.Location = New System.Drawing.Point(352, 216)
        Me.ck_ZI_ChanPatch_63.Name = "ck_ZI_ChanPatch_63"
        Me.ck_ZI_ChanPatch_63.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_63.Text = "63"
        '
        'ck_ZI_ChanPatch_64
        '
        Me.ck_ZI_ChanPatch_64.Location = New System.Drawing.Point(409, 216)
        Me.ck_ZI_ChanPatch_64.Name = "ck_ZI_ChanPatch_64"
        Me.ck_ZI_ChanPatch_64.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_64.Text = "64"
        '
        'ck_ZI_ChanPatch_65
        '
        Me.ck_ZI_ChanPatch_65.Location = New System.Drawing.Point(10, 238)
        Me.ck_ZI_ChanPatch_65.Name = "ck_ZI_ChanPatch_65"
        Me.ck_ZI_ChanPatch_65.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_65.Text = "65"
        '
        'ck_ZI_ChanPatch_66
        '
        Me.ck_ZI_ChanPatch_66.Location = New System.Drawing.Point(67, 238)
        Me.ck_ZI_ChanPatch_66.Name = "ck_ZI_ChanPatch_66"
        Me.ck_ZI_ChanPatch_66.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_66.Text = "66"
        '
        'ck_ZI_ChanPatch_67
        '
        Me.ck_ZI_ChanPatch_67.Location = New System.Drawing.Point(124, 238)
        Me.ck_ZI_ChanPatch_67.Name = "ck_ZI_ChanPatch_67"
        Me.ck_ZI_ChanPatch_67.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_67.Text = "67"
        '
        'ck_ZI_ChanPatch_68
        '
        Me.ck_ZI_ChanPatch_68.Location = New System.Drawing.Point(181, 238)
        Me.ck_ZI_ChanPatch_68.Name = "ck_ZI_ChanPatch_68"
        Me.ck_ZI_ChanPatch_68.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_68.Text = "68"
        '
        'ck_ZI_ChanPatch_69
        '
        Me.ck_ZI_ChanPatch_69.Location = New System.Drawing.Point(238, 238)
        Me.ck_ZI_ChanPatch_69.Name = "ck_ZI_ChanPatch_69"
        Me.ck_ZI_ChanPatch_69.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_69.Text = "69"
        '
        'ck_ZI_ChanPatch_70
        '
        Me.ck_ZI_ChanPatch_70.Location = New System.Drawing.Point(295, 238)
        Me.ck_ZI_ChanPatch_70.Name = "ck_ZI_ChanPatch_70"
        Me.ck_ZI_ChanPatch_70.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_70.Text = "70"
        '
        'ck_ZI_ChanPatch_71
        '
        Me.ck_ZI_ChanPatch_71.Location = New System.Drawing.Point(352, 238)
        Me.ck_ZI_ChanPatch_71.Name = "ck_ZI_ChanPatch_71"
        Me.ck_ZI_ChanPatch_71.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_71.Text = "71"
        '
        'ck_ZI_ChanPatch_72
        '
        Me.ck_ZI_ChanPatch_72.Location = New System.Drawing.Point(409, 238)
        Me.ck_ZI_ChanPatch_72.Name = "ck_ZI_ChanPatch_72"
        Me.ck_ZI_ChanPatch_72.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_72.Text = "72"
        '
        'ck_ZI_ChanPatch_73
        '
        Me.ck_ZI_ChanPatch_73.Location = New System.Drawing.Point(10, 260)
        Me.ck_ZI_ChanPatch_73.Name = "ck_ZI_ChanPatch_73"
        Me.ck_ZI_ChanPatch_73.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_73.Text = "73"
        '
        'ck_ZI_ChanPatch_74
        '
        Me.ck_ZI_ChanPatch_74.Location = New System.Drawing.Point(67, 260)
        Me.ck_ZI_ChanPatch_74.Name = "ck_ZI_ChanPatch_74"
        Me.ck_ZI_ChanPatch_74.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_74.Text = "74"
        '
        'ck_ZI_ChanPatch_75
        '
        Me.ck_ZI_ChanPatch_75.Location = New System.Drawing.Point(124, 260)
        Me.ck_ZI_ChanPatch_75.Name = "ck_ZI_ChanPatch_75"
        Me.ck_ZI_ChanPatch_75.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_75.Text = "75"
        '
        'ck_ZI_ChanPatch_76
        '
        Me.ck_ZI_ChanPatch_76.Location = New System.Drawing.Point(181, 260)
        Me.ck_ZI_ChanPatch_76.Name = "ck_ZI_ChanPatch_76"
        Me.ck_ZI_ChanPatch_76.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_76.Text = "76"
        '
        'ck_ZI_ChanPatch_77
        '
        Me.ck_ZI_ChanPatch_77.Location = New System.Drawing.Point(238, 260)
        Me.ck_ZI_ChanPatch_77.Name = "ck_ZI_ChanPatch_77"
        Me.ck_ZI_ChanPatch_77.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_77.Text = "77"
        '
        'ck_ZI_ChanPatch_78
        '
        Me.ck_ZI_ChanPatch_78.Location = New System.Drawing.Point(295, 260)
        Me.ck_ZI_ChanPatch_78.Name = "ck_ZI_ChanPatch_78"
        Me.ck_ZI_ChanPatch_78.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_78.Text = "78"
        '
        'ck_ZI_ChanPatch_79
        '
        Me.ck_ZI_ChanPatch_79.Location = New System.Drawing.Point(352, 260)
        Me.ck_ZI_ChanPatch_79.Name = "ck_ZI_ChanPatch_79"
        Me.ck_ZI_ChanPatch_79.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_79.Text = "79"
        '
        'ck_ZI_ChanPatch_80
        '
        Me.ck_ZI_ChanPatch_80.Location = New System.Drawing.Point(409, 260)
        Me.ck_ZI_ChanPatch_80.Name = "ck_ZI_ChanPatch_80"
        Me.ck_ZI_ChanPatch_80.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_80.Text = "80"
        '
        'ck_ZI_ChanPatch_81
        '
        Me.ck_ZI_ChanPatch_81.Location = New System.Drawing.Point(10, 282)
        Me.ck_ZI_ChanPatch_81.Name = "ck_ZI_ChanPatch_81"
        Me.ck_ZI_ChanPatch_81.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_81.Text = "81"
        '
        'ck_ZI_ChanPatch_82
        '
        Me.ck_ZI_ChanPatch_82.Location = New System.Drawing.Point(67, 282)
        Me.ck_ZI_ChanPatch_82.Name = "ck_ZI_ChanPatch_82"
        Me.ck_ZI_ChanPatch_82.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_82.Text = "82"
        '
        'ck_ZI_ChanPatch_83
        '
        Me.ck_ZI_ChanPatch_83.Location = New System.Drawing.Point(124, 282)
        Me.ck_ZI_ChanPatch_83.Name = "ck_ZI_ChanPatch_83"
        Me.ck_ZI_ChanPatch_83.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_83.Text = "83"
        '
        'ck_ZI_ChanPatch_84
        '
        Me.ck_ZI_ChanPatch_84.Location = New System.Drawing.Point(181, 282)
        Me.ck_ZI_ChanPatch_84.Name = "ck_ZI_ChanPatch_84"
        Me.ck_ZI_ChanPatch_84.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_84.Text = "84"
        '
        'ck_ZI_ChanPatch_85
        '
        Me.ck_ZI_ChanPatch_85.Location = New System.Drawing.Point(238, 282)
        Me.ck_ZI_ChanPatch_85.Name = "ck_ZI_ChanPatch_85"
        Me.ck_ZI_ChanPatch_85.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_85.Text = "85"
        '
        'ck_ZI_ChanPatch_86
        '
        Me.ck_ZI_ChanPatch_86.Location = New System.Drawing.Point(295, 282)
        Me.ck_ZI_ChanPatch_86.Name = "ck_ZI_ChanPatch_86"
        Me.ck_ZI_ChanPatch_86.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_86.Text = "86"
        '
        'ck_ZI_ChanPatch_87
        '
        Me.ck_ZI_ChanPatch_87.Location = New System.Drawing.Point(352, 282)
        Me.ck_ZI_ChanPatch_87.Name = "ck_ZI_ChanPatch_87"
        Me.ck_ZI_ChanPatch_87.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_87.Text = "87"
        '
        'ck_ZI_ChanPatch_88
        '
        Me.ck_ZI_ChanPatch_88.Location = New System.Drawing.Point(409, 282)
        Me.ck_ZI_ChanPatch_88.Name = "ck_ZI_ChanPatch_88"
        Me.ck_ZI_ChanPatch_88.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_88.Text = "88"
        '
        'ck_ZI_ChanPatch_89
        '
        Me.ck_ZI_ChanPatch_89.Location = New System.Drawing.Point(10, 304)
        Me.ck_ZI_ChanPatch_89.Name = "ck_ZI_ChanPatch_89"
        Me.ck_ZI_ChanPatch_89.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_89.Text = "89"
        '
        'ck_ZI_ChanPatch_90
        '
        Me.ck_ZI_ChanPatch_90.Location = New System.Drawing.Point(67, 304)
        Me.ck_ZI_ChanPatch_90.Name = "ck_ZI_ChanPatch_90"
        Me.ck_ZI_ChanPatch_90.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_90.Text = "90"
        '
        'ck_ZI_ChanPatch_91
        '
        Me.ck_ZI_ChanPatch_91.Location = New System.Drawing.Point(124, 304)
        Me.ck_ZI_ChanPatch_91.Name = "ck_ZI_ChanPatch_91"
        Me.ck_ZI_ChanPatch_91.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_91.Text = "91"
        '
        'ck_ZI_ChanPatch_92
        '
        Me.ck_ZI_ChanPatch_92.Location = New System.Drawing.Point(181, 304)
        Me.ck_ZI_ChanPatch_92.Name = "ck_ZI_ChanPatch_92"
        Me.ck_ZI_ChanPatch_92.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_92.Text = "92"
        '
        'ck_ZI_ChanPatch_93
        '
        Me.ck_ZI_ChanPatch_93.Location = New System.Drawing.Point(238, 304)
        Me.ck_ZI_ChanPatch_93.Name = "ck_ZI_ChanPatch_93"
        Me.ck_ZI_ChanPatch_93.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_93.Text = "93"
        '
        'ck_ZI_ChanPatch_94
        '
        Me.ck_ZI_ChanPatch_94.Location = New System.Drawing.Point(295, 304)
        Me.ck_ZI_ChanPatch_94.Name = "ck_ZI_ChanPatch_94"
        Me.ck_ZI_ChanPatch_94.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_94.Text = "94"
        '
        'ck_ZI_ChanPatch_95
        '
        Me.ck_ZI_ChanPatch_95.Location = New System.Drawing.Point(352, 304)
        Me.ck_ZI_ChanPatch_95.Name = "ck_ZI_ChanPatch_95"
        Me.ck_ZI_ChanPatch_95.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_95.Text = "95"
        '
        'ck_ZI_ChanPatch_96
        '
        Me.ck_ZI_ChanPatch_96.Location = New System.Drawing.Point(409, 304)
        Me.ck_ZI_ChanPatch_96.Name = "ck_ZI_ChanPatch_96"
        Me.ck_ZI_ChanPatch_96.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_96.Text = "96"
        '
        'ck_ZI_ChanPatch_97
        '
        Me.ck_ZI_ChanPatch_97.Location = New System.Drawing.Point(10, 326)
        Me.ck_ZI_ChanPatch_97.Name = "ck_ZI_ChanPatch_97"
        Me.ck_ZI_ChanPatch_97.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_97.Text = "97"
        '
        'ck_ZI_ChanPatch_98
        '
        Me.ck_ZI_ChanPatch_98.Location = New System.Drawing.Point(67, 326)
        Me.ck_ZI_ChanPatch_98.Name = "ck_ZI_ChanPatch_98"
        Me.ck_ZI_ChanPatch_98.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_98.Text = "98"
        '
        'ck_ZI_ChanPatch_99
        '
        Me.ck_ZI_ChanPatch_99.Location = New System.Drawing.Point(124, 326)
        Me.ck_ZI_ChanPatch_99.Name = "ck_ZI_ChanPatch_99"
        Me.ck_ZI_ChanPatch_99.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_99.Text = "99"
        '
        'ck_ZI_ChanPatch_100
        '
        Me.ck_ZI_ChanPatch_100.Location = New System.Drawing.Point(181, 326)
        Me.ck_ZI_ChanPatch_100.Name = "ck_ZI_ChanPatch_100"
        Me.ck_ZI_ChanPatch_100.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_100.Text = "100"
        '
        'ck_ZI_ChanPatch_101
        '
        Me.ck_ZI_ChanPatch_101.Location = New System.Drawing.Point(238, 326)
        Me.ck_ZI_ChanPatch_101.Name = "ck_ZI_ChanPatch_101"
        Me.ck_ZI_ChanPatch_101.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_101.Text = "101"
        '
        'ck_ZI_ChanPatch_102
        '
        Me.ck_ZI_ChanPatch_102.Location = New System.Drawing.Point(295, 326)
        Me.ck_ZI_ChanPatch_102.Name = "ck_ZI_ChanPatch_102"
        Me.ck_ZI_ChanPatch_102.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_102.Text = "102"
        '
        'ck_ZI_ChanPatch_103
        '
        Me.ck_ZI_ChanPatch_103.Location = New System.Drawing.Point(352, 326)
        Me.ck_ZI_ChanPatch_103.Name = "ck_ZI_ChanPatch_103"
        Me.ck_ZI_ChanPatch_103.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_103.Text = "103"
        '
        'ck_ZI_ChanPatch_104
        '
        Me.ck_ZI_ChanPatch_104.Location = New System.Drawing.Point(409, 326)
        Me.ck_ZI_ChanPatch_104.Name = "ck_ZI_ChanPatch_104"
        Me.ck_ZI_ChanPatch_104.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_104.Text = "104"
        '
        'ck_ZI_ChanPatch_105
        '
        Me.ck_ZI_ChanPatch_105.Location = New System.Drawing.Point(10, 348)
        Me.ck_ZI_ChanPatch_105.Name = "ck_ZI_ChanPatch_105"
        Me.ck_ZI_ChanPatch_105.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_105.Text = "105"
        '
        'ck_ZI_ChanPatch_106
        '
        Me.ck_ZI_ChanPatch_106.Location = New System.Drawing.Point(67, 348)
        Me.ck_ZI_ChanPatch_106.Name = "ck_ZI_ChanPatch_106"
        Me.ck_ZI_ChanPatch_106.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_106.Text = "106"
        '
        'ck_ZI_ChanPatch_107
        '
        Me.ck_ZI_ChanPatch_107.Location = New System.Drawing.Point(124, 348)
        Me.ck_ZI_ChanPatch_107.Name = "ck_ZI_ChanPatch_107"
        Me.ck_ZI_ChanPatch_107.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_107.Text = "107"
        '
        'ck_ZI_ChanPatch_108
        '
        Me.ck_ZI_ChanPatch_108.Location = New System.Drawing.Point(181, 348)
        Me.ck_ZI_ChanPatch_108.Name = "ck_ZI_ChanPatch_108"
        Me.ck_ZI_ChanPatch_108.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_108.Text = "108"
        '
        'ck_ZI_ChanPatch_109
        '
        Me.ck_ZI_ChanPatch_109.Location = New System.Drawing.Point(238, 348)
        Me.ck_ZI_ChanPatch_109.Name = "ck_ZI_ChanPatch_109"
        Me.ck_ZI_ChanPatch_109.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_109.Text = "109"
        '
        'ck_ZI_ChanPatch_110
        '
        Me.ck_ZI_ChanPatch_110.Location = New System.Drawing.Point(295, 348)
        Me.ck_ZI_ChanPatch_110.Name = "ck_ZI_ChanPatch_110"
        Me.ck_ZI_ChanPatch_110.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_110.Text = "110"
        '
        'ck_ZI_ChanPatch_111
        '
        Me.ck_ZI_ChanPatch_111.Location = New System.Drawing.Point(352, 348)
        Me.ck_ZI_ChanPatch_111.Name = "ck_ZI_ChanPatch_111"
        Me.ck_ZI_ChanPatch_111.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_111.Text = "111"
        '
        'ck_ZI_ChanPatch_112
        '
        Me.ck_ZI_ChanPatch_112.Location = New System.Drawing.Point(409, 348)
        Me.ck_ZI_ChanPatch_112.Name = "ck_ZI_ChanPatch_112"
        Me.ck_ZI_ChanPatch_112.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_112.Text = "112"
        '
        'ck_ZI_ChanPatch_113
        '
        Me.ck_ZI_ChanPatch_113.Location = New System.Drawing.Point(10, 370)
        Me.ck_ZI_ChanPatch_113.Name = "ck_ZI_ChanPatch_113"
        Me.ck_ZI_ChanPatch_113.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_113.Text = "113"
        '
        'ck_ZI_ChanPatch_114
        '
        Me.ck_ZI_ChanPatch_114.Location = New System.Drawing.Point(67, 370)
        Me.ck_ZI_ChanPatch_114.Name = "ck_ZI_ChanPatch_114"
        Me.ck_ZI_ChanPatch_114.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_114.Text = "114"
        '
        'ck_ZI_ChanPatch_115
        '
        Me.ck_ZI_ChanPatch_115.Location = New System.Drawing.Point(124, 370)
        Me.ck_ZI_ChanPatch_115.Name = "ck_ZI_ChanPatch_115"
        Me.ck_ZI_ChanPatch_115.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_115.Text = "115"
        '
        'ck_ZI_ChanPatch_116
        '
        Me.ck_ZI_ChanPatch_116.Location = New System.Drawing.Point(181, 370)
        Me.ck_ZI_ChanPatch_116.Name = "ck_ZI_ChanPatch_116"
        Me.ck_ZI_ChanPatch_116.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_116.Text = "116"
        '
        'ck_ZI_ChanPatch_117
        '
        Me.ck_ZI_ChanPatch_117.Location = New System.Drawing.Point(238, 370)
        Me.ck_ZI_ChanPatch_117.Name = "ck_ZI_ChanPatch_117"
        Me.ck_ZI_ChanPatch_117.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_117.Text = "117"
        '
        'ck_ZI_ChanPatch_118
        '
        Me.ck_ZI_ChanPatch_118.Location = New System.Drawing.Point(295, 370)
        Me.ck_ZI_ChanPatch_118.Name = "ck_ZI_ChanPatch_118"
        Me.ck_ZI_ChanPatch_118.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_118.Text = "118"
        '
        'ck_ZI_ChanPatch_119
        '
        Me.ck_ZI_ChanPatch_119.Location = New System.Drawing.Point(352, 370)
        Me.ck_ZI_ChanPatch_119.Name = "ck_ZI_ChanPatch_119"
        Me.ck_ZI_ChanPatch_119.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_119.Text = "119"
        '
        'ck_ZI_ChanPatch_120
        '
        Me.ck_ZI_ChanPatch_120.Location = New System.Drawing.Point(409, 370)
        Me.ck_ZI_ChanPatch_120.Name = "ck_ZI_ChanPatch_120"
        Me.ck_ZI_ChanPatch_120.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_120.Text = "120"
        '
        'ck_ZI_ChanPatch_121
        '
        Me.ck_ZI_ChanPatch_121.Location = New System.Drawing.Point(10, 392)
        Me.ck_ZI_ChanPatch_121.Name = "ck_ZI_ChanPatch_121"
        Me.ck_ZI_ChanPatch_121.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_121.Text = "121"
        '
        'ck_ZI_ChanPatch_122
        '
        Me.ck_ZI_ChanPatch_122.Location = New System.Drawing.Point(67, 392)
        Me.ck_ZI_ChanPatch_122.Name = "ck_ZI_ChanPatch_122"
        Me.ck_ZI_ChanPatch_122.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_122.Text = "122"
        '
        'ck_ZI_ChanPatch_123
        '
        Me.ck_ZI_ChanPatch_123.Location = New System.Drawing.Point(124, 392)
        Me.ck_ZI_ChanPatch_123.Name = "ck_ZI_ChanPatch_123"
        Me.ck_ZI_ChanPatch_123.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_123.Text = "123"
        '
        'ck_ZI_ChanPatch_124
        '
        Me.ck_ZI_ChanPatch_124.Location = New System.Drawing.Point(181, 392)
        Me.ck_ZI_ChanPatch_124.Name = "ck_ZI_ChanPatch_124"
        Me.ck_ZI_ChanPatch_124.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_124.Text = "124"
        '
        'ck_ZI_ChanPatch_125
        '
        Me.ck_ZI_ChanPatch_125.Location = New System.Drawing.Point(238, 392)
        Me.ck_ZI_ChanPatch_125.Name = "ck_ZI_ChanPatch_125"
        Me.ck_ZI_ChanPatch_125.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_125.Text = "125"
        '
        'ck_ZI_ChanPatch_126
        '
        Me.ck_ZI_ChanPatch_126.Location = New System.Drawing.Point(295, 392)
        Me.ck_ZI_ChanPatch_126.Name = "ck_ZI_ChanPatch_126"
        Me.ck_ZI_ChanPatch_126.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_126.Text = "126"
        '
        'ck_ZI_ChanPatch_127
        '
        Me.ck_ZI_ChanPatch_127.Location = New System.Drawing.Point(352, 392)
        Me.ck_ZI_ChanPatch_127.Name = "ck_ZI_ChanPatch_127"
        Me.ck_ZI_ChanPatch_127.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_127.Text = "127"
        '
        'ck_ZI_ChanPatch_128
        '
        Me.ck_ZI_ChanPatch_128.Location = New System.Drawing.Point(409, 392)
        Me.ck_ZI_ChanPatch_128.Name = "ck_ZI_ChanPatch_128"
        Me.ck_ZI_ChanPatch_128.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_128.Text = "128"
        '
        'ck_ZI_ChanPatch_129
        '
        Me.ck_ZI_ChanPatch_129.Location = New System.Drawing.Point(10, 414)
        Me.ck_ZI_ChanPatch_129.Name = "ck_ZI_ChanPatch_129"
        Me.ck_ZI_ChanPatch_129.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_129.Text = "129"
        '
        'ck_ZI_ChanPatch_130
        '
        Me.ck_ZI_ChanPatch_130.Location = New System.Drawing.Point(67, 414)
        Me.ck_ZI_ChanPatch_130.Name = "ck_ZI_ChanPatch_130"
        Me.ck_ZI_ChanPatch_130.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_130.Text = "130"
        '
        'ck_ZI_ChanPatch_131
        '
        Me.ck_ZI_ChanPatch_131.Location = New System.Drawing.Point(124, 414)
        Me.ck_ZI_ChanPatch_131.Name = "ck_ZI_ChanPatch_131"
        Me.ck_ZI_ChanPatch_131.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_131.Text = "131"
        '
        'ck_ZI_ChanPatch_132
        '
        Me.ck_ZI_ChanPatch_132.Location = New System.Drawing.Point(181, 414)
        Me.ck_ZI_ChanPatch_132.Name = "ck_ZI_ChanPatch_132"
        Me.ck_ZI_ChanPatch_132.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_132.Text = "132"
        '
        'ck_ZI_ChanPatch_133
        '
        Me.ck_ZI_ChanPatch_133.Location = New System.Drawing.Point(238, 414)
        Me.ck_ZI_ChanPatch_133.Name = "ck_ZI_ChanPatch_133"
        Me.ck_ZI_ChanPatch_133.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_133.Text = "133"
        '
        'ck_ZI_ChanPatch_134
        '
        Me.ck_ZI_ChanPatch_134.Location = New System.Drawing.Point(295, 414)
        Me.ck_ZI_ChanPatch_134.Name = "ck_ZI_ChanPatch_134"
        Me.ck_ZI_ChanPatch_134.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_134.Text = "134"
        '
        'ck_ZI_ChanPatch_135
        '
        Me.ck_ZI_ChanPatch_135.Location = New System.Drawing.Point(352, 414)
        Me.ck_ZI_ChanPatch_135.Name = "ck_ZI_ChanPatch_135"
        Me.ck_ZI_ChanPatch_135.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_135.Text = "135"
        '
        'ck_ZI_ChanPatch_136
        '
        Me.ck_ZI_ChanPatch_136.Location = New System.Drawing.Point(409, 414)
        Me.ck_ZI_ChanPatch_136.Name = "ck_ZI_ChanPatch_136"
        Me.ck_ZI_ChanPatch_136.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_136.Text = "136"
        '
        'ck_ZI_ChanPatch_137
        '
        Me.ck_ZI_ChanPatch_137.Location = New System.Drawing.Point(10, 436)
        Me.ck_ZI_ChanPatch_137.Name = "ck_ZI_ChanPatch_137"
        Me.ck_ZI_ChanPatch_137.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_137.Text = "137"
        '
        'ck_ZI_ChanPatch_138
        '
        Me.ck_ZI_ChanPatch_138.Location = New System.Drawing.Point(67, 436)
        Me.ck_ZI_ChanPatch_138.Name = "ck_ZI_ChanPatch_138"
        Me.ck_ZI_ChanPatch_138.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_138.Text = "138"
        '
        'ck_ZI_ChanPatch_139
        '
        Me.ck_ZI_ChanPatch_139.Location = New System.Drawing.Point(124, 436)
        Me.ck_ZI_ChanPatch_139.Name = "ck_ZI_ChanPatch_139"
        Me.ck_ZI_ChanPatch_139.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_139.Text = "139"
        '
        'ck_ZI_ChanPatch_140
        '
        Me.ck_ZI_ChanPatch_140.Location = New System.Drawing.Point(181, 436)
        Me.ck_ZI_ChanPatch_140.Name = "ck_ZI_ChanPatch_140"
        Me.ck_ZI_ChanPatch_140.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_140.Text = "140"
        '
        'ck_ZI_ChanPatch_141
        '
        Me.ck_ZI_ChanPatch_141.Location = New System.Drawing.Point(238, 436)
        Me.ck_ZI_ChanPatch_141.Name = "ck_ZI_ChanPatch_141"
        Me.ck_ZI_ChanPatch_141.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_141.Text = "141"
        '
        'ck_ZI_ChanPatch_142
        '
        Me.ck_ZI_ChanPatch_142.Location = New System.Drawing.Point(295, 436)
        Me.ck_ZI_ChanPatch_142.Name = "ck_ZI_ChanPatch_142"
        Me.ck_ZI_ChanPatch_142.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_142.Text = "142"
        '
        'ck_ZI_ChanPatch_143
        '
        Me.ck_ZI_ChanPatch_143.Location = New System.Drawing.Point(352, 436)
        Me.ck_ZI_ChanPatch_143.Name = "ck_ZI_ChanPatch_143"
        Me.ck_ZI_ChanPatch_143.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_143.Text = "143"
        '
        'ck_ZI_ChanPatch_144
        '
        Me.ck_ZI_ChanPatch_144.Location = New System.Drawing.Point(409, 436)
        Me.ck_ZI_ChanPatch_144.Name = "ck_ZI_ChanPatch_144"
        Me.ck_ZI_ChanPatch_144.Size = New System.Drawing.Size(55, 20)
        Me.ck_ZI_ChanPatch_144.Text = "144"
        '
        'chk_ZI_PatchSequential
        '
        Me.chk_ZI_PatchSequential.AutoSize = True
        Me.chk_ZI_PatchSequential.Location = New System.Drawing.Point(10, 470)
        Me.chk_ZI_PatchSequential.Name = "chk_ZI_PatchSequential"
        Me.chk_ZI_PatchSequential.Size = New System.Drawing.Size(117, 17)
        Me.chk_ZI_PatchSequential.Text = "Patch Sequential"
        '
        'chk_ZI_ClearAllPatch
        '
        Me.chk_ZI_ClearAllPatch.AutoSize = True
        Me.chk_ZI_ClearAllPatch.Location = New System.Drawing.Point(170, 470)
        Me.chk_ZI_ClearAllPatch.Name = "chk_ZI_ClearAllPatch"
        Me.chk_ZI_ClearAllPatch.Size = New System.Drawing.Size(123, 17)
        Me.chk_ZI_ClearAllPatch.Text = "Clear All Patches"
        '
        'gb_ZI_SceneNames
        '
        Me.gb_ZI_SceneNames.Controls.Add(Me.Label57)
        Me.gb_ZI_SceneNames.Controls.Add(Me.rb_ZI_5Scene)
        Me.gb_ZI_SceneNames.Controls.Add(Me.rb_ZI_9Scene)
        Me.gb_ZI_SceneNames.Controls.Add(Me.rb_ZI_20Scene)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene01)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_01)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene02)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_02)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene03)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_03)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene04)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_04)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene05)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_05)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene06)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_06)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene07)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_07)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene08)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_08)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene09)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_09)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene10)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_10)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene11)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_11)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene12)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_12)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene13)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_13)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene14)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_14)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene15)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_15)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene16)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_16)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene17)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_17)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene18)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_18)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene19)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_19)
        Me.gb_ZI_SceneNames.Controls.Add(Me.lbl_ZI_Scene20)
        Me.gb_ZI_SceneNames.Controls.Add(Me.tb_ZI_SceneName_20)
        Me.gb_ZI_SceneNames.Location = New System.Drawing.Point(263, 100)
        Me.gb_ZI_SceneNames.Name = "gb_ZI_SceneNames"
        Me.gb_ZI_SceneNames.Size = New System.Drawing.Size(477, 602)
        Me.gb_ZI_SceneNames.TabStop = False
        Me.gb_ZI_SceneNames.Text = "Scene Names"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(10, 22)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(111, 13)
        Me.Label57.Text = "Number Of Scenes :"
        '
        'rb_ZI_5Scene
        '
        Me.rb_ZI_5Scene.AutoSize = True
        Me.rb_ZI_5Scene.Location = New System.Drawing.Point(130, 20)
        Me.rb_ZI_5Scene.Name = "rb_ZI_5Scene"
        Me.rb_ZI_5Scene.Size = New System.Drawing.Size(27, 17)
        Me.rb_ZI_5Scene.Text = "5"
        '
        'rb_ZI_9Scene
        '
        Me.rb_ZI_9Scene.AutoSize = True
        Me.rb_ZI_9Scene.Location = New System.Drawing.Point(180, 20)
        Me.rb_ZI_9Scene.Name = "rb_ZI_9Scene"
        Me.rb_ZI_9Scene.Size = New System.Drawing.Size(27, 17)
        Me.rb_ZI_9Scene.Text = "9"
        '
        'rb_ZI_20Scene
        '
        Me.rb_ZI_20Scene.AutoSize = True
        Me.rb_ZI_20Scene.Location = New System.Drawing.Point(230, 20)
        Me.rb_ZI_20Scene.Name = "rb_ZI_20Scene"
        Me.rb_ZI_20Scene.Size = New System.Drawing.Size(33, 17)
        Me.rb_ZI_20Scene.Text = "20"
        '
        'lbl_ZI_Scene01
        '
        Me.lbl_ZI_Scene01.AutoSize = True
        Me.lbl_ZI_Scene01.Location = New System.Drawing.Point(10, 53)
        Me.lbl_ZI_Scene01.Name = "lbl_ZI_Scene01"
        Me.lbl_ZI_Scene01.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene01.Text = "S-01"
        '
        'tb_ZI_SceneName_01
        '
        Me.tb_ZI_SceneName_01.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_01.Location = New System.Drawing.Point(60, 50)
        Me.tb_ZI_SceneName_01.MaxLength = 14
        Me.tb_ZI_SceneName_01.Name = "tb_ZI_SceneName_01"
        Me.tb_ZI_SceneName_01.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene02
        '
        Me.lbl_ZI_Scene02.AutoSize = True
        Me.lbl_ZI_Scene02.Location = New System.Drawing.Point(10, 79)
        Me.lbl_ZI_Scene02.Name = "lbl_ZI_Scene02"
        Me.lbl_ZI_Scene02.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene02.Text = "S-02"
        '
        'tb_ZI_SceneName_02
        '
        Me.tb_ZI_SceneName_02.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_02.Location = New System.Drawing.Point(60, 76)
        Me.tb_ZI_SceneName_02.MaxLength = 14
        Me.tb_ZI_SceneName_02.Name = "tb_ZI_SceneName_02"
        Me.tb_ZI_SceneName_02.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene03
        '
        Me.lbl_ZI_Scene03.AutoSize = True
        Me.lbl_ZI_Scene03.Location = New System.Drawing.Point(10, 105)
        Me.lbl_ZI_Scene03.Name = "lbl_ZI_Scene03"
        Me.lbl_ZI_Scene03.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene03.Text = "S-03"
        '
        'tb_ZI_SceneName_03
        '
        Me.tb_ZI_SceneName_03.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_03.Location = New System.Drawing.Point(60, 102)
        Me.tb_ZI_SceneName_03.MaxLength = 14
        Me.tb_ZI_SceneName_03.Name = "tb_ZI_SceneName_03"
        Me.tb_ZI_SceneName_03.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene04
        '
        Me.lbl_ZI_Scene04.AutoSize = True
        Me.lbl_ZI_Scene04.Location = New System.Drawing.Point(10, 131)
        Me.lbl_ZI_Scene04.Name = "lbl_ZI_Scene04"
        Me.lbl_ZI_Scene04.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene04.Text = "S-04"
        '
        'tb_ZI_SceneName_04
        '
        Me.tb_ZI_SceneName_04.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_04.Location = New System.Drawing.Point(60, 128)
        Me.tb_ZI_SceneName_04.MaxLength = 14
        Me.tb_ZI_SceneName_04.Name = "tb_ZI_SceneName_04"
        Me.tb_ZI_SceneName_04.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene05
        '
        Me.lbl_ZI_Scene05.AutoSize = True
        Me.lbl_ZI_Scene05.Location = New System.Drawing.Point(10, 157)
        Me.lbl_ZI_Scene05.Name = "lbl_ZI_Scene05"
        Me.lbl_ZI_Scene05.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene05.Text = "S-05"
        '
        'tb_ZI_SceneName_05
        '
        Me.tb_ZI_SceneName_05.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_05.Location = New System.Drawing.Point(60, 154)
        Me.tb_ZI_SceneName_05.MaxLength = 14
        Me.tb_ZI_SceneName_05.Name = "tb_ZI_SceneName_05"
        Me.tb_ZI_SceneName_05.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene06
        '
        Me.lbl_ZI_Scene06.AutoSize = True
        Me.lbl_ZI_Scene06.Location = New System.Drawing.Point(10, 183)
        Me.lbl_ZI_Scene06.Name = "lbl_ZI_Scene06"
        Me.lbl_ZI_Scene06.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene06.Text = "S-06"
        '
        'tb_ZI_SceneName_06
        '
        Me.tb_ZI_SceneName_06.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_06.Location = New System.Drawing.Point(60, 180)
        Me.tb_ZI_SceneName_06.MaxLength = 14
        Me.tb_ZI_SceneName_06.Name = "tb_ZI_SceneName_06"
        Me.tb_ZI_SceneName_06.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene07
        '
        Me.lbl_ZI_Scene07.AutoSize = True
        Me.lbl_ZI_Scene07.Location = New System.Drawing.Point(10, 209)
        Me.lbl_ZI_Scene07.Name = "lbl_ZI_Scene07"
        Me.lbl_ZI_Scene07.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene07.Text = "S-07"
        '
        'tb_ZI_SceneName_07
        '
        Me.tb_ZI_SceneName_07.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_07.Location = New System.Drawing.Point(60, 206)
        Me.tb_ZI_SceneName_07.MaxLength = 14
        Me.tb_ZI_SceneName_07.Name = "tb_ZI_SceneName_07"
        Me.tb_ZI_SceneName_07.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene08
        '
        Me.lbl_ZI_Scene08.AutoSize = True
        Me.lbl_ZI_Scene08.Location = New System.Drawing.Point(10, 235)
        Me.lbl_ZI_Scene08.Name = "lbl_ZI_Scene08"
        Me.lbl_ZI_Scene08.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene08.Text = "S-08"
        '
        'tb_ZI_SceneName_08
        '
        Me.tb_ZI_SceneName_08.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_08.Location = New System.Drawing.Point(60, 232)
        Me.tb_ZI_SceneName_08.MaxLength = 14
        Me.tb_ZI_SceneName_08.Name = "tb_ZI_SceneName_08"
        Me.tb_ZI_SceneName_08.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene09
        '
        Me.lbl_ZI_Scene09.AutoSize = True
        Me.lbl_ZI_Scene09.Location = New System.Drawing.Point(10, 261)
        Me.lbl_ZI_Scene09.Name = "lbl_ZI_Scene09"
        Me.lbl_ZI_Scene09.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene09.Text = "S-09"
        '
        'tb_ZI_SceneName_09
        '
        Me.tb_ZI_SceneName_09.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_09.Location = New System.Drawing.Point(60, 258)
        Me.tb_ZI_SceneName_09.MaxLength = 14
        Me.tb_ZI_SceneName_09.Name = "tb_ZI_SceneName_09"
        Me.tb_ZI_SceneName_09.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene10
        '
        Me.lbl_ZI_Scene10.AutoSize = True
        Me.lbl_ZI_Scene10.Location = New System.Drawing.Point(10, 287)
        Me.lbl_ZI_Scene10.Name = "lbl_ZI_Scene10"
        Me.lbl_ZI_Scene10.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene10.Text = "S-10"
        '
        'tb_ZI_SceneName_10
        '
        Me.tb_ZI_SceneName_10.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_10.Location = New System.Drawing.Point(60, 284)
        Me.tb_ZI_SceneName_10.MaxLength = 14
        Me.tb_ZI_SceneName_10.Name = "tb_ZI_SceneName_10"
        Me.tb_ZI_SceneName_10.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene11
        '
        Me.lbl_ZI_Scene11.AutoSize = True
        Me.lbl_ZI_Scene11.Location = New System.Drawing.Point(245, 53)
        Me.lbl_ZI_Scene11.Name = "lbl_ZI_Scene11"
        Me.lbl_ZI_Scene11.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene11.Text = "S-11"
        '
        'tb_ZI_SceneName_11
        '
        Me.tb_ZI_SceneName_11.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_11.Location = New System.Drawing.Point(295, 50)
        Me.tb_ZI_SceneName_11.MaxLength = 14
        Me.tb_ZI_SceneName_11.Name = "tb_ZI_SceneName_11"
        Me.tb_ZI_SceneName_11.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene12
        '
        Me.lbl_ZI_Scene12.AutoSize = True
        Me.lbl_ZI_Scene12.Location = New System.Drawing.Point(245, 79)
        Me.lbl_ZI_Scene12.Name = "lbl_ZI_Scene12"
        Me.lbl_ZI_Scene12.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene12.Text = "S-12"
        '
        'tb_ZI_SceneName_12
        '
        Me.tb_ZI_SceneName_12.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_12.Location = New System.Drawing.Point(295, 76)
        Me.tb_ZI_SceneName_12.MaxLength = 14
        Me.tb_ZI_SceneName_12.Name = "tb_ZI_SceneName_12"
        Me.tb_ZI_SceneName_12.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene13
        '
        Me.lbl_ZI_Scene13.AutoSize = True
        Me.lbl_ZI_Scene13.Location = New System.Drawing.Point(245, 105)
        Me.lbl_ZI_Scene13.Name = "lbl_ZI_Scene13"
        Me.lbl_ZI_Scene13.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene13.Text = "S-13"
        '
        'tb_ZI_SceneName_13
        '
        Me.tb_ZI_SceneName_13.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_13.Location = New System.Drawing.Point(295, 102)
        Me.tb_ZI_SceneName_13.MaxLength = 14
        Me.tb_ZI_SceneName_13.Name = "tb_ZI_SceneName_13"
        Me.tb_ZI_SceneName_13.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene14
        '
        Me.lbl_ZI_Scene14.AutoSize = True
        Me.lbl_ZI_Scene14.Location = New System.Drawing.Point(245, 131)
        Me.lbl_ZI_Scene14.Name = "lbl_ZI_Scene14"
        Me.lbl_ZI_Scene14.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene14.Text = "S-14"
        '
        'tb_ZI_SceneName_14
        '
        Me.tb_ZI_SceneName_14.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_14.Location = New System.Drawing.Point(295, 128)
        Me.tb_ZI_SceneName_14.MaxLength = 14
        Me.tb_ZI_SceneName_14.Name = "tb_ZI_SceneName_14"
        Me.tb_ZI_SceneName_14.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene15
        '
        Me.lbl_ZI_Scene15.AutoSize = True
        Me.lbl_ZI_Scene15.Location = New System.Drawing.Point(245, 157)
        Me.lbl_ZI_Scene15.Name = "lbl_ZI_Scene15"
        Me.lbl_ZI_Scene15.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene15.Text = "S-15"
        '
        'tb_ZI_SceneName_15
        '
        Me.tb_ZI_SceneName_15.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_15.Location = New System.Drawing.Point(295, 154)
        Me.tb_ZI_SceneName_15.MaxLength = 14
        Me.tb_ZI_SceneName_15.Name = "tb_ZI_SceneName_15"
        Me.tb_ZI_SceneName_15.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene16
        '
        Me.lbl_ZI_Scene16.AutoSize = True
        Me.lbl_ZI_Scene16.Location = New System.Drawing.Point(245, 183)
        Me.lbl_ZI_Scene16.Name = "lbl_ZI_Scene16"
        Me.lbl_ZI_Scene16.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene16.Text = "S-16"
        '
        'tb_ZI_SceneName_16
        '
        Me.tb_ZI_SceneName_16.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_16.Location = New System.Drawing.Point(295, 180)
        Me.tb_ZI_SceneName_16.MaxLength = 14
        Me.tb_ZI_SceneName_16.Name = "tb_ZI_SceneName_16"
        Me.tb_ZI_SceneName_16.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene17
        '
        Me.lbl_ZI_Scene17.AutoSize = True
        Me.lbl_ZI_Scene17.Location = New System.Drawing.Point(245, 209)
        Me.lbl_ZI_Scene17.Name = "lbl_ZI_Scene17"
        Me.lbl_ZI_Scene17.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene17.Text = "S-17"
        '
        'tb_ZI_SceneName_17
        '
        Me.tb_ZI_SceneName_17.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_17.Location = New System.Drawing.Point(295, 206)
        Me.tb_ZI_SceneName_17.MaxLength = 14
        Me.tb_ZI_SceneName_17.Name = "tb_ZI_SceneName_17"
        Me.tb_ZI_SceneName_17.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene18
        '
        Me.lbl_ZI_Scene18.AutoSize = True
        Me.lbl_ZI_Scene18.Location = New System.Drawing.Point(245, 235)
        Me.lbl_ZI_Scene18.Name = "lbl_ZI_Scene18"
        Me.lbl_ZI_Scene18.Size = New System.Drawing.Size(33, 13)
        Me.lbl_ZI_Scene18.Text = "S-OFF"
        '
        'tb_ZI_SceneName_18
        '
        Me.tb_ZI_SceneName_18.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_18.Location = New System.Drawing.Point(295, 232)
        Me.tb_ZI_SceneName_18.MaxLength = 14
        Me.tb_ZI_SceneName_18.Name = "tb_ZI_SceneName_18"
        Me.tb_ZI_SceneName_18.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene19
        '
        Me.lbl_ZI_Scene19.AutoSize = True
        Me.lbl_ZI_Scene19.Location = New System.Drawing.Point(245, 261)
        Me.lbl_ZI_Scene19.Name = "lbl_ZI_Scene19"
        Me.lbl_ZI_Scene19.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene19.Text = "S-19"
        '
        'tb_ZI_SceneName_19
        '
        Me.tb_ZI_SceneName_19.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_19.Location = New System.Drawing.Point(295, 258)
        Me.tb_ZI_SceneName_19.MaxLength = 14
        Me.tb_ZI_SceneName_19.Name = "tb_ZI_SceneName_19"
        Me.tb_ZI_SceneName_19.Size = New System.Drawing.Size(150, 20)
        '
        'lbl_ZI_Scene20
        '
        Me.lbl_ZI_Scene20.AutoSize = True
        Me.lbl_ZI_Scene20.Location = New System.Drawing.Point(245, 287)
        Me.lbl_ZI_Scene20.Name = "lbl_ZI_Scene20"
        Me.lbl_ZI_Scene20.Size = New System.Drawing.Size(27, 13)
        Me.lbl_ZI_Scene20.Text = "S-20"
        '
        'tb_ZI_SceneName_20
        '
        Me.tb_ZI_SceneName_20.ContextMenuStrip = Me.cms_SceneNames
        Me.tb_ZI_SceneName_20.Location = New System.Drawing.Point(295, 284)
        Me.tb_ZI_SceneName_20.MaxLength = 14
        Me.tb_ZI_SceneName_20.Name = "tb_ZI_SceneName_20"
        Me.tb_ZI_SceneName_20.Size = New System.Drawing.Size(150, 20)
        '
        'tab_LightLevels
        '
        Me.tab_LightLevels.Controls.Add(Me.gb_LL_LightLevel)
        Me.tab_LightLevels.Controls.Add(Me.gb_LL_SceneSelection)
        Me.tab_LightLevels.Controls.Add(Me.gb_LL_FadeRate)
        Me.tab_LightLevels.Controls.Add(Me.gb_LL_SceneLink)
        Me.tab_LightLevels.Controls.Add(Me.lbl_LL_SelectZone)
        Me.tab_LightLevels.Location = New System.Drawing.Point(4, 22)
        Me.tab_LightLevels.Name = "tab_LightLevels"
        Me.tab_LightLevels.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_LightLevels.Size = New System.Drawing.Size(758, 723)
        Me.tab_LightLevels.Text = "Light Levels"
        '
        'gb_LL_LightLevel
        '
        Me.gb_LL_LightLevel.Controls.Add(Me.rb_LL_Group_1)
        Me.gb_LL_LightLevel.Controls.Add(Me.rb_LL_Group_2)
        Me.gb_LL_LightLevel.Controls.Add(Me.rb_LL_Group_3)
        Me.gb_LL_LightLevel.Controls.Add(Me.rb_LL_Group_None)
        Me.gb_LL_LightLevel.Controls.Add(Me.rb_LL_Group_All)
        Me.gb_LL_LightLevel.Controls.Add(Me.cmd_LL_Group_SetAll)
        Me.gb_LL_LightLevel.Controls.Add(Me.cmd_LL_Group_ClearAll)
        Me.gb_LL_LightLevel.Controls.Add(Me.cmd_LL_Lower)
        Me.gb_LL_LightLevel.Controls.Add(Me.cmd_LL_Raise)
        Me.gb_LL_LightLevel.Controls.Add(Me.cmd_LL_UpdateLevels)
        Me.gb_LL_LightLevel.Controls.Add(Me.cmd_LL_GetCurrentLevels)
        Me.gb_LL_LightLevel.Controls.Add(Me.lbl_LL_CurrentLightLevels)
        Me.gb_LL_LightLevel.Location = New System.Drawing.Point(6, 7)
        Me.gb_LL_LightLevel.Name = "gb_LL_LightLevel"
        Me.gb_LL_LightLevel.Size = New System.Drawing.Size(438, 710)
        Me.gb_LL_LightLevel.TabStop = False
        Me.gb_LL_LightLevel.Text = "Light Levels"
        Me.gb_LL_LightLevel.Visible = False
        '
        'rb_LL_Group_1
        '
        Me.rb_LL_Group_1.AutoSize = True
        Me.rb_LL_Group_1.Location = New System.Drawing.Point(10, 18)
        Me.rb_LL_Group_1.Name = "rb_LL_Group_1"
        Me.rb_LL_Group_1.Size = New System.Drawing.Size(63, 17)
        Me.rb_LL_Group_1.Text = "Group 1"
        '
        'rb_LL_Group_2
        '
        Me.rb_LL_Group_2.AutoSize = True
        Me.rb_LL_Group_2.Location = New System.Drawing.Point(85, 18)
        Me.rb_LL_Group_2.Name = "rb_LL_Group_2"
        Me.rb_LL_Group_2.Size = New System.Drawing.Size(63, 17)
        Me.rb_LL_Group_2.Text = "Group 2"
        '
        'rb_LL_Group_3
        '
        Me.rb_LL_Group_3.AutoSize = True
        Me.rb_LL_Group_3.Location = New System.Drawing.Point(160, 18)
        Me.rb_LL_Group_3.Name = "rb_LL_Group_3"
        Me.rb_LL_Group_3.Size = New System.Drawing.Size(63, 17)
        Me.rb_LL_Group_3.Text = "Group 3"
        '
        'rb_LL_Group_None
        '
        Me.rb_LL_Group_None.AutoSize = True
        Me.rb_LL_Group_None.Location = New System.Drawing.Point(235, 18)
        Me.rb_LL_Group_None.Name = "rb_LL_Group_None"
        Me.rb_LL_Group_None.Size = New System.Drawing.Size(45, 17)
        Me.rb_LL_Group_None.Text = "None"
        '
        'rb_LL_Group_All
        '
        Me.rb_LL_Group_All.AutoSize = True
        Me.rb_LL_Group_All.Location = New System.Drawing.Point(300, 18)
        Me.rb_LL_Group_All.Name = "rb_LL_Group_All"
        Me.rb_LL_Group_All.Size = New System.Drawing.Size(39, 17)
        Me.rb_LL_Group_All.Text = "All"
        '
        'cmd_LL_Group_SetAll
        '
        Me.cmd_LL_Group_SetAll.Location = New System.Drawing.Point(10, 42)
        Me.cmd_LL_Group_SetAll.Name = "cmd_LL_Group_SetAll"
        Me.cmd_LL_Group_SetAll.Size = New System.Drawing.Size(80, 23)
        Me.cmd_LL_Group_SetAll.Text = "Set All"
        '
        'cmd_LL_Group_ClearAll
        '
        Me.cmd_LL_Group_ClearAll.Location = New System.Drawing.Point(95, 42)
        Me.cmd_LL_Group_ClearAll.Name = "cmd_LL_Group_ClearAll"
        Me.cmd_LL_Group_ClearAll.Size = New System.Drawing.Size(80, 23)
        Me.cmd_LL_Group_ClearAll.Text = "Clear All"
        '
        'cmd_LL_Lower
        '
        Me.cmd_LL_Lower.Location = New System.Drawing.Point(250, 42)
        Me.cmd_LL_Lower.Name = "cmd_LL_Lower"
        Me.cmd_LL_Lower.Size = New System.Drawing.Size(80, 23)
        Me.cmd_LL_Lower.Text = "Lower"
        '
        'cmd_LL_Raise
        '
        Me.cmd_LL_Raise.Location = New System.Drawing.Point(335, 42)
        Me.cmd_LL_Raise.Name = "cmd_LL_Raise"
        Me.cmd_LL_Raise.Size = New System.Drawing.Size(80, 23)
        Me.cmd_LL_Raise.Text = "Raise"
        '
        'cmd_LL_UpdateLevels
        '
        Me.cmd_LL_UpdateLevels.Location = New System.Drawing.Point(10, 70)
        Me.cmd_LL_UpdateLevels.Name = "cmd_LL_UpdateLevels"
        Me.cmd_LL_UpdateLevels.Size = New System.Drawing.Size(120, 23)
        Me.cmd_LL_UpdateLevels.Text = "Update Levels"
        '
        'cmd_LL_GetCurrentLevels
        '
        Me.cmd_LL_GetCurrentLevels.Location = New System.Drawing.Point(135, 70)
        Me.cmd_LL_GetCurrentLevels.Name = "cmd_LL_GetCurrentLevels"
        Me.cmd_LL_GetCurrentLevels.Size = New System.Drawing.Size(130, 23)
        Me.cmd_LL_GetCurrentLevels.Text = "Get Current Levels"
        '
        'lbl_LL_CurrentLightLevels
        '
        Me.lbl_LL_CurrentLightLevels.AutoSize = True
        Me.lbl_LL_CurrentLightLevels.Location = New System.Drawing.Point(10, 100)
        Me.lbl_LL_CurrentLightLevels.Name = "lbl_LL_CurrentLightLevels"
        Me.lbl_LL_CurrentLightLevels.Size = New System.Drawing.Size(123, 13)
        Me.lbl_LL_CurrentLightLevels.Text = "Current Light Levels"
        '
        'gb_LL_SceneSelection
        '
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_01)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_01)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_02)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_02)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_03)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_03)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_04)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_04)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_05)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_05)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_06)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_06)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_07)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_07)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_08)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_08)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_09)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_09)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_10)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_10)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_11)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_11)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_12)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_12)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_13)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_13)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_14)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_14)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_15)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_15)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_16)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_16)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_17)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_17)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_18)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_18)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_19)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_19)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_Scene_20)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_Scene_20)
        Me.gb_LL_SceneSelection.Controls.Add(Me.Panel1)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_StoreToScene)
        Me.gb_LL_SceneSelection.Controls.Add(Me.cmd_LL_StoreToAnyScene)
        Me.gb_LL_SceneSelection.Controls.Add(Me.lbl_LL_CurrentScene)
        Me.gb_LL_SceneSelection.Location = New System.Drawing.Point(450, 7)
        Me.gb_LL_SceneSelection.Name = "gb_LL_SceneSelection"
        Me.gb_LL_SceneSelection.Size = New System.Drawing.Size(302, 325)
        Me.gb_LL_SceneSelection.TabStop = False
        Me.gb_LL_SceneSelection.Text = "Scenes"
        Me.gb_LL_SceneSelection.Visible = False
        '
        'lbl_LL_Scene_01
        '
        Me.lbl_LL_Scene_01.AutoSize = True
        Me.lbl_LL_Scene_01.Location = New System.Drawing.Point(24, 21)
        Me.lbl_LL_Scene_01.Name = "lbl_LL_Scene_01"
        Me.lbl_LL_Scene_01.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_01.Text = "S-01"
        '
        'cmd_LL_Scene_01
        '
        Me.cmd_LL_Scene_01.Location = New System.Drawing.Point(62, 16)
        Me.cmd_LL_Scene_01.Name = "cmd_LL_Scene_01"
        Me.cmd_LL_Scene_01.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_01.Text = "Scene 1"
        '
        'lbl_LL_Scene_02
        '
        Me.lbl_LL_Scene_02.AutoSize = True
        Me.lbl_LL_Scene_02.Location = New System.Drawing.Point(24, 44)
        Me.lbl_LL_Scene_02.Name = "lbl_LL_Scene_02"
        Me.lbl_LL_Scene_02.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_02.Text = "S-02"
        '
        'cmd_LL_Scene_02
        '
        Me.cmd_LL_Scene_02.Location = New System.Drawing.Point(62, 39)
        Me.cmd_LL_Scene_02.Name = "cmd_LL_Scene_02"
        Me.cmd_LL_Scene_02.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_02.Text = "Scene 2"
        '
        'lbl_LL_Scene_03
        '
        Me.lbl_LL_Scene_03.AutoSize = True
        Me.lbl_LL_Scene_03.Location = New System.Drawing.Point(24, 67)
        Me.lbl_LL_Scene_03.Name = "lbl_LL_Scene_03"
        Me.lbl_LL_Scene_03.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_03.Text = "S-03"
        '
        'cmd_LL_Scene_03
        '
        Me.cmd_LL_Scene_03.Location = New System.Drawing.Point(62, 62)
        Me.cmd_LL_Scene_03.Name = "cmd_LL_Scene_03"
        Me.cmd_LL_Scene_03.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_03.Text = "Scene 3"
        '
        'lbl_LL_Scene_04
        '
        Me.lbl_LL_Scene_04.AutoSize = True
        Me.lbl_LL_Scene_04.Location = New System.Drawing.Point(24, 90)
        Me.lbl_LL_Scene_04.Name = "lbl_LL_Scene_04"
        Me.lbl_LL_Scene_04.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_04.Text = "S-04"
        '
        'cmd_LL_Scene_04
        '
        Me.cmd_LL_Scene_04.Location = New System.Drawing.Point(62, 85)
        Me.cmd_LL_Scene_04.Name = "cmd_LL_Scene_04"
        Me.cmd_LL_Scene_04.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_04.Text = "Scene 4"
        '
        'lbl_LL_Scene_05
        '
        Me.lbl_LL_Scene_05.AutoSize = True
        Me.lbl_LL_Scene_05.Location = New System.Drawing.Point(157, 21)
        Me.lbl_LL_Scene_05.Name = "lbl_LL_Scene_05"
        Me.lbl_LL_Scene_05.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_05.Text = "S-05"
        '
        'cmd_LL_Scene_05
        '
        Me.cmd_LL_Scene_05.Location = New System.Drawing.Point(195, 16)
        Me.cmd_LL_Scene_05.Name = "cmd_LL_Scene_05"
        Me.cmd_LL_Scene_05.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_05.Text = "Scene 5"
        '
        'lbl_LL_Scene_06
        '
        Me.lbl_LL_Scene_06.AutoSize = True
        Me.lbl_LL_Scene_06.Location = New System.Drawing.Point(157, 44)
        Me.lbl_LL_Scene_06.Name = "lbl_LL_Scene_06"
        Me.lbl_LL_Scene_06.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_06.Text = "S-06"
        '
        'cmd_LL_Scene_06
        '
        Me.cmd_LL_Scene_06.Location = New System.Drawing.Point(195, 39)
        Me.cmd_LL_Scene_06.Name = "cmd_LL_Scene_06"
        Me.cmd_LL_Scene_06.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_06.Text = "Scene 6"
        '
        'lbl_LL_Scene_07
        '
        Me.lbl_LL_Scene_07.AutoSize = True
        Me.lbl_LL_Scene_07.Location = New System.Drawing.Point(157, 67)
        Me.lbl_LL_Scene_07.Name = "lbl_LL_Scene_07"
        Me.lbl_LL_Scene_07.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_07.Text = "S-07"
        '
        'cmd_LL_Scene_07
        '
        Me.cmd_LL_Scene_07.Location = New System.Drawing.Point(195, 62)
        Me.cmd_LL_Scene_07.Name = "cmd_LL_Scene_07"
        Me.cmd_LL_Scene_07.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_07.Text = "Scene 7"
        '
        'lbl_LL_Scene_08
        '
        Me.lbl_LL_Scene_08.AutoSize = True
        Me.lbl_LL_Scene_08.Location = New System.Drawing.Point(157, 90)
        Me.lbl_LL_Scene_08.Name = "lbl_LL_Scene_08"
        Me.lbl_LL_Scene_08.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_08.Text = "S-08"
        '
        'cmd_LL_Scene_08
        '
        Me.cmd_LL_Scene_08.Location = New System.Drawing.Point(195, 85)
        Me.cmd_LL_Scene_08.Name = "cmd_LL_Scene_08"
        Me.cmd_LL_Scene_08.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_08.Text = "Scene 8"
        '
        'lbl_LL_Scene_09
        '
        Me.lbl_LL_Scene_09.AutoSize = True
        Me.lbl_LL_Scene_09.Location = New System.Drawing.Point(24, 126)
        Me.lbl_LL_Scene_09.Name = "lbl_LL_Scene_09"
        Me.lbl_LL_Scene_09.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_09.Text = "S-09"
        '
        'cmd_LL_Scene_09
        '
        Me.cmd_LL_Scene_09.Location = New System.Drawing.Point(62, 121)
        Me.cmd_LL_Scene_09.Name = "cmd_LL_Scene_09"
        Me.cmd_LL_Scene_09.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_09.Text = "Scene 9"
        '
        'lbl_LL_Scene_10
        '
        Me.lbl_LL_Scene_10.AutoSize = True
        Me.lbl_LL_Scene_10.Location = New System.Drawing.Point(24, 149)
        Me.lbl_LL_Scene_10.Name = "lbl_LL_Scene_10"
        Me.lbl_LL_Scene_10.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_10.Text = "S-10"
        '
        'cmd_LL_Scene_10
        '
        Me.cmd_LL_Scene_10.Location = New System.Drawing.Point(62, 144)
        Me.cmd_LL_Scene_10.Name = "cmd_LL_Scene_10"
        Me.cmd_LL_Scene_10.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_10.Text = "Scene 10"
        '
        'lbl_LL_Scene_11
        '
        Me.lbl_LL_Scene_11.AutoSize = True
        Me.lbl_LL_Scene_11.Location = New System.Drawing.Point(24, 172)
        Me.lbl_LL_Scene_11.Name = "lbl_LL_Scene_11"
        Me.lbl_LL_Scene_11.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_11.Text = "S-11"
        '
        'cmd_LL_Scene_11
        '
        Me.cmd_LL_Scene_11.Location = New System.Drawing.Point(62, 167)
        Me.cmd_LL_Scene_11.Name = "cmd_LL_Scene_11"
        Me.cmd_LL_Scene_11.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_11.Text = "Scene 11"
        '
        'lbl_LL_Scene_12
        '
        Me.lbl_LL_Scene_12.AutoSize = True
        Me.lbl_LL_Scene_12.Location = New System.Drawing.Point(24, 195)
        Me.lbl_LL_Scene_12.Name = "lbl_LL_Scene_12"
        Me.lbl_LL_Scene_12.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_12.Text = "S-12"
        '
        'cmd_LL_Scene_12
        '
        Me.cmd_LL_Scene_12.Location = New System.Drawing.Point(62, 190)
        Me.cmd_LL_Scene_12.Name = "cmd_LL_Scene_12"
        Me.cmd_LL_Scene_12.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_12.Text = "Scene 12"
        '
        'lbl_LL_Scene_13
        '
        Me.lbl_LL_Scene_13.AutoSize = True
        Me.lbl_LL_Scene_13.Location = New System.Drawing.Point(24, 218)
        Me.lbl_LL_Scene_13.Name = "lbl_LL_Scene_13"
        Me.lbl_LL_Scene_13.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_13.Text = "S-13"
        '
        'cmd_LL_Scene_13
        '
        Me.cmd_LL_Scene_13.Location = New System.Drawing.Point(62, 213)
        Me.cmd_LL_Scene_13.Name = "cmd_LL_Scene_13"
        Me.cmd_LL_Scene_13.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_13.Text = "Scene 13"
        '
        'lbl_LL_Scene_14
        '
        Me.lbl_LL_Scene_14.AutoSize = True
        Me.lbl_LL_Scene_14.Location = New System.Drawing.Point(24, 241)
        Me.lbl_LL_Scene_14.Name = "lbl_LL_Scene_14"
        Me.lbl_LL_Scene_14.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_14.Text = "S-14"
        '
        'cmd_LL_Scene_14
        '
        Me.cmd_LL_Scene_14.Location = New System.Drawing.Point(62, 236)
        Me.cmd_LL_Scene_14.Name = "cmd_LL_Scene_14"
        Me.cmd_LL_Scene_14.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_14.Text = "Scene 14"
        '
        'lbl_LL_Scene_15
        '
        Me.lbl_LL_Scene_15.AutoSize = True
        Me.lbl_LL_Scene_15.Location = New System.Drawing.Point(157, 126)
        Me.lbl_LL_Scene_15.Name = "lbl_LL_Scene_15"
        Me.lbl_LL_Scene_15.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_15.Text = "S-15"
        '
        'cmd_LL_Scene_15
        '
        Me.cmd_LL_Scene_15.Location = New System.Drawing.Point(195, 121)
        Me.cmd_LL_Scene_15.Name = "cmd_LL_Scene_15"
        Me.cmd_LL_Scene_15.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_15.Text = "Scene 15"
        '
        'lbl_LL_Scene_16
        '
        Me.lbl_LL_Scene_16.AutoSize = True
        Me.lbl_LL_Scene_16.Location = New System.Drawing.Point(157, 149)
        Me.lbl_LL_Scene_16.Name = "lbl_LL_Scene_16"
        Me.lbl_LL_Scene_16.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_16.Text = "S-16"
        '
        'cmd_LL_Scene_16
        '
        Me.cmd_LL_Scene_16.Location = New System.Drawing.Point(195, 144)
        Me.cmd_LL_Scene_16.Name = "cmd_LL_Scene_16"
        Me.cmd_LL_Scene_16.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_16.Text = "Scene 16"
        '
        'lbl_LL_Scene_17
        '
        Me.lbl_LL_Scene_17.AutoSize = True
        Me.lbl_LL_Scene_17.Location = New System.Drawing.Point(157, 172)
        Me.lbl_LL_Scene_17.Name = "lbl_LL_Scene_17"
        Me.lbl_LL_Scene_17.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_17.Text = "S-17"
        '
        'cmd_LL_Scene_17
        '
        Me.cmd_LL_Scene_17.Location = New System.Drawing.Point(195, 167)
        Me.cmd_LL_Scene_17.Name = "cmd_LL_Scene_17"
        Me.cmd_LL_Scene_17.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_17.Text = "Scene 17"
        '
        'lbl_LL_Scene_18
        '
        Me.lbl_LL_Scene_18.AutoSize = True
        Me.lbl_LL_Scene_18.Location = New System.Drawing.Point(157, 195)
        Me.lbl_LL_Scene_18.Name = "lbl_LL_Scene_18"
        Me.lbl_LL_Scene_18.Size = New System.Drawing.Size(33, 13)
        Me.lbl_LL_Scene_18.Text = "S-OFF"
        '
        'cmd_LL_Scene_18
        '
        Me.cmd_LL_Scene_18.Location = New System.Drawing.Point(195, 190)
        Me.cmd_LL_Scene_18.Name = "cmd_LL_Scene_18"
        Me.cmd_LL_Scene_18.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_18.Text = "Scene 18"
        '
        'lbl_LL_Scene_19
        '
        Me.lbl_LL_Scene_19.AutoSize = True
        Me.lbl_LL_Scene_19.Location = New System.Drawing.Point(157, 218)
        Me.lbl_LL_Scene_19.Name = "lbl_LL_Scene_19"
        Me.lbl_LL_Scene_19.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_19.Text = "S-19"
        '
        'cmd_LL_Scene_19
        '
        Me.cmd_LL_Scene_19.Location = New System.Drawing.Point(195, 213)
        Me.cmd_LL_Scene_19.Name = "cmd_LL_Scene_19"
        Me.cmd_LL_Scene_19.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_19.Text = "Scene 19"
        '
        'lbl_LL_Scene_20
        '
        Me.lbl_LL_Scene_20.AutoSize = True
        Me.lbl_LL_Scene_20.Location = New System.Drawing.Point(157, 241)
        Me.lbl_LL_Scene_20.Name = "lbl_LL_Scene_20"
        Me.lbl_LL_Scene_20.Size = New System.Drawing.Size(27, 13)
        Me.lbl_LL_Scene_20.Text = "S-20"
        '
        'cmd_LL_Scene_20
        '
        Me.cmd_LL_Scene_20.Location = New System.Drawing.Point(195, 236)
        Me.cmd_LL_Scene_20.Name = "cmd_LL_Scene_20"
        Me.cmd_LL_Scene_20.Size = New System.Drawing.Size(85, 23)
        Me.cmd_LL_Scene_20.Text = "Scene 20"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(27, 114)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(250, 1)
        '
        'cmd_LL_StoreToScene
        '
        Me.cmd_LL_StoreToScene.Location = New System.Drawing.Point(24, 266)
        Me.cmd_LL_StoreToScene.Name = "cmd_LL_StoreToScene"
        Me.cmd_LL_StoreToScene.Size = New System.Drawing.Size(140, 23)
        Me.cmd_LL_StoreToScene.Text = "Store To Current Scene"
        '
        'cmd_LL_StoreToAnyScene
        '
        Me.cmd_LL_StoreToAnyScene.Location = New System.Drawing.Point(170, 266)
        Me.cmd_LL_StoreToAnyScene.Name = "cmd_LL_StoreToAnyScene"
        Me.cmd_LL_StoreToAnyScene.Size = New System.Drawing.Size(115, 23)
        Me.cmd_LL_StoreToAnyScene.Text = "Store To Any Scene"
        '
        'lbl_LL_CurrentScene
        '
        Me.lbl_LL_CurrentScene.AutoSize = True
        Me.lbl_LL_CurrentScene.Location = New System.Drawing.Point(24, 298)
        Me.lbl_LL_CurrentScene.Name = "lbl_LL_CurrentScene"
        Me.lbl_LL_CurrentScene.Size = New System.Drawing.Size(81, 13)
        Me.lbl_LL_CurrentScene.Text = "Current Scene"
        '
        'gb_LL_FadeRate
        '
        Me.gb_LL_FadeRate.Controls.Add(Me.lbl_LL_FadeRate)
        Me.gb_LL_FadeRate.Controls.Add(Me.cmd_LL_FadeRates)
        Me.gb_LL_FadeRate.Location = New System.Drawing.Point(450, 337)
        Me.gb_LL_FadeRate.Name = "gb_LL_FadeRate"
        Me.gb_LL_FadeRate.Size = New System.Drawing.Size(302, 60)
        Me.gb_LL_FadeRate.TabStop = False
        Me.gb_LL_FadeRate.Text = "Fade Rate"
        Me.gb_LL_FadeRate.Visible = False
        '
        'lbl_LL_FadeRate
        '
        Me.lbl_LL_FadeRate.AutoSize = True
        Me.lbl_LL_FadeRate.Location = New System.Drawing.Point(10, 25)
        Me.lbl_LL_FadeRate.Name = "lbl_LL_FadeRate"
        Me.lbl_LL_FadeRate.Size = New System.Drawing.Size(147, 13)
        Me.lbl_LL_FadeRate.Text = "00 Hrs, 00 Mins, 00 Secs"
        '
        'cmd_LL_FadeRates
        '
        Me.cmd_LL_FadeRates.Location = New System.Drawing.Point(200, 20)
        Me.cmd_LL_FadeRates.Name = "cmd_LL_FadeRates"
        Me.cmd_LL_FadeRates.Size = New System.Drawing.Size(90, 23)
        Me.cmd_LL_FadeRates.Text = "Fade Rates"
        '
        'gb_LL_SceneLink
        '
        Me.gb_LL_SceneLink.Controls.Add(Me.lbl_LL_SceneLink)
        Me.gb_LL_SceneLink.Controls.Add(Me.cmd_LL_SceneLink)
        Me.gb_LL_SceneLink.Location = New System.Drawing.Point(450, 402)
        Me.gb_LL_SceneLink.Name = "gb_LL_SceneLink"
        Me.gb_LL_SceneLink.Size = New System.Drawing.Size(302, 65)
        Me.gb_LL_SceneLink.TabStop = False
        Me.gb_LL_SceneLink.Text = "Scene Link"
        Me.gb_LL_SceneLink.Visible = False
        '
        'lbl_LL_SceneLink
        '
        Me.lbl_LL_SceneLink.AutoSize = True
        Me.lbl_LL_SceneLink.Location = New System.Drawing.Point(10, 20)
        Me.lbl_LL_SceneLink.Name = "lbl_LL_SceneLink"
        Me.lbl_LL_SceneLink.Size = New System.Drawing.Size(105, 13)
        Me.lbl_LL_SceneLink.Text = "No Scene Link Set"
        '
        'cmd_LL_SceneLink
        '
        Me.cmd_LL_SceneLink.Location = New System.Drawing.Point(200, 20)
        Me.cmd_LL_SceneLink.Name = "cmd_LL_SceneLink"
        Me.cmd_LL_SceneLink.Size = New System.Drawing.Size(90, 23)
        Me.cmd_LL_SceneLink.Text = "Scene Link"
        '
        'lbl_LL_SelectZone
        '
        Me.lbl_LL_SelectZone.AutoSize = True
        Me.lbl_LL_SelectZone.Location = New System.Drawing.Point(450, 480)
        Me.lbl_LL_SelectZone.Name = "lbl_LL_SelectZone"
        Me.lbl_LL_SelectZone.Size = New System.Drawing.Size(213, 13)
        Me.lbl_LL_SelectZone.Text = "Please select a zone from the tree."
        '
        'tab_TimeClock
        '
        Me.tab_TimeClock.Controls.Add(Me.gb_TC_Cues)
        Me.tab_TimeClock.Controls.Add(Me.gb_TC_CurrentTime)
        Me.tab_TimeClock.Controls.Add(Me.lbl_TC_SelectSystem)
        Me.tab_TimeClock.Controls.Add(Me.lbl_TC_NoClock)
        Me.tab_TimeClock.Controls.Add(Me.gb_TC_Settings)
        Me.tab_TimeClock.Location = New System.Drawing.Point(4, 22)
        Me.tab_TimeClock.Name = "tab_TimeClock"
        Me.tab_TimeClock.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_TimeClock.Size = New System.Drawing.Size(758, 723)
        Me.tab_TimeClock.Text = "Time Clock"
        '
        'gb_TC_Cues
        '
        Me.gb_TC_Cues.Controls.Add(Me.clb_TC_Ques)
        Me.gb_TC_Cues.Location = New System.Drawing.Point(5, 5)
        Me.gb_TC_Cues.Name = "gb_TC_Cues"
        Me.gb_TC_Cues.Size = New System.Drawing.Size(748, 428)
        Me.gb_TC_Cues.TabStop = False
        Me.gb_TC_Cues.Text = "Time Cues"
        '
        'clb_TC_Ques
        '
        Me.clb_TC_Ques.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clb_TC_Ques.FormattingEnabled = True
        Me.clb_TC_Ques.Location = New System.Drawing.Point(6, 19)
        Me.clb_TC_Ques.Name = "clb_TC_Ques"
        Me.clb_TC_Ques.Size = New System.Drawing.Size(735, 403)
        '
        'gb_TC_CurrentTime
        '
        Me.gb_TC_CurrentTime.Controls.Add(Me.lbl_TC_DateTime)
        Me.gb_TC_CurrentTime.Location = New System.Drawing.Point(5, 437)
        Me.gb_TC_CurrentTime.Name = "gb_TC_CurrentTime"
        Me.gb_TC_CurrentTime.Size = New System.Drawing.Size(300, 45)
        Me.gb_TC_CurrentTime.TabStop = False
        Me.gb_TC_CurrentTime.Text = "Processor Time"
        '
        'lbl_TC_DateTime
        '
        Me.lbl_TC_DateTime.AutoSize = True
        Me.lbl_TC_DateTime.ContextMenuStrip = Me.cms_TC_DateTime
        Me.lbl_TC_DateTime.Location = New System.Drawing.Point(10, 20)
        Me.lbl_TC_DateTime.Name = "lbl_TC_DateTime"
        Me.lbl_TC_DateTime.Size = New System.Drawing.Size(201, 13)
        Me.lbl_TC_DateTime.Text = "Date: 01/01/2000 - Time: 00:00:00"
        '
        'lbl_TC_SelectSystem
        '
        Me.lbl_TC_SelectSystem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_TC_SelectSystem.AutoSize = True
        Me.lbl_TC_SelectSystem.Location = New System.Drawing.Point(320, 453)
        Me.lbl_TC_SelectSystem.Name = "lbl_TC_SelectSystem"
        Me.lbl_TC_SelectSystem.Size = New System.Drawing.Size(225, 13)
        Me.lbl_TC_SelectSystem.Text = "Please select a system from the tree."
        '
        'lbl_TC_NoClock
        '
        Me.lbl_TC_NoClock.AutoSize = True
        Me.lbl_TC_NoClock.Location = New System.Drawing.Point(15, 30)
        Me.lbl_TC_NoClock.Name = "lbl_TC_NoClock"
        Me.lbl_TC_NoClock.Size = New System.Drawing.Size(123, 13)
        Me.lbl_TC_NoClock.Text = "No time clock found."
        '
        'gb_TC_Settings
        '
        Me.gb_TC_Settings.Controls.Add(Me.gb_TC_DayDate)
        Me.gb_TC_Settings.Controls.Add(Me.gb_TC_Type)
        Me.gb_TC_Settings.Controls.Add(Me.gb_TC_Time)
        Me.gb_TC_Settings.Controls.Add(Me.gb_TC_Zones)
        Me.gb_TC_Settings.Controls.Add(Me.gb_TC_Scene)
        Me.gb_TC_Settings.Location = New System.Drawing.Point(5, 487)
        Me.gb_TC_Settings.Name = "gb_TC_Settings"
        Me.gb_TC_Settings.Size = New System.Drawing.Size(748, 230)
        Me.gb_TC_Settings.TabStop = False
        Me.gb_TC_Settings.Text = "Cue Settings"
        '
        'gb_TC_DayDate
        '
        Me.gb_TC_DayDate.Controls.Add(Me.rb_TC_Day)
        Me.gb_TC_DayDate.Controls.Add(Me.lb_TC_DayOfWeek)
        Me.gb_TC_DayDate.Controls.Add(Me.rb_TC_Date)
        Me.gb_TC_DayDate.Controls.Add(Me.lb_TC_Month)
        Me.gb_TC_DayDate.Controls.Add(Me.nud_TC_DayOfMonth)
        Me.gb_TC_DayDate.Location = New System.Drawing.Point(6, 19)
        Me.gb_TC_DayDate.Name = "gb_TC_DayDate"
        Me.gb_TC_DayDate.Size = New System.Drawing.Size(300, 205)
        Me.gb_TC_DayDate.TabStop = False
        Me.gb_TC_DayDate.Text = "Day / Date"
        '
        'rb_TC_Day
        '
        Me.rb_TC_Day.AutoSize = True
        Me.rb_TC_Day.Location = New System.Drawing.Point(10, 18)
        Me.rb_TC_Day.Name = "rb_TC_Day"
        Me.rb_TC_Day.Size = New System.Drawing.Size(39, 17)
        Me.rb_TC_Day.Text = "Day"
        '
        'lb_TC_DayOfWeek
        '
        Me.lb_TC_DayOfWeek.FormattingEnabled = True
        Me.lb_TC_DayOfWeek.Items.AddRange(New Object() {"Every Day", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday", "Monday to Friday", "Saturday to Wednesday"})
        Me.lb_TC_DayOfWeek.Location = New System.Drawing.Point(10, 40)
        Me.lb_TC_DayOfWeek.Name = "lb_TC_DayOfWeek"
        Me.lb_TC_DayOfWeek.Size = New System.Drawing.Size(140, 150)
        '
        'rb_TC_Date
        '
        Me.rb_TC_Date.AutoSize = True
        Me.rb_TC_Date.Location = New System.Drawing.Point(158, 18)
        Me.rb_TC_Date.Name = "rb_TC_Date"
        Me.rb_TC_Date.Size = New System.Drawing.Size(45, 17)
        Me.rb_TC_Date.Text = "Date"
        '
        'lb_TC_Month
        '
        Me.lb_TC_Month.FormattingEnabled = True
        Me.lb_TC_Month.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.lb_TC_Month.Location = New System.Drawing.Point(158, 40)
        Me.lb_TC_Month.Name = "lb_TC_Month"
        Me.lb_TC_Month.Size = New System.Drawing.Size(85, 160)
        '
        'nud_TC_DayOfMonth
        '
        Me.nud_TC_DayOfMonth.Location = New System.Drawing.Point(248, 40)
        Me.nud_TC_DayOfMonth.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nud_TC_DayOfMonth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_TC_DayOfMonth.Name = "nud_TC_DayOfMonth"
        Me.nud_TC_DayOfMonth.Size = New System.Drawing.Size(46, 20)
        Me.nud_TC_DayOfMonth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'gb_TC_Type
        '
        Me.gb_TC_Type.Controls.Add(Me.rb_TC_Normal)
        Me.gb_TC_Type.Controls.Add(Me.rb_TC_Sunrise)
        Me.gb_TC_Type.Controls.Add(Me.rb_TC_Sunset)
        Me.gb_TC_Type.Location = New System.Drawing.Point(312, 19)
        Me.gb_TC_Type.Name = "gb_TC_Type"
        Me.gb_TC_Type.Size = New System.Drawing.Size(110, 90)
        Me.gb_TC_Type.TabStop = False
        Me.gb_TC_Type.Text = "Type"
        '
        'rb_TC_Normal
        '
        Me.rb_TC_Normal.AutoSize = True
        Me.rb_TC_Normal.Location = New System.Drawing.Point(10, 18)
        Me.rb_TC_Normal.Name = "rb_TC_Normal"
        Me.rb_TC_Normal.Size = New System.Drawing.Size(57, 17)
        Me.rb_TC_Normal.Text = "Normal"
        '
        'rb_TC_Sunrise
        '
        Me.rb_TC_Sunrise.AutoSize = True
        Me.rb_TC_Sunrise.Location = New System.Drawing.Point(10, 40)
        Me.rb_TC_Sunrise.Name = "rb_TC_Sunrise"
        Me.rb_TC_Sunrise.Size = New System.Drawing.Size(63, 17)
        Me.rb_TC_Sunrise.Text = "Sunrise"
        '
        'rb_TC_Sunset
        '
        Me.rb_TC_Sunset.AutoSize = True
        Me.rb_TC_Sunset.Location = New System.Drawing.Point(10, 62)
        Me.rb_TC_Sunset.Name = "rb_TC_Sunset"
        Me.rb_TC_Sunset.Size = New System.Drawing.Size(57, 17)
        Me.rb_TC_Sunset.Text = "Sunset"
        '
        'gb_TC_Time
        '
        Me.gb_TC_Time.Controls.Add(Me.nud_TC_Hours)
        Me.gb_TC_Time.Controls.Add(Me.Label1)
        Me.gb_TC_Time.Controls.Add(Me.nud_TC_Mins)
        Me.gb_TC_Time.Controls.Add(Me.Label2)
        Me.gb_TC_Time.Controls.Add(Me.rb_TC_Before)
        Me.gb_TC_Time.Controls.Add(Me.rb_TC_After)
        Me.gb_TC_Time.Location = New System.Drawing.Point(312, 113)
        Me.gb_TC_Time.Name = "gb_TC_Time"
        Me.gb_TC_Time.Size = New System.Drawing.Size(110, 112)
        Me.gb_TC_Time.TabStop = False
        Me.gb_TC_Time.Text = "Time"
        '
        'nud_TC_Hours
        '
        Me.nud_TC_Hours.Location = New System.Drawing.Point(10, 18)
        Me.nud_TC_Hours.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nud_TC_Hours.Name = "nud_TC_Hours"
        Me.nud_TC_Hours.Size = New System.Drawing.Size(45, 20)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(58, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.Text = "Hrs"
        '
        'nud_TC_Mins
        '
        Me.nud_TC_Mins.Location = New System.Drawing.Point(10, 42)
        Me.nud_TC_Mins.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nud_TC_Mins.Name = "nud_TC_Mins"
        Me.nud_TC_Mins.Size = New System.Drawing.Size(45, 20)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(58, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.Text = "Mins"
        '
        'rb_TC_Before
        '
        Me.rb_TC_Before.AutoSize = True
        Me.rb_TC_Before.Location = New System.Drawing.Point(10, 66)
        Me.rb_TC_Before.Name = "rb_TC_Before"
        Me.rb_TC_Before.Size = New System.Drawing.Size(57, 17)
        Me.rb_TC_Before.Text = "Before"
        '
        'rb_TC_After
        '
        Me.rb_TC_After.AutoSize = True
        Me.rb_TC_After.Location = New System.Drawing.Point(10, 88)
        Me.rb_TC_After.Name = "rb_TC_After"
        Me.rb_TC_After.Size = New System.Drawing.Size(51, 17)
        Me.rb_TC_After.Text = "After"
        '
        'gb_TC_Zones
        '
        Me.gb_TC_Zones.Controls.Add(Me.clb_TC_ZoneSelection)
        Me.gb_TC_Zones.Location = New System.Drawing.Point(428, 19)
        Me.gb_TC_Zones.Name = "gb_TC_Zones"
        Me.gb_TC_Zones.Size = New System.Drawing.Size(200, 205)
        Me.gb_TC_Zones.TabStop = False
        Me.gb_TC_Zones.Text = "Zones"
        '
        'clb_TC_ZoneSelection
        '
        Me.clb_TC_ZoneSelection.CheckOnClick = True
        Me.clb_TC_ZoneSelection.FormattingEnabled = True
        Me.clb_TC_ZoneSelection.Location = New System.Drawing.Point(6, 19)
        Me.clb_TC_ZoneSelection.Name = "clb_TC_ZoneSelection"
        Me.clb_TC_ZoneSelection.Size = New System.Drawing.Size(188, 180)
        '
        'gb_TC_Scene
        '
        Me.gb_TC_Scene.Controls.Add(Me.lb_TC_SceneSelection)
        Me.gb_TC_Scene.Location = New System.Drawing.Point(634, 19)
        Me.gb_TC_Scene.Name = "gb_TC_Scene"
        Me.gb_TC_Scene.Size = New System.Drawing.Size(108, 205)
        Me.gb_TC_Scene.TabStop = False
        Me.gb_TC_Scene.Text = "Scene"
        '
        'lb_TC_SceneSelection
        '
        Me.lb_TC_SceneSelection.FormattingEnabled = True
        Me.lb_TC_SceneSelection.Items.AddRange(New Object() {"Scene 1", "Scene 2", "Scene 3", "Scene 4", "Scene 5", "Scene 6", "Scene 7", "Scene 8", "Scene 9", "Scene 10", "Scene 11", "Scene 12", "Scene 13", "Scene 14", "Scene 15", "Scene 16", "Scene 17", "Scene OFF", "Scene 19", "Scene 20"})
        Me.lb_TC_SceneSelection.Location = New System.Drawing.Point(6, 19)
        Me.lb_TC_SceneSelection.Name = "lb_TC_SceneSelection"
        Me.lb_TC_SceneSelection.Size = New System.Drawing.Size(96, 180)
        '
        'tab_Relays
        '
        Me.tab_Relays.Controls.Add(Me.rb_Rly_SetRlySwitch)
        Me.tab_Relays.Controls.Add(Me.rb_Rly_PatchSwitchToRelay)
        Me.tab_Relays.Controls.Add(Me.rb_Rly_None)
        Me.tab_Relays.Controls.Add(Me.gb_Rly_Relays)
        Me.tab_Relays.Controls.Add(Me.gb_Rly_RelaySwitchSelect)
        Me.tab_Relays.Controls.Add(Me.gb_Rly_RelayPatch)
        Me.tab_Relays.Controls.Add(Me.gb_Rly_SwitchAddress)
        Me.tab_Relays.Controls.Add(Me.gb_Rly_SwitchFunction)
        Me.tab_Relays.Location = New System.Drawing.Point(4, 22)
        Me.tab_Relays.Name = "tab_Relays"
        Me.tab_Relays.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_Relays.Size = New System.Drawing.Size(758, 723)
        Me.tab_Relays.Text = "Relays"
        '
        'rb_Rly_SetRlySwitch
        '
        Me.rb_Rly_SetRlySwitch.AutoSize = True
        Me.rb_Rly_SetRlySwitch.Location = New System.Drawing.Point(6, 6)
        Me.rb_Rly_SetRlySwitch.Name = "rb_Rly_SetRlySwitch"
        Me.rb_Rly_SetRlySwitch.Size = New System.Drawing.Size(117, 17)
        Me.rb_Rly_SetRlySwitch.Text = "Set Relay Switch"
        '
        'rb_Rly_PatchSwitchToRelay
        '
        Me.rb_Rly_PatchSwitchToRelay.AutoSize = True
        Me.rb_Rly_PatchSwitchToRelay.Location = New System.Drawing.Point(6, 28)
        Me.rb_Rly_PatchSwitchToRelay.Name = "rb_Rly_PatchSwitchToRelay"
        Me.rb_Rly_PatchSwitchToRelay.Size = New System.Drawing.Size(147, 17)
        Me.rb_Rly_PatchSwitchToRelay.Text = "Patch Switch To Relay"
        '
        'rb_Rly_None
        '
        Me.rb_Rly_None.AutoSize = True
        Me.rb_Rly_None.Location = New System.Drawing.Point(6, 50)
        Me.rb_Rly_None.Name = "rb_Rly_None"
        Me.rb_Rly_None.Size = New System.Drawing.Size(45, 17)
        Me.rb_Rly_None.Text = "None"
        '
        'gb_Rly_Relays
        '
        Me.gb_Rly_Relays.Controls.Add(Me.Label124)
        Me.gb_Rly_Relays.Controls.Add(Me.Label125)
        Me.gb_Rly_Relays.Controls.Add(Me.Label126)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_01)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_02)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_03)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_04)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_05)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_06)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_07)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_08)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_09)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_10)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_11)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_12)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_13)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_14)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_15)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_16)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_17)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_18)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_19)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_20)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_21)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_22)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_23)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_24)
        Me.gb_Rly_Relays.Controls.Add(Me.rb_RlyPatch_None)
        Me.gb_Rly_Relays.Location = New System.Drawing.Point(6, 75)
        Me.gb_Rly_Relays.Name = "gb_Rly_Relays"
        Me.gb_Rly_Relays.Size = New System.Drawing.Size(250, 245)
        Me.gb_Rly_Relays.TabStop = False
        Me.gb_Rly_Relays.Text = "Relays"
        Me.gb_Rly_Relays.Visible = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(10, 20)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(33, 13)
        Me.Label124.Text = "1 - 8"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(90, 20)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(39, 13)
        Me.Label125.Text = "9 - 16"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(170, 20)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(45, 13)
        Me.Label126.Text = "17 - 24"
        '
        'rb_RlyPatch_01
        '
        Me.rb_RlyPatch_01.AutoSize = True
        Me.rb_RlyPatch_01.Location = New System.Drawing.Point(10, 40)
        Me.rb_RlyPatch_01.Name = "rb_RlyPatch_01"
        Me.rb_RlyPatch_01.Size = New System.Drawing.Size(27, 17)
        Me.rb_RlyPatch_01.Text = "1"
        '
        'rb_RlyPatch_02
        '
        Me.rb_RlyPatch_02.AutoSize = True
        Me.rb_RlyPatch_02.Location = New System.Drawing.Point(10, 62)
        Me.rb_RlyPatch_02.Name = "rb_RlyPatch_02"
        Me.rb_RlyPatch_02.Size = New System.Drawing.Size(27, 17)
        Me.rb_RlyPatch_02.Text = "2"
        '
        'rb_RlyPatch_03
        '
        Me.rb_RlyPatch_03.AutoSize = True
        Me.rb_RlyPatch_03.Location = New System.Drawing.Point(10, 84)
        Me.rb_RlyPatch_03.Name = "rb_RlyPatch_03"
        Me.rb_RlyPatch_03.Size = New System.Drawing.Size(27, 17)
        Me.rb_RlyPatch_03.Text = "3"
        '
        'rb_RlyPatch_04
        '
        Me.rb_RlyPatch_04.AutoSize = True
        Me.rb_RlyPatch_04.Location = New System.Drawing.Point(10, 106)
        Me.rb_RlyPatch_04.Name = "rb_RlyPatch_04"
        Me.rb_RlyPatch_04.Size = New System.Drawing.Size(27, 17)
        Me.rb_RlyPatch_04.Text = "4"
        '
        'rb_RlyPatch_05
        '
        Me.rb_RlyPatch_05.AutoSize = True
        Me.rb_RlyPatch_05.Location = New System.Drawing.Point(10, 128)
        Me.rb_RlyPatch_05.Name = "rb_RlyPatch_05"
        Me.rb_RlyPatch_05.Size = New System.Drawing.Size(27, 17)
        Me.rb_RlyPatch_05.Text = "5"
        '
        'rb_RlyPatch_06
        '
        Me.rb_RlyPatch_06.AutoSize = True
        Me.rb_RlyPatch_06.Location = New System.Drawing.Point(10, 150)
        Me.rb_RlyPatch_06.Name = "rb_RlyPatch_06"
        Me.rb_RlyPatch_06.Size = New System.Drawing.Size(27, 17)
        Me.rb_RlyPatch_06.Text = "6"
        '
        'rb_RlyPatch_07
        '
        Me.rb_RlyPatch_07.AutoSize = True
        Me.rb_RlyPatch_07.Location = New System.Drawing.Point(10, 172)
        Me.rb_RlyPatch_07.Name = "rb_RlyPatch_07"
        Me.rb_RlyPatch_07.Size = New System.Drawing.Size(27, 17)
        Me.rb_RlyPatch_07.Text = "7"
        '
        'rb_RlyPatch_08
        '
        Me.rb_RlyPatch_08.AutoSize = True
        Me.rb_RlyPatch_08.Location = New System.Drawing.Point(10, 194)
        Me.rb_RlyPatch_08.Name = "rb_RlyPatch_08"
        Me.rb_RlyPatch_08.Size = New System.Drawing.Size(27, 17)
        Me.rb_RlyPatch_08.Text = "8"
        '
        'rb_RlyPatch_09
        '
        Me.rb_RlyPatch_09.AutoSize = True
        Me.rb_RlyPatch_09.Location = New System.Drawing.Point(90, 40)
        Me.rb_RlyPatch_09.Name = "rb_RlyPatch_09"
        Me.rb_RlyPatch_09.Size = New System.Drawing.Size(27, 17)
        Me.rb_RlyPatch_09.Text = "9"
        '
        'rb_RlyPatch_10
        '
        Me.rb_RlyPatch_10.AutoSize = True
        Me.rb_RlyPatch_10.Location = New System.Drawing.Point(90, 62)
        Me.rb_RlyPatch_10.Name = "rb_RlyPatch_10"
        Me.rb_RlyPatch_10.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_10.Text = "10"
        '
        'rb_RlyPatch_11
        '
        Me.rb_RlyPatch_11.AutoSize = True
        Me.rb_RlyPatch_11.Location = New System.Drawing.Point(90, 84)
        Me.rb_RlyPatch_11.Name = "rb_RlyPatch_11"
        Me.rb_RlyPatch_11.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_11.Text = "11"
        '
        'rb_RlyPatch_12
        '
        Me.rb_RlyPatch_12.AutoSize = True
        Me.rb_RlyPatch_12.Location = New System.Drawing.Point(90, 106)
        Me.rb_RlyPatch_12.Name = "rb_RlyPatch_12"
        Me.rb_RlyPatch_12.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_12.Text = "12"
        '
        'rb_RlyPatch_13
        '
        Me.rb_RlyPatch_13.AutoSize = True
        Me.rb_RlyPatch_13.Location = New System.Drawing.Point(90, 128)
        Me.rb_RlyPatch_13.Name = "rb_RlyPatch_13"
        Me.rb_RlyPatch_13.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_13.Text = "13"
        '
        'rb_RlyPatch_14
        '
        Me.rb_RlyPatch_14.AutoSize = True
        Me.rb_RlyPatch_14.Location = New System.Drawing.Point(90, 150)
        Me.rb_RlyPatch_14.Name = "rb_RlyPatch_14"
        Me.rb_RlyPatch_14.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_14.Text = "14"
        '
        'rb_RlyPatch_15
        '
        Me.rb_RlyPatch_15.AutoSize = True
        Me.rb_RlyPatch_15.Location = New System.Drawing.Point(90, 172)
        Me.rb_RlyPatch_15.Name = "rb_RlyPatch_15"
        Me.rb_RlyPatch_15.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_15.Text = "15"
        '
        'rb_RlyPatch_16
        '
        Me.rb_RlyPatch_16.AutoSize = True
        Me.rb_RlyPatch_16.Location = New System.Drawing.Point(90, 194)
        Me.rb_RlyPatch_16.Name = "rb_RlyPatch_16"
        Me.rb_RlyPatch_16.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_16.Text = "16"
        '
        'rb_RlyPatch_17
        '
        Me.rb_RlyPatch_17.AutoSize = True
        Me.rb_RlyPatch_17.Location = New System.Drawing.Point(170, 40)
        Me.rb_RlyPatch_17.Name = "rb_RlyPatch_17"
        Me.rb_RlyPatch_17.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_17.Text = "17"
        '
        'rb_RlyPatch_18
        '
        Me.rb_RlyPatch_18.AutoSize = True
        Me.rb_RlyPatch_18.Location = New System.Drawing.Point(170, 62)
        Me.rb_RlyPatch_18.Name = "rb_RlyPatch_18"
        Me.rb_RlyPatch_18.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_18.Text = "18"
        '
        'rb_RlyPatch_19
        '
        Me.rb_RlyPatch_19.AutoSize = True
        Me.rb_RlyPatch_19.Location = New System.Drawing.Point(170, 84)
        Me.rb_RlyPatch_19.Name = "rb_RlyPatch_19"
        Me.rb_RlyPatch_19.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_19.Text = "19"
        '
        'rb_RlyPatch_20
        '
        Me.rb_RlyPatch_20.AutoSize = True
        Me.rb_RlyPatch_20.Location = New System.Drawing.Point(170, 106)
        Me.rb_RlyPatch_20.Name = "rb_RlyPatch_20"
        Me.rb_RlyPatch_20.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_20.Text = "20"
        '
        'rb_RlyPatch_21
        '
        Me.rb_RlyPatch_21.AutoSize = True
        Me.rb_RlyPatch_21.Location = New System.Drawing.Point(170, 128)
        Me.rb_RlyPatch_21.Name = "rb_RlyPatch_21"
        Me.rb_RlyPatch_21.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_21.Text = "21"
        '
        'rb_RlyPatch_22
        '
        Me.rb_RlyPatch_22.AutoSize = True
        Me.rb_RlyPatch_22.Location = New System.Drawing.Point(170, 150)
        Me.rb_RlyPatch_22.Name = "rb_RlyPatch_22"
        Me.rb_RlyPatch_22.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_22.Text = "22"
        '
        'rb_RlyPatch_23
        '
        Me.rb_RlyPatch_23.AutoSize = True
        Me.rb_RlyPatch_23.Location = New System.Drawing.Point(170, 172)
        Me.rb_RlyPatch_23.Name = "rb_RlyPatch_23"
        Me.rb_RlyPatch_23.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_23.Text = "23"
        '
        'rb_RlyPatch_24
        '
        Me.rb_RlyPatch_24.AutoSize = True
        Me.rb_RlyPatch_24.Location = New System.Drawing.Point(170, 194)
        Me.rb_RlyPatch_24.Name = "rb_RlyPatch_24"
        Me.rb_RlyPatch_24.Size = New System.Drawing.Size(33, 17)
        Me.rb_RlyPatch_24.Text = "24"
        '
        'rb_RlyPatch_None
        '
        Me.rb_RlyPatch_None.AutoSize = True
        Me.rb_RlyPatch_None.Location = New System.Drawing.Point(10, 216)
        Me.rb_RlyPatch_None.Name = "rb_RlyPatch_None"
        Me.rb_RlyPatch_None.Size = New System.Drawing.Size(45, 17)
        Me.rb_RlyPatch_None.Text = "None"
        '
        'gb_Rly_RelaySwitchSelect
        '
        Me.gb_Rly_RelaySwitchSelect.Location = New System.Drawing.Point(265, 75)
        Me.gb_Rly_RelaySwitchSelect.Name = "gb_Rly_RelaySwitchSelect"
        Me.gb_Rly_RelaySwitchSelect.Size = New System.Drawing.Size(291, 234)
        Me.gb_Rly_RelaySwitchSelect.TabStop = False
        Me.gb_Rly_RelaySwitchSelect.Text = "Switch"
        Me.gb_Rly_RelaySwitchSelect.Visible = False
        '
        'gb_Rly_RelayPatch
        '
        Me.gb_Rly_RelayPatch.Location = New System.Drawing.Point(566, 75)
        Me.gb_Rly_RelayPatch.Name = "gb_Rly_RelayPatch"
        Me.gb_Rly_RelayPatch.Size = New System.Drawing.Size(146, 234)
        Me.gb_Rly_RelayPatch.TabStop = False
        Me.gb_Rly_RelayPatch.Text = "Relay"
        Me.gb_Rly_RelayPatch.Visible = False
        '
        'gb_Rly_SwitchAddress
        '
        Me.gb_Rly_SwitchAddress.Location = New System.Drawing.Point(265, 320)
        Me.gb_Rly_SwitchAddress.Name = "gb_Rly_SwitchAddress"
        Me.gb_Rly_SwitchAddress.Size = New System.Drawing.Size(250, 95)
        Me.gb_Rly_SwitchAddress.TabStop = False
        Me.gb_Rly_SwitchAddress.Text = "Switch Address"
        Me.gb_Rly_SwitchAddress.Visible = False
        '
        'gb_Rly_SwitchFunction
        '
        Me.gb_Rly_SwitchFunction.Controls.Add(Me.Label22)
        Me.gb_Rly_SwitchFunction.Controls.Add(Me.combox_Rly_SwitchFunction)
        Me.gb_Rly_SwitchFunction.Location = New System.Drawing.Point(525, 320)
        Me.gb_Rly_SwitchFunction.Name = "gb_Rly_SwitchFunction"
        Me.gb_Rly_SwitchFunction.Size = New System.Drawing.Size(200, 95)
        Me.gb_Rly_SwitchFunction.TabStop = False
        Me.gb_Rly_SwitchFunction.Text = "Switch Function"
        Me.gb_Rly_SwitchFunction.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(51, 13)
        Me.Label22.Text = "Function"
        '
        'combox_Rly_SwitchFunction
        '
        Me.combox_Rly_SwitchFunction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combox_Rly_SwitchFunction.FormattingEnabled = True
        Me.combox_Rly_SwitchFunction.Items.AddRange(New Object() {"Function 0", "Function 1", "Function 2", "Function 3", "Function 4", "Function 5", "Function 6", "Function 7", "Function 8", "Function 9", "Function 10", "Function 11", "Function 12", "Function 13", "Function 14", "Function 15", _
                "Function 16", "Function 17", "Function 18", "Function 19", "Function 20", "Function 21", "Function 22", "Function 23", "Function 24", "Function 25", "Function 26", "Function 27", "Function 28", "Function 29", "Function 30", "Function 31", _
                "Function 32", "Function 33", "Function 34", "Function 35", "Function 36", "Function 37", "Function 38", "Function 39", "Function 40", "Function 41", "Function 42", "Function 43", "Function 44", "Function 45", "Function 46", "Function 47", _
                "Function 48", "Function 49", "Function 50", "Function 51", "Function 52", "Function 53", "Function 54", "Function 55", "Function 56", "Function 57", "Function 58", "Function 59", "Function 60", "Function 61", "Function 62", "Function 63", _
                "Function 64", "Function 65", "Function 66", "Function 67", "Function 68", "Function 69", "Function 70", "Function 71", "Function 72", "Function 73", "Function 74", "Function 75", "Function 76", "Function 77", "Function 78", "Function 79", _
                "Function 80", "Function 81", "Function 82", "Function 83", "Function 84", "Function 85", "Function 86", "Function 87", "Function 88", "Function 89", "Function 90", "Function 91", "Function 92", "Function 93", "Function 94", "Function 95", _
                "Function 96", "Function 97", "Function 98", "Function 99", "Function 100", "Function 101", "Function 102", "Function 103", "Function 104", "Function 105", "Function 106", "Function 107", "Function 108", "Function 109", "Function 110", "Function 111", _
                "Function 112", "Function 113", "Function 114", "Function 115", "Function 116", "Function 117", "Function 118", "Function 119", "Function 120", "Function 121", "Function 122", "Function 123", "Function 124", "Function 125", "Function 126", "Function 127", _
                "Function 128", "Function 129", "Function 130", "Function 131", "Function 132", "Function 133", "Function 134", "Function 135", "Function 136", "Function 137", "Function 138", "Function 139", "Function 140", "Function 141", "Function 142", "Function 143", _
                "Function 144", "Function 145", "Function 146", "Function 147", "Function 148", "Function 149", "Function 150", "Function 151", "Function 152", "Function 153", "Function 154", "Function 155", "Function 156", "Function 157", "Function 158", "Function 159", _
                "Function 160", "Function 161", "Function 162", "Function 163", "Function 164", "Function 165", "Function 166", "Function 167", "Function 168", "Function 169", "Function 170", "Function 171", "Function 172", "Function 173", "Function 174", "Function 175", _
                "Function 176", "Function 177", "Function 178", "Function 179", "Function 180", "Function 181", "Function 182", "Function 183", "Function 184", "Function 185", "Function 186", "Function 187", "Function 188", "Function 189", "Function 190", "Function 191", _
                "Function 192", "Function 193", "Function 194", "Function 195", "Function 196", "Function 197", "Function 198", "Function 199", "Function 200", "Function 201", "Function 202", "Function 203", "Function 204", "Function 205", "Function 206", "Function 207", _
                "Function 208", "Function 209", "Function 210", "Function 211", "Function 212", "Function 213", "Function 214", "Function 215", "Function 216", "Function 217", "Function 218", "Function 219", "Function 220", "Function 221", "Function 222", "Function 223", _
                "Function 224", "Function 225", "Function 226", "Function 227", "Function 228", "Function 229", "Function 230", "Function 231", "Function 232", "Function 233", "Function 234", "Function 235", "Function 236", "Function 237", "Function 238", "Function 239", _
                "Function 240", "Function 241", "Function 242", "Function 243", "Function 244", "Function 245", "Function 246", "Function 247", "Function 248", "Function 249", "Function 250", "Function 251", "Function 252", "Function 253", "Function 254", "Function 255"})
        Me.combox_Rly_SwitchFunction.Location = New System.Drawing.Point(10, 40)
        Me.combox_Rly_SwitchFunction.Name = "combox_Rly_SwitchFunction"
        Me.combox_Rly_SwitchFunction.Size = New System.Drawing.Size(180, 21)
        '
        'tab_MemRead
        '
        Me.tab_MemRead.Controls.Add(Me.Label21)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_StartAddress)
        Me.tab_MemRead.Controls.Add(Me.cmd_GetMemory)
        Me.tab_MemRead.Controls.Add(Me.Label3)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_01)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_01)
        Me.tab_MemRead.Controls.Add(Me.Label4)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_02)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_02)
        Me.tab_MemRead.Controls.Add(Me.Label5)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_03)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_03)
        Me.tab_MemRead.Controls.Add(Me.Label6)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_04)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_04)
        Me.tab_MemRead.Controls.Add(Me.Label7)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_05)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_05)
        Me.tab_MemRead.Controls.Add(Me.Label8)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_06)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_06)
        Me.tab_MemRead.Controls.Add(Me.Label9)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_07)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_07)
        Me.tab_MemRead.Controls.Add(Me.Label10)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_08)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_08)
        Me.tab_MemRead.Controls.Add(Me.Label11)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_09)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_09)
        Me.tab_MemRead.Controls.Add(Me.Label12)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_10)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_10)
        Me.tab_MemRead.Controls.Add(Me.Label13)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_11)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_11)
        Me.tab_MemRead.Controls.Add(Me.Label14)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_12)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_12)
        Me.tab_MemRead.Controls.Add(Me.Label15)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_13)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_13)
        Me.tab_MemRead.Controls.Add(Me.Label16)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_14)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_14)
        Me.tab_MemRead.Controls.Add(Me.Label19)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_15)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_15)
        Me.tab_MemRead.Controls.Add(Me.Label20)
        Me.tab_MemRead.Controls.Add(Me.nud_MemRead_16)
        Me.tab_MemRead.Controls.Add(Me.lbl_DecMemRead_16)
        Me.tab_MemRead.Location = New System.Drawing.Point(4, 22)
        Me.tab_MemRead.Name = "tab_MemRead"
        Me.tab_MemRead.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_MemRead.Size = New System.Drawing.Size(758, 723)
        Me.tab_MemRead.Text = "Memory Read"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(81, 13)
        Me.Label21.Text = "Start Address"
        '
        'nud_MemRead_StartAddress
        '
        Me.nud_MemRead_StartAddress.Location = New System.Drawing.Point(100, 12)
        Me.nud_MemRead_StartAddress.Maximum = New Decimal(New Integer() {20465, 0, 0, 0})
        Me.nud_MemRead_StartAddress.Name = "nud_MemRead_StartAddress"
        Me.nud_MemRead_StartAddress.Size = New System.Drawing.Size(80, 20)
        '
        'cmd_GetMemory
        '
        Me.cmd_GetMemory.Location = New System.Drawing.Point(190, 10)
        Me.cmd_GetMemory.Name = "cmd_GetMemory"
        Me.cmd_GetMemory.Size = New System.Drawing.Size(90, 23)
        Me.cmd_GetMemory.Text = "Get Memory"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 13)
        Me.Label3.Text = "+0"
        '
        'nud_MemRead_01
        '
        Me.nud_MemRead_01.Hexadecimal = True
        Me.nud_MemRead_01.Location = New System.Drawing.Point(50, 45)
        Me.nud_MemRead_01.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_01.Name = "nud_MemRead_01"
        Me.nud_MemRead_01.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_01
        '
        Me.lbl_DecMemRead_01.AutoSize = True
        Me.lbl_DecMemRead_01.Location = New System.Drawing.Point(120, 48)
        Me.lbl_DecMemRead_01.Name = "lbl_DecMemRead_01"
        Me.lbl_DecMemRead_01.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_01.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 13)
        Me.Label4.Text = "+1"
        '
        'nud_MemRead_02
        '
        Me.nud_MemRead_02.Hexadecimal = True
        Me.nud_MemRead_02.Location = New System.Drawing.Point(50, 71)
        Me.nud_MemRead_02.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_02.Name = "nud_MemRead_02"
        Me.nud_MemRead_02.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_02
        '
        Me.lbl_DecMemRead_02.AutoSize = True
        Me.lbl_DecMemRead_02.Location = New System.Drawing.Point(120, 74)
        Me.lbl_DecMemRead_02.Name = "lbl_DecMemRead_02"
        Me.lbl_DecMemRead_02.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_02.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 13)
        Me.Label5.Text = "+2"
        '
        'nud_MemRead_03
        '
        Me.nud_MemRead_03.Hexadecimal = True
        Me.nud_MemRead_03.Location = New System.Drawing.Point(50, 97)
        Me.nud_MemRead_03.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_03.Name = "nud_MemRead_03"
        Me.nud_MemRead_03.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_03
        '
        Me.lbl_DecMemRead_03.AutoSize = True
        Me.lbl_DecMemRead_03.Location = New System.Drawing.Point(120, 100)
        Me.lbl_DecMemRead_03.Name = "lbl_DecMemRead_03"
        Me.lbl_DecMemRead_03.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_03.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.Text = "+3"
        '
        'nud_MemRead_04
        '
        Me.nud_MemRead_04.Hexadecimal = True
        Me.nud_MemRead_04.Location = New System.Drawing.Point(50, 123)
        Me.nud_MemRead_04.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_04.Name = "nud_MemRead_04"
        Me.nud_MemRead_04.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_04
        '
        Me.lbl_DecMemRead_04.AutoSize = True
        Me.lbl_DecMemRead_04.Location = New System.Drawing.Point(120, 126)
        Me.lbl_DecMemRead_04.Name = "lbl_DecMemRead_04"
        Me.lbl_DecMemRead_04.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_04.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.Text = "+4"
        '
        'nud_MemRead_05
        '
        Me.nud_MemRead_05.Hexadecimal = True
        Me.nud_MemRead_05.Location = New System.Drawing.Point(50, 149)
        Me.nud_MemRead_05.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_05.Name = "nud_MemRead_05"
        Me.nud_MemRead_05.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_05
        '
        Me.lbl_DecMemRead_05.AutoSize = True
        Me.lbl_DecMemRead_05.Location = New System.Drawing.Point(120, 152)
        Me.lbl_DecMemRead_05.Name = "lbl_DecMemRead_05"
        Me.lbl_DecMemRead_05.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_05.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 178)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 13)
        Me.Label8.Text = "+5"
        '
        'nud_MemRead_06
        '
        Me.nud_MemRead_06.Hexadecimal = True
        Me.nud_MemRead_06.Location = New System.Drawing.Point(50, 175)
        Me.nud_MemRead_06.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_06.Name = "nud_MemRead_06"
        Me.nud_MemRead_06.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_06
        '
        Me.lbl_DecMemRead_06.AutoSize = True
        Me.lbl_DecMemRead_06.Location = New System.Drawing.Point(120, 178)
        Me.lbl_DecMemRead_06.Name = "lbl_DecMemRead_06"
        Me.lbl_DecMemRead_06.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_06.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 204)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 13)
        Me.Label9.Text = "+6"
        '
        'nud_MemRead_07
        '
        Me.nud_MemRead_07.Hexadecimal = True
        Me.nud_MemRead_07.Location = New System.Drawing.Point(50, 201)
        Me.nud_MemRead_07.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_07.Name = "nud_MemRead_07"
        Me.nud_MemRead_07.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_07
        '
        Me.lbl_DecMemRead_07.AutoSize = True
        Me.lbl_DecMemRead_07.Location = New System.Drawing.Point(120, 204)
        Me.lbl_DecMemRead_07.Name = "lbl_DecMemRead_07"
        Me.lbl_DecMemRead_07.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_07.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 230)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 13)
        Me.Label10.Text = "+7"
        '
        'nud_MemRead_08
        '
        Me.nud_MemRead_08.Hexadecimal = True
        Me.nud_MemRead_08.Location = New System.Drawing.Point(50, 227)
        Me.nud_MemRead_08.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_08.Name = "nud_MemRead_08"
        Me.nud_MemRead_08.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_08
        '
        Me.lbl_DecMemRead_08.AutoSize = True
        Me.lbl_DecMemRead_08.Location = New System.Drawing.Point(120, 230)
        Me.lbl_DecMemRead_08.Name = "lbl_DecMemRead_08"
        Me.lbl_DecMemRead_08.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_08.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 256)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 13)
        Me.Label11.Text = "+8"
        '
        'nud_MemRead_09
        '
        Me.nud_MemRead_09.Hexadecimal = True
        Me.nud_MemRead_09.Location = New System.Drawing.Point(50, 253)
        Me.nud_MemRead_09.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_09.Name = "nud_MemRead_09"
        Me.nud_MemRead_09.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_09
        '
        Me.lbl_DecMemRead_09.AutoSize = True
        Me.lbl_DecMemRead_09.Location = New System.Drawing.Point(120, 256)
        Me.lbl_DecMemRead_09.Name = "lbl_DecMemRead_09"
        Me.lbl_DecMemRead_09.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_09.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 282)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.Text = "+9"
        '
        'nud_MemRead_10
        '
        Me.nud_MemRead_10.Hexadecimal = True
        Me.nud_MemRead_10.Location = New System.Drawing.Point(50, 279)
        Me.nud_MemRead_10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_10.Name = "nud_MemRead_10"
        Me.nud_MemRead_10.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_10
        '
        Me.lbl_DecMemRead_10.AutoSize = True
        Me.lbl_DecMemRead_10.Location = New System.Drawing.Point(120, 282)
        Me.lbl_DecMemRead_10.Name = "lbl_DecMemRead_10"
        Me.lbl_DecMemRead_10.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_10.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 308)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 13)
        Me.Label13.Text = "+10"
        '
        'nud_MemRead_11
        '
        Me.nud_MemRead_11.Hexadecimal = True
        Me.nud_MemRead_11.Location = New System.Drawing.Point(50, 305)
        Me.nud_MemRead_11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_11.Name = "nud_MemRead_11"
        Me.nud_MemRead_11.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_11
        '
        Me.lbl_DecMemRead_11.AutoSize = True
        Me.lbl_DecMemRead_11.Location = New System.Drawing.Point(120, 308)
        Me.lbl_DecMemRead_11.Name = "lbl_DecMemRead_11"
        Me.lbl_DecMemRead_11.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_11.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 334)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 13)
        Me.Label14.Text = "+11"
        '
        'nud_MemRead_12
        '
        Me.nud_MemRead_12.Hexadecimal = True
        Me.nud_MemRead_12.Location = New System.Drawing.Point(50, 331)
        Me.nud_MemRead_12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_12.Name = "nud_MemRead_12"
        Me.nud_MemRead_12.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_12
        '
        Me.lbl_DecMemRead_12.AutoSize = True
        Me.lbl_DecMemRead_12.Location = New System.Drawing.Point(120, 334)
        Me.lbl_DecMemRead_12.Name = "lbl_DecMemRead_12"
        Me.lbl_DecMemRead_12.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_12.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 360)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 13)
        Me.Label15.Text = "+12"
        '
        'nud_MemRead_13
        '
        Me.nud_MemRead_13.Hexadecimal = True
        Me.nud_MemRead_13.Location = New System.Drawing.Point(50, 357)
        Me.nud_MemRead_13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_13.Name = "nud_MemRead_13"
        Me.nud_MemRead_13.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_13
        '
        Me.lbl_DecMemRead_13.AutoSize = True
        Me.lbl_DecMemRead_13.Location = New System.Drawing.Point(120, 360)
        Me.lbl_DecMemRead_13.Name = "lbl_DecMemRead_13"
        Me.lbl_DecMemRead_13.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_13.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 386)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 13)
        Me.Label16.Text = "+13"
        '
        'nud_MemRead_14
        '
        Me.nud_MemRead_14.Hexadecimal = True
        Me.nud_MemRead_14.Location = New System.Drawing.Point(50, 383)
        Me.nud_MemRead_14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_14.Name = "nud_MemRead_14"
        Me.nud_MemRead_14.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_14
        '
        Me.lbl_DecMemRead_14.AutoSize = True
        Me.lbl_DecMemRead_14.Location = New System.Drawing.Point(120, 386)
        Me.lbl_DecMemRead_14.Name = "lbl_DecMemRead_14"
        Me.lbl_DecMemRead_14.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_14.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 412)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 13)
        Me.Label19.Text = "+14"
        '
        'nud_MemRead_15
        '
        Me.nud_MemRead_15.Hexadecimal = True
        Me.nud_MemRead_15.Location = New System.Drawing.Point(50, 409)
        Me.nud_MemRead_15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_15.Name = "nud_MemRead_15"
        Me.nud_MemRead_15.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_15
        '
        Me.lbl_DecMemRead_15.AutoSize = True
        Me.lbl_DecMemRead_15.Location = New System.Drawing.Point(120, 412)
        Me.lbl_DecMemRead_15.Name = "lbl_DecMemRead_15"
        Me.lbl_DecMemRead_15.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_15.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 438)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 13)
        Me.Label20.Text = "+15"
        '
        'nud_MemRead_16
        '
        Me.nud_MemRead_16.Hexadecimal = True
        Me.nud_MemRead_16.Location = New System.Drawing.Point(50, 435)
        Me.nud_MemRead_16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nud_MemRead_16.Name = "nud_MemRead_16"
        Me.nud_MemRead_16.Size = New System.Drawing.Size(60, 20)
        '
        'lbl_DecMemRead_16
        '
        Me.lbl_DecMemRead_16.AutoSize = True
        Me.lbl_DecMemRead_16.Location = New System.Drawing.Point(120, 438)
        Me.lbl_DecMemRead_16.Name = "lbl_DecMemRead_16"
        Me.lbl_DecMemRead_16.Size = New System.Drawing.Size(9, 13)
        Me.lbl_DecMemRead_16.Text = "0"
        '
        'tmr_OneSec
        '
        Me.tmr_OneSec.Interval = 1000
        '
        'tmr_RaiseLower
        '
        Me.tmr_RaiseLower.Interval = 150
        '
        'cms_ChannelNames
        '
        Me.cms_ChannelNames.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cms_ChannelNames_Item1, Me.cms_ChannelNames_Item2, Me.cms_ChannelNames_Item3, Me.cms_ChannelNames_Item4, Me.cms_ChannelNames_Item5, Me.cms_ChannelNames_Item6, Me.cms_ChannelNames_Item7, Me.cms_ChannelNames_Item8, Me.cms_ChannelNames_Item9, Me.cms_ChannelNames_Item10, Me.cms_ChannelNames_Item11, Me.cms_ChannelNames_Item12})
        Me.cms_ChannelNames.Name = "cms_ChannelNames"
        Me.cms_ChannelNames.Size = New System.Drawing.Size(153, 268)
        '
        'cms_ChannelNames_Item1
        '
        Me.cms_ChannelNames_Item1.Name = "cms_ChannelNames_Item1"
        Me.cms_ChannelNames_Item1.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item1.Text = "Downlights"
        '
        'cms_ChannelNames_Item2
        '
        Me.cms_ChannelNames_Item2.Name = "cms_ChannelNames_Item2"
        Me.cms_ChannelNames_Item2.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item2.Text = "Wall Lights"
        '
        'cms_ChannelNames_Item3
        '
        Me.cms_ChannelNames_Item3.Name = "cms_ChannelNames_Item3"
        Me.cms_ChannelNames_Item3.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item3.Text = "Pendants"
        '
        'cms_ChannelNames_Item4
        '
        Me.cms_ChannelNames_Item4.Name = "cms_ChannelNames_Item4"
        Me.cms_ChannelNames_Item4.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item4.Text = "Spotlights"
        '
        'cms_ChannelNames_Item5
        '
        Me.cms_ChannelNames_Item5.Name = "cms_ChannelNames_Item5"
        Me.cms_ChannelNames_Item5.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item5.Text = "Uplights"
        '
        'cms_ChannelNames_Item6
        '
        Me.cms_ChannelNames_Item6.Name = "cms_ChannelNames_Item6"
        Me.cms_ChannelNames_Item6.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item6.Text = "Table Lamps"
        '
        'cms_ChannelNames_Item7
        '
        Me.cms_ChannelNames_Item7.Name = "cms_ChannelNames_Item7"
        Me.cms_ChannelNames_Item7.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item7.Text = "Floor Lamps"
        '
        'cms_ChannelNames_Item8
        '
        Me.cms_ChannelNames_Item8.Name = "cms_ChannelNames_Item8"
        Me.cms_ChannelNames_Item8.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item8.Text = "Chandelier"
        '
        'cms_ChannelNames_Item9
        '
        Me.cms_ChannelNames_Item9.Name = "cms_ChannelNames_Item9"
        Me.cms_ChannelNames_Item9.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item9.Text = "Track Lights"
        '
        'cms_ChannelNames_Item10
        '
        Me.cms_ChannelNames_Item10.Name = "cms_ChannelNames_Item10"
        Me.cms_ChannelNames_Item10.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item10.Text = "Cove Lights"
        '
        'cms_ChannelNames_Item11
        '
        Me.cms_ChannelNames_Item11.Name = "cms_ChannelNames_Item11"
        Me.cms_ChannelNames_Item11.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item11.Text = "Garden Lights"
        '
        'cms_ChannelNames_Item12
        '
        Me.cms_ChannelNames_Item12.Name = "cms_ChannelNames_Item12"
        Me.cms_ChannelNames_Item12.Size = New System.Drawing.Size(152, 22)
        Me.cms_ChannelNames_Item12.Text = "Exterior"
        '
        'cms_ZoneNames
        '
        Me.cms_ZoneNames.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cms_ZoneNames_Item1, Me.cms_ZoneNames_Item2, Me.cms_ZoneNames_Item3, Me.cms_ZoneNames_Item4, Me.cms_ZoneNames_Item5, Me.cms_ZoneNames_Item6, Me.cms_ZoneNames_Item7, Me.cms_ZoneNames_Item8, Me.cms_ZoneNames_Item9, Me.cms_ZoneNames_Item10, Me.cms_ZoneNames_Item11, Me.cms_ZoneNames_Item12, Me.cms_ZoneNames_Item13})
        Me.cms_ZoneNames.Name = "cms_ZoneNames"
        Me.cms_ZoneNames.Size = New System.Drawing.Size(153, 290)
        '
        'cms_ZoneNames_Item1
        '
        Me.cms_ZoneNames_Item1.Name = "cms_ZoneNames_Item1"
        Me.cms_ZoneNames_Item1.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item1.Text = "Lounge"
        '
        'cms_ZoneNames_Item2
        '
        Me.cms_ZoneNames_Item2.Name = "cms_ZoneNames_Item2"
        Me.cms_ZoneNames_Item2.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item2.Text = "Kitchen"
        '
        'cms_ZoneNames_Item3
        '
        Me.cms_ZoneNames_Item3.Name = "cms_ZoneNames_Item3"
        Me.cms_ZoneNames_Item3.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item3.Text = "Dining Room"
        '
        'cms_ZoneNames_Item4
        '
        Me.cms_ZoneNames_Item4.Name = "cms_ZoneNames_Item4"
        Me.cms_ZoneNames_Item4.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item4.Text = "Bedroom"
        '
        'cms_ZoneNames_Item5
        '
        Me.cms_ZoneNames_Item5.Name = "cms_ZoneNames_Item5"
        Me.cms_ZoneNames_Item5.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item5.Text = "Bathroom"
        '
        'cms_ZoneNames_Item6
        '
        Me.cms_ZoneNames_Item6.Name = "cms_ZoneNames_Item6"
        Me.cms_ZoneNames_Item6.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item6.Text = "Hall"
        '
        'cms_ZoneNames_Item7
        '
        Me.cms_ZoneNames_Item7.Name = "cms_ZoneNames_Item7"
        Me.cms_ZoneNames_Item7.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item7.Text = "Landing"
        '
        'cms_ZoneNames_Item8
        '
        Me.cms_ZoneNames_Item8.Name = "cms_ZoneNames_Item8"
        Me.cms_ZoneNames_Item8.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item8.Text = "Study"
        '
        'cms_ZoneNames_Item9
        '
        Me.cms_ZoneNames_Item9.Name = "cms_ZoneNames_Item9"
        Me.cms_ZoneNames_Item9.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item9.Text = "Conservatory"
        '
        'cms_ZoneNames_Item10
        '
        Me.cms_ZoneNames_Item10.Name = "cms_ZoneNames_Item10"
        Me.cms_ZoneNames_Item10.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item10.Text = "Garden"
        '
        'cms_ZoneNames_Item11
        '
        Me.cms_ZoneNames_Item11.Name = "cms_ZoneNames_Item11"
        Me.cms_ZoneNames_Item11.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item11.Text = "Office"
        '
        'cms_ZoneNames_Item12
        '
        Me.cms_ZoneNames_Item12.Name = "cms_ZoneNames_Item12"
        Me.cms_ZoneNames_Item12.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item12.Text = "Reception"
        '
        'cms_ZoneNames_Item13
        '
        Me.cms_ZoneNames_Item13.Name = "cms_ZoneNames_Item13"
        Me.cms_ZoneNames_Item13.Size = New System.Drawing.Size(152, 22)
        Me.cms_ZoneNames_Item13.Text = "Restaurant"
        '
        'cms_SceneNames
        '
        Me.cms_SceneNames.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cms_SceneNames_Item1, Me.cms_SceneNames_Item2, Me.cms_SceneNames_Item3, Me.cms_SceneNames_Item4, Me.cms_SceneNames_Item5, Me.cms_SceneNames_Item6, Me.cms_SceneNames_Item7, Me.cms_SceneNames_Item8, Me.cms_SceneNames_Item9, Me.cms_SceneNames_Item10})
        Me.cms_SceneNames.Name = "cms_SceneNames"
        Me.cms_SceneNames.Size = New System.Drawing.Size(153, 224)
        '
        'cms_SceneNames_Item1
        '
        Me.cms_SceneNames_Item1.Name = "cms_SceneNames_Item1"
        Me.cms_SceneNames_Item1.Size = New System.Drawing.Size(152, 22)
        Me.cms_SceneNames_Item1.Text = "Welcome"
        '
        'cms_SceneNames_Item2
        '
        Me.cms_SceneNames_Item2.Name = "cms_SceneNames_Item2"
        Me.cms_SceneNames_Item2.Size = New System.Drawing.Size(152, 22)
        Me.cms_SceneNames_Item2.Text = "Dinner"
        '
        'cms_SceneNames_Item3
        '
        Me.cms_SceneNames_Item3.Name = "cms_SceneNames_Item3"
        Me.cms_SceneNames_Item3.Size = New System.Drawing.Size(152, 22)
        Me.cms_SceneNames_Item3.Text = "Relax"
        '
        'cms_SceneNames_Item4
        '
        Me.cms_SceneNames_Item4.Name = "cms_SceneNames_Item4"
        Me.cms_SceneNames_Item4.Size = New System.Drawing.Size(152, 22)
        Me.cms_SceneNames_Item4.Text = "Reading"
        '
        'cms_SceneNames_Item5
        '
        Me.cms_SceneNames_Item5.Name = "cms_SceneNames_Item5"
        Me.cms_SceneNames_Item5.Size = New System.Drawing.Size(152, 22)
        Me.cms_SceneNames_Item5.Text = "Cleaning"
        '
        'cms_SceneNames_Item6
        '
        Me.cms_SceneNames_Item6.Name = "cms_SceneNames_Item6"
        Me.cms_SceneNames_Item6.Size = New System.Drawing.Size(152, 22)
        Me.cms_SceneNames_Item6.Text = "Party"
        '
        'cms_SceneNames_Item7
        '
        Me.cms_SceneNames_Item7.Name = "cms_SceneNames_Item7"
        Me.cms_SceneNames_Item7.Size = New System.Drawing.Size(152, 22)
        Me.cms_SceneNames_Item7.Text = "Evening"
        '
        'cms_SceneNames_Item8
        '
        Me.cms_SceneNames_Item8.Name = "cms_SceneNames_Item8"
        Me.cms_SceneNames_Item8.Size = New System.Drawing.Size(152, 22)
        Me.cms_SceneNames_Item8.Text = "Night"
        '
        'cms_SceneNames_Item9
        '
        Me.cms_SceneNames_Item9.Name = "cms_SceneNames_Item9"
        Me.cms_SceneNames_Item9.Size = New System.Drawing.Size(152, 22)
        Me.cms_SceneNames_Item9.Text = "All On"
        '
        'cms_SceneNames_Item10
        '
        Me.cms_SceneNames_Item10.Name = "cms_SceneNames_Item10"
        Me.cms_SceneNames_Item10.Size = New System.Drawing.Size(152, 22)
        Me.cms_SceneNames_Item10.Text = "All Off"
        '
        'cms_TC_DateTime
        '
        Me.cms_TC_DateTime.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cms_TC_DateTime_ItemSetTime})
        Me.cms_TC_DateTime.Name = "cms_TC_DateTime"
        Me.cms_TC_DateTime.Size = New System.Drawing.Size(153, 26)
        '
        'cms_TC_DateTime_ItemSetTime
        '
        Me.cms_TC_DateTime_ItemSetTime.Name = "cms_TC_DateTime_ItemSetTime"
        Me.cms_TC_DateTime_ItemSetTime.Size = New System.Drawing.Size(152, 22)
        Me.cms_TC_DateTime_ItemSetTime.Text = "Set Time"
        '
        'DorlaTo
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1280, 800)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.cmdConnect)
        Me.Controls.Add(Me.cmdOffline)
        Me.Controls.Add(Me.cmdUpdateProcessor)
        Me.Controls.Add(Me.cmdDiscardChanges)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lbl_DorlaTo)
        Me.Controls.Add(Me.lbSelect)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SystemTreeView)
        Me.Controls.Add(Me.MainTabs)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "DorlaTo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DorlaTo"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_NumberOfZones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_SI_Channel_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_TC_DayOfMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_TC_Hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_TC_Mins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_StartAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_MemRead_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DorlaToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MainTabs.ResumeLayout(False)
        Me.MainTabs.PerformLayout()
        Me.tab_SystemSetup.ResumeLayout(False)
        Me.tab_SystemSetup.PerformLayout()
        Me.gbProcessorInfo.ResumeLayout(False)
        Me.gbProcessorInfo.PerformLayout()
        Me.gb_SI_Dim_Switch.ResumeLayout(False)
        Me.gb_SI_Dim_Switch.PerformLayout()
        Me.gb_SI_EditNames.ResumeLayout(False)
        Me.gb_SI_EditNames.PerformLayout()
        Me.gb_SI_ZoneSetup.ResumeLayout(False)
        Me.gb_SI_ZoneSetup.PerformLayout()
        Me.gbZoneInfo.ResumeLayout(False)
        Me.gbZoneInfo.PerformLayout()
        Me.gb_ZI_ChannelSelect.ResumeLayout(False)
        Me.gb_ZI_ChannelSelect.PerformLayout()
        Me.ZI_ChannelPanal.ResumeLayout(False)
        Me.ZI_ChannelPanal.PerformLayout()
        Me.gb_ZI_ChannelPatch.ResumeLayout(False)
        Me.gb_ZI_ChannelPatch.PerformLayout()
        Me.gb_ZI_SceneNames.ResumeLayout(False)
        Me.gb_ZI_SceneNames.PerformLayout()
        Me.tab_LightLevels.ResumeLayout(False)
        Me.tab_LightLevels.PerformLayout()
        Me.gb_LL_LightLevel.ResumeLayout(False)
        Me.gb_LL_LightLevel.PerformLayout()
        Me.gb_LL_SceneSelection.ResumeLayout(False)
        Me.gb_LL_SceneSelection.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.gb_LL_FadeRate.ResumeLayout(False)
        Me.gb_LL_FadeRate.PerformLayout()
        Me.gb_LL_SceneLink.ResumeLayout(False)
        Me.gb_LL_SceneLink.PerformLayout()
        Me.tab_TimeClock.ResumeLayout(False)
        Me.tab_TimeClock.PerformLayout()
        Me.gb_TC_Cues.ResumeLayout(False)
        Me.gb_TC_Cues.PerformLayout()
        Me.gb_TC_CurrentTime.ResumeLayout(False)
        Me.gb_TC_CurrentTime.PerformLayout()
        Me.gb_TC_Settings.ResumeLayout(False)
        Me.gb_TC_Settings.PerformLayout()
        Me.gb_TC_DayDate.ResumeLayout(False)
        Me.gb_TC_DayDate.PerformLayout()
        Me.gb_TC_Type.ResumeLayout(False)
        Me.gb_TC_Type.PerformLayout()
        Me.gb_TC_Time.ResumeLayout(False)
        Me.gb_TC_Time.PerformLayout()
        Me.gb_TC_Zones.ResumeLayout(False)
        Me.gb_TC_Zones.PerformLayout()
        Me.gb_TC_Scene.ResumeLayout(False)
        Me.gb_TC_Scene.PerformLayout()
        Me.tab_Relays.ResumeLayout(False)
        Me.tab_Relays.PerformLayout()
        Me.gb_Rly_Relays.ResumeLayout(False)
        Me.gb_Rly_Relays.PerformLayout()
        Me.gb_Rly_RelaySwitchSelect.ResumeLayout(False)
        Me.gb_Rly_RelaySwitchSelect.PerformLayout()
        Me.gb_Rly_RelayPatch.ResumeLayout(False)
        Me.gb_Rly_RelayPatch.PerformLayout()
        Me.gb_Rly_SwitchAddress.ResumeLayout(False)
        Me.gb_Rly_SwitchAddress.PerformLayout()
        Me.gb_Rly_SwitchFunction.ResumeLayout(False)
        Me.gb_Rly_SwitchFunction.PerformLayout()
        Me.tab_MemRead.ResumeLayout(False)
        Me.tab_MemRead.PerformLayout()
        Me.cms_ChannelNames.ResumeLayout(False)
        Me.cms_ChannelNames.PerformLayout()
        Me.cms_ZoneNames.ResumeLayout(False)
        Me.cms_ZoneNames.PerformLayout()
        Me.cms_SceneNames.ResumeLayout(False)
        Me.cms_SceneNames.PerformLayout()
        Me.cms_TC_DateTime.ResumeLayout(False)
        Me.cms_TC_DateTime.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Menu_Settings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Setting_ComPortSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComPort As System.IO.Ports.SerialPort
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents CommsInfoText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CommsInfoText_Timer As System.Windows.Forms.Timer
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents tab_SystemSetup As System.Windows.Forms.TabPage
    Friend WithEvents tab_LightLevels As System.Windows.Forms.TabPage
    Friend WithEvents tab_TimeClock As System.Windows.Forms.TabPage
    Friend WithEvents SystemTreeView As System.Windows.Forms.TreeView
    Friend WithEvents cms_ZoneNames As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents gbProcessorInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lb_SI_ControlChannelsUsed As System.Windows.Forms.Label
    Friend WithEvents lbl_SI_NoOfZones As System.Windows.Forms.Label
    Friend WithEvents lbl_SI_ProcessorName As System.Windows.Forms.Label
    Friend WithEvents lbl_SI_ProcessorVersion As System.Windows.Forms.Label
    Friend WithEvents gbZoneInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lb_ZI_NumberOfControlChannelsSpare As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_NumberOfControlChannels As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_ZoneName As System.Windows.Forms.Label
    Friend WithEvents nud_SI_Channel_01 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_09 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_08 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_07 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_06 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_05 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_04 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_03 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_SI_Channel_02 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lb_SI_ZoneName_16 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_15 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_14 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_13 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_12 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_11 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_10 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_09 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_08 As System.Windows.Forms.Label
End Class
