Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers bind to these buttons through Handles clauses, so renaming a field
    ''' means renaming every Handles clause that names it. Assigning a new Button to the field moves
    ''' those handlers to the new instance.
    ''' </summary>
    Friend WithEvents cmd_ZI_Lower_71 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_70 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_69 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_68 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_67 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_66 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_88 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_87 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_86 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_85 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_84 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_83 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_82 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_81 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_80 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_94 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_93 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_92 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_91 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_90 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Lower_89 As System.Windows.Forms.Button
    ''' <summary>
    ''' Fields are not listed in numeric order, so the order of declaration carries no meaning and
    ''' need not be kept.
    ''' </summary>
    Friend WithEvents cmd_ZI_Raise_87 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_88 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_89 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_90 As System.Windows.Forms.Button
End Class
