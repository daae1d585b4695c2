' Reads the sixteen per-zone channel spinners on DorlaTo to total the control channels in use
' against 96 and count the zones in use against 16, showing both in labels. The spinner values are
' copied into NumberOfControlChannels for one processor, and SI_Setup_FirstChannelNumberOfZone
' then turns those counts into each zone's starting channel as a running sum, so the copy has to
' run first. Other routines load and display a processor's twenty scene names and record which
' control channel each output is patched to. After a patch change they refresh the used/unused
' state, and one routine shows a timed "maximum reached" message. All of these routines share
' state through DorlaTo's arrays and controls rather than through return values.
Partial Module SystemInfo_Functions

'    SSS   II  MM MM  PPPP   LLL  EEEEE
'   SS     II  MMMMM  PP  P  LL   EE
'    SSS   II  MMMMM  PPPPP  LL   EEEE
'      SS  II  MM MM  PP     LL   EE
'   SSSS   II  MM MM  PP     LLLL EEEEE

Public Function SI_NumberOfControlsUsed() As Integer
    ' The sixteen spinner Values are added into an Integer through implicit conversion. For
    ' example, spinners of 4, 0 and 6 with the rest at 0 give 10, and the label reads "10/96". The
    ' label is updated as a side effect, and nothing here stops the total from passing 96.
    Dim intCount As Integer
    intCount = 0
    intCount = intCount + DorlaTo.nud_SI_Channel_01.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_02.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_03.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_04.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_05.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_06.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_07.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_08.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_09.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_10.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_11.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_12.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_13.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_14.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_15.Value
    intCount = intCount + DorlaTo.nud_SI_Channel_16.Value
    DorlaTo.lb_SI_ControlChannelsUsed.Text = "Number Of Control Channels Used : " & CStr(intCount) & "/96"
    Return intCount
End Function
''' <summary>
''' A zone counts only when its spinner is above zero, so a zone with zero channels is left out.
''' With spinners of 4, 0 and 6 and the rest at 0, this returns 2 and the label reads "2/16", while
''' SI_NumberOfControlsUsed returns 10 for the same settings.
''' </summary>
Public Function SI_NumberOfZonesUsed() As Integer
    Dim intCount As Integer
    intCount = 0
    If DorlaTo.nud_SI_Channel_01.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_02.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_03.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_04.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_05.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_06.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_07.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_08.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_09.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_10.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_11.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_12.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_13.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_14.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_15.Value > 0 Then intCount += 1
    If DorlaTo.nud_SI_Channel_16.Value > 0 Then intCount += 1
    DorlaTo.lbl_SI_NoOfZones.Text = "Number Of Zones : " & CStr(intCount) & "/16"
    Return intCount
End Function

''' <summary>
''' Turns the message box yellow, shows the limit text, starts the timer and sounds a beep through
''' VB's Beep.
''' </summary>
Public Sub SI_MaxControlReached()
    DorlaTo.CommsInfoText.BackColor = Color.Yellow
    DorlaTo.CommsInfoText.Text = "Maximum number of Control channels reached"
    'set up timer to reset colour/text of comms message box
    DorlaTo.CommsInfoText_Timer.Interval = 4000
    DorlaTo.CommsInfoText_Timer.Enabled = True
    Beep()
End Sub

''' <summary>
''' The steps run in a fixed order. Get_BasicConfig runs first so that the used/unused marking and
''' the patched-output display both work from freshly read data for this processor. The marking call
''' is also made with True in SI_UpdateOutputPatches.
''' </summary>
Public Sub SI_SetupOutputPatchDisplay(ByVal intProcessorAddress As Short, ByVal intZone As Short, ByVal intControlChannel As Short)
    ' sets up output patching display for selected processor
    'now reads names and levels for the processor...
    Get_BasicConfig((intProcessorAddress))
    SI_SetControlChannel_Used_Unused(intProcessorAddress, True)
    SI_SetPatchedOutputs(intProcessorAddress, intControlChannel, True)
End Sub

''' <summary>
''' Records one output's patch in OutputChannelPatch(processor, output). For example, checking
''' output 3 for control channel 5 stores 5, and unchecking it stores 97. The used/unused state is
''' refreshed afterwards so the display follows the change.
''' </summary>
Public Sub SI_UpdateOutputPatches(ByVal intProcessorAddress As Short, ByVal intOutputChannel As Short, ByVal intControlChannel As Short, ByVal bolChecked As Boolean)
    If bolChecked = True Then
        DorlaTo.OutputChannelPatch(intProcessorAddress, intOutputChannel) = intControlChannel
    Else
        ' 97 is one past the 96 shown as the limit in the control channel label, so an unchecked
        ' output holds a value outside the range of channels that are counted.
        DorlaTo.OutputChannelPatch(intProcessorAddress, intOutputChannel) = 97
    End If
    SI_SetControlChannel_Used_Unused(intProcessorAddress, True)
End Sub

''' <summary>
''' Loads the scene names for the processor and zone, then copies scenes 1 to 20 into matching text
''' boxes and scene buttons. Each button's BackColor is reset to Transparent as its text is written.
''' </summary>
Public Sub SI_SetupSceneNames(ByVal intProcessorAddress As Integer, ByVal intZone As Integer)
    ' The extra parentheses around each argument make VB pass a temporary copy. Even if
    ' Get_Names_Scene takes its parameters ByRef, it cannot change this routine's processor or
    ' zone values before they are used as SceneName indexes below.
    Get_Names_Scene((intProcessorAddress), (intZone))
    With DorlaTo
        ' bolDontUpdate stays True across all forty text assignments and is lowered only after the
        ' last scene. Anything that checks the flag during these writes therefore sees the whole
        ' refill as one batch.
        .bolDontUpdate = True
        ' Scene n goes into tb_ZI_SceneName_n and cmd_LL_Scene_n, using the third SceneName index
        ' 1 to 20.
        .tb_ZI_SceneName_01.Text = .SceneName(intProcessorAddress, intZone, 1)
        .cmd_LL_Scene_01.Text = .SceneName(intProcessorAddress, intZone, 1)
        .cmd_LL_Scene_01.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_02.Text = .SceneName(intProcessorAddress, intZone, 2)
        .cmd_LL_Scene_02.Text = .SceneName(intProcessorAddress, intZone, 2)
        .cmd_LL_Scene_02.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_03.Text = .SceneName(intProcessorAddress, intZone, 3)
        .cmd_LL_Scene_03.Text = .SceneName(intProcessorAddress, intZone, 3)
        .cmd_LL_Scene_03.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_04.Text = .SceneName(intProcessorAddress, intZone, 4)
        .cmd_LL_Scene_04.Text = .SceneName(intProcessorAddress, intZone, 4)
        .cmd_LL_Scene_04.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_05.Text = .SceneName(intProcessorAddress, intZone, 5)
        .cmd_LL_Scene_05.Text = .SceneName(intProcessorAddress, intZone, 5)
        .cmd_LL_Scene_05.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_06.Text = .SceneName(intProcessorAddress, intZone, 6)
        .cmd_LL_Scene_06.Text = .SceneName(intProcessorAddress, intZone, 6)
        .cmd_LL_Scene_06.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_07.Text = .SceneName(intProcessorAddress, intZone, 7)
        .cmd_LL_Scene_07.Text = .SceneName(intProcessorAddress, intZone, 7)
        .cmd_LL_Scene_07.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_08.Text = .SceneName(intProcessorAddress, intZone, 8)
        .cmd_LL_Scene_08.Text = .SceneName(intProcessorAddress, intZone, 8)
        .cmd_LL_Scene_08.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_09.Text = .SceneName(intProcessorAddress, intZone, 9)
        .cmd_LL_Scene_09.Text = .SceneName(intProcessorAddress, intZone, 9)
        .cmd_LL_Scene_09.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_10.Text = .SceneName(intProcessorAddress, intZone, 10)
        .cmd_LL_Scene_10.Text = .SceneName(intProcessorAddress, intZone, 10)
        .cmd_LL_Scene_10.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_11.Text = .SceneName(intProcessorAddress, intZone, 11)
        .cmd_LL_Scene_11.Text = .SceneName(intProcessorAddress, intZone, 11)
        .cmd_LL_Scene_11.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_12.Text = .SceneName(intProcessorAddress, intZone, 12)
        .cmd_LL_Scene_12.Text = .SceneName(intProcessorAddress, intZone, 12)
        .cmd_LL_Scene_12.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_13.Text = .SceneName(intProcessorAddress, intZone, 13)
        .cmd_LL_Scene_13.Text = .SceneName(intProcessorAddress, intZone, 13)
        .cmd_LL_Scene_13.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_14.Text = .SceneName(intProcessorAddress, intZone, 14)
        .cmd_LL_Scene_14.Text = .SceneName(intProcessorAddress, intZone, 14)
        .cmd_LL_Scene_14.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_15.Text = .SceneName(intProcessorAddress, intZone, 15)
        .cmd_LL_Scene_15.Text = .SceneName(intProcessorAddress, intZone, 15)
        .cmd_LL_Scene_15.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_16.Text = .SceneName(intProcessorAddress, intZone, 16)
        .cmd_LL_Scene_16.Text = .SceneName(intProcessorAddress, intZone, 16)
        .cmd_LL_Scene_16.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_17.Text = .SceneName(intProcessorAddress, intZone, 17)
        .cmd_LL_Scene_17.Text = .SceneName(intProcessorAddress, intZone, 17)
        .cmd_LL_Scene_17.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_18.Text = .SceneName(intProcessorAddress, intZone, 18)
        .cmd_LL_Scene_18.Text = .SceneName(intProcessorAddress, intZone, 18)
        .cmd_LL_Scene_18.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_19.Text = .SceneName(intProcessorAddress, intZone, 19)
        .cmd_LL_Scene_19.Text = .SceneName(intProcessorAddress, intZone, 19)
        .cmd_LL_Scene_19.BackColor = System.Drawing.Color.Transparent

        .tb_ZI_SceneName_20.Text = .SceneName(intProcessorAddress, intZone, 20)
        .cmd_LL_Scene_20.Text = .SceneName(intProcessorAddress, intZone, 20)
        .cmd_LL_Scene_20.BackColor = System.Drawing.Color.Transparent

        ' The flag is lowered only after all twenty scenes are written, so edits made after this
        ' point are no longer suppressed.
        .bolDontUpdate = False
    End With
End Sub

''' <summary>
''' Copies spinner n into NumberOfControlChannels(processor, n) for zones 1 to 16. This must run
''' before SI_Setup_FirstChannelNumberOfZone for the same processor, because that routine builds its
''' offsets from these counts.
''' </summary>
Public Sub SI_Setup_NumberOfControlChannels(ByVal intProcessorAddress As Short)
    With DorlaTo
        .NumberOfControlChannels(intProcessorAddress, 1) = DorlaTo.nud_SI_Channel_01.Value
        .NumberOfControlChannels(intProcessorAddress, 2) = DorlaTo.nud_SI_Channel_02.Value
        .NumberOfControlChannels(intProcessorAddress, 3) = DorlaTo.nud_SI_Channel_03.Value
        .NumberOfControlChannels(intProcessorAddress, 4) = DorlaTo.nud_SI_Channel_04.Value
        .NumberOfControlChannels(intProcessorAddress, 5) = DorlaTo.nud_SI_Channel_05.Value
        .NumberOfControlChannels(intProcessorAddress, 6) = DorlaTo.nud_SI_Channel_06.Value
        .NumberOfControlChannels(intProcessorAddress, 7) = DorlaTo.nud_SI_Channel_07.Value
        .NumberOfControlChannels(intProcessorAddress, 8) = DorlaTo.nud_SI_Channel_08.Value
        .NumberOfControlChannels(intProcessorAddress, 9) = DorlaTo.nud_SI_Channel_09.Value
        .NumberOfControlChannels(intProcessorAddress, 10) = DorlaTo.nud_SI_Channel_10.Value
        .NumberOfControlChannels(intProcessorAddress, 11) = DorlaTo.nud_SI_Channel_11.Value
        .NumberOfControlChannels(intProcessorAddress, 12) = DorlaTo.nud_SI_Channel_12.Value
        .NumberOfControlChannels(intProcessorAddress, 13) = DorlaTo.nud_SI_Channel_13.Value
        .NumberOfControlChannels(intProcessorAddress, 14) = DorlaTo.nud_SI_Channel_14.Value
        .NumberOfControlChannels(intProcessorAddress, 15) = DorlaTo.nud_SI_Channel_15.Value
        .NumberOfControlChannels(intProcessorAddress, 16) = DorlaTo.nud_SI_Channel_16.Value
    End With
End Sub

''' <summary>
''' Builds each zone's first channel as a zero-based running sum of the earlier zones' channel
''' counts. With counts of 4, 0 and 6 for zones 1 to 3, the starts for zones 1 to 4 are 0, 4, 4 and
''' 10. A zone with zero channels shares its start with the next zone. The parameter has no As
''' clause, so it is typed as Object.
''' </summary>
Public Sub SI_Setup_FirstChannelNumberOfZone(ByVal intProcessorAddress)
    With DorlaTo
        ' Zone 1 always starts at 0. Each following line reads the start just written for the
        ' previous zone, so the assignments only work in this top-to-bottom order.
        .FirstChannelNumberOfZone(intProcessorAddress, 1) = 0
        .FirstChannelNumberOfZone(intProcessorAddress, 2) = .FirstChannelNumberOfZone(intProcessorAddress, 1) + .NumberOfControlChannels(intProcessorAddress, 1)
        .FirstChannelNumberOfZone(intProcessorAddress, 3) = .FirstChannelNumberOfZone(intProcessorAddress, 2) + .NumberOfControlChannels(intProcessorAddress, 2)
        .FirstChannelNumberOfZone(intProcessorAddress, 4) = .FirstChannelNumberOfZone(intProcessorAddress, 3) + .NumberOfControlChannels(intProcessorAddress, 3)
        .FirstChannelNumberOfZone(intProcessorAddress, 5) = .FirstChannelNumberOfZone(intProcessorAddress, 4) + .NumberOfControlChannels(intProcessorAddress, 4)
        .FirstChannelNumberOfZone(intProcessorAddress, 6) = .FirstChannelNumberOfZone(intProcessorAddress, 5) + .NumberOfControlChannels(intProcessorAddress, 5)
        .FirstChannelNumberOfZone(intProcessorAddress, 7) = .FirstChannelNumberOfZone(intProcessorAddress, 6) + .NumberOfControlChannels(intProcessorAddress, 6)
        .FirstChannelNumberOfZone(intProcessorAddress, 8) = .FirstChannelNumberOfZone(intProcessorAddress, 7) + .NumberOfControlChannels(intProcessorAddress, 7)
        .FirstChannelNumberOfZone(intProcessorAddress, 9) = .FirstChannelNumberOfZone(intProcessorAddress, 8) + .NumberOfControlChannels(intProcessorAddress, 8)
        .FirstChannelNumberOfZone(intProcessorAddress, 10) = .FirstChannelNumberOfZone(intProcessorAddress, 9) + .NumberOfControlChannels(intProcessorAddress, 9)
        .FirstChannelNumberOfZone(intProcessorAddress, 11) = .FirstChannelNumberOfZone(intProcessorAddress, 10) + .NumberOfControlChannels(intProcessorAddress, 10)
        .FirstChannelNumberOfZone(intProcessorAddress, 12) = .FirstChannelNumberOfZone(intProcessorAddress, 11) + .NumberOfControlChannels(intProcessorAddress, 11)
        .FirstChannelNumberOfZone(intProcessorAddress, 13) = .FirstChannelNumberOfZone(intProcessorAddress, 12) + .NumberOfControlChannels(intProcessorAddress, 12)
        .FirstChannelNumberOfZone(intProcessorAddress, 14) = .FirstChannelNumberOfZone(intProcessorAddress, 13) + .NumberOfControlChannels(intProcessorAddress, 13)
        .FirstChannelNumberOfZone(intProcessorAddress, 15) = .FirstChannelNumberOfZone(intProcessorAddress, 14) + .NumberOfControlChannels(intProcessorAddress, 14)
        ' Zone 16's own channel count is never read here, because no zone follows it. Its count
        ' only appears in the grand total that SI_NumberOfControlsUsed reports.
        .FirstChannelNumberOfZone(intProcessorAddress, 16) = .FirstChannelNumberOfZone(intProcessorAddress, 15) + .NumberOfControlChannels(intProcessorAddress, 15)
    End With
End Sub

End Module
