' Holds part of the DorlaTo form: WithEvents fields for relay patch and relay switch radio
' buttons, their group boxes, a row of numbered switch-mode buttons with an exit button, a
' switch-function combo box, labels and menu items, plus the handler for the COM port settings
' menu. Because the fields are declared WithEvents, Handles clauses in the class can attach to
' their events. The menu handler keeps a fixed order: while bolOnline is set, pending changes are
' resolved first, then the setup dialog is shown modally, and Connect is triggered only after that
' dialog closes.
Partial Public Class DorlaTo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Patch choices 21, 22 and 23, plus a None option.
    ''' </summary>
    Friend WithEvents rb_RlyPatch_23 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_RlyPatch_22 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_RlyPatch_21 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_RlyPatch_None As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Relay mode choices: set a relay switch, patch a switch to a relay, or none.
    ''' </summary>
    Friend WithEvents rb_Rly_SetRlySwitch As System.Windows.Forms.RadioButton
    Friend WithEvents rb_Rly_PatchSwitchToRelay As System.Windows.Forms.RadioButton
    Friend WithEvents rb_Rly_None As System.Windows.Forms.RadioButton
    Friend WithEvents gb_Rly_RelayPatch As System.Windows.Forms.GroupBox
    Friend WithEvents gb_Rly_RelaySwitchSelect As System.Windows.Forms.GroupBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    ''' <summary>
    ''' Sixteen switch-mode buttons, numbered 01 to 16; the exit button is declared separately
    ''' below.
    ''' </summary>
    Friend WithEvents cmd_SI_SwitchMode_01 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_16 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_15 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_14 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_13 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_12 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_11 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_10 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_09 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_08 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_07 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_06 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_05 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_04 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_03 As System.Windows.Forms.Button
    Friend WithEvents cmd_SI_SwitchMode_02 As System.Windows.Forms.Button
    Friend WithEvents gb_SI_Dim_Switch As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_SI_SwitchMode_Exit As System.Windows.Forms.Button
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents gb_Rly_SwitchAddress As System.Windows.Forms.GroupBox
    Friend WithEvents gb_Rly_SwitchFunction As System.Windows.Forms.GroupBox
    Friend WithEvents combox_Rly_SwitchFunction As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmd_ZoneMastering As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    Friend WithEvents WebPageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ZendarexToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ObvavanToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lbl_DorlaTo As System.Windows.Forms.Label
    Friend WithEvents lbSelect As System.Windows.Forms.Label

    ''' <summary>
    ''' When bolOnline is False, this only shows the dialog, with no save prompt and no reconnect.
    ''' </summary>
    Private Sub Menu_Setting_ComPortSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Setting_ComPortSettings.Click
        ' A new dialog instance is created on every click rather than reused.
        Dim comPortSetup As New ComPortSetupScreen()
        ' Online, changes are saved or discarded while the port is still open.
        If bolOnline Then SU_ManageSaveDiscard()
        ' ShowDialog blocks until the dialog is closed, so the reconnect below waits for it and
        ' runs whether the dialog was accepted or cancelled.
        comPortSetup.ShowDialog()
        ' The dialog closes the port; while online, Connect opens the chosen port again and reads it.
        If bolOnline Then cmdConnect.PerformClick()
    End Sub

End Class
