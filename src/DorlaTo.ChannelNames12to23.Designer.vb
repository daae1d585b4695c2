Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents rb_ZI_ChanName_23 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_23 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_23 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_22 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_22 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_22 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_21 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_21 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_21 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_20 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_20 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_20 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_19 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_19 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_19 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_18 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_18 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_18 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_17 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_17 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_17 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_16 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_16 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_16 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_15 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_15 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_15 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_14 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_14 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_14 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_13 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_13 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_13 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_12 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_12 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_12 As System.Windows.Forms.Label
End Class
