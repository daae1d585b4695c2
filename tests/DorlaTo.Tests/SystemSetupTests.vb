''' <summary>
''' The System Setup tab: zones, names, scenes per zone, channel patching, switch mode and
''' zone mastering. What Update writes is read back through the program's own Get_ routines.
''' </summary>
Public Class SystemSetupTests

    ''' <summary>Answers the Zone Mastering dialog: real clicks on a master and a controlled zone, then Save and Exit.</summary>
    Friend Shared Function MasterZone(ByVal master As Integer, ByVal controlled As Integer) As Action(Of Form)
        ' UI.Answer queues the returned lambda, and the answer timer calls it with the dialog
        ' while ZoneMaster is modal on the test thread, so the clicks below run inside that modal
        ' loop.
        Return Sub(d)
                   Dim zm = CType(d, ZoneMaster)
                   ' The radio button and check box are found by name in their group boxes, so the
                   ' numbers passed in must match controls that exist. A name that is not there
                   ' gives Nothing, and the PointToScreen call on the next line then fails.
                   For Each box In {zm.gb_ZM_MasterZone.Controls("rb_MasterZone_" & master), zm.gb_MZ_ControlledZone.Controls("chk_ControlledZone_" & controlled)}
                       ' Six pixels in from the left edge at half height is where the round or
                       ' square glyph sits, so the click hits the box whatever the length of its
                       ' text.
                       Dim p = box.PointToScreen(New Point(6, box.Height \ 2))
                       ' Xdo waits for xdotool to exit and then pumps for 300 ms, so each click
                       ' has been handled before the next one is sent.
                       UI.Xdo("mousemove", p.X, p.Y, "click", 1)
                   Next
                   ' Save and Exit is clicked in code after both real clicks. This ends the modal
                   ' dialog, so the cmd_ZoneMastering click in the test can return.
                   zm.cmd_ZM_SaveAndExit.PerformClick()
               End Sub
    End Function

    ''' <summary>Connects to the stand-in (processor 1) and selects the system, or its zone 1.</summary>
    Private Shared Function Online(ByVal zone As Boolean) As DorlaTo
        ' UI.Start shows a fresh main window on the test thread, and the connected form is used
        ' for the rest of the test.
        Dim f = Processor.Connect(UI.Start())
        ' Node 0 is processor 1's system node and its first child is zone 1. The selection decides
        ' which setup panel the form fills.
        f.SystemTreeView.SelectedNode = If(zone, f.SystemTreeView.Nodes(0).Nodes(0), f.SystemTreeView.Nodes(0))
        Return f
    End Function

    ''' <summary>
    ''' A real right-click on the box through the X server, then a real click on the item of the menu
    ''' it opens at the mouse; Escape closes a menu of another kind, which would hold the test.
    ''' </summary>
    Private Shared Sub RightClick(ByVal box As Control, ByVal item As ToolStripItem)
        ' Five pixels in at half height keeps the right-click inside the box, whatever its width.
        Dim p = box.PointToScreen(New Point(5, box.Height \ 2))
        ' The menu opens with its corner at the mouse, so a relative move of the item's X plus 10
        ' and its Y plus half its height lands on the item. The one-second sleep lets the menu
        ' appear before the move.
        UI.Xdo("mousemove", p.X, p.Y, "click", 3, "sleep", 1, "mousemove_relative", item.Bounds.X + 10, item.Bounds.Y + item.Height \ 2, "click", 1, "key", "Escape")
    End Sub

    <Fact>
    Public Sub ZoneSetupRecountsTheZonesAndUpdateWritesTheZoneTable()
        UI.Run(Sub()
                   Dim f = Online(False)
                   ' Before any change, zones 1 to 4 hold 8, 4, 6 and 0 channels, so zone 2's
                   ' channels start at 9.
                   Assert.Equal({8D, 4D, 6D, 0D}, {f.nud_SI_Channel_01.Value, f.nud_SI_Channel_02.Value, f.nud_SI_Channel_03.Value, f.nud_SI_Channel_04.Value})
                   Assert.Equal("Zone 02", f.tb_SI_ZoneName_02.Text.TrimEnd())
                   ' Past 96 channels in all the warning shows and the count goes back to what fits.
                   f.nud_SI_Channel_01.Value = 96
                   ' 86 is 96 less the 4 + 6 + 0 = 10 channels of zones 2 to 4, so the test
                   ' expects no other zone to hold channels here.
                   Assert.Equal(86D, f.nud_SI_Channel_01.Value)
                   ' The warning goes to the status text, not to a dialog; no answer is queued,
                   ' and a dialog would fail the test as unanswered.
                   Assert.Equal("Maximum number of Control channels reached", f.CommsInfoText.Text)
                   ' With 9 channels in zone 1, zone 2 now starts at 10 instead of 9, which the
                   ' last assertion checks through output 9's patch.
                   f.nud_SI_Channel_01.Value = 9
                   f.nud_SI_Channel_04.Value = 2
                   f.tb_SI_ZoneName_04.Text = "Lobby"
                   ' Giving zone 4 channels raises the zone count to 4 at once, before anything is
                   ' written.
                   Assert.Equal(4, f.NumberOfZonesInProcessor(1))
                   ' Zone 16 gets channels so that the read-back proves more than the first four
                   ' zones of the table are written.
                   f.nud_SI_Channel_16.Value = 3
                   Assert.True(f.cmdUpdateProcessor.Visible)
                   f.cmdUpdateProcessor.PerformClick()
                   ' The tree node is renamed from the new zone name, with "(Z-04)" and three
                   ' spaces in front; TrimEnd drops the padding.
                   Assert.Equal("(Z-04)   Lobby", f.SystemTreeView.Nodes(0).Nodes(3).Text.TrimEnd())
                   ' Clearing the flag before each Get_ routine makes it read the processor again,
                   ' so the assertions see what Update wrote rather than the form's own arrays.
                   f.bolBasicConfig(1) = False
                   f.bolNames_ZoneNames(1) = False
                   Get_BasicConfig(1)
                   Get_Names_Zone(1)
                   ' Zone 1 keeps the 9 set after the clamp, zones 2 and 3 are unchanged, and
                   ' zones 4 and 16 hold the new counts; the counts come back as Short.
                   Assert.Equal({9S, 4S, 6S, 2S, 3S}, {f.NumberOfControlChannels(1, 1), f.NumberOfControlChannels(1, 2), f.NumberOfControlChannels(1, 3), f.NumberOfControlChannels(1, 4), f.NumberOfControlChannels(1, 16)})
                   Assert.Equal("Lobby", f.ZoneName(1, 4).TrimEnd())
                   ' Output 9 stays on zone 2's first channel, now channel 10.
                   Assert.Equal(10S, f.OutputChannelPatch(1, 9))
               End Sub)
    End Sub

    <Fact>
    Public Sub EditNamesAndTheSceneAndChannelNamesAreWrittenToTheProcessor()
        UI.Run(Sub()
                   Dim f = Online(False)
                   ' The Edit Names box opens filled from the stored user names; Cancel must close
                   ' it without changing them.
                   f.cmd_SI_EditNames.PerformClick()
                   Assert.Equal("Designer 01", f.tb_EN_DesignerName.Text.TrimEnd())
                   f.cmd_EN_Cancel.PerformClick()
                   Assert.False(f.gb_SI_EditNames.Visible)
                   f.cmd_SI_EditNames.PerformClick()
                   f.tb_EN_ProjectName.Text = "Tower"
                   f.tb_EN_DesignerName.Text = "Ann"
                   f.tb_EN_CompanyName.Text = "Acme"
                   ' Save closes the box and updates the System Setup labels at once, before any
                   ' Update.
                   f.cmd_EN_Save.PerformClick()
                   Assert.False(f.gb_SI_EditNames.Visible)
                   Assert.Equal("Designer Name: Ann", f.lbl_SI_DesignerName.Text)
                   ' Selecting zone 1 shows the zone panel with its scene and channel name boxes.
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0).Nodes(0)
                   ' The trailing underscore does not come back: after TrimEnd the scene name
                   ' reads "Dusk".
                   f.tb_ZI_SceneName_02.Text = "Dusk_"
                   f.tb_ZI_ChanName_3.Text = "Spot"
                   ' One Update writes the user names, the scene name and the channel name
                   ' together. The three flags below are then cleared so that each area is read
                   ' back separately.
                   f.cmdUpdateProcessor.PerformClick()
                   f.bolUserMemory(1) = False
                   f.bolNames_SceneNames(1, 1) = False
                   f.bolNames_ChannelNames(1) = False
                   Get_UserMemory(1)
                   Get_Names_Scene(1, 1)
                   Get_Names_Channel(1)
                   Assert.Equal({"Tower", "Ann", "Acme"}, {f.User_ProjectName.TrimEnd(), f.User_DesignerName.TrimEnd(), f.User_CompanyName.TrimEnd()})
                   Assert.Equal("Dusk", f.SceneName(1, 1, 2).TrimEnd())
                   Assert.Equal("Spot", f.ControlChannelName(1, 1, 3).TrimEnd())
               End Sub)
    End Sub

    <Fact>
    Public Sub AClearedZoneNameIsReadBackEmptyAndNamesCanBeWrittenAgain()
        UI.Run(Sub()
                   Dim f = Online(False)
                   f.tb_SI_ZoneName_02.Text = ""
                   f.cmdUpdateProcessor.PerformClick()
                   f.bolNames_ZoneNames(1) = False
                   Get_Names_Zone(1)
                   ' No TrimEnd here, so the cleared name must come back exactly empty, not as
                   ' padding.
                   Assert.Equal("", f.ZoneName(1, 2))
                   ' A second write after the empty one checks that later name writes still land.
                   f.tb_SI_ZoneName_03.Text = "Hall"
                   f.cmdUpdateProcessor.PerformClick()
                   f.bolNames_ZoneNames(1) = False
                   Get_Names_Zone(1)
                   Assert.Equal("Hall", f.ZoneName(1, 3).TrimEnd())
               End Sub)
    End Sub

    <Fact>
    Public Sub PresetMenusFillTheBoxTheyWereOpenedOn()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   ' Offline there is no processor, so the menu choices are checked in the form's
                   ' arrays directly.
                   f.cmdOffline.PerformClick()
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0).Nodes(0)
                   ' Item 3 of the scene menu, opened on scene box 4, must fill scene 4 of zone 1
                   ' with "Relax".
                   RightClick(f.tb_ZI_SceneName_04, f.cms_SceneNames_Item3)
                   Assert.Equal("Relax", f.SceneName(1, 1, 4))
                   RightClick(f.tb_ZI_ChanName_2, f.cms_ChannelNames_Item1)
                   ' The channel name is compared with the item's own text, so this check does not
                   ' depend on the preset's wording.
                   Assert.Equal(f.cms_ChannelNames_Item1.Text, f.ControlChannelName(1, 1, 2))
                   ' The save prompt is modal, so its answer must already be queued when the tree
                   ' selection changes.
                   UI.Answer("No")     ' leaving the zone asks to save the changes
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   RightClick(f.tb_SI_ZoneName_03, f.cms_ZoneNames_Item2)
                   Assert.Equal("Kitchen", f.ZoneName(1, 3))
               End Sub)
    End Sub

    <Fact>
    Public Sub ScenesPerZoneAreWrittenWithTheUserMemory()
        UI.Run(Sub()
                   ' Online(True) selects zone 1, so the scene radio buttons are zone 1's.
                   Dim f = Online(True)
                   Assert.True(f.rb_ZI_9Scene.Checked)
                   ' Nine scenes are 1 to 8 and OFF, five are 1 to 4 and OFF.
                   Assert.Equal({True, False}, {f.tb_ZI_SceneName_08.Enabled, f.tb_ZI_SceneName_09.Enabled})
                   ' Choosing 5 scenes re-enables the name boxes at once: box 4 stays open and box
                   ' 5 closes.
                   f.rb_ZI_5Scene.Checked = True
                   Assert.Equal({True, False}, {f.tb_ZI_SceneName_04.Enabled, f.tb_ZI_SceneName_05.Enabled})
                   f.cmdUpdateProcessor.PerformClick()
                   f.bolUserMemory(1) = False
                   Get_UserMemory(1)
                   Assert.Equal(5S, f.User_NumberOfScenes(1, 1))
                   ' The processor holds the count as a byte: 20 is 14 hex.
                   f.rb_ZI_20Scene.Checked = True
                   f.cmdUpdateProcessor.PerformClick()
                   ' The Memory Read page is added and selected so that its controls can read raw
                   ' memory.
                   f.MainTabs.TabPages.Add(f.tab_MemRead)
                   f.MainTabs.SelectedTab = f.tab_MemRead
                   ' The test expects the first value read from this start address to be zone 1's
                   ' scene count.
                   f.nud_MemRead_StartAddress.Value = &H3C10
                   f.cmd_GetMemory.PerformClick()
                   ' After the write, the first read value is 20, the single byte 14 hex.
                   Assert.Equal(20, CInt(f.nud_MemRead_01.Value))
               End Sub)
    End Sub

    <Fact>
    Public Sub ChannelPatchingShowsAndWritesTheOutputsOfTheChosenChannel()
        UI.Run(Sub()
                   Dim f = Online(False)
                   ' The zone node is expanded before its third child is selected.
                   f.SystemTreeView.Nodes(0).Nodes(0).Expand()
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0).Nodes(0).Nodes(2)
                   ' Child index 2 is channel 3, because CurrentControl counts from 1.
                   Assert.Equal(3, f.CurrentControl)
                   ' Output 3 is patched to channel 3 in the data read from the processor, so its
                   ' box starts ticked.
                   Assert.True(f.ck_ZI_ChanPatch_3.Checked)
                   f.rb_ZI_ChanName_5.Checked = True
                   Assert.Equal({False, True}, {f.ck_ZI_ChanPatch_3.Checked, f.ck_ZI_ChanPatch_5.Checked})
                   ' Ticking output 20 while channel 5 is chosen patches that output to channel 5.
                   f.ck_ZI_ChanPatch_20.Checked = True
                   f.cmdUpdateProcessor.PerformClick()
                   f.bolBasicConfig(1) = False
                   Get_BasicConfig(1)
                   Assert.Equal(5S, f.OutputChannelPatch(1, 20))
               End Sub)
    End Sub

    <Fact>
    Public Sub AChannelNodeShowsTheSpareChannelsAsItsZoneDoes()
        UI.Run(Sub()
                   Dim f = Online(True)
                   ' The spare count shown for zone 1 is kept as text to compare with the channel
                   ' node's count.
                   Dim spare = f.lb_ZI_NumberOfControlChannelsSpare.Text
                   f.SystemTreeView.Nodes(0).Nodes(0).Expand()
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0).Nodes(0).Nodes(2)
                   Assert.Equal(spare, f.lb_ZI_NumberOfControlChannelsSpare.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SwitchModeIsWrittenWithTheBasicConfiguration()
        UI.Run(Sub()
                   Dim f = Online(False)
                   ' The zone 2 button shows the switch-mode check boxes, which are then found by
                   ' name.
                   f.cmd_SI_SwitchMode_02.PerformClick()
                   ' Zone 2's channels start at 9 (zone 1 holds 8), so its second channel is
                   ' channel 10, the one checked in SwitchModePatch.
                   CType(f.gb_SI_Dim_Switch.Controls("chk_SwitchMode_2"), CheckBox).Checked = True
                   f.cmdUpdateProcessor.PerformClick()
                   f.bolBasicConfig(1) = False
                   Get_BasicConfig(1)
                   Assert.True(f.SwitchModePatch(1, 10))
               End Sub)
    End Sub

    <Fact>
    Public Sub ZoneMasteringSaveAndExitWritesIt()
        UI.Run(Sub()
                   Dim f = Online(False)
                   ' Master 9 and controlled zone 12, whose boxes sit right of 1 and 4.
                   UI.Answer(MasterZone(9, 12))
                   f.cmd_ZoneMastering.PerformClick()
                   ' Opened again, the dialog changes nothing.
                   UI.Answer(New Action(Of Form)(Sub(d) CType(d, ZoneMaster).cmd_ZM_Exit.PerformClick()))
                   f.cmd_ZoneMastering.PerformClick()
                   ' The patch is checked first in the form's array, then again after reading it
                   ' back from the processor.
                   Assert.True(f.ZoneMasteringPatch(1, 9, 12))
                   f.bolZoneMastering(1) = False
                   Get_ZoneMastering(1)
                   Assert.True(f.ZoneMasteringPatch(1, 9, 12))
               End Sub)
    End Sub

    <Fact>
    Public Sub ChannelNamesCanBeTypedOnTheSystemSetupTab()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   f.cmdOffline.PerformClick()
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0).Nodes(0)
                   ' Offline, with zone 1 selected, the channel name box must accept typing.
                   Assert.False(f.tb_ZI_ChanName_1.ReadOnly)
               End Sub)
    End Sub
End Class
