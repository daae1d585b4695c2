Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents hsb_ZI_LightLevel_59 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_58 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_57 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_56 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_55 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_54 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_53 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_52 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_51 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_50 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_49 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_48 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_47 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_46 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_45 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_44 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_43 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_42 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_41 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_40 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_39 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_38 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_37 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_36 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_35 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_34 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_33 As System.Windows.Forms.HScrollBar
    Friend WithEvents lb_ZI_LightLevel_79 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_76 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_78 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_65 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_77 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_66 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_67 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_75 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_68 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_74 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_69 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_73 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_70 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_72 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_71 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_96 As System.Windows.Forms.Label
    Friend WithEvents lb_ZI_LightLevel_95 As System.Windows.Forms.Label
End Class
