Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents rb_ZI_ChanName_11 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_11 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_11 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_96 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_96 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_96 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_95 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_95 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_95 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_94 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_94 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_94 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_93 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_93 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_93 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_92 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_92 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_92 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_91 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_91 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_91 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_90 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_90 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_90 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_89 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_89 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_89 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_88 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_88 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_88 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_87 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_87 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_87 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_86 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_86 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_86 As System.Windows.Forms.Label
End Class
