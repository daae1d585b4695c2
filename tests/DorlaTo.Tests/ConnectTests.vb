''' <summary>Connect, work offline, the system tree, processor info, save and discard, memory read.</summary>
Public Class ConnectTests

    ''' <summary>
    ''' Returns the Text of each node in the collection, in tree order, one level only, so tests can
    ''' compare whole label lists with one Assert.Equal.
    ''' </summary>
    Private Shared Function Labels(ByVal nodes As TreeNodeCollection) As String()
        Return nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray()
    End Function

    <Fact>
    Public Sub ConnectListsTheGatewayProcessorsAndTheirZones()
        UI.Run(Sub()
                   ' The arguments are the stub's options: processors at gateway addresses 1 and
                   ' 3, so exactly two system nodes are expected, in address order.
                   Dim f = Processor.Connect(UI.Start(), "--gateway", "1,3")
                   Assert.True(f.bolOnline)
                   Dim systems = Labels(f.SystemTreeView.Nodes)
                   Assert.Equal(2, systems.Length)
                   ' The stub names each processor "System NN", but only the "(S-NN)   " prefix is
                   ' checked here, so the label text after it may vary.
                   Assert.StartsWith("(S-01)   ", systems(0))
                   Assert.StartsWith("(S-03)   ", systems(1))
                   Assert.StartsWith("(Z-01)   ", f.SystemTreeView.Nodes(0).Nodes(0).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ConnectReadsASingleProcessorInterface()
        UI.Run(Sub()
                   ' In --single mode the stub keeps one processor at index 0, so the system is
                   ' numbered S-00. Its zone start table leaves only zones 1..3 with channels, so
                   ' exactly three zone nodes appear.
                   Dim f = Processor.Connect(UI.Start(), "--single")
                   Assert.Equal({"(S-00)   System 00"}, Labels(f.SystemTreeView.Nodes))
                   Assert.Equal({"(Z-01)   Zone 01", "(Z-02)   Zone 02", "(Z-03)   Zone 03"}, Labels(f.SystemTreeView.Nodes(0).Nodes))
                   ' "V57.12" is the version line the stub sends for Y?, read back for processor
                   ' index 0.
                   Assert.Equal("V57.12", f.ProcessorVersion(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub ConnectToAPortThatCannotOpenAsksAndLeavesAnEmptyTree()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   ' Going offline first builds a tree and selects the Time Clock tab, so the test
                   ' can check that a failed connect clears both.
                   f.cmdOffline.PerformClick()
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   f.MainTabs.SelectedTab = f.tab_TimeClock
                   ' A device path that does not exist, so opening the port fails and the retry
                   ' question is shown.
                   f.ComPort.PortName = "/dev/ttyUSB-none"
                   ' "No" declines the retry, so Connect gives up after one message; UI.Shown must
                   ' hold exactly that one question.
                   UI.Answer("No")
                   f.cmdConnect.PerformClick()
                   Assert.Contains("Com port could not be opened, try again?", UI.Shown.Single())
                   Assert.False(f.bolOnline)
                   Assert.Equal(0, f.SystemTreeView.Nodes.Count)
                   ' Even though Time Clock was selected before, the failed connect leaves the
                   ' first tab selected.
                   Assert.Equal(0, f.MainTabs.SelectedIndex)
                   ' The page of the processor selected before is hidden with the tree.
                   Assert.False(f.gbProcessorInfo.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ConnectToAPortWhereNothingAnswersEndsWithAnEmptyTree()
        UI.Run(Sub()
                   ' A pty pair that socat joins, with nothing behind its other end.
                   Dim link = IO.Path.Combine(IO.Path.GetTempPath(), "dorlato-" & Guid.NewGuid().ToString("N"))
                   ' socat joins two ptys and publishes one end at the link path. Nothing reads
                   ' the other end, so the connect attempt gets no reply at all.
                   Using socat = Diagnostics.Process.Start("socat", "pty,raw,echo=0,link=" & link & " pty,raw,echo=0")
                       ' The link appears only once socat has started; pumping the UI while
                       ' waiting keeps the message loop running.
                       Do Until IO.File.Exists(link)
                           UI.Pump(50)
                       Loop
                       Dim f = UI.Start()
                       f.ComPort.PortName = link
                       f.cmdConnect.PerformClick()
                       ' socat is killed only after the connect click returns, so the whole
                       ' connect ran against a silent but open port.
                       socat.Kill()
                       Assert.False(f.bolOnline)
                       Assert.Empty(f.SystemTreeView.Nodes)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub WorkOfflineShowsTheFactoryDefaultProcessor()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   f.cmdOffline.PerformClick()
                   Assert.False(f.bolOnline)
                   ' Offline, the factory default processor is stored at index 1 and reports
                   ' "V57.Offline" instead of a version read from a device.
                   Assert.Equal("V57.Offline", f.ProcessorVersion(1))
                   Assert.Equal({"(S-01)   System 01"}, Labels(f.SystemTreeView.Nodes))
                   Assert.StartsWith("(Z-01)   ", f.SystemTreeView.Nodes(0).Nodes(0).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TreeSelectsProcessorZoneAndControl()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   f.cmdOffline.PerformClick()
                   Dim system = f.SystemTreeView.Nodes(0)
                   ' Selecting the system node sets CurrentSystem and shows the processor info
                   ' group, whose version label reflects the offline version.
                   f.SystemTreeView.SelectedNode = system
                   Assert.Equal(1, f.CurrentSystem)
                   Assert.True(f.gbProcessorInfo.Visible)
                   Assert.Equal("Processor Version : V57.Offline", f.lbl_SI_ProcessorVersion.Text)

                   Dim zone = system.Nodes(0)
                   ' Control nodes are checked only after the zone is expanded; each control node
                   ' holds a child naming its output, here "Output 1".
                   zone.Expand()
                   Assert.StartsWith("(C-01)   ", zone.Nodes(0).Text)
                   Assert.Equal("Output 1", zone.Nodes(0).Nodes(0).Text)
                   f.SystemTreeView.SelectedNode = zone
                   ' Selecting a zone sets both the system and the zone number, and the status bar
                   ' shows them as "S-01, Z-01".
                   Assert.Equal({1, 1}, {f.CurrentSystem, f.CurrentZone})
                   Assert.Equal("S-01, Z-01", f.ts_lb_CurrentAddress.Text)
                   Assert.True(f.gbZoneInfo.Visible)

                   ' The third control node maps to control 3 and checks the matching channel-name
                   ' radio button.
                   f.SystemTreeView.SelectedNode = zone.Nodes(2)
                   Assert.Equal(3, f.CurrentControl)
                   Assert.True(f.rb_ZI_ChanName_3.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChangingTabMovesTheChannelPanelAndUpdatesTheTab()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   f.cmdOffline.PerformClick()
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0).Nodes(0)
                   ' The light-levels tab takes the shared channel panel into its own group, and
                   ' the relays tab takes the patch group. Going back to system setup returns both
                   ' to their zone-info parents.
                   f.MainTabs.SelectedTab = f.tab_LightLevels
                   Assert.Same(f.gb_LL_LightLevel, f.ZI_ChannelPanal.Parent)
                   Assert.True(f.gb_LL_SceneSelection.Visible)
                   f.MainTabs.SelectedTab = f.tab_Relays
                   Assert.Same(f.tab_Relays, f.gb_ZI_ChannelPatch.Parent)
                   f.MainTabs.SelectedTab = f.tab_SystemSetup
                   Assert.Same(f.gb_ZI_ChannelSelect, f.ZI_ChannelPanal.Parent)
                   Assert.Same(f.gbZoneInfo, f.gb_ZI_ChannelPatch.Parent)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProcessorInfoShowsTheProcessorAndAsksForABlankSerialNumber()
        UI.Run(Sub()
                   ' Against the stub at address 1: zone starts 0, 8, 12, 18 give 3 used zones and
                   ' 18 of 96 channels. The serial and date come from the stub's 3C20 and 3C30
                   ' text fields.
                   Dim f = Processor.Connect(UI.Start())
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   Assert.Equal("Processor Name : System 01", f.lbl_SI_ProcessorName.Text)
                   Assert.Equal("Number Of Zones Used : 3/16", f.lbl_SI_NoOfZones.Text)
                   Assert.Equal("Number Of Control Channels Used : 18/96", f.lb_SI_ControlChannelsUsed.Text)
                   Assert.Equal("Processor Serial Number : STUBSERIAL000001", f.lbl_SI_ProcessorSerialNumber.Text)
                   Assert.Equal("Settings last updated : 01/06/2025 12:00", f.lbl_SI_LastUpdated.Text)

                   ' A blank serial number is asked for and written to the processor.
                   f.User_ProcessorSerialNumber(1) = ""
                   ' The queued answer "w123" is taken by the serial-number prompt. It is shown
                   ' and stored as "W123", so the entry is upper-cased.
                   UI.Answer("w123")
                   ' Leaving and re-entering the system setup tab refreshes the info page, which
                   ' is where the blank serial number is asked for.
                   f.MainTabs.SelectedTab = f.tab_LightLevels
                   f.MainTabs.SelectedTab = f.tab_SystemSetup
                   Assert.Equal("Processor Serial Number : W123", f.lbl_SI_ProcessorSerialNumber.Text)
                   ' Clearing the loaded flag and the cached serial before Get_UserMemory makes
                   ' the last assertion depend on what that call loads, not on the value left by
                   ' the prompt.
                   f.bolUserMemory(1) = False
                   f.User_ProcessorSerialNumber(1) = ""
                   ProcessorVersionSelect.Get_UserMemory(1)
                   Assert.Equal("W123", f.User_ProcessorSerialNumber(1).Trim())
               End Sub)
    End Sub

    <Fact>
    Public Sub UpdateWritesPendingChangesAndDiscardPutsBackups()
        UI.Run(Sub()
                   Dim f = Processor.Connect(UI.Start())
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0).Nodes(0)
                   ' A switch-mode change, saved through the prompt when another node is chosen.
                   f.SwitchModePatch(1, 2) = True
                   f.bolUpdate_BasicConfig(1) = True
                   f.cmdUpdateProcessor.Visible = True
                   Assert.True(f.cmdDiscardChanges.Visible)
                   ' "Yes" answers the save question raised when another node is selected. Once
                   ' the write is done, the update button is hidden.
                   UI.Answer("Yes")
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   Assert.False(f.cmdUpdateProcessor.Visible)
                   ' With the cached flag and value reset, Get_BasicConfig must bring back the
                   ' saved True for the assertion to pass.
                   f.bolBasicConfig(1) = False
                   f.SwitchModePatch(1, 2) = False
                   ProcessorVersionSelect.Get_BasicConfig(1)
                   Assert.True(f.SwitchModePatch(1, 2))

                   ' A name change that is discarded goes back to the backup.
                   f.ZoneName(1, 2) = "Changed"
                   f.cmdUpdateProcessor.Visible = True
                   ' Discard restores the zone name from its backup, giving the stub's "Zone 02",
                   ' and hides the discard button again.
                   f.cmdDiscardChanges.PerformClick()
                   Assert.Equal("Zone 02", f.ZoneName(1, 2))
                   Assert.False(f.cmdDiscardChanges.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub MemoryReadShowsSixteenBytesOfTheProcessor()
        UI.Run(Sub()
                   Dim f = Processor.Connect(UI.Start())
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   ' The memory-read page is added to MainTabs by the test so that it can be
                   ' selected.
                   f.MainTabs.TabPages.Add(f.tab_MemRead)
                   f.MainTabs.SelectedTab = f.tab_MemRead
                   ' The stub writes "STUBSERIAL000001" at 3C20 for address 1. Byte 1 is therefore
                   ' "S", byte 2 is "T" (shown in decimal as 84), and byte 16 is "1".
                   f.nud_MemRead_StartAddress.Value = &H3C20
                   f.cmd_GetMemory.PerformClick()
                   Assert.Equal(AscW("S"), CInt(f.nud_MemRead_01.Value))
                   Assert.Equal(AscW("1"), CInt(f.nud_MemRead_16.Value))
                   Assert.Equal(CStr(AscW("T")), f.lbl_DecMemRead_02.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SavingOnATreeClickWritesAndSelectsTheClickedZone()
        UI.Run(Sub()
                   Dim f = Processor.Connect(UI.Start())
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   ' Editing a zone name on the info page makes the tree click ask to save. "Yes"
                   ' writes the name, renames node Z-02 and still selects the clicked zone.
                   f.tb_SI_ZoneName_02.Text = "Hall"
                   UI.Answer("Yes")
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0).Nodes(1)
                   Assert.Equal("(Z-02)   Hall", f.SystemTreeView.SelectedNode.Text.TrimEnd())
                   Assert.Equal(2, f.CurrentZone)
                   ' The cached zone names are cleared before Get_Names_Zone, so "Hall" must come
                   ' back from the processor's name record.
                   f.bolNames_ZoneNames(1) = False
                   ProcessorVersionSelect.Get_Names_Zone(1)
                   Assert.Equal("Hall", f.ZoneName(1, 2).TrimEnd())
               End Sub)
    End Sub

    <Fact>
    Public Sub ASecondConnectOpensThePortAgainAndReadsTheProcessorAgain()
        UI.Run(Sub()
                   Dim f = Processor.Connect(UI.Start())
                   f.MainTabs.SelectedTab = f.tab_TimeClock
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   Assert.True(f.gb_TC_Cues.Visible)
                   ' The stub is restarted with --no-clock, so it answers every T command with
                   ' "?". After the second connect, the time-clock cues group stays hidden.
                   Processor.Start("--no-clock")
                   f.cmdConnect.PerformClick()
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   Assert.False(f.gb_TC_Cues.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ComPortSettingsWhileConnectedGoesOnTalkingToTheProcessor()
        UI.Run(Sub()
                   Dim f = Processor.Connect(UI.Start())
                   ' The dialog callback picks the stub's link path in ComPortSetupScreen and
                   ' confirms. After the port change, the processor name must still be read
                   ' successfully.
                   UI.Answer(New Action(Of Form)(Sub(d)
                                                     CType(d, ComPortSetupScreen).PortNameList.SelectedItem = Processor.Link
                                                     CType(d, ComPortSetupScreen).OK.PerformClick()
                                                 End Sub))
                   f.Menu_Setting_ComPortSettings.PerformClick()
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   Assert.Equal("Processor Name : System 01", f.lbl_SI_ProcessorName.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WorkOfflineAfterConnectLeavesTheOfflineProcessorAlone()
        UI.Run(Sub()
                   Dim f = Processor.Connect(UI.Start(), "--gateway", "1,3")
                   ' Clearing the tree with a processor selected reads nothing through the closed port.
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   ' A second connect on the gateway stub rebuilds the tree with both processors.
                   f.cmdConnect.PerformClick()
                   Assert.Equal(2, f.SystemTreeView.Nodes.Count)
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   ' Going offline replaces the two gateway systems with the single offline
                   ' system, which has one zone node.
                   f.cmdOffline.PerformClick()
                   Assert.Equal({"(S-01)   System 01"}, Labels(f.SystemTreeView.Nodes))
                   Assert.Equal(1, f.SystemTreeView.Nodes(0).Nodes.Count)
               End Sub)
    End Sub
End Class
