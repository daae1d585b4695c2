''' <summary>The Light Levels tab: scenes, levels, channel groups, store to scene, fade rates, scene links.</summary>
Public Class LightLevelsTests

    ''' <summary>Shows zone 1 of the first processor on the Light Levels tab, as the user picks it.</summary>
    Private Shared Function OpenZone(ByVal f As DorlaTo) As DorlaTo
        ' A connected window already lists its processor. Only an offline one needs Work Offline
        ' pressed first, so that the tree has a system to pick.
        If Not f.bolOnline Then f.cmdOffline.PerformClick()
        ' The tab is set before the zone node, the same order SaveOffline uses.
        f.MainTabs.SelectedTab = f.tab_LightLevels
        f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0).Nodes(0)
        Return f
    End Function

    <Fact>
    Public Sub SceneButtonSelectsTheSceneAndTheProcessorChangesScene()
        UI.Run(Sub()
                   ' The window is connected first, so a scene click is sent to the processor as
                   ' well as shown.
                   Dim f = OpenZone(Processor.Connect(UI.Start()))
                   Assert.Equal("Z1 Scene 01", f.cmd_LL_Scene_01.Text)
                   Assert.Equal(f.colSceneIndication, f.cmd_LL_Scene_01.ForeColor)
                   ' Scene 3's levels fill the sliders. Channel 1 and slider 8 both read &H33
                   ' after the click.
                   f.cmd_LL_Scene_03.PerformClick()
                   Assert.Equal(&H33, f.hsb_ZI_LightLevel_1.Value)
                   Assert.Equal(&H33, f.SliderLevels(8))
                   ' The pressed button takes the indication colour, and scene 1's button goes
                   ' back to black.
                   Assert.Equal(f.colSceneIndication, f.cmd_LL_Scene_03.ForeColor)
                   Assert.Equal(Color.Black, f.cmd_LL_Scene_01.ForeColor)
                   ' The processor's own answer to "which scene?"
                   Assert.Equal(3S, Get_CurrentScene(1, 1, False))
               End Sub)
    End Sub

    <Fact>
    Public Sub LevelsMoveWithSliderAndButtonsAndGoLiveToTheProcessor()
        UI.Run(Sub()
                   Dim f = OpenZone(Processor.Connect(UI.Start()))
                   ' The level starts at 100; two raises and one lower give 101, seen in both the
                   ' label and SliderLevels.
                   f.hsb_ZI_LightLevel_2.Value = 100
                   f.cmd_ZI_Raise_2.PerformClick()
                   f.cmd_ZI_Raise_2.PerformClick()
                   f.cmd_ZI_Lower_2.PerformClick()
                   Assert.Equal("101", f.lb_ZI_LightLevel_2.Text)
                   Assert.Equal(101, f.SliderLevels(2))
                   ' Update Levels is enabled once a level has changed and disabled again after it
                   ' sends.
                   Assert.True(f.cmd_LL_UpdateLevels.Enabled)
                   f.cmd_LL_UpdateLevels.PerformClick()
                   Assert.False(f.cmd_LL_UpdateLevels.Enabled)
                   ' The level is moved locally to 5, then Get Current Levels must bring back the
                   ' 101 the processor was sent. Channel 1 reads &HFF.
                   f.hsb_ZI_LightLevel_2.Value = 5
                   f.cmd_LL_GetCurrentLevels.PerformClick()
                   Assert.Equal(101, f.hsb_ZI_LightLevel_2.Value)
                   Assert.Equal(&HFF, f.hsb_ZI_LightLevel_1.Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChannelGroupsAreKeptPerProcessorAndMoveTogether()
        UI.Run(Sub()
                   ' Empties the stored groups, so the test starts with none saved for this
                   ' processor.
                   My.Settings.LightLevel_CheckBox_Store = ""
                   Dim f = OpenZone(UI.Start())
                   Assert.True(f.rb_LL_Group_None.Checked)
                   ' With no group chosen the channel checkboxes are disabled; choosing group 2
                   ' enables them.
                   Assert.False(f.chk_ZI_LightLevel_1.Enabled)
                   f.rb_LL_Group_2.Checked = True
                   Assert.True(f.chk_ZI_LightLevel_1.Enabled)
                   f.cmd_LL_Group_SetAll.PerformClick()
                   f.chk_ZI_LightLevel_5.Checked = False
                   ' Unchecking one box must update the stored setting at once, without any save
                   ' step.
                   Assert.Contains(vbCr & "0000000000000000", My.Settings.LightLevel_CheckBox_Store)
                   Dim before = f.hsb_ZI_LightLevel_5.Value
                   ' Lower moves only the checked channels: channel 1 drops one step to 254, while
                   ' the unchecked channel 5 stays put.
                   f.cmd_LL_Lower.PerformClick()
                   Assert.Equal(254, f.hsb_ZI_LightLevel_1.Value)
                   Assert.Equal(before, f.hsb_ZI_LightLevel_5.Value)

                   ' A new main window reads the groups back for the same processor ID.
                   My.Forms.DorlaTo = Nothing
                   ' The fresh window is started with the same stored setting, so group 2 comes
                   ' back with 24 checked, 5 unchecked and 25 unchecked.
                   f = OpenZone(UI.Start())
                   f.rb_LL_Group_2.Checked = True
                   Assert.True(f.chk_ZI_LightLevel_24.Checked)
                   Assert.False(f.chk_ZI_LightLevel_5.Checked)
                   Assert.False(f.chk_ZI_LightLevel_25.Checked)
                   ' Clear All empties group 2. Group 1, never set, has nothing checked.
                   f.cmd_LL_Group_ClearAll.PerformClick()
                   Assert.False(f.chk_ZI_LightLevel_24.Checked)
                   f.rb_LL_Group_1.Checked = True
                   Assert.False(f.chk_ZI_LightLevel_1.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub StoreToCurrentSceneKeepsTheSlidersInTheProcessor()
        UI.Run(Sub()
                   Dim f = OpenZone(Processor.Connect(UI.Start()))
                   ' Scene 2 is made current, so Store to Scene writes the sliders into scene 2.
                   f.cmd_LL_Scene_02.PerformClick()
                   f.hsb_ZI_LightLevel_1.Value = 77
                   f.cmd_LL_StoreToScene.PerformClick()
                   ' Read the scene levels back from the processor.
                   f.bolLightFade_Light(1) = False
                   Assert.True(Get_LightFade_Light(1))
                   ' Only the edited cell changes: scene 2 has 77 on channel 1 and keeps &H99 on
                   ' channel 2, while scene 1 keeps &HFF.
                   Assert.Equal(77S, f.LightLevels(1, 1, 1, 2))
                   Assert.Equal(&H99S, f.LightLevels(1, 1, 2, 2))
                   Assert.Equal(&HFFS, f.LightLevels(1, 1, 1, 1))
               End Sub)
    End Sub

    <Fact>
    Public Sub StoreToAnySceneGivesTheChosenSceneTheSliders()
        UI.Run(Sub()
                   Dim f = OpenZone(UI.Start())
                   f.cmd_LL_Scene_02.PerformClick()
                   f.hsb_ZI_LightLevel_1.Value = 42
                   ' The dialog chooses scene 3 as the target, although scene 2 is current.
                   UI.Answer(New Action(Of Form)(Sub(d) CType(d, SaveToAnyScene).cmd_LL_Scene_03.PerformClick()))
                   f.cmd_LL_StoreToAnyScene.PerformClick()
                   Assert.Equal(42S, f.LightLevels(1, 1, 1, 3))
                   ' Storing makes the target scene the current one.
                   Assert.Equal(3S, f.CurrentScene(1, 1))
                   ' Going to scene 1 and back to 3 reloads the sliders from scene 3: 42 on
                   ' channel 1 and &H99 on channel 2.
                   f.cmd_LL_Scene_01.PerformClick()
                   f.cmd_LL_Scene_03.PerformClick()
                   Assert.Equal(42, f.hsb_ZI_LightLevel_1.Value)
                   Assert.Equal(&H99, f.hsb_ZI_LightLevel_2.Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub FadeRatesAreSavedToTheProcessorAndShown()
        UI.Run(Sub()
                   Dim f = OpenZone(Processor.Connect(UI.Start()))
                   UI.Answer(New Action(Of Form)(Sub(d)
                                                     Dim fr = CType(d, FadeRatesDialog)
                                                     ' Scene 1 opens at 4 seconds. The dialog then sets 1
                                                     ' hour, 2 minutes and 3 seconds.
                                                     Assert.Equal(4D, fr.nud_Secs01.Value)
                                                     fr.nud_Hrs01.Value = 1
                                                     fr.nud_Min01.Value = 2
                                                     fr.nud_Secs01.Value = 3
                                                     fr.cmd_Save.PerformClick()
                                                 End Sub))
                   f.cmd_LL_FadeRates.PerformClick()
                   Assert.Equal("01 Hrs, 02 Mins, 03 Secs", f.lbl_LL_FadeRate.Text)
                   f.bolLightFade_Fade(1) = False
                   Assert.True(Get_LightFade_Fade(1))
                   ' Rates are stored in seconds: 3600 + 120 + 3 = 3723. Scene 2 keeps its 4.
                   Assert.Equal(3723, f.FadeRates(1, 1, 1))
                   Assert.Equal(4, f.FadeRates(1, 1, 2))
               End Sub)
    End Sub

    <Fact>
    Public Sub SceneLinksAreSavedToTheProcessorAndShown()
        UI.Run(Sub()
                   Dim f = OpenZone(Processor.Connect(UI.Start()))
                   Assert.Equal("No Scene Link Set", f.lbl_LL_SceneLink.Text)
                   UI.Answer(New Action(Of Form)(Sub(d)
                                                     Dim sl = CType(d, SceneLinkDialog)
                                                     ' Index 2 in the list is scene 3, shown as S-03. One
                                                     ' minute and 5 seconds store as 65.
                                                     sl.cb_Scene01.SelectedIndex = 2
                                                     sl.nud_Min01.Value = 1
                                                     sl.nud_Sec01.Value = 5
                                                     sl.cmd_Save.PerformClick()
                                                 End Sub))
                   f.cmd_LL_SceneLink.PerformClick()
                   ' The label pads minutes and seconds to two digits.
                   Assert.Equal("Link to S-03 after " & vbCrLf & "01Mins 05Secs", f.lbl_LL_SceneLink.Text)
                   f.bolLightFade_Link(1) = False
                   Assert.True(Get_LightFade_LinkScene(1))
                   Assert.Equal(3S, f.SceneLinkScene(1, 1, 1))
                   Assert.Equal(65, f.SceneLinkDelay(1, 1, 1))
               End Sub)
    End Sub

    <Fact>
    Public Sub ASceneButtonShowsThatScenesLink()
        UI.Run(Sub()
                   Dim f = OpenZone(UI.Start())
                   UI.Answer(New Action(Of Form)(Sub(d)
                                                     Dim sl = CType(d, SceneLinkDialog)
                                                     ' This link is set on scene 2, not on the scene that
                                                     ' is current.
                                                     sl.cb_Scene02.SelectedIndex = 2
                                                     sl.nud_Sec02.Value = 5
                                                     sl.cmd_Save.PerformClick()
                                                 End Sub))
                   f.cmd_LL_SceneLink.PerformClick()
                   f.cmd_LL_Scene_02.PerformClick()
                   ' Clicking scene 2 shows its own link, and zero minutes are left out of the
                   ' text.
                   Assert.Equal("Link to S-03 after " & vbCrLf & "05Secs", f.lbl_LL_SceneLink.Text)
               End Sub)
    End Sub

    ' Faults in the rules these jobs rest on.

    <Fact>
    Public Sub ADelayIsEditedWithTheKeyboard()
        UI.Run(Sub()
                   Dim f = OpenZone(UI.Start())
                   UI.Answer(New Action(Of Form)(Sub(d)
                                                     Dim sl = CType(d, SceneLinkDialog)
                                                     ' Picking a target for scene 2 leaves its seconds
                                                     ' box at 4.
                                                     sl.cb_Scene02.SelectedIndex = 5
                                                     ' A click right on the edge of the one digit "4", where Mono puts the caret past it.
                                                     Dim box = sl.nud_Sec02.Controls.OfType(Of TextBox)().First()
                                                     ' GetPositionFromCharIndex(1) is the x just past the
                                                     ' first character, taken at the box's middle height,
                                                     ' then turned into screen coordinates for xdotool.
                                                     Dim p = box.PointToScreen(New Point(box.GetPositionFromCharIndex(1).X, box.Height \ 2))
                                                     ' End, BackSpace and 7 replace the digit, and Tab
                                                     ' moves the focus so the box takes the typed value
                                                     ' before it is asserted.
                                                     UI.Xdo("mousemove", p.X, p.Y, "click", 1, "key", "End", "BackSpace", "7", "Tab")
                                                     Assert.Equal(7D, sl.nud_Sec02.Value)
                                                     sl.cmd_Save.PerformClick()
                                                 End Sub))
                   f.cmd_LL_SceneLink.PerformClick()
                   Assert.Equal(7, f.SceneLinkDelay(1, 1, 2))
               End Sub)
    End Sub

    <Fact>
    Public Sub LinksToOffAndToTheLastScenesOpenAsStored()
        UI.Run(Sub()
                   Dim f = OpenZone(UI.Start())
                   ' Nine scenes: Off stands right after scene 8 in each list.
                   f.SceneLinkScene(1, 1, 2) = 18
                   UI.Answer(New Action(Of Form)(Sub(d)
                                                     Dim sl = CType(d, SceneLinkDialog)
                                                     Assert.StartsWith("Off - ", sl.cb_Scene02.Text)
                                                     ' Choosing the last item of scene 3's list must
                                                     ' store 18, the same value shown as Off for scene 2.
                                                     sl.cb_Scene03.SelectedIndex = sl.cb_Scene03.Items.Count - 1
                                                     sl.cmd_Save.PerformClick()
                                                 End Sub))
                   f.cmd_LL_SceneLink.PerformClick()
                   Assert.Equal(18S, f.SceneLinkScene(1, 1, 3))
                   ' With 20 scenes, the stored values 20 and 19 must open as those scene numbers
                   ' rather than as Off. Exit closes the dialog without saving.
                   f.User_NumberOfScenes(1, 1) = 20
                   f.SceneLinkScene(1, 1, 1) = 20
                   f.SceneLinkScene(1, 1, 18) = 19
                   UI.Answer(New Action(Of Form)(Sub(d)
                                                     Dim sl = CType(d, SceneLinkDialog)
                                                     Assert.StartsWith("20 - ", sl.cb_Scene01.Text)
                                                     Assert.StartsWith("19 - ", sl.cb_Scene18.Text)
                                                     sl.cmd_Exit.PerformClick()
                                                 End Sub))
                   f.cmd_LL_SceneLink.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub ReturningToAZoneMarksItsCurrentScene()
        UI.Run(Sub()
                   Dim f = OpenZone(UI.Start())
                   ' Scene 7 is made current, then the selection leaves the zone and comes back.
                   f.cmd_LL_Scene_07.PerformClick()
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0).Nodes(0)
                   Assert.Equal(f.colSceneIndication, f.cmd_LL_Scene_07.ForeColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub WorkOfflineLeavesNoZoneOnTheTab()
        UI.Run(Sub()
                   Dim f = OpenZone(Processor.Connect(UI.Start()))
                   ' The point is taken while scene 3's button is still on screen.
                   Dim p = f.cmd_LL_Scene_03.PointToScreen(New Point(10, 5))
                   f.cmdOffline.PerformClick()
                   ' Where the scene button was, a click finds no zone to send to.
                   UI.Xdo("mousemove", p.X, p.Y, "click", 1)
                   Assert.False(f.gb_LL_LightLevel.Visible OrElse f.gb_LL_SceneSelection.Visible OrElse f.gb_LL_FadeRate.Visible OrElse f.gb_LL_SceneLink.Visible)
               End Sub)
    End Sub
End Class
