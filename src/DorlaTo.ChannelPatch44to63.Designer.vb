Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents ck_ZI_ChanPatch_63 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_62 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_61 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_60 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_59 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_58 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_57 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_56 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_55 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_54 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_53 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_52 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_51 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_50 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_49 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_48 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_47 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_46 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_45 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_44 As System.Windows.Forms.CheckBox
End Class
