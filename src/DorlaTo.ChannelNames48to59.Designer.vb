Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents rb_ZI_ChanName_59 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_59 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_59 As System.Windows.Forms.Label

    Friend WithEvents rb_ZI_ChanName_58 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_58 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_58 As System.Windows.Forms.Label

    Friend WithEvents rb_ZI_ChanName_57 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_57 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_57 As System.Windows.Forms.Label

    Friend WithEvents rb_ZI_ChanName_56 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_56 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_56 As System.Windows.Forms.Label

    Friend WithEvents rb_ZI_ChanName_55 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_55 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_55 As System.Windows.Forms.Label

    Friend WithEvents rb_ZI_ChanName_54 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_54 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_54 As System.Windows.Forms.Label

    Friend WithEvents rb_ZI_ChanName_53 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_53 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_53 As System.Windows.Forms.Label

    Friend WithEvents rb_ZI_ChanName_52 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_52 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_52 As System.Windows.Forms.Label

    Friend WithEvents rb_ZI_ChanName_51 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_51 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_51 As System.Windows.Forms.Label

    Friend WithEvents rb_ZI_ChanName_50 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_50 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_50 As System.Windows.Forms.Label

    Friend WithEvents rb_ZI_ChanName_49 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_49 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_49 As System.Windows.Forms.Label

    Friend WithEvents rb_ZI_ChanName_48 As System.Windows.Forms.RadioButton
    Friend WithEvents tb_ZI_ChanName_48 As System.Windows.Forms.TextBox
    Friend WithEvents lb_ZI_ChanName_48 As System.Windows.Forms.Label

End Class
