Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents rb_ZI_ChanName_73 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_73 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_73 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_72 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_72 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_72 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_71 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_71 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_71 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_70 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_70 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_70 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_69 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_69 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_69 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_68 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_68 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_68 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_67 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_67 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_67 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_66 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_66 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_66 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_65 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_65 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_65 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_64 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_64 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_64 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_63 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_63 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_63 As System.Windows.Forms.Label
    Friend WithEvents rb_ZI_ChanName_62 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_62 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_62 As System.Windows.Forms.Label
End Class
