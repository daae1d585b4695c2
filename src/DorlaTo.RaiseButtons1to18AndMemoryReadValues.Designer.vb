Partial Class DorlaTo
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmd_ZI_Raise_36 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_16 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_17 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_18 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_7 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_8 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_9 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_10 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_11 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_12 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_13 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_14 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_15 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_1 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_2 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_3 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_4 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_5 As System.Windows.Forms.Button
    Friend WithEvents cmd_ZI_Raise_6 As System.Windows.Forms.Button
    Friend WithEvents tab_MemRead As System.Windows.Forms.TabPage
    Friend WithEvents nud_MemRead_16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_09 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_08 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_07 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_06 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_05 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_04 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_03 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_02 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_MemRead_01 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label

End Class
