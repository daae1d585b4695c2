Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmd_ZI_Lower_38 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_37 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_36 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_35 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_34 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_33 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_32 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_31 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_30 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_29 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_28 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_27 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_26 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_25 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_24 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_23 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_22 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_21 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_20 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_19 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_56 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_55 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_54 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_53 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_52 As System.Windows.Forms.Button
End Class
