Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents rb_ZI_ChanName_35 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_35 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_35 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_34 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_34 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_34 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_33 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_33 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_33 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_32 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_32 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_32 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_31 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_31 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_31 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_30 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_30 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_30 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_29 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_29 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_29 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_28 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_28 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_28 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_27 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_27 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_27 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_26 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_26 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_26 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_25 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_25 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_25 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_24 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_24 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_24 As System.Windows.Forms.Label
End Class
