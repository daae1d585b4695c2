' Wires the main form's event handlers for a memory-read tab, two external menu links, a modal
' zone dialog, the switch-mode dimming group and the relay setup panel. The memory-read button
' loads a processor memory line for the start address, then shows sixteen consecutive cells,
' parsed from hex, in spin boxes and decimal labels. The switch-mode buttons and relay patch
' buttons take a number from the end of their control names. The relay mode radio buttons only
' change which relay group boxes are visible. Showing the switch-address group resets the relay
' panel through Rly_ResetSettings in Relay_Code, and the function combo ignores changes while
' bolDontUpdate is set, so loading stored values is not saved back as an edit.
Imports DorlaTo.SystemInfo_Functions
Imports DorlaTo.NumBase
Imports DorlaTo.HexValueFunctions
Imports DorlaTo.TimedEvents
Imports DorlaTo.SerialStuff
Imports DorlaTo.GeneralFnx
Imports DorlaTo.ProcessorVersionSelect
Imports DorlaTo.SmartIR_Code
Imports DorlaTo.DownloadFunctions
Imports DorlaTo.SwitchMode
Imports DorlaTo.EE_Array_Classes
Imports DorlaTo.DisplayLiterals

Partial Public Class DorlaTo
    Inherits System.Windows.Forms.Form

#Region "*Multi-Control*"
#Region "Memory Read % Check Boxes"
    ''' <summary>
    ''' Shows sixteen consecutive memory cells, starting at the address in nud_MemRead_StartAddress,
    ''' as numbers in spin boxes and as decimal text in labels.
    ''' </summary>
    Private Sub cmd_GetMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_GetMemory.Click

        ' Runs before the reads below, which take ProcessorMemory cells at the start address plus
        ' 0 to 15; a start of 100 fills boxes 01 to 16 from cells 100 to 115.
        Dim thing As Boolean = ProcessorVersionSelect.Get_MemoryLine(CurrentSystem, nud_MemRead_StartAddress.Value)
        Dim ThisThing As Object = ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value)
        ' Each cell is a hex string parsed with base 16, so "1F" becomes 31; a string that is not
        ' valid hex throws, and so does a result outside the spin box's Minimum to Maximum range.
        nud_MemRead_01.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value), 16)
        nud_MemRead_02.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 1), 16)
        nud_MemRead_03.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 2), 16)
        nud_MemRead_04.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 3), 16)
        nud_MemRead_05.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 4), 16)
        nud_MemRead_06.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 5), 16)
        nud_MemRead_07.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 6), 16)
        nud_MemRead_08.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 7), 16)
        nud_MemRead_09.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 8), 16)
        nud_MemRead_10.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 9), 16)
        nud_MemRead_11.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 10), 16)
        nud_MemRead_12.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 11), 16)
        nud_MemRead_13.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 12), 16)
        nud_MemRead_14.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 13), 16)
        nud_MemRead_15.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 14), 16)
        nud_MemRead_16.Value = Convert.ToInt32(ProcessorMemory(CurrentSystem, nud_MemRead_StartAddress.Value + 15), 16)

        ' The labels repeat the spin box values, with VB's implicit Decimal-to-String conversion
        ' giving the decimal text.
        lbl_DecMemRead_01.Text = nud_MemRead_01.Value
        lbl_DecMemRead_02.Text = nud_MemRead_02.Value
        lbl_DecMemRead_03.Text = nud_MemRead_03.Value
        lbl_DecMemRead_04.Text = nud_MemRead_04.Value
        lbl_DecMemRead_05.Text = nud_MemRead_05.Value
        lbl_DecMemRead_06.Text = nud_MemRead_06.Value
        lbl_DecMemRead_07.Text = nud_MemRead_07.Value
        lbl_DecMemRead_08.Text = nud_MemRead_08.Value
        lbl_DecMemRead_09.Text = nud_MemRead_09.Value
        lbl_DecMemRead_10.Text = nud_MemRead_10.Value
        lbl_DecMemRead_11.Text = nud_MemRead_11.Value
        lbl_DecMemRead_12.Text = nud_MemRead_12.Value
        lbl_DecMemRead_13.Text = nud_MemRead_13.Value
        lbl_DecMemRead_14.Text = nud_MemRead_14.Value
        lbl_DecMemRead_15.Text = nud_MemRead_15.Value
        lbl_DecMemRead_16.Text = nud_MemRead_16.Value

    End Sub
    ''' <summary>
    ''' Holding Ctrl while double-clicking the status-bar address shows or hides the memory-read
    ''' tab; without Ctrl nothing changes.
    ''' </summary>
    Private Sub ts_lb_CurrentAddress_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ts_lb_CurrentAddress.DoubleClick
        ' Whether the tab is present decides the branch: a present tab is removed, a missing one
        ' is added back.
        Dim flg As Boolean = MainTabs.TabPages.Contains(tab_MemRead)
        If Not My.Computer.Keyboard.CtrlKeyDown Then Exit Sub
        If flg = True Then
            MainTabs.TabPages.Remove(tab_MemRead)
        Else
            MainTabs.TabPages.Add(tab_MemRead)
        End If
    End Sub
#End Region

#Region "Partner Links"
    ''' <summary>
    ''' Opens the link through the shell, which normally means the default web browser.
    ''' </summary>
    Private Sub ZendarexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZendarexToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.lighting-partner.example")
    End Sub

    Private Sub ObvavanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObvavanToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.controls-brand.example")
    End Sub


    'ZoneMastering
    Private Sub cmd_ZoneMastering_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ZoneMastering.Click
        ' Shown modally, so this handler does not return until the dialog closes.
        ZoneMaster.ShowDialog()
    End Sub
#End Region

    ''' <summary>
    ''' Hides the group that the switch-mode buttons below make visible.
    ''' </summary>
    Private Sub cmd_SI_SwitchMode_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_SI_SwitchMode_Exit.Click
        gb_SI_Dim_Switch.Visible = False
    End Sub

#Region "Switch Mode"
    ''' <summary>
    ''' One handler serves all sixteen switch-mode buttons and tells them apart by name.
    ''' </summary>
    Private Sub cmd_SI_SwitchMode_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmd_SI_SwitchMode_01.Click, cmd_SI_SwitchMode_02.Click, cmd_SI_SwitchMode_03.Click, cmd_SI_SwitchMode_04.Click,
            cmd_SI_SwitchMode_05.Click, cmd_SI_SwitchMode_06.Click, cmd_SI_SwitchMode_07.Click, cmd_SI_SwitchMode_08.Click,
            cmd_SI_SwitchMode_09.Click, cmd_SI_SwitchMode_10.Click, cmd_SI_SwitchMode_11.Click, cmd_SI_SwitchMode_12.Click,
            cmd_SI_SwitchMode_13.Click, cmd_SI_SwitchMode_14.Click, cmd_SI_SwitchMode_15.Click, cmd_SI_SwitchMode_16.Click

        Dim thisButton As Button = sender
        Dim thisName As String = thisButton.Name
        ' The last two characters of the button name give the channel, so cmd_SI_SwitchMode_07
        ' yields "07", which becomes 7; a name not ending in two digits would make CInt throw.
        Dim thisString As String = thisName.Substring(thisName.Length - 2)
        Dim intValue As Short = CInt(thisString)
        Dim maxcontrols As Short = CInt(NumberOfControlChannels(CurrentSystem, intValue))

        'Call the function to do the change
        SwitchMode.SwitchMode_ShowHide_ChkBox(CurrentSystem, intValue)
        ' The group is shown only after SwitchMode_ShowHide_ChkBox has set up the check boxes for
        ' this channel.
        gb_SI_Dim_Switch.Visible = True
    End Sub

#End Region

#Region "Combo-Box Changes"
    'combox_Rly
    Private Sub combox_Rly_SwitchFunction_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combox_Rly_SwitchFunction.SelectedIndexChanged
        ' rb_Rly_RelaySwitch sets bolDontUpdate while it loads a switch's stored function into
        ' this combo; returning here keeps that load from being saved as an edit and from showing
        ' the update button.
        If bolDontUpdate = True Then Exit Sub
        Rly_FunctionChange()
    End Sub
#End Region

    Private Sub gb_Rly_SwitchAddress_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gb_Rly_SwitchAddress.VisibleChanged

        ' Every time the group is shown, for example when patch mode is picked, the relay panel
        ' returns to zone 1, address 1 and switch 1; hiding it does nothing.
        If gb_Rly_SwitchAddress.Visible Then Rly_ResetSettings()
    End Sub


    ''' <summary>
    ''' CheckedChanged fires both for the button that lost its check and for the one that gained it,
    ''' so only the newly checked one goes on to change visibility.
    ''' </summary>
    Private Sub rb_RelaySetup_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_Rly_SetRlySwitch.CheckedChanged, rb_Rly_PatchSwitchToRelay.CheckedChanged, rb_Rly_None.CheckedChanged
        Dim thing As RadioButton = sender
        Dim Value As String = thing.Name
        If Not thing.Checked Then Exit Sub
        ' The sender is matched by control name against the three mode buttons.
        Select Case Value
            Case rb_Rly_PatchSwitchToRelay.Name
                gb_ZI_ChannelPatch.Visible = False
                gb_Rly_Relays.Visible = False
                gb_Rly_RelaySwitchSelect.Visible = True
                gb_Rly_RelayPatch.Visible = True
                ' Making this group visible when it was hidden fires
                ' gb_Rly_SwitchAddress_VisibleChanged, which resets the relay panel.
                gb_Rly_SwitchAddress.Visible = True
                gb_Rly_SwitchFunction.Visible = True
            Case rb_Rly_SetRlySwitch.Name
                gb_ZI_ChannelPatch.Visible = True
                gb_Rly_Relays.Visible = True
                gb_Rly_RelaySwitchSelect.Visible = False
                gb_Rly_RelayPatch.Visible = False
                gb_Rly_SwitchAddress.Visible = False
                gb_Rly_SwitchFunction.Visible = False
            ' rb_Rly_None lands here and hides every relay group.
            Case Else
                gb_ZI_ChannelPatch.Visible = False
                gb_Rly_Relays.Visible = False
                gb_Rly_RelaySwitchSelect.Visible = False
                gb_Rly_RelayPatch.Visible = False
                gb_Rly_SwitchAddress.Visible = False
                gb_Rly_SwitchFunction.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' One handler serves the 24 numbered patch buttons and the None button.
    ''' </summary>
    Private Sub rb_RlyPatch_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    rb_RlyPatch_None.CheckedChanged, rb_RlyPatch_01.CheckedChanged, rb_RlyPatch_02.CheckedChanged, _
    rb_RlyPatch_03.CheckedChanged, rb_RlyPatch_04.CheckedChanged, rb_RlyPatch_05.CheckedChanged, rb_RlyPatch_06.CheckedChanged,
    rb_RlyPatch_07.CheckedChanged, rb_RlyPatch_08.CheckedChanged, rb_RlyPatch_09.CheckedChanged, rb_RlyPatch_10.CheckedChanged,
    rb_RlyPatch_11.CheckedChanged, rb_RlyPatch_12.CheckedChanged, rb_RlyPatch_13.CheckedChanged, rb_RlyPatch_14.CheckedChanged,
    rb_RlyPatch_15.CheckedChanged, rb_RlyPatch_16.CheckedChanged, rb_RlyPatch_17.CheckedChanged, rb_RlyPatch_18.CheckedChanged,
    rb_RlyPatch_19.CheckedChanged, rb_RlyPatch_20.CheckedChanged, rb_RlyPatch_21.CheckedChanged, rb_RlyPatch_22.CheckedChanged,
    rb_RlyPatch_23.CheckedChanged, rb_RlyPatch_24.CheckedChanged

        With Me
            Dim thing As RadioButton = sender
            If thing.Checked = False Then Exit Sub
            Dim thisValue As Short
            ' The last two characters of the name give the number, so rb_RlyPatch_05 yields 5;
            ' None yields "ne", which CShort cannot convert, so the Catch sets 0.
            Dim ThisString As String = thing.Name.Substring(thing.Name.Length - 2)
            Try
                thisValue = CShort(ThisString)
            Catch ex As Exception
                thisValue = 0
            End Try
            ' CurrentControl is the patch number plus 98: button 05 gives 103 and None gives 98.
            .CurrentControl = thisValue + 98
            SI_SetPatchedOutputs(.CurrentSystem, thisValue, False)
        End With
    End Sub
#End Region
End Class
