Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents tb_ZI_SceneName_08 As System.Windows.Forms.TextBox
    Friend WithEvents tb_ZI_SceneName_07 As System.Windows.Forms.TextBox
    Friend WithEvents tb_ZI_SceneName_06 As System.Windows.Forms.TextBox
    Friend WithEvents tb_ZI_SceneName_05 As System.Windows.Forms.TextBox
    Friend WithEvents tb_ZI_SceneName_04 As System.Windows.Forms.TextBox
    Friend WithEvents tb_ZI_SceneName_03 As System.Windows.Forms.TextBox
    Friend WithEvents tb_ZI_SceneName_02 As System.Windows.Forms.TextBox
    Friend WithEvents tb_ZI_SceneName_01 As System.Windows.Forms.TextBox
    Friend WithEvents gb_LL_SceneSelection As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_LL_Scene_20 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_19 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_18 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_17 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_16 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_15 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_14 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_13 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_12 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_11 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_10 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_09 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_08 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_07 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_06 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_05 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_04 As System.Windows.Forms.Button
    Friend WithEvents cmd_LL_Scene_03 As System.Windows.Forms.Button
End Class
