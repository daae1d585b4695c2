''' <summary>
''' Refreshes the panels of DorlaTo so they show the selected system, zone and control, loading data
''' through the processor-data routines before setting labels, radio buttons and group box
''' visibility. SU_SystemSetup picks the panel from how deep the selected tree node is.
''' SU_LightLevels fills the light level tab and ends by calling SU_LL_SceneLinking to describe the
''' current scene's link. Around programmatic radio-button changes, bolDontUpdate is saved, set True
''' and restored, so change handlers that test it do not treat the refresh as a user edit.
''' SU_ManageSaveDiscard settles pending changes, then copies every working array into its Backup_
''' array.
''' </summary>
Module ScreenUpdate

    Public Sub SU_SystemSetup()

        ' Running total of control channels over zones 1 to 16, used for the "/96" label and the
        ' spare-channel count.
        Dim lngControlChannelCount As Integer = 0
        Dim strSplitNodePath As Array
        Dim intLoop As Short
        Dim excError As Exception

        '************************************************************************************************************************
        'Split string at each slash in path to get the path to the Zone so an update can be done
        Try
            ' Splitting on backslash gives one element per tree level. With no node selected,
            ' SelectedNode is Nothing, so FullPath throws and the sub exits without changing any
            ' display.
            strSplitNodePath = DorlaTo.SystemTreeView.SelectedNode.FullPath.Split("\")
        Catch excError
            Exit Sub
        End Try
        '
        '***********************************************************************************************************************
        With DorlaTo
            ' The basic configuration must be loaded before the per-zone channel counts below are
            ' summed.
            Call Get_BasicConfig(Convert.ToInt16(.CurrentSystem))

            ' Example: zones 1 and 2 with 8 and 4 channels and the rest with 0 give 12, shown as
            ' "12/96".
            For intLoop = 1 To 16
                lngControlChannelCount = lngControlChannelCount + .NumberOfControlChannels(.CurrentSystem, intLoop)
            Next

            ' If the processor panel is already showing, the other group boxes are left as they
            ' are.
            If .gbProcessorInfo.Visible = False Then
                Call HideAllGroupBoxes()
                .gbProcessorInfo.Visible = True
            End If

            Call Get_UserMemory(Convert.ToInt16(.CurrentSystem))
            .lbl_SI_ProcessorVersion.Text = "Processor Version : " & .ProcessorVersion(.CurrentSystem)
            .lbl_SI_ProcessorName.Text = "Processor Name : " & .User_SystemName(.CurrentSystem)
            .lbl_SI_NoOfZones.Text = "Number Of Zones Used : " & .NumberOfZonesInProcessor(.CurrentSystem) & "/16"
            .lb_SI_ControlChannelsUsed.Text = "Number Of Control Channels Used : " & lngControlChannelCount & "/96"
            .nud_SI_NumberOfZones.Value = .NumberOfZonesInProcessor(.CurrentSystem)

            Dim strDisplay As String = ""
            Dim intCount As Short

            If .bolOnline = True Then

                ' The stored serial number can carry trailing spaces and NUL characters. Spaces
                ' are trimmed first, then every NUL is removed wherever it sits, and the cleaned
                ' text is written back.
                strDisplay = .User_ProcessorSerialNumber(.CurrentSystem)
                strDisplay = strDisplay.TrimEnd(" ")

                intCount = strDisplay.Length

                Do While strDisplay.Contains(Chr(0)) = True
                    strDisplay = strDisplay.Replace(Chr(0), "")
                Loop

                .User_ProcessorSerialNumber(.CurrentSystem) = strDisplay


                ' An empty serial number makes the user enter one. The value is upper-cased,
                ' stored, written to user memory and reported with a status message. If the prompt
                ' is cancelled, InputBox returns an empty string, which is stored and written as
                ' it is.
                If .User_ProcessorSerialNumber(.CurrentSystem).TrimEnd(" ") = "" Then

                    Dim strInput As String

                    strInput = InputBox("Please enter the Serial Number of the Processor", "Northwind Lighting Co.", "W")

                    strInput = strInput.ToUpperInvariant

                    .User_ProcessorSerialNumber(.CurrentSystem) = strInput

                    .lbl_SI_ProcessorSerialNumber.Text = "Processor Serial Number : " & strInput


                    Call ProcessorVersionSelect.Write_UserMemory(Convert.ToInt16(.CurrentSystem), False)
                    ' The success text is set straight after the write call, and a 3000 ms timer
                    ' is started on the status text.
                    DorlaTo.CommsInfoText.Text = "Data Transfer successful"
                    DorlaTo.CommsInfoText_Timer.Interval = 3000
                    DorlaTo.CommsInfoText_Timer.Enabled = True

                Else

                    .lbl_SI_ProcessorSerialNumber.Text = "Processor Serial Number : " & .User_ProcessorSerialNumber(.CurrentSystem)

                End If

            Else

                .lbl_SI_ProcessorSerialNumber.Text = "Processor Serial Number : N/A"

            End If


            ' Online shows the stored last-update value. Offline shows the current local date and
            ' time instead.
            If .bolOnline = True Then
                .lbl_SI_LastUpdated.Text = "Settings last updated : " & .User_DateLastUpdated(.CurrentSystem)
            Else
                .lbl_SI_LastUpdated.Text = "Settings last updated : " & Now.ToString
            End If

            ' Path depth picks the panel. "Project" gives 0 and "Project\System" gives 1. Anything
            ' deeper falls to Case Else and is treated as a channel selection.
            Select Case strSplitNodePath.Length - 1
                Case 0      'Project Selected

                    .gb_SI_ZoneSetup.Visible = False
                    .gb_SI_ZoneSetup.Visible = True

                Case 1      'System Selected

                    ' Channel names are loaded before the zone panel's name controls are set up
                    ' below.
                    Call Get_Names_Channel(Convert.ToInt16(.CurrentSystem))

                    .gb_SI_ZoneSetup.Visible = False

                    If .gbZoneInfo.Visible = False Then
                        Call HideAllGroupBoxes()
                        .gbZoneInfo.Visible = True
                    End If

                    .gb_ZI_SceneNames.BringToFront()
                    .gb_ZI_SceneNames.Visible = True

                    .gb_ZI_ChannelPatch.Visible = False

                    Call SI_SetupSceneNames(.CurrentSystem, .CurrentZone)
                    Call SI_SetupCheckBoxes(Convert.ToInt16(.CurrentSystem), Convert.ToInt16(.CurrentZone))
                    .lb_ZI_ZoneName.Text = "Zone Name : " & .ZoneName(.CurrentSystem, .CurrentZone)

                    .lb_ZI_NumberOfControlChannels.Text = "Number Of Control Channels :" & .NumberOfControlChannels(.CurrentSystem, .CurrentZone)
                    ' The spare count is taken from the total over all zones, not this zone: with
                    ' 12 used in total it shows 84.
                    .lb_ZI_NumberOfControlChannelsSpare.Text = "Number Of Control Channels Spare : " & (96 - lngControlChannelCount)

                    ' Tab index 0 sets up the names for normal channel use. Any other tab gets the
                    ' switch-mode button colours.
                    If .MainTabs.SelectedIndex = 0 Then
                        'Normal Channel Patch Set up
                        If .gb_ZI_ChannelPatch.Visible = True Then
                            Call SI_SetupControlNames(Convert.ToInt16(.CurrentSystem), Convert.ToInt16(.CurrentZone), _
                            False, True, False, True) 'New style with channel patching combos
                        Else
                            Call SI_SetupControlNames(Convert.ToInt16(.CurrentSystem), Convert.ToInt16(.CurrentZone), _
                            False, False, False, True) 'Default set up with no patching option
                        End If
                    Else
                        Call SI_SetupControlNames(Convert.ToInt16(.CurrentSystem), Convert.ToInt16(.CurrentZone), _
                        True, False, True, False) 'Button colours for switch mode
                    End If


                Case Else   'Assumed that the channel was selected

                    Call TV_SelectControl()

            End Select

            Dim bolAvoidDoubleUpdate As Boolean

            ' The previous bolDontUpdate value is restored rather than cleared, so a caller that
            ' was already suppressing updates stays suppressed.
            bolAvoidDoubleUpdate = .bolDontUpdate
            .bolDontUpdate = True

            ' 5 and 9 select their own buttons. Any other count, including 20 or 0, selects the
            ' 20-scene button.
            If .User_NumberOfScenes(.CurrentSystem, .CurrentZone) = 5 Then
                .rb_ZI_5Scene.Checked = True
            ElseIf .User_NumberOfScenes(.CurrentSystem, .CurrentZone) = 9 Then
                .rb_ZI_9Scene.Checked = True
            Else
                .rb_ZI_20Scene.Checked = True
            End If

            .bolDontUpdate = bolAvoidDoubleUpdate

        End With


    End Sub

    ''' <summary>
    ''' Hides the four light-level group boxes and repaints the tab. It then loads names, current
    ''' scene, fades, levels and scene-link settings for the current zone and shows the boxes again.
    ''' With zone 0 it only shows the select-zone prompt.
    ''' </summary>
    Public Sub SU_LightLevels()


        Dim currentSystemL, currentZoneL, currentControlL As Object
        Dim bolAvoidDoubleUpdate As Boolean

        With DorlaTo

            ' The current system, zone and control are captured on entry. Several calls below use
            ' these copies, while others read the live properties.
            currentSystemL = .CurrentSystem
            currentZoneL = .CurrentZone
            currentControlL = .CurrentControl

            .gb_LL_LightLevel.Visible = False
            .gb_LL_SceneLink.Visible = False
            .gb_LL_FadeRate.Visible = False
            .gb_LL_SceneSelection.Visible = False

            .tab_LightLevels.Update()

            ' Zone 0 means no zone is chosen. The group boxes stay hidden and only the prompt is
            ' shown.
            If .CurrentZone = 0 Then

                .lbl_LL_SelectZone.Visible = True

            Else

                .lbl_LL_SelectZone.Visible = False
                .lbl_SS_SelectSystem.Visible = False

                Call SI_SetupControlNames(Convert.ToInt16(currentSystemL), Convert.ToInt16(currentZoneL), True, False, True, False)
                Call SI_SetupSceneNames(currentSystemL, currentZoneL)

                Call Get_CurrentScene(Convert.ToInt16(currentSystemL), Convert.ToInt16(currentZoneL), True) 'Set the current scene to the correct button
                Call Get_LightFade_Light(Convert.ToInt16(currentSystemL))
                Call Get_CurrentLightLevels(Convert.ToInt16(.CurrentSystem), Convert.ToInt16(.CurrentZone))

                ' Levels for channels 1 to the zone's channel count are copied into SliderLevels
                ' before the sliders are set. A zone with 0 channels copies nothing.
                For intLoopChnls As Short = 1 To .NumberOfControlChannels(.CurrentSystem, .CurrentZone)
                    .SliderLevels(intLoopChnls) = .CurrentLightLevels(.CurrentSystem, .CurrentZone, intLoopChnls)
                Next

                Call SI_SetAllLightLevelSliders()
                Call Get_LightFade_Fade(Convert.ToInt16(currentSystemL))
                Call LLCB_RetrieveSettings(Convert.ToInt16(.CurrentSystem), .ProcessorID(currentSystemL))

                ' All group buttons are cleared first, so a stored group outside 0 to 3 leaves
                ' none checked.
                .rb_LL_Group_1.Checked = False
                .rb_LL_Group_2.Checked = False
                .rb_LL_Group_3.Checked = False
                .rb_LL_Group_None.Checked = False

                .cmd_LL_UpdateLevels.Enabled = False

                Select Case .LightLevels_CheckBoxes_Group(currentSystemL, currentZoneL)

                    Case 1
                        .rb_LL_Group_1.Checked = True
                    Case 2
                        .rb_LL_Group_2.Checked = True
                    Case 3
                        .rb_LL_Group_3.Checked = True
                    Case 0
                        .rb_LL_Group_None.Checked = True

                End Select

                .gb_LL_LightLevel.Visible = True
                .gb_LL_SceneLink.Visible = True
                .gb_LL_FadeRate.Visible = True
                .gb_LL_SceneSelection.Visible = True

                .cmd_LL_StoreToScene.BackColor = Color.Transparent

                ' Same save, suppress and restore of bolDontUpdate as in SU_SystemSetup, so
                ' setting the scene-count button does not count as an edit.
                bolAvoidDoubleUpdate = .bolDontUpdate
                .bolDontUpdate = True

                If .User_NumberOfScenes(.CurrentSystem, .CurrentZone) = 5 Then
                    .rb_ZI_5Scene.Checked = True
                ElseIf .User_NumberOfScenes(.CurrentSystem, .CurrentZone) = 9 Then
                    .rb_ZI_9Scene.Checked = True
                Else
                    .rb_ZI_20Scene.Checked = True
                End If

                .bolDontUpdate = bolAvoidDoubleUpdate

                ' Reading live levels is only offered while online.
                If .bolOnline = True Then
                    .cmd_LL_GetCurrentLevels.Enabled = True
                Else
                    .cmd_LL_GetCurrentLevels.Enabled = False
                End If

                ' Runs last, after the scene and fade data above have been read for this zone.
                Call SU_LL_SceneLinking()

            End If

        End With

    End Sub


    ''' <summary>
    ''' Loads basic config and relay switch data for the current system. It moves the channel patch
    ''' group box onto the relays tab, which takes it off its previous parent, and then marks
    ''' control channels as used or unused.
    ''' </summary>
    Public Sub SU_Relays()

        With DorlaTo

            Call ProcessorVersionSelect.Get_BasicConfig(Convert.ToInt16(.CurrentSystem))
            Call ProcessorVersionSelect.Get_RelaySwitch(Convert.ToInt16(.CurrentSystem))

            .gb_ZI_ChannelPatch.Parent = .tab_Relays
            .gb_ZI_ChannelPatch.Visible = True
            Call SystemInfo_Functions.SI_SetControlChannel_Used_Unused(Convert.ToInt16(.CurrentSystem), False)

        End With

    End Sub

    ''' <summary>
    ''' Callers hide both info panels here, then make the one they need visible.
    ''' </summary>
    Public Sub HideAllGroupBoxes()
        DorlaTo.gbProcessorInfo.Visible = False
        DorlaTo.gbZoneInfo.Visible = False
    End Sub

    ''' <summary>
    ''' Visibility of cmdUpdateProcessor serves as the pending-change flag, since edit handlers make
    ''' it visible. Yes runs the update button's click and No runs discard, both synchronously
    ''' through PerformClick. The backup snapshot below is taken in every case, including when
    ''' nothing was pending.
    ''' </summary>
    Public Sub SU_ManageSaveDiscard()

        With DorlaTo

            If .cmdUpdateProcessor.Visible = True Then

                Dim intQuestion As DialogResult
                Dim strQuestion As String

                strQuestion = "There are changes that need to be saved, do you want to save then or discard them." & vbCrLf
                strQuestion = strQuestion & vbCrLf
                strQuestion = strQuestion & "To save changes press              Yes." & vbCrLf
                strQuestion = strQuestion & "To discard changes press           No."

                intQuestion = MessageBox.Show(strQuestion, "Northwind Lighting Co.", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                If intQuestion = DialogResult.Yes Then
                    .cmdUpdateProcessor.PerformClick()
                Else
                    .cmdDiscardChanges.PerformClick()
                End If

            End If

            ' Array.Copy flattens multidimensional arrays in row-major order, so each Backup_
            ' array must have the same rank and at least as many elements as its source, or the
            ' copy throws.
            Array.Copy(.NumberOfControlChannels, .Backup_NumberOfControlChannels, .NumberOfControlChannels.Length)
            Array.Copy(.FirstChannelNumberOfZone, .Backup_FirstChannelNumberOfZone, .FirstChannelNumberOfZone.Length)
            Array.Copy(.NumberOfZonesInProcessor, .Backup_NumberOfZonesInProcessor, .NumberOfZonesInProcessor.Length)
            Array.Copy(.OutputChannelPatch, .Backup_OutputChannelPatch, .OutputChannelPatch.Length)
            Array.Copy(.OutputControlPatch, .Backup_OutputControlPatch, .OutputControlPatch.Length)
            Array.Copy(.SystemName, .Backup_SystemName, .SystemName.Length)
            Array.Copy(.ProcessorVersion, .Backup_ProcessorVersion, .ProcessorVersion.Length)
            Array.Copy(.ZoneName, .Backup_ZoneName, .ZoneName.Length)
            Array.Copy(.SceneName, .Backup_SceneName, .SceneName.Length)
            Array.Copy(.ControlChannelName, .Backup_ControlChannelName, .ControlChannelName.Length)
            Array.Copy(.LightLevels, .Backup_LightLevels, .LightLevels.Length)
            Array.Copy(.CurrentLightLevels, .Backup_CurrentLightLevels, .CurrentLightLevels.Length)
            Array.Copy(.FadeRates, .Backup_FadeRates, .FadeRates.Length)
            Array.Copy(.SceneLinkDelay, .Backup_SceneLinkDelay, .SceneLinkDelay.Length)
            Array.Copy(.SceneLinkScene, .Backup_SceneLinkScene, .SceneLinkScene.Length)
            Array.Copy(.SwitchModePatch, .Backup_SwitchModePatch, .SwitchModePatch.Length)
            Array.Copy(.Output144Chan, .Backup_Output144Chan, .Output144Chan.Length)
            Array.Copy(.RelaySwitchPatch, .Backup_RelaySwitchPatch, .RelaySwitchPatch.Length)
            Array.Copy(.RelaySwitchFunctions, .Backup_RelaySwitchFunctions, .RelaySwitchFunctions.Length)
            Array.Copy(.TimeClock_Active, .Backup_TimeClock_Active, .TimeClock_Active.Length)
            Array.Copy(.TimeClock_BeforeNotAfter, .Backup_TimeClock_BeforeNotAfter, .TimeClock_BeforeNotAfter.Length)
            Array.Copy(.TimeClock_Date_Day, .Backup_TimeClock_Date_Day, .TimeClock_Date_Day.Length)
            Array.Copy(.TimeClock_Date_Month, .Backup_TimeClock_Date_Month, .TimeClock_Date_Month.Length)
            Array.Copy(.TimeClock_Day, .Backup_TimeClock_Day, .TimeClock_Day.Length)
            Array.Copy(.TimeClock_Scene, .Backup_TimeClock_Scene, .TimeClock_Scene.Length)
            Array.Copy(.TimeClock_SunRise, .Backup_TimeClock_SunRise, .TimeClock_SunRise.Length)
            Array.Copy(.TimeClock_SunSet, .Backup_TimeClock_SunSet, .TimeClock_SunSet.Length)
            Array.Copy(.TimeClock_Time_Hour, .Backup_TimeClock_Time_Hour, .TimeClock_Time_Hour.Length)
            Array.Copy(.TimeClock_Time_Min, .Backup_TimeClock_Time_Min, .TimeClock_Time_Min.Length)
            Array.Copy(.TimeClock_Zone, .Backup_TimeClock_Zone, .TimeClock_Zone.Length)


        End With


    End Sub

    ''' <summary>
    ''' Shows the current scene's link as a label. The delay in seconds is split into hours, minutes
    ''' and seconds, and leading zero units are left out.
    ''' </summary>
    Public Sub SU_LL_SceneLinking()

        Dim intCurrentScene As Short
        Dim sHrs, sMins, sSecs, sScene As Short
        Dim lngDelay As Integer
        Dim strSceneLink As String

        With DorlaTo

            intCurrentScene = .CurrentScene(.CurrentSystem, .CurrentZone)

            ' The link-scene data must be loaded before the delay and target scene arrays are
            ' read.
            Call ProcessorVersionSelect.Get_LightFade_LinkScene(Convert.ToInt16(.CurrentSystem))

            lngDelay = .SceneLinkDelay(.CurrentSystem, .CurrentZone, intCurrentScene)

            ' Integer division peels off units. For example, 3725 gives 1 hour, leaving 125, which
            ' gives 2 minutes and 5 seconds.
            sHrs = Convert.ToInt16(lngDelay \ 3600)
            lngDelay = lngDelay - (sHrs * 3600)
            sMins = Convert.ToInt16(lngDelay \ 60)
            lngDelay = lngDelay - (sMins * 60)
            sSecs = Convert.ToInt16(lngDelay)

            sScene = .SceneLinkScene(.CurrentSystem, .CurrentZone, intCurrentScene)

            ' A target scene of 0 or less means no link. D2 pads to two digits, so scene 7 shows
            ' as "S-07".
            If sScene > 0 Then
                strSceneLink = "Link to S-" & sScene.ToString("D2") & " after " & vbCrLf

                ' Example: 3725 shows "01Hrs 02Mins 05Secs", 65 shows "01Mins 05Secs" and 5 shows
                ' "05Secs".
                If sHrs > 0 Then
                    strSceneLink = strSceneLink & sHrs.ToString("D2") & "Hrs " & sMins.ToString("D2") & "Mins " & sSecs.ToString("D2") & "Secs"
                    .lbl_LL_SceneLink.Text = strSceneLink
                Else

                    If sMins > 0 Then
                        strSceneLink = strSceneLink & sMins.ToString("D2") & "Mins " & sSecs.ToString("D2") & "Secs"
                        .lbl_LL_SceneLink.Text = strSceneLink
                    Else
                        strSceneLink = strSceneLink & sSecs.ToString("D2") & "Secs"
                        .lbl_LL_SceneLink.Text = strSceneLink
                    End If

                End If

            Else
                strSceneLink = "No Scene Link Set"

                .lbl_LL_SceneLink.Text = strSceneLink

            End If


        End With

    End Sub


End Module
