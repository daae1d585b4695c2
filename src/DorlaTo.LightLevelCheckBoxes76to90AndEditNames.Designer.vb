Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents chk_ZI_LightLevel_90 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_89 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_88 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_87 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_86 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_85 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_84 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_83 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_82 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_81 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_80 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_79 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_78 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_77 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_76 As System.Windows.Forms.CheckBox
    Friend WithEvents rb_LL_Group_1 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_LL_Group_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_LL_Group_3 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_LL_Group_None As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_LL_SelectZone As System.Windows.Forms.Label
    Friend WithEvents cmd_LL_StoreToScene As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_GetCurrentLevels As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Group_ClearAll As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Group_SetAll As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_UpdateLevels As System.Windows.Forms.Button
    Friend WithEvents VersionLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lbl_SS_SelectSystem As System.Windows.Forms.Label
    Friend WithEvents lbl_SS_OCP_ControlLabel As System.Windows.Forms.Label
    Friend WithEvents lbl_SI_ProjectName As System.Windows.Forms.Label
    Friend WithEvents lbl_SI_CompanyName As System.Windows.Forms.Label
    Friend WithEvents lbl_SI_DesignerName As System.Windows.Forms.Label
    Friend WithEvents gb_SI_EditNames As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_SI_EditNames As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents tb_EN_ProjectName As System.Windows.Forms.TextBox
    Friend WithEvents tb_EN_CompanyName As System.Windows.Forms.TextBox
    Friend WithEvents tb_EN_DesignerName As System.Windows.Forms.TextBox
    Friend WithEvents tb_EN_SystemName As System.Windows.Forms.TextBox
    Friend WithEvents cmd_EN_Cancel As System.Windows.Forms.Button
    Friend WithEvents cmd_EN_Save As System.Windows.Forms.Button
    Friend WithEvents chk_ZI_PatchSequential As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_ClearAllPatch As System.Windows.Forms.CheckBox
    Friend WithEvents Label58 As System.Windows.Forms.Label

End Class
