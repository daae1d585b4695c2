Partial Class DorlaTo
    Inherits System.Windows.Forms.Form


    Friend WithEvents lb_SI_ZoneName_07 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_06 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_05 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_04 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_03 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_02 As System.Windows.Forms.Label
    Friend WithEvents lb_SI_ZoneName_01 As System.Windows.Forms.Label
    Friend WithEvents tb_SI_ZoneName_08 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_07 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_06 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_05 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_04 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_03 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_02 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_01 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_16 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_15 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_14 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_13 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_12 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_11 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_10 As System.Windows.Forms.TextBox
    Friend WithEvents tb_SI_ZoneName_09 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ZI_ChannelPanal As System.Windows.Forms.Panel
    Friend WithEvents tb_ZI_ChanName_1 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_1 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_1 As System.Windows.Forms.RadioButton
    Friend WithEvents gb_ZI_ChannelPatch As System.Windows.Forms.GroupBox
    Friend WithEvents ck_ZI_ChanPatch_144 As System.Windows.Forms.CheckBox


End Class
