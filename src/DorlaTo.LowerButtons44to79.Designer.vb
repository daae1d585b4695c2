Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

#Region "Designer Declarations"
    Friend WithEvents cmd_ZI_Lower_51 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_50 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_49 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_48 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_47 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_46 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_45 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_44 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_65 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_64 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_63 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_62 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_61 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_60 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_59 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_58 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_57 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_79 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_78 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_77 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_76 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_75 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_74 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_73 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_72 As System.Windows.Forms.Button
#End Region
End Class
