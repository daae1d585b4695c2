Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents ck_ZI_ChanPatch_43 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_42 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_41 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_40 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_39 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_38 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_37 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_36 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_35 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_34 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_33 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_32 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_31 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_30 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_29 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_28 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_27 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_26 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_25 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_24 As System.Windows.Forms.CheckBox
End Class
