''' <summary>
''' Drives the scene buttons, scene name fields and light-level sliders on DorlaTo for a processor
''' and zone. Get_CurrentScene asks the device for the active scene when online, caches it in
''' CurrentScene, and can highlight and click the matching cmd_LL_Scene button. SC_DisplayScene
''' highlights without querying or clicking. SC_SelectScene copies a scene's stored LightLevels onto
''' the sliders, and SC_DisplayCorrectNumberOfScenes shows or hides scene controls for a zone's
''' scene count. The twenty buttons are handled one by one, so a new scene needs a line in each
''' button routine.
''' </summary>
Module SceneControls
    ''' <summary>
    ''' Loads scene intScene of the given processor and zone: each control channel's stored level
    ''' goes to its slider and into CurrentLightLevels. That copy is written under .CurrentSystem
    ''' and .CurrentZone, not under intProcessorAddress and intZone.
    ''' </summary>
    Public Sub SC_SelectScene(ByVal intProcessorAddress As Int16, ByVal intZone As Int16, ByVal intScene As Int16)
        Dim intLoop As Int16, intNumberOfLights As Int16, intLightLevel As Int16
        With DorlaTo

            ' Channels are numbered from 1. When NumberOfControlChannels gives 0 or less, the loop
            ' below runs no times and no slider is set.
            intNumberOfLights = .NumberOfControlChannels(intProcessorAddress, intZone)

            ' Q57_Get_LightFade_Light always runs, and SI_SetSlidersToHexadecimal runs only while
            ' bolPercentage is True. Both run before the loop writes any level.
            Q57_Get_LightFade_Light(intProcessorAddress)

            If .bolPercentage Then
                SI_SetSlidersToHexadecimal()
            End If

            For intLoop = 1 To intNumberOfLights
                intLightLevel = .LightLevels(intProcessorAddress, intZone, intLoop, intScene)
                SI_SetLightLevelSlider(intLoop, intLightLevel)
                ' Slider and CurrentLightLevels are set in the same pass, so they agree for
                ' channels 1 to intNumberOfLights. Entries above that count keep their old values.
                .CurrentLightLevels(.CurrentSystem, .CurrentZone, intLoop) = intLightLevel
            Next

        End With
    End Sub

    ''' <summary>
    ''' Returns the active scene of a zone, never 0. Online it queries the device; offline it uses
    ''' the cached CurrentScene. When bolUpdateScreen is True it also marks that scene's button and
    ''' clicks it.
    ''' </summary>
    Public Function Get_CurrentScene(ByVal intProcessorAddress As Int16, ByVal intZone As Int16, _
            ByVal bolUpdateScreen As Boolean) As Int16
        '----------------------------------------------------------------------
        '- Gets current scene.
        '----------------------------------------------------------------------
        Dim strRequest As String, strResponce As String, intScene As Int16
        ' The & operator turns intZone into text, so zone 3 gives the request "3S?".
        strRequest = intZone & "S?"
        If DorlaTo.bolOnline Then
            Try
                strResponce = SendString(strRequest, "Getting current scene.", False)
                ' Takes the two characters after the first "S" and converts them implicitly to
                ' Int16, so a reply of "3S05" gives "05", which is 5. With no "S", IndexOf gives
                ' -1 and the first two characters are used. Fewer than two characters there, or
                ' non-digits, throw an exception. The Catch turns any failure, including one from
                ' SendString, into 0.
                intScene = strResponce.Substring(strResponce.IndexOf("S") + 1, 2)

            Catch ex As Exception
                intScene = 0
            End Try
            ' The online result is cached even when it is 0. A failed query therefore leaves 0 in
            ' CurrentScene, though the function still returns 1.
            DorlaTo.CurrentScene(intProcessorAddress, intZone) = intScene

        Else
            ' Offline, an unset (0) cache entry is set to 1 and stored; any other cached value is
            ' kept.
            If DorlaTo.CurrentScene(intProcessorAddress, intZone) = 0 Then
                DorlaTo.CurrentScene(intProcessorAddress, intZone) = 1
            End If
        End If

        intScene = DorlaTo.CurrentScene(intProcessorAddress, intZone)

        ' A cached 0 is reported as scene 1 without changing the cache.
        If intScene = 0 Then
            intScene = 1
        End If

        ' All twenty buttons are reset to black first, so only one shows colSceneIndication. A
        ' scene outside 1 to 20 leaves every button black and clicks nothing.
        If bolUpdateScreen Then
            With DorlaTo
                .cmd_LL_Scene_01.ForeColor = Color.Black
                .cmd_LL_Scene_02.ForeColor = Color.Black
                .cmd_LL_Scene_03.ForeColor = Color.Black
                .cmd_LL_Scene_04.ForeColor = Color.Black
                .cmd_LL_Scene_05.ForeColor = Color.Black
                .cmd_LL_Scene_06.ForeColor = Color.Black
                .cmd_LL_Scene_07.ForeColor = Color.Black
                .cmd_LL_Scene_08.ForeColor = Color.Black
                .cmd_LL_Scene_09.ForeColor = Color.Black
                .cmd_LL_Scene_10.ForeColor = Color.Black
                .cmd_LL_Scene_11.ForeColor = Color.Black
                .cmd_LL_Scene_12.ForeColor = Color.Black
                .cmd_LL_Scene_13.ForeColor = Color.Black
                .cmd_LL_Scene_14.ForeColor = Color.Black
                .cmd_LL_Scene_15.ForeColor = Color.Black
                .cmd_LL_Scene_16.ForeColor = Color.Black
                .cmd_LL_Scene_17.ForeColor = Color.Black
                .cmd_LL_Scene_18.ForeColor = Color.Black
                .cmd_LL_Scene_19.ForeColor = Color.Black
                .cmd_LL_Scene_20.ForeColor = Color.Black

                Select Case intScene
                    Case 1
                        .cmd_LL_Scene_01.ForeColor = .colSceneIndication
                        ' PerformClick raises the button's Click event as if pressed, so that
                        ' handler runs inside this call, before the scene number is returned.
                        .cmd_LL_Scene_01.PerformClick()
                    Case 2
                        .cmd_LL_Scene_02.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_02.PerformClick()
                    Case 3
                        .cmd_LL_Scene_03.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_03.PerformClick()
                    Case 4
                        .cmd_LL_Scene_04.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_04.PerformClick()
                    Case 5
                        .cmd_LL_Scene_05.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_05.PerformClick()
                    Case 6
                        .cmd_LL_Scene_06.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_06.PerformClick()
                    Case 7
                        .cmd_LL_Scene_07.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_07.PerformClick()
                    Case 8
                        .cmd_LL_Scene_08.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_08.PerformClick()
                    Case 9
                        .cmd_LL_Scene_09.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_09.PerformClick()
                    Case 10
                        .cmd_LL_Scene_10.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_10.PerformClick()
                    Case 11
                        .cmd_LL_Scene_11.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_11.PerformClick()
                    Case 12
                        .cmd_LL_Scene_12.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_12.PerformClick()
                    Case 13
                        .cmd_LL_Scene_13.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_13.PerformClick()
                    Case 14
                        .cmd_LL_Scene_14.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_14.PerformClick()
                    Case 15
                        .cmd_LL_Scene_15.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_15.PerformClick()
                    Case 16
                        .cmd_LL_Scene_16.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_16.PerformClick()
                    Case 17
                        .cmd_LL_Scene_17.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_17.PerformClick()
                    Case 18
                        .cmd_LL_Scene_18.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_18.PerformClick()
                    Case 19
                        .cmd_LL_Scene_19.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_19.PerformClick()
                    Case 20
                        .cmd_LL_Scene_20.ForeColor = .colSceneIndication
                        .cmd_LL_Scene_20.PerformClick()
                End Select
            End With
        End If

        Return intScene

    End Function

    ''' <summary>
    ''' Resets only BackColor on all twenty scene buttons. ForeColor, which the other routines use
    ''' to mark the selection, is left as it is.
    ''' </summary>
    Public Sub SC_BackColourClear()
        With DorlaTo
            .cmd_LL_Scene_01.BackColor = Color.Transparent
            .cmd_LL_Scene_02.BackColor = Color.Transparent
            .cmd_LL_Scene_03.BackColor = Color.Transparent
            .cmd_LL_Scene_04.BackColor = Color.Transparent
            .cmd_LL_Scene_05.BackColor = Color.Transparent
            .cmd_LL_Scene_06.BackColor = Color.Transparent
            .cmd_LL_Scene_07.BackColor = Color.Transparent
            .cmd_LL_Scene_08.BackColor = Color.Transparent
            .cmd_LL_Scene_09.BackColor = Color.Transparent
            .cmd_LL_Scene_10.BackColor = Color.Transparent
            .cmd_LL_Scene_11.BackColor = Color.Transparent
            .cmd_LL_Scene_12.BackColor = Color.Transparent
            .cmd_LL_Scene_13.BackColor = Color.Transparent
            .cmd_LL_Scene_14.BackColor = Color.Transparent
            .cmd_LL_Scene_15.BackColor = Color.Transparent
            .cmd_LL_Scene_16.BackColor = Color.Transparent
            .cmd_LL_Scene_17.BackColor = Color.Transparent
            .cmd_LL_Scene_18.BackColor = Color.Transparent
            .cmd_LL_Scene_19.BackColor = Color.Transparent
            .cmd_LL_Scene_20.BackColor = Color.Transparent

        End With
    End Sub

    ''' <summary>
    ''' Marks intScene by ForeColor only, without querying the device, changing CurrentScene or
    ''' clicking the button. A value outside 1 to 20 leaves every button black.
    ''' </summary>
    Public Sub SC_DisplayScene(ByVal intScene As Int16)
        Dim intSelectedScene As Int16
        intSelectedScene = intScene
        '----------------------------------------------------------------------
        With DorlaTo

            ' The reset must come before the checks below; otherwise a previously marked button
            ' would keep colSceneIndication.
            .cmd_LL_Scene_01.ForeColor = Color.Black
            .cmd_LL_Scene_02.ForeColor = Color.Black
            .cmd_LL_Scene_03.ForeColor = Color.Black
            .cmd_LL_Scene_04.ForeColor = Color.Black
            .cmd_LL_Scene_05.ForeColor = Color.Black
            .cmd_LL_Scene_06.ForeColor = Color.Black
            .cmd_LL_Scene_07.ForeColor = Color.Black
            .cmd_LL_Scene_08.ForeColor = Color.Black
            .cmd_LL_Scene_09.ForeColor = Color.Black
            .cmd_LL_Scene_10.ForeColor = Color.Black
            .cmd_LL_Scene_11.ForeColor = Color.Black
            .cmd_LL_Scene_12.ForeColor = Color.Black
            .cmd_LL_Scene_13.ForeColor = Color.Black
            .cmd_LL_Scene_14.ForeColor = Color.Black
            .cmd_LL_Scene_15.ForeColor = Color.Black
            .cmd_LL_Scene_16.ForeColor = Color.Black
            .cmd_LL_Scene_17.ForeColor = Color.Black
            .cmd_LL_Scene_18.ForeColor = Color.Black
            .cmd_LL_Scene_19.ForeColor = Color.Black
            .cmd_LL_Scene_20.ForeColor = Color.Black

            If intSelectedScene = 1 Then
                .cmd_LL_Scene_01.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 2 Then
                .cmd_LL_Scene_02.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 3 Then
                .cmd_LL_Scene_03.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 4 Then
                .cmd_LL_Scene_04.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 5 Then
                .cmd_LL_Scene_05.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 6 Then
                .cmd_LL_Scene_06.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 7 Then
                .cmd_LL_Scene_07.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 8 Then
                .cmd_LL_Scene_08.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 9 Then
                .cmd_LL_Scene_09.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 10 Then
                .cmd_LL_Scene_10.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 11 Then
                .cmd_LL_Scene_11.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 12 Then
                .cmd_LL_Scene_12.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 13 Then
                .cmd_LL_Scene_13.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 14 Then
                .cmd_LL_Scene_14.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 15 Then
                .cmd_LL_Scene_15.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 16 Then
                .cmd_LL_Scene_16.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 17 Then
                .cmd_LL_Scene_17.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 18 Then
                .cmd_LL_Scene_18.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 19 Then
                .cmd_LL_Scene_19.ForeColor = .colSceneIndication
            End If

            If intSelectedScene = 20 Then
                .cmd_LL_Scene_20.ForeColor = .colSceneIndication
            End If

        End With
    End Sub

    ''' <summary>
    ''' Fits the scene controls to a zone's scene count in steps. Scenes 1 to 4 are never touched, 5
    ''' to 8 appear when the count exceeds 4, and 9 to 17, 19 and 20 appear when it exceeds 8. LL
    ''' controls are hidden, while ZI controls are only disabled. Scene 18 is handled apart:
    ''' bolShowOff alone enables its ZI label and name box, and its LL label and button keep their
    ''' visibility and are only moved.
    ''' </summary>
    Public Sub SC_DisplayCorrectNumberOfScenes(ByVal intNumberOfScenes As Int16, ByVal bolShowOff As Boolean)
        '----------------------------------------------------------------------

        Dim p As Point
        With DorlaTo
            '----------------------------------------------------------------------------------------------
            'Scene Id Names
            '----------------------------------------------------------------------------------------------

            If bolShowOff = True Then
                .lbl_ZI_Scene18.Enabled = True
                .tb_ZI_SceneName_18.Enabled = True
            Else
                .lbl_ZI_Scene18.Enabled = False
                .tb_ZI_SceneName_18.Enabled = False
            End If

            p = New Point(0, 0)

            ' Scene 18's position follows the count. Fewer than 5 puts the label at Y 90 and the
            ' button at 85; 5 to 8 gives 126 and 121; more than 8 gives 195 and 190.
            If intNumberOfScenes < 5 Then
                'Scene Names
                p.X = 157
                p.Y = 90
                .lbl_LL_Scene_18.Location = p

                'Scene Buttons
                p.X = 195
                p.Y = 85
                .cmd_LL_Scene_18.Location = p
            End If

            ' Exactly one of the < 5 and > 4 blocks runs. For a count of 12 this block first puts
            ' scene 18 at 126, then the > 8 block overrides it with 195, so the blocks must stay
            ' in this order.
            If intNumberOfScenes > 4 Then
                'Scene Names
                p.X = 157
                p.Y = 126
                .lbl_LL_Scene_18.Location = p

                'Scene Buttons
                p.X = 195
                p.Y = 121
                .cmd_LL_Scene_18.Location = p

                .lbl_ZI_Scene05.Enabled = True
                .lbl_ZI_Scene06.Enabled = True
                .lbl_ZI_Scene07.Enabled = True
                .lbl_ZI_Scene08.Enabled = True
                .lbl_LL_Scene_05.Visible = True
                .lbl_LL_Scene_06.Visible = True
                .lbl_LL_Scene_07.Visible = True
                .lbl_LL_Scene_08.Visible = True
                .tb_ZI_SceneName_05.Enabled = True
                .tb_ZI_SceneName_06.Enabled = True
                .tb_ZI_SceneName_07.Enabled = True
                .tb_ZI_SceneName_08.Enabled = True
                .cmd_LL_Scene_05.Visible = True
                .cmd_LL_Scene_06.Visible = True
                .cmd_LL_Scene_07.Visible = True
                .cmd_LL_Scene_08.Visible = True

            Else
                .lbl_ZI_Scene05.Enabled = False
                .lbl_ZI_Scene06.Enabled = False
                .lbl_ZI_Scene07.Enabled = False
                .lbl_ZI_Scene08.Enabled = False
                .lbl_LL_Scene_05.Visible = False
                .lbl_LL_Scene_06.Visible = False
                .lbl_LL_Scene_07.Visible = False
                .lbl_LL_Scene_08.Visible = False
                .tb_ZI_SceneName_05.Enabled = False
                .tb_ZI_SceneName_06.Enabled = False
                .tb_ZI_SceneName_07.Enabled = False
                .tb_ZI_SceneName_08.Enabled = False
                .cmd_LL_Scene_05.Visible = False
                .cmd_LL_Scene_06.Visible = False
                .cmd_LL_Scene_07.Visible = False
                .cmd_LL_Scene_08.Visible = False

            End If

            ' Scene 18 is left out of these lists; only its location and the bolShowOff switch
            ' above decide how it shows.
            If intNumberOfScenes > 8 Then
                'Scene Names
                p.X = 157
                p.Y = 195
                .lbl_LL_Scene_18.Location = p

                'Scene Buttons
                p.X = 195
                p.Y = 190
                .cmd_LL_Scene_18.Location = p

                .lbl_ZI_Scene09.Enabled = True
                .lbl_ZI_Scene10.Enabled = True
                .lbl_ZI_Scene11.Enabled = True
                .lbl_ZI_Scene12.Enabled = True
                .lbl_ZI_Scene13.Enabled = True
                .lbl_ZI_Scene14.Enabled = True
                .lbl_ZI_Scene15.Enabled = True
                .lbl_ZI_Scene16.Enabled = True
                .lbl_ZI_Scene17.Enabled = True
                .lbl_ZI_Scene19.Enabled = True
                .lbl_ZI_Scene20.Enabled = True

                .lbl_LL_Scene_09.Visible = True
                .lbl_LL_Scene_10.Visible = True
                .lbl_LL_Scene_11.Visible = True
                .lbl_LL_Scene_12.Visible = True
                .lbl_LL_Scene_13.Visible = True
                .lbl_LL_Scene_14.Visible = True
                .lbl_LL_Scene_15.Visible = True
                .lbl_LL_Scene_16.Visible = True
                .lbl_LL_Scene_17.Visible = True
                .lbl_LL_Scene_19.Visible = True
                .lbl_LL_Scene_20.Visible = True
                .tb_ZI_SceneName_09.Enabled = True
                .tb_ZI_SceneName_10.Enabled = True
                .tb_ZI_SceneName_11.Enabled = True
                .tb_ZI_SceneName_12.Enabled = True
                .tb_ZI_SceneName_13.Enabled = True
                .tb_ZI_SceneName_14.Enabled = True
                .tb_ZI_SceneName_15.Enabled = True
                .tb_ZI_SceneName_16.Enabled = True
                .tb_ZI_SceneName_17.Enabled = True
                .tb_ZI_SceneName_19.Enabled = True
                .tb_ZI_SceneName_20.Enabled = True
                .cmd_LL_Scene_09.Visible = True
                .cmd_LL_Scene_10.Visible = True
                .cmd_LL_Scene_11.Visible = True
                .cmd_LL_Scene_12.Visible = True
                .cmd_LL_Scene_13.Visible = True
                .cmd_LL_Scene_14.Visible = True
                .cmd_LL_Scene_15.Visible = True
                .cmd_LL_Scene_16.Visible = True
                .cmd_LL_Scene_17.Visible = True
                .cmd_LL_Scene_19.Visible = True
                .cmd_LL_Scene_20.Visible = True
            Else
                .lbl_ZI_Scene09.Enabled = False
                .lbl_ZI_Scene10.Enabled = False
                .lbl_ZI_Scene11.Enabled = False
                .lbl_ZI_Scene12.Enabled = False
                .lbl_ZI_Scene13.Enabled = False
                .lbl_ZI_Scene14.Enabled = False
                .lbl_ZI_Scene15.Enabled = False
                .lbl_ZI_Scene16.Enabled = False
                .lbl_ZI_Scene17.Enabled = False
                .lbl_ZI_Scene19.Enabled = False
                .lbl_ZI_Scene20.Enabled = False

                .lbl_LL_Scene_09.Visible = False
                .lbl_LL_Scene_10.Visible = False
                .lbl_LL_Scene_11.Visible = False
                .lbl_LL_Scene_12.Visible = False
                .lbl_LL_Scene_13.Visible = False
                .lbl_LL_Scene_14.Visible = False
                .lbl_LL_Scene_15.Visible = False
                .lbl_LL_Scene_16.Visible = False
                .lbl_LL_Scene_17.Visible = False
                .lbl_LL_Scene_19.Visible = False
                .lbl_LL_Scene_20.Visible = False
                .tb_ZI_SceneName_09.Enabled = False
                .tb_ZI_SceneName_10.Enabled = False
                .tb_ZI_SceneName_11.Enabled = False
                .tb_ZI_SceneName_12.Enabled = False
                .tb_ZI_SceneName_13.Enabled = False
                .tb_ZI_SceneName_14.Enabled = False
                .tb_ZI_SceneName_15.Enabled = False
                .tb_ZI_SceneName_16.Enabled = False
                .tb_ZI_SceneName_17.Enabled = False
                .tb_ZI_SceneName_19.Enabled = False
                .tb_ZI_SceneName_20.Enabled = False
                .cmd_LL_Scene_09.Visible = False
                .cmd_LL_Scene_10.Visible = False
                .cmd_LL_Scene_11.Visible = False
                .cmd_LL_Scene_12.Visible = False
                .cmd_LL_Scene_13.Visible = False
                .cmd_LL_Scene_14.Visible = False
                .cmd_LL_Scene_15.Visible = False
                .cmd_LL_Scene_16.Visible = False
                .cmd_LL_Scene_17.Visible = False
                .cmd_LL_Scene_19.Visible = False
                .cmd_LL_Scene_20.Visible = False
            End If

            ' Unless bolDontUpdate is True, every call flags bolUpdate_UserMemory for
            ' .CurrentSystem and shows cmdUpdateProcessor, even when the count is unchanged.
            ' Setting bolDontUpdate first lets the layout run without raising that flag.
            If .bolDontUpdate = False Then
                .bolUpdate_UserMemory(.CurrentSystem) = True
                .cmdUpdateProcessor.Visible = True
            End If
        End With
    End Sub
End Module
