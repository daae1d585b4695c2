Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents ck_ZI_ChanPatch_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_1 As System.Windows.Forms.CheckBox
    Friend WithEvents rb_ZI_ChanName_10 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_10 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_10 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_9 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_9 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_9 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_8 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_8 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_8 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_7 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_7 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_7 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_6 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_6 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_6 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_5 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_5 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_5 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_4 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_4 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_4 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_3 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_3 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_3 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_2 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_2 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_2 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_60 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_60 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_60 As System.Windows.Forms.Label
End Class
