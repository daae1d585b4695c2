Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents ck_ZI_ChanPatch_103 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_102 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_101 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_100 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_99 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_98 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_97 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_96 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_95 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_94 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_93 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_92 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_91 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_90 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_89 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_88 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_87 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_86 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_85 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_84 As System.Windows.Forms.CheckBox
End Class
