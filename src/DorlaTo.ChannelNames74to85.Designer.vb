Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents rb_ZI_ChanName_85 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_85 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_85 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_84 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_84 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_84 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_83 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_83 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_83 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_82 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_82 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_82 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_81 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_81 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_81 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_80 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_80 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_80 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_79 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_79 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_79 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_78 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_78 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_78 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_77 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_77 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_77 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_76 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_76 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_76 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_75 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_75 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_75 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_74 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_74 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_74 As System.Windows.Forms.Label

End Class
