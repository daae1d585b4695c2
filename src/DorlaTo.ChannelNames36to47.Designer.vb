Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents rb_ZI_ChanName_47 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_47 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_47 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_46 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_46 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_46 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_45 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_45 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_45 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_44 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_44 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_44 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_43 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_43 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_43 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_42 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_42 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_42 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_41 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_41 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_41 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_40 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_40 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_40 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_39 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_39 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_39 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_38 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_38 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_38 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_37 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_37 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_37 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_36 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_36 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_36 As System.Windows.Forms.Label
End Class
