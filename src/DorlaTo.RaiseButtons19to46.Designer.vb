Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmd_ZI_Raise_43 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_44 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_45 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_46 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_37 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_38 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_39 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_40 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_19 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_20 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_21 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_22 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_23 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_24 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_25 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_26 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_27 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_28 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_29 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_30 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_31 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_32 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_33 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_34 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_35 As System.Windows.Forms.Button
End Class
