Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents chk_ZI_LightLevel_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_25 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_24 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_23 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_22 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_21 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_20 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_19 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_17 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_16 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_15 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_14 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_51 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_50 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_49 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_48 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_47 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_46 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_45 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_44 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_43 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_42 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_41 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_40 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_27 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_26 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_39 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_38 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_37 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_36 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_35 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_34 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_33 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_32 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ZI_LightLevel_31 As System.Windows.Forms.CheckBox
End Class
