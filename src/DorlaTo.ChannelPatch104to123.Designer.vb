Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents ck_ZI_ChanPatch_123 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_122 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_121 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_120 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_119 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_118 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_117 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_116 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_115 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_114 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_113 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_112 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_111 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_110 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_109 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_108 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_107 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_106 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_105 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_104 As System.Windows.Forms.CheckBox

End Class
