Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents rb_ZI_ChanName_61 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_61 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_61 As System.Windows.Forms.Label
    Friend WithEvents gb_ZI_ChannelSelect As System.Windows.Forms.GroupBox
    Friend WithEvents gb_LL_LightLevel As System.Windows.Forms.GroupBox
    Friend WithEvents hsb_ZI_LightLevel_1 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_32 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_31 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_30 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_29 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_28 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_27 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_26 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_25 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_24 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_23 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_22 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_21 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_20 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_19 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_18 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_17 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_16 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_15 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_14 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_13 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_12 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_11 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_10 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_9 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_8 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_7 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_6 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_5 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_4 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsb_ZI_LightLevel_3 As System.Windows.Forms.HScrollBar
End Class
