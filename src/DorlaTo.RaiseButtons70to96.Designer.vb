Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmd_ZI_Raise_91 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_92 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_93 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_94 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_95 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_96 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_96 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_95 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_84 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_85 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_86 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_81 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_82 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_83 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_77 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_78 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_79 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_80 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_70 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_71 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_72 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_73 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_74 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_75 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_76 As System.Windows.Forms.Button
End Class
