Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents ck_ZI_ChanPatch_23 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_22 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_21 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_20 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_19 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_18 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_17 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_16 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_15 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_14 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_13 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_12 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_11 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_10 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_9 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_8 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_7 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_6 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_5 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_4 As System.Windows.Forms.CheckBox
End Class
