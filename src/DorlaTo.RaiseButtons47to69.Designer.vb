Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmd_ZI_Raise_66 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_67 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_68 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_69 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_64 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_65 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_53 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_54 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_55 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_56 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_57 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_58 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_59 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_60 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_61 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_62 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_63 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_50 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_51 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_52 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_47 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_48 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_49 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_41 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_42 As System.Windows.Forms.Button
End Class
