Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents cms_ZoneNames_Item5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ZoneNames_Item6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ZoneNames_Item3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ZoneNames_Item7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ZoneNames_Item10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ZoneNames_Item11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_SI_ProcessorSerialNumber As System.Windows.Forms.Label
    Friend WithEvents lbl_SI_LastUpdated As System.Windows.Forms.Label
    Friend WithEvents cms_ZoneNames_Item12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ZoneNames_Item13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmd_LL_FadeRates As Button
    Friend WithEvents cmd_LL_SceneLink As Button
    Friend WithEvents lbl_LL_SceneLink As Label
    Friend WithEvents lblScreenSize As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cmd_LL_Raise As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Lower As System.Windows.Forms.Button

    Friend WithEvents gb_TC_Settings As System.Windows.Forms.GroupBox
    Friend WithEvents gb_TC_Cues As System.Windows.Forms.GroupBox
    Friend WithEvents lb_TC_DayOfWeek As System.Windows.Forms.ListBox
    Friend WithEvents rb_TC_Day As System.Windows.Forms.RadioButton
    Friend WithEvents rb_TC_Date As System.Windows.Forms.RadioButton
    Friend WithEvents DorlaToBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents nud_TC_DayOfMonth As System.Windows.Forms.NumericUpDown
    Friend WithEvents lb_TC_Month As System.Windows.Forms.ListBox
    Friend WithEvents gb_TC_DayDate As System.Windows.Forms.GroupBox
    Friend WithEvents gb_TC_Type As System.Windows.Forms.GroupBox
    Friend WithEvents rb_TC_Sunrise As System.Windows.Forms.RadioButton
    Friend WithEvents rb_TC_Sunset As System.Windows.Forms.RadioButton
    Friend WithEvents rb_TC_Normal As System.Windows.Forms.RadioButton
    Friend WithEvents gb_TC_Time As System.Windows.Forms.GroupBox
    Friend WithEvents nud_TC_Mins As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_TC_Hours As System.Windows.Forms.NumericUpDown
    Friend WithEvents gb_TC_Zones As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents clb_TC_ZoneSelection As System.Windows.Forms.CheckedListBox
    Friend WithEvents gb_TC_Scene As System.Windows.Forms.GroupBox
    Friend WithEvents lb_TC_SceneSelection As System.Windows.Forms.ListBox
    Friend WithEvents clb_TC_Ques As System.Windows.Forms.CheckedListBox
    Friend WithEvents rb_TC_Before As System.Windows.Forms.RadioButton
    Friend WithEvents rb_TC_After As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_TC_SelectSystem As System.Windows.Forms.Label
    Friend WithEvents lbl_TC_NoClock As System.Windows.Forms.Label
    Friend WithEvents tmr_OneSec As System.Windows.Forms.Timer
    Friend WithEvents gb_TC_CurrentTime As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_TC_DateTime As System.Windows.Forms.Label
    Friend WithEvents cms_TC_DateTime As System.Windows.Forms.ContextMenuStrip

End Class
