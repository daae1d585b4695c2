''' <summary>Time-clock cues, the processor's clock, relay switches.</summary>
Public Class TimeClockRelayTests

    ''' <summary>
    ''' The tab is selected first and then processor 1's system node, so the tab shows that
    ''' processor's system-level data.
    ''' </summary>
    Private Shared Sub OnTab(ByVal f As DorlaTo, ByVal tab As TabPage)
        f.MainTabs.SelectedTab = tab
        f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
    End Sub

    <Fact>
    Public Sub TimeCuesAreListedEditedWrittenAndReadBack()
        UI.Run(Sub()
                   ' Connect without options gives a processor that has a clock; the next test
                   ' passes "--no-clock".
                   Dim f = Processor.Connect(UI.Start())
                   OnTab(f, f.tab_TimeClock)
                   Assert.Equal(100, f.clb_TC_Ques.Items.Count)
                   ' Each zone is listed with its processor and zone numbers in brackets, followed
                   ' by its name.
                   Assert.Equal({"(S01,Z01) - Zone 01", "(S01,Z02) - Zone 02", "(S01,Z03) - Zone 03"}, f.clb_TC_ZoneSelection.Items.Cast(Of String).ToArray())
                   ' Index 4 is cue 5; selecting a cue enables its settings.
                   f.clb_TC_Ques.SelectedIndex = 4
                   Assert.True(f.gb_TC_Settings.Enabled)
                   f.rb_TC_Date.Checked = True
                   ' Month index 2 appears as March in the row text below.
                   f.lb_TC_Month.SelectedIndex = 2
                   f.nud_TC_DayOfMonth.Value = 21
                   f.rb_TC_Sunset.Checked = True
                   f.rb_TC_Before.Checked = True
                   f.nud_TC_Hours.Value = 1
                   f.nud_TC_Mins.Value = 30
                   ' Scene index 17 appears as "Scene OFF" in the row.
                   f.lb_TC_SceneSelection.SelectedIndex = 17
                   ' Zone index 1 is zone 2, which TimeClock_Zone(1, 5, 2) checks after the
                   ' read-back.
                   f.clb_TC_ZoneSelection.SetItemChecked(1, True)
                   f.clb_TC_Ques.SetItemChecked(4, True)
                   ' The row is built in fixed columns: the cue text is padded to 33 characters
                   ' and the time text to 63 − 33 = 30, so the scene starts at column 63.
                   Dim row = "Que 05 - 21st March".PadRight(33) & "1Hrs 30Mins Before Sun Set".PadRight(63 - 33) & "Scene OFF"
                   Assert.Equal(row, f.clb_TC_Ques.Items(4))
                   Assert.True(f.cmdUpdateProcessor.Visible)
                   f.cmdUpdateProcessor.PerformClick()
                   Assert.False(f.cmdUpdateProcessor.Visible)
                   ' Read back from the processor.
                   f.bolTimeCues(1) = False
                   ' With the flag cleared, the cues are read from the processor again and the
                   ' list is rebuilt, so row 4 now shows the processor's copy.
                   TC_DisplayQues(1)
                   Assert.Equal(row, f.clb_TC_Ques.Items(4))
                   Assert.True(f.clb_TC_Ques.GetItemChecked(4))
                   Assert.True(f.TimeClock_Zone(1, 5, 2))
               End Sub)
    End Sub

    <Fact>
    Public Sub AProcessorWithoutAClockShowsNoClock()
        UI.Run(Sub()
                   ' The extra argument to Connect makes the processor report no clock.
                   Dim f = Processor.Connect(UI.Start(), "--no-clock")
                   OnTab(f, f.tab_TimeClock)
                   Assert.False(f.gb_TC_Cues.Visible)
                   Assert.True(f.lbl_TC_NoClock.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheProcessorClockIsShownTicksAndIsSetToTheComputers()
        UI.Run(Sub()
                   Dim f = Processor.Connect(UI.Start())
                   ' A processor whose clock is wrong: 01/01/2010 00:00.
                   Comms.SendString("T10 1 1 5 0 0" & vbCr, "", False)
                   OnTab(f, f.tab_TimeClock)
                   ' Only the tens of seconds are matched, because some seconds pass before the
                   ' label is read.
                   Assert.StartsWith("Date: 01/01/2010 - Time: 00:00:0", f.lbl_TC_DateTime.Text)
                   Dim shown = f.lbl_TC_DateTime.Text
                   UI.Pump(2200)
                   ' After 2.2 seconds of pumped timers the label must differ, so it ticks on its
                   ' own between reads.
                   Assert.NotEqual(shown, f.lbl_TC_DateTime.Text)
                   f.cms_TC_DateTime_ItemSetTime.PerformClick()
                   ' The slashes are quoted so that the culture's date separator cannot change the
                   ' expected text.
                   Assert.StartsWith("Date: " & Now.ToString("dd'/'MM'/'yyyy"), f.lbl_TC_DateTime.Text)
                   ' Read back from the processor.
                   GetTimeClockTime(1)
                   ' The range lets the processor's time trail the computer's by up to 90 seconds
                   ' or lead it by 5.
                   Assert.InRange((Now - f.TimeClock_TimeandDate(1)).TotalSeconds, -5, 90)
                   ' A second time on 29 February checks that the read-back builds a valid
                   ' leap-day Date.
                   Comms.SendString("T24 2 29 4 12 0" & vbCr, "", False)
                   GetTimeClockTime(1)
                   Assert.Equal(New Date(2024, 2, 29), f.TimeClock_TimeandDate(1).Date)
               End Sub)
    End Sub

    <Fact>
    Public Sub RelaySwitchesAndRelayPatchesAreWrittenAndReadBack()
        UI.Run(Sub()
                   Dim f = Processor.Connect(UI.Start())
                   OnTab(f, f.tab_Relays)
                   ' Output 20 to relay 5.
                   f.rb_Rly_SetRlySwitch.Checked = True
                   Assert.True(f.gb_Rly_Relays.Visible AndAlso f.gb_ZI_ChannelPatch.Visible)
                   ' Relay 5 is chosen before output 20 is ticked, so the tick patches output 20
                   ' to that relay.
                   f.rb_RlyPatch_05.Checked = True
                   f.ck_ZI_ChanPatch_20.Checked = True
                   ' Switch 10 (zone 3, address 2) to relay 7, function 4.
                   f.rb_Rly_PatchSwitchToRelay.Checked = True
                   ' In switch-to-relay mode the channel patch is hidden and the switch buttons
                   ' are shown instead.
                   Assert.True(f.gb_Rly_RelaySwitchSelect.Visible AndAlso Not f.gb_ZI_ChannelPatch.Visible)
                   ' These controls are found by name inside their group boxes; CType of a missing
                   ' name throws.
                   CType(f.gb_Rly_SwitchAddress.Controls("nud_RlySwitchAddress_Zone"), NumericUpDown).Value = 3
                   CType(f.gb_Rly_SwitchAddress.Controls("rb_Rly_SwitchAddress_2"), RadioButton).Checked = True
                   ' Zone 3 with address 2 selects switch 10 without a click, so the switch
                   ' buttons follow the address fields.
                   Assert.True(CType(f.gb_Rly_RelaySwitchSelect.Controls("rb_RelaySwitch_10"), RadioButton).Checked)
                   CType(f.gb_Rly_RelayPatch.Controls("rb_RelayPatch_7"), RadioButton).Checked = True
                   f.combox_Rly_SwitchFunction.SelectedIndex = 4
                   ' The output patch belongs to the basic configuration and the switch to the
                   ' relay-switch data; one Update writes both.
                   Assert.True(f.bolUpdate_BasicConfig(1) AndAlso f.bolUpdate_RelaySwitch(1))
                   f.cmdUpdateProcessor.PerformClick()
                   ' Read back from the processor.
                   f.bolBasicConfig(1) = False
                   f.bolRelaySwitch(1) = False
                   Get_BasicConfig(1)
                   Get_RelaySwitch(1)
                   Assert.Equal(103, f.OutputChannelPatch(1, 20))
                   ' Switch 10 reads back patched to relay 7 with function 4.
                   Assert.Equal(7, f.RelaySwitchPatch(1, 10))
                   Assert.Equal(4, f.RelaySwitchFunctions(1, 10))
               End Sub)
    End Sub

    <Fact>
    Public Sub ACueEditedBackToItsStoredValuesHidesUpdate()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   f.cmdOffline.PerformClick()
                   OnTab(f, f.tab_TimeClock)
                   f.clb_TC_Ques.SelectedIndex = 0
                   ' Five hours differs from cue 1's stored 0, so Update appears.
                   f.nud_TC_Hours.Value = 5
                   Assert.True(f.cmdUpdateProcessor.Visible)
                   ' Setting the stored value back hides Update, so the program compares with the
                   ' stored values rather than counting edits.
                   f.nud_TC_Hours.Value = 0
                   Assert.False(f.cmdUpdateProcessor.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub AClickOnACueSelectsItAndOnlyItsTickBoxTurnsItOn()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   f.cmdOffline.PerformClick()
                   OnTab(f, f.tab_TimeClock)
                   Dim r = f.clb_TC_Ques.GetItemRectangle(2)
                   ' The point is 200 pixels into row 3, on its text, well past the tick box.
                   Dim p = f.clb_TC_Ques.PointToScreen(New Point(r.X + 200, r.Y + r.Height \ 2))
                   UI.Xdo("mousemove", p.X, p.Y, "click", 1)
                   Assert.Equal(2, f.clb_TC_Ques.SelectedIndex)
                   ' A click on the text only selects the cue.
                   Assert.False(f.clb_TC_Ques.GetItemChecked(2) OrElse f.cmdUpdateProcessor.Visible)
                   ' The tick box itself turns the cue on.
                   UI.Xdo("mousemove", p.X - 193, p.Y, "click", 1)
                   Assert.True(f.clb_TC_Ques.GetItemChecked(2) AndAlso f.cmdUpdateProcessor.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub DiscardAfterUpdateKeepsTheUpdatedCues()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   f.cmdOffline.PerformClick()
                   OnTab(f, f.tab_TimeClock)
                   f.clb_TC_Ques.SelectedIndex = 0
                   f.nud_TC_Hours.Value = 5
                   f.cmdUpdateProcessor.PerformClick()
                   f.clb_TC_Ques.SelectedIndex = 1
                   f.nud_TC_Hours.Value = 6
                   ' Discard drops only cue 2's unsaved 6 hours; cue 1's 5 hours was already
                   ' written by Update.
                   f.cmdDiscardChanges.PerformClick()
                   ' Cue numbers count from 1 here, so list index 0 is cue 1.
                   Assert.Equal(5, f.TimeClock_Time_Hour(1, 1))
                   Assert.Equal(0, f.TimeClock_Time_Hour(1, 2))
               End Sub)
    End Sub

    <Fact>
    Public Sub EveryRelaySwitchPatchAndAddressButtonCanBeClicked()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   f.cmdOffline.PerformClick()
                   OnTab(f, f.tab_Relays)
                   f.rb_Rly_PatchSwitchToRelay.Checked = True
                   ' Sample buttons come from each group, including the last switch (64) and the
                   ' last relay (24).
                   For Each name In {"rb_RelaySwitch_11", "rb_RelaySwitch_64", "rb_RelayPatch_24", "rb_Rly_SwitchAddress_3"}
                       Dim rb = UI.AllControls(f.tab_Relays).First(Function(c) c.Name = name)
                       ' The child found 6 pixels into the button must be the button itself; any
                       ' control lying over it would be returned instead, and real clicks would
                       ' miss.
                       Assert.Same(rb, rb.Parent.GetChildAtPoint(New Point(rb.Left + 6, rb.Top + rb.Height \ 2)))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ShowingTheSwitchesAgainShowsSwitchOnesStoredRelay()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   f.cmdOffline.PerformClick()
                   OnTab(f, f.tab_Relays)
                   f.rb_Rly_PatchSwitchToRelay.Checked = True
                   Dim relay7 = CType(f.gb_Rly_RelayPatch.Controls("rb_RelayPatch_7"), RadioButton)
                   ' Relay 7 is chosen for the switch shown, then discarded.
                   relay7.Checked = True
                   f.cmdDiscardChanges.PerformClick()
                   ' Zone 1 and address 1 are set already when the switches are shown again.
                   f.rb_Rly_SetRlySwitch.Checked = True
                   f.rb_Rly_PatchSwitchToRelay.Checked = True
                   ' Showing the switches again must show switch 1's stored relay, not the
                   ' discarded relay 7.
                   Assert.False(relay7.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub AFunctionIsStoredForTheSwitchClickedNotTheAddressShown()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   f.cmdOffline.PerformClick()
                   OnTab(f, f.tab_Relays)
                   f.rb_Rly_PatchSwitchToRelay.Checked = True
                   ' Switch 12 is clicked while the address fields still show zone 1, address 1.
                   CType(f.gb_Rly_RelaySwitchSelect.Controls("rb_RelaySwitch_12"), RadioButton).Checked = True
                   f.combox_Rly_SwitchFunction.SelectedIndex = 3
                   Assert.Equal(3, f.RelaySwitchFunctions(1, 12))
                   ' The function is stored for switch 12 only; switch 1 keeps 0.
                   Assert.Equal(0, f.RelaySwitchFunctions(1, 1))
               End Sub)
    End Sub

End Class
