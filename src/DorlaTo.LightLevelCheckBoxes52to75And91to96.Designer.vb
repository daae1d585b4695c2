Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents chk_ZI_LightLevel_30 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_28 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_29 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_13 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_18 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_75 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_74 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_73 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_72 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_71 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_70 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_69 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_68 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_67 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_66 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_65 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_64 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_63 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_62 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_61 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_60 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_59 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_58 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_57 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_56 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_55 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_54 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_53 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_52 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_96 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_95 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_94 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_93 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_92 As CheckBox
    Friend WithEvents chk_ZI_LightLevel_91 As CheckBox
End Class
