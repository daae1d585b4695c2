Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents ck_ZI_ChanPatch_143 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_142 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_141 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_140 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_139 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_138 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_137 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_136 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_135 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_134 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_133 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_132 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_131 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_130 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_129 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_128 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_127 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_126 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_125 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_124 As System.Windows.Forms.CheckBox

End Class
