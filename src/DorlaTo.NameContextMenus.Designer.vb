Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_20Scene As System.Windows.Forms.RadioButton
    Friend WithEvents rb_ZI_9Scene As System.Windows.Forms.RadioButton
    Friend WithEvents rb_ZI_5Scene As System.Windows.Forms.RadioButton
    Friend WithEvents cmd_LL_StoreToAnyScene As System.Windows.Forms.Button
    Friend WithEvents cmdOffline As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lbl_LL_CurrentScene As System.Windows.Forms.Label
    Friend WithEvents rb_LL_Group_All As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_LL_CurrentLightLevels As System.Windows.Forms.Label
    Friend WithEvents cms_SceneNames As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cms_SceneNames_Item1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_SceneNames_Item2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_SceneNames_Item3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_SceneNames_Item4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_SceneNames_Item5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_SceneNames_Item6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_SceneNames_Item7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_SceneNames_Item8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_SceneNames_Item9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_SceneNames_Item10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_SI_NumberOfZones As System.Windows.Forms.Label
    Friend WithEvents nud_SI_NumberOfZones As System.Windows.Forms.NumericUpDown
    Friend WithEvents cms_ChannelNames As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cms_ChannelNames_Item1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ChannelNames_Item2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ChannelNames_Item3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ChannelNames_Item4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ChannelNames_Item5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ChannelNames_Item6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ChannelNames_Item7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ChannelNames_Item8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ChannelNames_Item9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ChannelNames_Item10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ChannelNames_Item12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ChannelNames_Item11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ZoneNames_Item1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ZoneNames_Item4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ZoneNames_Item8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ZoneNames_Item9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_ZoneNames_Item2 As System.Windows.Forms.ToolStripMenuItem
End Class
