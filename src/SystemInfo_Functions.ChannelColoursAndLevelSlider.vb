' Colours the 144 channel-patch check boxes and positions the 96 light-level sliders on the
' DorlaTo object, using patch and zone data read from that same object.
' SI_SetControlChannel_Used_Unused reads each output channel's patch value, sorts it into one of
' four colour classes, and hands the colour to SI_SetControlChannel_Colour, which maps a channel
' number to its named check box. SI_SetLightLevelSlider separately writes one level to one slider,
' putting 0 in place of a level the slider cannot show. No state is kept in the module itself:
' everything is read from or written to DorlaTo. The colouring depends on DorlaTo.CurrentZone, so
' it reflects whichever zone is current when it is called.
#Region "Imports"

Imports System.IO.Ports
Imports System.Media
Imports System.Timers

#End Region

Partial Module SystemInfo_Functions

#Region "Light Levels"


#Region "Control Channels"

#Region "Like Zones"

    ''' <summary>
    ''' Repaints the text colour of every channel-patch check box for one processor to show how each
    ''' output channel is patched relative to the current zone. Each channel 1 to 144 ends with
    ''' exactly one colour. Blue means its patch falls inside the current zone's control-channel
    ''' block. Red means the patch is below 97 but outside that block. Black means the patch is
    ''' exactly 97, and Green means the patch is above 97. The method returns nothing; its only
    ''' effect is the ForeColor writes made through SI_SetControlChannel_Colour.
    ''' </summary>
    Public Sub SI_SetControlChannel_Used_Unused(intProcessorAddress As Short, ByVal bolDimmingNotRelay As Boolean)


        ' intID holds each patch number that belongs to the current zone's block in turn, and
        ' ZoneNumber holds the zone whose block is being tested.
        Dim intID, ZoneNumber As Short
        Dim Colour As Color
        Dim intCount, intChannelNumber As Short
        Dim objChannelPatch
        Dim intChannelPatch As Short


        ' All patch, zone-start and channel-count lookups go through DorlaTo, and the colour
        ' helper writes back onto the check boxes of the same object.
        With DorlaTo

            ' The bound 144 matches the highest check box SI_SetControlChannel_Colour can address;
            ' raising it without adding cases there would leave the extra channels uncoloured.
            For intChannelNumber = 1 To 144

                objChannelPatch = .OutputChannelPatch(intProcessorAddress, intChannelNumber)

                ' Patch values below 97 can belong to a zone's control channels, so they start as
                ' Red and are promoted to Blue only on a match. A value of exactly 97 fails both
                ' this test and the > 97 test below and lands on Black.
                If .OutputChannelPatch(intProcessorAddress, intChannelNumber) < 97 Then
                    Colour = Color.Red
                    ' The zone is read fresh from CurrentZone for each channel, so a zone change
                    ' between calls changes which channels turn Blue on the next repaint.
                    ZoneNumber = .CurrentZone

                    ' If the zone has zero control channels, the loop body never runs and every
                    ' patch below 97 stays Red.
                    For intCount = 1 To .NumberOfControlChannels(intProcessorAddress, ZoneNumber)

                        ' The block runs from FirstChannelNumberOfZone + 1 to
                        ' FirstChannelNumberOfZone + count, so the start value itself is excluded.
                        ' For example, a start of 10 with 4 channels gives IDs 11, 12, 13 and 14:
                        ' a patch of 12 turns Blue, while a patch of 10 or 15 stays Red.
                        intID = .FirstChannelNumberOfZone(intProcessorAddress, ZoneNumber) + intCount
                        intChannelPatch = .OutputChannelPatch(intProcessorAddress, intChannelNumber)

                        ' Once a match sets Blue, no later pass resets the colour to Red, so one
                        ' match anywhere in the block is enough.
                        If .OutputChannelPatch(intProcessorAddress, intChannelNumber) = intID Then
                            Colour = Color.Blue
                        End If

                    Next

                    ' This call is made once per channel, after the inner loop ends, so the box
                    ' receives only the final verdict and not intermediate colours.
                    SI_SetControlChannel_Colour(intChannelNumber, Colour)

                ' Patches from 98 upward are shown Green whatever the current zone is; zone
                ' membership is never tested for them.
                ElseIf .OutputChannelPatch(intProcessorAddress, intChannelNumber) > 97 Then
                    SI_SetControlChannel_Colour(intChannelNumber, Color.Green)
                Else
                    ' This branch is reached only when the patch compares equal to 97, which gives
                    ' that single value its own Black marking.
                    SI_SetControlChannel_Colour(intChannelNumber, Color.Black)
                End If


            Next

        End With


    End Sub

    ''' <summary>
    ''' Sets the text colour of the check box ck_ZI_ChanPatch_n that matches the output channel
    ''' number n. Each box is a separate named control, so the mapping is written one case per box.
    ''' Numbers outside 1 to 144 match no case and change nothing, and no error is raised. Because
    ''' the method is Private, it can be reached only from within this module.
    ''' </summary>
    Private Sub SI_SetControlChannel_Colour(ByVal intOutputChannel As Short, Colour As Color)

        With DorlaTo


            ' Adding or removing a channel check box on the form needs a matching case here and a
            ' matching change to the 144 loop bound in SI_SetControlChannel_Used_Unused.
            Select Case intOutputChannel

                ' Only ForeColor changes here; the box's checked state and text are left as they
                ' were.
                Case 1 : .ck_ZI_ChanPatch_1.ForeColor = Colour
                Case 2 : .ck_ZI_ChanPatch_2.ForeColor = Colour
                Case 3 : .ck_ZI_ChanPatch_3.ForeColor = Colour
                Case 4 : .ck_ZI_ChanPatch_4.ForeColor = Colour
                Case 5 : .ck_ZI_ChanPatch_5.ForeColor = Colour
                Case 6 : .ck_ZI_ChanPatch_6.ForeColor = Colour
                Case 7 : .ck_ZI_ChanPatch_7.ForeColor = Colour
                Case 8 : .ck_ZI_ChanPatch_8.ForeColor = Colour
                Case 9 : .ck_ZI_ChanPatch_9.ForeColor = Colour
                Case 10 : .ck_ZI_ChanPatch_10.ForeColor = Colour
                Case 11 : .ck_ZI_ChanPatch_11.ForeColor = Colour
                Case 12 : .ck_ZI_ChanPatch_12.ForeColor = Colour
                Case 13 : .ck_ZI_ChanPatch_13.ForeColor = Colour
                Case 14 : .ck_ZI_ChanPatch_14.ForeColor = Colour
                Case 15 : .ck_ZI_ChanPatch_15.ForeColor = Colour
                Case 16 : .ck_ZI_ChanPatch_16.ForeColor = Colour
                Case 17 : .ck_ZI_ChanPatch_17.ForeColor = Colour
                Case 18 : .ck_ZI_ChanPatch_18.ForeColor = Colour
                Case 19 : .ck_ZI_ChanPatch_19.ForeColor = Colour
                Case 20 : .ck_ZI_ChanPatch_20.ForeColor = Colour
                Case 21 : .ck_ZI_ChanPatch_21.ForeColor = Colour
                Case 22 : .ck_ZI_ChanPatch_22.ForeColor = Colour
                Case 23 : .ck_ZI_ChanPatch_23.ForeColor = Colour
                Case 24 : .ck_ZI_ChanPatch_24.ForeColor = Colour
                Case 25 : .ck_ZI_ChanPatch_25.ForeColor = Colour
                Case 26 : .ck_ZI_ChanPatch_26.ForeColor = Colour
                Case 27 : .ck_ZI_ChanPatch_27.ForeColor = Colour
                Case 28 : .ck_ZI_ChanPatch_28.ForeColor = Colour
                Case 29 : .ck_ZI_ChanPatch_29.ForeColor = Colour
                Case 30 : .ck_ZI_ChanPatch_30.ForeColor = Colour
                Case 31 : .ck_ZI_ChanPatch_31.ForeColor = Colour
                Case 32 : .ck_ZI_ChanPatch_32.ForeColor = Colour
                Case 33 : .ck_ZI_ChanPatch_33.ForeColor = Colour
                Case 34 : .ck_ZI_ChanPatch_34.ForeColor = Colour
                Case 35 : .ck_ZI_ChanPatch_35.ForeColor = Colour
                Case 36 : .ck_ZI_ChanPatch_36.ForeColor = Colour
                Case 37 : .ck_ZI_ChanPatch_37.ForeColor = Colour
                Case 38 : .ck_ZI_ChanPatch_38.ForeColor = Colour
                Case 39 : .ck_ZI_ChanPatch_39.ForeColor = Colour
                Case 40 : .ck_ZI_ChanPatch_40.ForeColor = Colour
                Case 41 : .ck_ZI_ChanPatch_41.ForeColor = Colour
                Case 42 : .ck_ZI_ChanPatch_42.ForeColor = Colour
                Case 43 : .ck_ZI_ChanPatch_43.ForeColor = Colour
                Case 44 : .ck_ZI_ChanPatch_44.ForeColor = Colour
                Case 45 : .ck_ZI_ChanPatch_45.ForeColor = Colour
                Case 46 : .ck_ZI_ChanPatch_46.ForeColor = Colour
                Case 47 : .ck_ZI_ChanPatch_47.ForeColor = Colour
                Case 48 : .ck_ZI_ChanPatch_48.ForeColor = Colour
                Case 49 : .ck_ZI_ChanPatch_49.ForeColor = Colour
                Case 50 : .ck_ZI_ChanPatch_50.ForeColor = Colour
                Case 51 : .ck_ZI_ChanPatch_51.ForeColor = Colour
                Case 52 : .ck_ZI_ChanPatch_52.ForeColor = Colour
                Case 53 : .ck_ZI_ChanPatch_53.ForeColor = Colour
                Case 54 : .ck_ZI_ChanPatch_54.ForeColor = Colour
                Case 55 : .ck_ZI_ChanPatch_55.ForeColor = Colour
                Case 56 : .ck_ZI_ChanPatch_56.ForeColor = Colour
                Case 57 : .ck_ZI_ChanPatch_57.ForeColor = Colour
                Case 58 : .ck_ZI_ChanPatch_58.ForeColor = Colour
                Case 59 : .ck_ZI_ChanPatch_59.ForeColor = Colour
                Case 60 : .ck_ZI_ChanPatch_60.ForeColor = Colour
                Case 61 : .ck_ZI_ChanPatch_61.ForeColor = Colour
                Case 62 : .ck_ZI_ChanPatch_62.ForeColor = Colour
                Case 63 : .ck_ZI_ChanPatch_63.ForeColor = Colour
                Case 64 : .ck_ZI_ChanPatch_64.ForeColor = Colour
                Case 65 : .ck_ZI_ChanPatch_65.ForeColor = Colour
                Case 66 : .ck_ZI_ChanPatch_66.ForeColor = Colour
                Case 67 : .ck_ZI_ChanPatch_67.ForeColor = Colour
                Case 68 : .ck_ZI_ChanPatch_68.ForeColor = Colour
                Case 69 : .ck_ZI_ChanPatch_69.ForeColor = Colour
                Case 70 : .ck_ZI_ChanPatch_70.ForeColor = Colour
                Case 71 : .ck_ZI_ChanPatch_71.ForeColor = Colour
                Case 72 : .ck_ZI_ChanPatch_72.ForeColor = Colour
                Case 73 : .ck_ZI_ChanPatch_73.ForeColor = Colour
                Case 74 : .ck_ZI_ChanPatch_74.ForeColor = Colour
                Case 75 : .ck_ZI_ChanPatch_75.ForeColor = Colour
                Case 76 : .ck_ZI_ChanPatch_76.ForeColor = Colour
                Case 77 : .ck_ZI_ChanPatch_77.ForeColor = Colour
                Case 78 : .ck_ZI_ChanPatch_78.ForeColor = Colour
                Case 79 : .ck_ZI_ChanPatch_79.ForeColor = Colour
                Case 80 : .ck_ZI_ChanPatch_80.ForeColor = Colour
                Case 81 : .ck_ZI_ChanPatch_81.ForeColor = Colour
                Case 82 : .ck_ZI_ChanPatch_82.ForeColor = Colour
                Case 83 : .ck_ZI_ChanPatch_83.ForeColor = Colour
                Case 84 : .ck_ZI_ChanPatch_84.ForeColor = Colour
                Case 85 : .ck_ZI_ChanPatch_85.ForeColor = Colour
                Case 86 : .ck_ZI_ChanPatch_86.ForeColor = Colour
                Case 87 : .ck_ZI_ChanPatch_87.ForeColor = Colour
                Case 88 : .ck_ZI_ChanPatch_88.ForeColor = Colour
                Case 89 : .ck_ZI_ChanPatch_89.ForeColor = Colour
                Case 90 : .ck_ZI_ChanPatch_90.ForeColor = Colour
                Case 91 : .ck_ZI_ChanPatch_91.ForeColor = Colour
                Case 92 : .ck_ZI_ChanPatch_92.ForeColor = Colour
                Case 93 : .ck_ZI_ChanPatch_93.ForeColor = Colour
                Case 94 : .ck_ZI_ChanPatch_94.ForeColor = Colour
                Case 95 : .ck_ZI_ChanPatch_95.ForeColor = Colour
                Case 96 : .ck_ZI_ChanPatch_96.ForeColor = Colour
                Case 97 : .ck_ZI_ChanPatch_97.ForeColor = Colour

                ' Channels 98 to 144 use the same one-to-one mapping as 1 to 97. The colour each
                ' box gets comes from its patch value, not from its own channel number.
                Case 98 : .ck_ZI_ChanPatch_98.ForeColor = Colour
                Case 99 : .ck_ZI_ChanPatch_99.ForeColor = Colour
                Case 100 : .ck_ZI_ChanPatch_100.ForeColor = Colour
                Case 101 : .ck_ZI_ChanPatch_101.ForeColor = Colour
                Case 102 : .ck_ZI_ChanPatch_102.ForeColor = Colour
                Case 103 : .ck_ZI_ChanPatch_103.ForeColor = Colour
                Case 104 : .ck_ZI_ChanPatch_104.ForeColor = Colour
                Case 105 : .ck_ZI_ChanPatch_105.ForeColor = Colour
                Case 106 : .ck_ZI_ChanPatch_106.ForeColor = Colour
                Case 107 : .ck_ZI_ChanPatch_107.ForeColor = Colour
                Case 108 : .ck_ZI_ChanPatch_108.ForeColor = Colour
                Case 109 : .ck_ZI_ChanPatch_109.ForeColor = Colour
                Case 110 : .ck_ZI_ChanPatch_110.ForeColor = Colour
                Case 111 : .ck_ZI_ChanPatch_111.ForeColor = Colour
                Case 112 : .ck_ZI_ChanPatch_112.ForeColor = Colour
                Case 113 : .ck_ZI_ChanPatch_113.ForeColor = Colour
                Case 114 : .ck_ZI_ChanPatch_114.ForeColor = Colour
                Case 115 : .ck_ZI_ChanPatch_115.ForeColor = Colour
                Case 116 : .ck_ZI_ChanPatch_116.ForeColor = Colour
                Case 117 : .ck_ZI_ChanPatch_117.ForeColor = Colour
                Case 118 : .ck_ZI_ChanPatch_118.ForeColor = Colour
                Case 119 : .ck_ZI_ChanPatch_119.ForeColor = Colour
                Case 120 : .ck_ZI_ChanPatch_120.ForeColor = Colour
                Case 121 : .ck_ZI_ChanPatch_121.ForeColor = Colour
                Case 122 : .ck_ZI_ChanPatch_122.ForeColor = Colour
                Case 123 : .ck_ZI_ChanPatch_123.ForeColor = Colour
                Case 124 : .ck_ZI_ChanPatch_124.ForeColor = Colour
                Case 125 : .ck_ZI_ChanPatch_125.ForeColor = Colour
                Case 126 : .ck_ZI_ChanPatch_126.ForeColor = Colour
                Case 127 : .ck_ZI_ChanPatch_127.ForeColor = Colour
                Case 128 : .ck_ZI_ChanPatch_128.ForeColor = Colour
                Case 129 : .ck_ZI_ChanPatch_129.ForeColor = Colour
                Case 130 : .ck_ZI_ChanPatch_130.ForeColor = Colour
                Case 131 : .ck_ZI_ChanPatch_131.ForeColor = Colour
                Case 132 : .ck_ZI_ChanPatch_132.ForeColor = Colour
                Case 133 : .ck_ZI_ChanPatch_133.ForeColor = Colour
                Case 134 : .ck_ZI_ChanPatch_134.ForeColor = Colour
                Case 135 : .ck_ZI_ChanPatch_135.ForeColor = Colour
                Case 136 : .ck_ZI_ChanPatch_136.ForeColor = Colour
                Case 137 : .ck_ZI_ChanPatch_137.ForeColor = Colour
                Case 138 : .ck_ZI_ChanPatch_138.ForeColor = Colour
                Case 139 : .ck_ZI_ChanPatch_139.ForeColor = Colour
                Case 140 : .ck_ZI_ChanPatch_140.ForeColor = Colour
                Case 141 : .ck_ZI_ChanPatch_141.ForeColor = Colour
                Case 142 : .ck_ZI_ChanPatch_142.ForeColor = Colour
                Case 143 : .ck_ZI_ChanPatch_143.ForeColor = Colour
                Case 144 : .ck_ZI_ChanPatch_144.ForeColor = Colour

            End Select

        End With


    End Sub

#End Region


    ''' <summary>
    ''' Moves the level slider of one control channel, 1 to 96, to the given level. Channel numbers
    ''' outside that range match no case, so the call then changes nothing. The method does not read
    ''' or change any patch or zone data.
    ''' </summary>
    Public Sub SI_SetLightLevelSlider(intControlChannel As Short, intLevel As Short)


        ' The level is adjusted once, before the dispatch, so whichever slider is chosen receives
        ' the same adjusted value.
        With DorlaTo

            'If the Level can't be shown on the slider, then set the level on the slider to "0" -  the exact level can still be selected via the textbox.
            If intLevel > .hsb_ZI_LightLevel_1.Maximum Then

                ' The check uses slider 1's Maximum for every channel, so it relies on all 96
                ' sliders sharing one Maximum. The test is strictly greater: with a Maximum of
                ' 100, a level of 100 is shown as 100, while 101 becomes 0. Only the upper bound
                ' is checked; a level below the Minimum passes through unchanged. intLevel is
                ' passed ByVal by default, so resetting it here does not change the caller's
                ' variable.
                intLevel = 0

            End If

            ' Each slider is a distinct named control, so the channel number is matched case by
            ' case, in the same way as SI_SetControlChannel_Colour.
            Select Case intControlChannel

                Case 1 : .hsb_ZI_LightLevel_1.Value = intLevel
                Case 2 : .hsb_ZI_LightLevel_2.Value = intLevel
                Case 3 : .hsb_ZI_LightLevel_3.Value = intLevel
                Case 4 : .hsb_ZI_LightLevel_4.Value = intLevel
                Case 5 : .hsb_ZI_LightLevel_5.Value = intLevel
                Case 6 : .hsb_ZI_LightLevel_6.Value = intLevel
                Case 7 : .hsb_ZI_LightLevel_7.Value = intLevel
                Case 8 : .hsb_ZI_LightLevel_8.Value = intLevel
                Case 9 : .hsb_ZI_LightLevel_9.Value = intLevel
                Case 10 : .hsb_ZI_LightLevel_10.Value = intLevel
                Case 11 : .hsb_ZI_LightLevel_11.Value = intLevel
                Case 12 : .hsb_ZI_LightLevel_12.Value = intLevel
                Case 13 : .hsb_ZI_LightLevel_13.Value = intLevel
                Case 14 : .hsb_ZI_LightLevel_14.Value = intLevel
                Case 15 : .hsb_ZI_LightLevel_15.Value = intLevel
                Case 16 : .hsb_ZI_LightLevel_16.Value = intLevel
                Case 17 : .hsb_ZI_LightLevel_17.Value = intLevel
                Case 18 : .hsb_ZI_LightLevel_18.Value = intLevel
                Case 19 : .hsb_ZI_LightLevel_19.Value = intLevel
                Case 20 : .hsb_ZI_LightLevel_20.Value = intLevel
                Case 21 : .hsb_ZI_LightLevel_21.Value = intLevel
                Case 22 : .hsb_ZI_LightLevel_22.Value = intLevel
                Case 23 : .hsb_ZI_LightLevel_23.Value = intLevel
                Case 24 : .hsb_ZI_LightLevel_24.Value = intLevel
                Case 25 : .hsb_ZI_LightLevel_25.Value = intLevel
                Case 26 : .hsb_ZI_LightLevel_26.Value = intLevel
                Case 27 : .hsb_ZI_LightLevel_27.Value = intLevel
                Case 28 : .hsb_ZI_LightLevel_28.Value = intLevel
                Case 29 : .hsb_ZI_LightLevel_29.Value = intLevel
                Case 30 : .hsb_ZI_LightLevel_30.Value = intLevel
                Case 31 : .hsb_ZI_LightLevel_31.Value = intLevel
                Case 32 : .hsb_ZI_LightLevel_32.Value = intLevel
                Case 33 : .hsb_ZI_LightLevel_33.Value = intLevel
                Case 34 : .hsb_ZI_LightLevel_34.Value = intLevel
                Case 35 : .hsb_ZI_LightLevel_35.Value = intLevel
                Case 36 : .hsb_ZI_LightLevel_36.Value = intLevel
                Case 37 : .hsb_ZI_LightLevel_37.Value = intLevel
                Case 38 : .hsb_ZI_LightLevel_38.Value = intLevel
                Case 39 : .hsb_ZI_LightLevel_39.Value = intLevel
                Case 40 : .hsb_ZI_LightLevel_40.Value = intLevel
                Case 41 : .hsb_ZI_LightLevel_41.Value = intLevel
                Case 42 : .hsb_ZI_LightLevel_42.Value = intLevel
                Case 43 : .hsb_ZI_LightLevel_43.Value = intLevel
                Case 44 : .hsb_ZI_LightLevel_44.Value = intLevel
                Case 45 : .hsb_ZI_LightLevel_45.Value = intLevel
                Case 46 : .hsb_ZI_LightLevel_46.Value = intLevel
                Case 47 : .hsb_ZI_LightLevel_47.Value = intLevel
                Case 48 : .hsb_ZI_LightLevel_48.Value = intLevel
                Case 49 : .hsb_ZI_LightLevel_49.Value = intLevel
                Case 50 : .hsb_ZI_LightLevel_50.Value = intLevel
                Case 51 : .hsb_ZI_LightLevel_51.Value = intLevel
                Case 52 : .hsb_ZI_LightLevel_52.Value = intLevel
                Case 53 : .hsb_ZI_LightLevel_53.Value = intLevel
                Case 54 : .hsb_ZI_LightLevel_54.Value = intLevel
                Case 55 : .hsb_ZI_LightLevel_55.Value = intLevel
                Case 56 : .hsb_ZI_LightLevel_56.Value = intLevel
                Case 57 : .hsb_ZI_LightLevel_57.Value = intLevel
                Case 58 : .hsb_ZI_LightLevel_58.Value = intLevel
                Case 59 : .hsb_ZI_LightLevel_59.Value = intLevel
                Case 60 : .hsb_ZI_LightLevel_60.Value = intLevel
                Case 61 : .hsb_ZI_LightLevel_61.Value = intLevel
                Case 62 : .hsb_ZI_LightLevel_62.Value = intLevel
                Case 63 : .hsb_ZI_LightLevel_63.Value = intLevel
                Case 64 : .hsb_ZI_LightLevel_64.Value = intLevel
                Case 65 : .hsb_ZI_LightLevel_65.Value = intLevel
                Case 66 : .hsb_ZI_LightLevel_66.Value = intLevel
                Case 67 : .hsb_ZI_LightLevel_67.Value = intLevel
                Case 68 : .hsb_ZI_LightLevel_68.Value = intLevel
                Case 69 : .hsb_ZI_LightLevel_69.Value = intLevel
                Case 70 : .hsb_ZI_LightLevel_70.Value = intLevel
                Case 71 : .hsb_ZI_LightLevel_71.Value = intLevel
                Case 72 : .hsb_ZI_LightLevel_72.Value = intLevel
                Case 73 : .hsb_ZI_LightLevel_73.Value = intLevel
                Case 74 : .hsb_ZI_LightLevel_74.Value = intLevel
                Case 75 : .hsb_ZI_LightLevel_75.Value = intLevel
                Case 76 : .hsb_ZI_LightLevel_76.Value = intLevel
                Case 77 : .hsb_ZI_LightLevel_77.Value = intLevel
                Case 78 : .hsb_ZI_LightLevel_78.Value = intLevel
                Case 79 : .hsb_ZI_LightLevel_79.Value = intLevel
                Case 80 : .hsb_ZI_LightLevel_80.Value = intLevel
                Case 81 : .hsb_ZI_LightLevel_81.Value = intLevel
                Case 82 : .hsb_ZI_LightLevel_82.Value = intLevel
                Case 83 : .hsb_ZI_LightLevel_83.Value = intLevel
                Case 84 : .hsb_ZI_LightLevel_84.Value = intLevel
                Case 85 : .hsb_ZI_LightLevel_85.Value = intLevel
                Case 86 : .hsb_ZI_LightLevel_86.Value = intLevel
                Case 87 : .hsb_ZI_LightLevel_87.Value = intLevel
                Case 88 : .hsb_ZI_LightLevel_88.Value = intLevel
                Case 89 : .hsb_ZI_LightLevel_89.Value = intLevel
                Case 90 : .hsb_ZI_LightLevel_90.Value = intLevel
                Case 91 : .hsb_ZI_LightLevel_91.Value = intLevel
                Case 92 : .hsb_ZI_LightLevel_92.Value = intLevel
                Case 93 : .hsb_ZI_LightLevel_93.Value = intLevel
                Case 94 : .hsb_ZI_LightLevel_94.Value = intLevel
                Case 95 : .hsb_ZI_LightLevel_95.Value = intLevel
                ' Slider 96 is the last one mapped; control channels above 96 have no slider here,
                ' unlike the 144 patch check boxes.
                Case 96 : .hsb_ZI_LightLevel_96.Value = intLevel

            End Select


        End With


    End Sub

#End Region

#End Region


End Module
