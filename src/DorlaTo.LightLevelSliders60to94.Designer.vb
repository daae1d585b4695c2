Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents hsb_ZI_LightLevel_94 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_93 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_92 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_91 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_90 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_89 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_88 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_87 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_86 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_85 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_84 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_83 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_82 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_81 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_80 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_79 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_78 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_77 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_76 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_75 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_74 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_73 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_72 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_71 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_70 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_69 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_68 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_67 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_66 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_65 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_64 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_63 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_62 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_61 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_60 As System.Windows.Forms.HScrollBar
End Class
