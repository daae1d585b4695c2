' Derives per-processor setup state from controls held by DorlaTo and writes one processor's patch
' table back onto DorlaTo's checkboxes. One routine counts how many of sixteen channel spinners
' hold a value above zero and stores that count under the given processor address in
' DorlaTo.NumberOfZonesInProcessor. The other walks all 144 output positions of that processor's
' OutputChannelPatch row. It checks the ck_ZI_ChanPatch box of each position patched to one
' control channel and clears every other box, shifting a relay channel by 98 before comparing.
' Both routines read and write only DorlaTo members and keep no state of their own between calls,
' so they can be called in either order.
Partial Module SystemInfo_Functions

    ' Sets 'NumberOfZonesInProcessor' array based upon current SI NUDs.
    Public Sub SI_Setup_NumberOfZonesInProcessor(ByVal intProcessorAddress As Short)

        ' The counter starts at zero on every call, so the stored result never carries over from
        ' an earlier call or another processor. With sixteen tests the result can only range from
        ' 0 to 16, well inside Short.
        Dim intTempZoneCount As Short = 0

        ' Each test asks only whether the spinner's value is above zero, not what that value is or
        ' where the spinner sits in the row. A spinner at zero, or below zero if its range allows
        ' that, adds nothing. For example, spinners 1, 2 and 5 at 3, 7 and 1 with the rest at 0
        ' give a count of 3, the same as spinners 14, 15 and 16 set instead.
        If (DorlaTo.nud_SI_Channel_01.Value > 0) Then intTempZoneCount += 1
        ' The tests are independent and none stops the sequence early, so gaps are allowed: a zero
        ' in channel 2 does not keep channels 3 to 16 from being counted.
        If (DorlaTo.nud_SI_Channel_02.Value > 0) Then intTempZoneCount += 1
        If (DorlaTo.nud_SI_Channel_03.Value > 0) Then intTempZoneCount += 1
        If (DorlaTo.nud_SI_Channel_04.Value > 0) Then intTempZoneCount += 1
        If (DorlaTo.nud_SI_Channel_05.Value > 0) Then intTempZoneCount += 1
        If (DorlaTo.nud_SI_Channel_06.Value > 0) Then intTempZoneCount += 1
        If (DorlaTo.nud_SI_Channel_07.Value > 0) Then intTempZoneCount += 1
        ' Because the test is strictly greater than zero, any positive value, including a
        ' fractional one if the control permits it, adds exactly one to the count.
        If (DorlaTo.nud_SI_Channel_08.Value > 0) Then intTempZoneCount += 1
        If (DorlaTo.nud_SI_Channel_09.Value > 0) Then intTempZoneCount += 1
        If (DorlaTo.nud_SI_Channel_10.Value > 0) Then intTempZoneCount += 1
        If (DorlaTo.nud_SI_Channel_11.Value > 0) Then intTempZoneCount += 1
        ' The result is how many spinners are nonzero, not the highest nonzero channel number:
        ' spinners 1 and 16 set with all others at 0 give 2, not 16.
        If (DorlaTo.nud_SI_Channel_12.Value > 0) Then intTempZoneCount += 1
        If (DorlaTo.nud_SI_Channel_13.Value > 0) Then intTempZoneCount += 1
        If (DorlaTo.nud_SI_Channel_14.Value > 0) Then intTempZoneCount += 1
        If (DorlaTo.nud_SI_Channel_15.Value > 0) Then intTempZoneCount += 1
        ' Channel 16 is the last spinner read. There is no loop, so counting more channels means
        ' adding another test here, and the upper bound of the count rises with it.
        If (DorlaTo.nud_SI_Channel_16.Value > 0) Then intTempZoneCount += 1

        ' The count is written into the slot for intProcessorAddress and replaces whatever was
        ' there. Nothing here checks that the address fits the bounds of NumberOfZonesInProcessor,
        ' so the caller must pass a valid one. The spinners are read as they stand, so calling
        ' this for address 3 while they show another processor's settings stores that other
        ' processor's count under 3.
        DorlaTo.NumberOfZonesInProcessor(intProcessorAddress) = intTempZoneCount

    End Sub


    ''' <summary>
    ''' Refreshes the 144 ck_ZI_ChanPatch boxes so that each one shows whether its output position
    ''' on the given processor is patched to intControlChan. bolDimmingNotRelay decides how
    ''' intControlChan is read: True uses it as a dimming channel number as it is, and False treats
    ''' it as a relay channel and adds 98 before comparing. Every box is assigned on every call,
    ''' checked or cleared, so no earlier state survives. Several boxes end up checked when several
    ''' positions share the channel, and none when no position holds it.
    ''' </summary>
    Public Sub SI_SetPatchedOutputs(ByVal intProcessorAddress As Integer, ByVal intControlChan As Integer, _
                                    ByVal bolDimmingNotRelay As Boolean)

        ' Holds the patch value read for the current position. It is a Short while intControlChan
        ' is an Integer, so the comparison below widens it to Integer before testing equality.
        Dim intTempControlChan As Short
        ' Output position counter for the loop, 1 to 144, which also picks the suffix of the
        ' checkbox for that position.
        Dim intTempInnerLoop As Short

        ' Every member reference below that starts with a dot resolves against DorlaTo, the same
        ' object the zone-count routine reads.
        With DorlaTo

            ' The flag is raised before any box is touched and lowered only after the last of the
            ' 144 assignments, so it is True across every Checked change this routine makes.
            .bolIgnorCheckBox = True

            ' Convert chan number to chan - channel number from relay control is from 1 to 48
            ' Dimming channel numbers go from 1 to 144
            If Not bolDimmingNotRelay Then intControlChan += 98

            ' By this point intControlChan holds the value to look for: relay channel 1 becomes
            ' 99, relay 48 becomes 146, and a dimming channel stays unchanged. Because
            ' intControlChan is ByVal, the shift does not reach the caller's variable. After the
            ' shift, dimming channel 99 and relay channel 1 both look for 99, as do dimming 144
            ' and relay 46, so such pairs mark the same positions. Relay 47 and 48 look for 145
            ' and 146, which lie past the dimming range.
            For intTempInnerLoop = 1 To 144

                ' Reads this output position's entry in the chosen processor's patch row. The
                ' value is whatever control channel number the table holds for the position, and
                ' the position number itself plays no part in the match.
                intTempControlChan = .OutputChannelPatch(intProcessorAddress, intTempInnerLoop)

                ' There are two branches only: a matching patch value checks the position's box,
                ' and anything else clears it, including 0 or a value patched to a different
                ' channel. The result depends only on equality, never on how far the patch value
                ' is from intControlChan.
                Select Case intTempControlChan

                    ' Example: for processor 2, OutputChannelPatch(2, 10) = 5 and
                    ' OutputChannelPatch(2, 20) = 5. A dimming call with 5 lands here for
                    ' positions 10 and 20 only and checks those two boxes. A relay call with 5
                    ' looks for 103 instead, so both positions fall to Case Else.
                    Case Is = intControlChan

                        ' The position number picks which of the 144 individually named boxes to
                        ' set. The loop runs exactly 1 to 144 and each of those values has a case,
                        ' so every matching position reaches its box and none is skipped.
                        Select Case intTempInnerLoop

                            ' Cases use Is =, a plain equality test on the position. Position 1 is
                            ' checked for dimming channel 12 when OutputChannelPatch(p, 1) = 12,
                            ' or for relay channel 3 when that entry is 101.
                            Case Is = 1 ' channel 1
                                .ck_ZI_ChanPatch_1.Checked = True
                            Case Is = 2 ' channel 2
                                .ck_ZI_ChanPatch_2.Checked = True
                            Case Is = 3 ' channel 3
                                .ck_ZI_ChanPatch_3.Checked = True
                            Case Is = 4 ' channel 4
                                .ck_ZI_ChanPatch_4.Checked = True
                            Case Is = 5 ' channel 5
                                .ck_ZI_ChanPatch_5.Checked = True
                            Case Is = 6 ' channel 6
                                .ck_ZI_ChanPatch_6.Checked = True
                            Case Is = 7 ' channel 7
                                .ck_ZI_ChanPatch_7.Checked = True
                            Case Is = 8 ' channel 8
                                .ck_ZI_ChanPatch_8.Checked = True
                            Case Is = 9 ' channel 9
                                .ck_ZI_ChanPatch_9.Checked = True
                            Case Is = 10 ' channel 10
                                .ck_ZI_ChanPatch_10.Checked = True

                            Case Is = 11 ' channel 11
                                .ck_ZI_ChanPatch_11.Checked = True
                            Case Is = 12 ' channel 12
                                .ck_ZI_ChanPatch_12.Checked = True
                            Case Is = 13 ' channel 13
                                .ck_ZI_ChanPatch_13.Checked = True
                            Case Is = 14 ' channel 14
                                .ck_ZI_ChanPatch_14.Checked = True
                            Case Is = 15 ' channel 15
                                .ck_ZI_ChanPatch_15.Checked = True
                            Case Is = 16 ' channel 16
                                .ck_ZI_ChanPatch_16.Checked = True
                            Case Is = 17 ' channel 17
                                .ck_ZI_ChanPatch_17.Checked = True
                            Case Is = 18 ' channel 18
                                .ck_ZI_ChanPatch_18.Checked = True
                            Case Is = 19 ' channel 19
                                .ck_ZI_ChanPatch_19.Checked = True
                            Case Is = 20 ' channel 20
                                .ck_ZI_ChanPatch_20.Checked = True

                            Case Is = 21 ' channel 21
                                .ck_ZI_ChanPatch_21.Checked = True
                            Case Is = 22 ' channel 22
                                .ck_ZI_ChanPatch_22.Checked = True
                            Case Is = 23 ' channel 23
                                .ck_ZI_ChanPatch_23.Checked = True
                            Case Is = 24 ' channel 24
                                .ck_ZI_ChanPatch_24.Checked = True
                            Case Is = 25 ' channel 25
                                .ck_ZI_ChanPatch_25.Checked = True
                            Case Is = 26 ' channel 26
                                .ck_ZI_ChanPatch_26.Checked = True
                            Case Is = 27 ' channel 27
                                .ck_ZI_ChanPatch_27.Checked = True
                            Case Is = 28 ' channel 28
                                .ck_ZI_ChanPatch_28.Checked = True
                            Case Is = 29 ' channel 29
                                .ck_ZI_ChanPatch_29.Checked = True
                            Case Is = 30 ' channel 30
                                .ck_ZI_ChanPatch_30.Checked = True


                            Case Is = 31 ' channel 31
                                .ck_ZI_ChanPatch_31.Checked = True
                            Case Is = 32 ' channel 32
                                .ck_ZI_ChanPatch_32.Checked = True
                            Case Is = 33 ' channel 33
                                .ck_ZI_ChanPatch_33.Checked = True
                            Case Is = 34 ' channel 34
                                .ck_ZI_ChanPatch_34.Checked = True
                            Case Is = 35 ' channel 35
                                .ck_ZI_ChanPatch_35.Checked = True
                            Case Is = 36 ' channel 36
                                .ck_ZI_ChanPatch_36.Checked = True
                            Case Is = 37 ' channel 37
                                .ck_ZI_ChanPatch_37.Checked = True
                            Case Is = 38 ' channel 38
                                .ck_ZI_ChanPatch_38.Checked = True
                            Case Is = 39 ' channel 39
                                .ck_ZI_ChanPatch_39.Checked = True
                            Case Is = 40 ' channel 40
                                .ck_ZI_ChanPatch_40.Checked = True

                            Case Is = 41 ' channel 41
                                .ck_ZI_ChanPatch_41.Checked = True
                            Case Is = 42 ' channel 42
                                .ck_ZI_ChanPatch_42.Checked = True
                            Case Is = 43 ' channel 43
                                .ck_ZI_ChanPatch_43.Checked = True
                            Case Is = 44 ' channel 44
                                .ck_ZI_ChanPatch_44.Checked = True
                            Case Is = 45 ' channel 45
                                .ck_ZI_ChanPatch_45.Checked = True
                            Case Is = 46 ' channel 46
                                .ck_ZI_ChanPatch_46.Checked = True
                            Case Is = 47 ' channel 47
                                .ck_ZI_ChanPatch_47.Checked = True
                            ' Position 48 is not a boundary here. Relay channel numbers run 1 to
                            ' 48, but the boxes stand for output positions, so a relay channel can
                            ' be found at any of the 144 positions, including those past 48.
                            Case Is = 48 ' channel 48
                                .ck_ZI_ChanPatch_48.Checked = True
                            Case Is = 49 ' channel 49
                                .ck_ZI_ChanPatch_49.Checked = True
                            Case Is = 50 ' channel 50
                                .ck_ZI_ChanPatch_50.Checked = True

                            Case Is = 51 ' channel 51
                                .ck_ZI_ChanPatch_51.Checked = True
                            Case Is = 52 ' channel 52
                                .ck_ZI_ChanPatch_52.Checked = True
                            Case Is = 53 ' channel 53
                                .ck_ZI_ChanPatch_53.Checked = True
                            Case Is = 54 ' channel 54
                                .ck_ZI_ChanPatch_54.Checked = True
                            Case Is = 55 ' channel 55
                                .ck_ZI_ChanPatch_55.Checked = True
                            Case Is = 56 ' channel 56
                                .ck_ZI_ChanPatch_56.Checked = True
                            Case Is = 57 ' channel 57
                                .ck_ZI_ChanPatch_57.Checked = True
                            Case Is = 58 ' channel 58
                                .ck_ZI_ChanPatch_58.Checked = True
                            Case Is = 59 ' channel 59
                                .ck_ZI_ChanPatch_59.Checked = True
                            Case Is = 60 ' channel 60
                                .ck_ZI_ChanPatch_60.Checked = True


                            Case Is = 61 ' channel 61
                                .ck_ZI_ChanPatch_61.Checked = True
                            Case Is = 62 ' channel 62
                                .ck_ZI_ChanPatch_62.Checked = True
                            Case Is = 63 ' channel 63
                                .ck_ZI_ChanPatch_63.Checked = True
                            Case Is = 64 ' channel 64
                                .ck_ZI_ChanPatch_64.Checked = True
                            Case Is = 65 ' channel 65
                                .ck_ZI_ChanPatch_65.Checked = True
                            Case Is = 66 ' channel 66
                                .ck_ZI_ChanPatch_66.Checked = True
                            Case Is = 67 ' channel 67
                                .ck_ZI_ChanPatch_67.Checked = True
                            Case Is = 68 ' channel 68
                                .ck_ZI_ChanPatch_68.Checked = True
                            Case Is = 69 ' channel 69
                                .ck_ZI_ChanPatch_69.Checked = True
                            Case Is = 70 ' channel 70
                                .ck_ZI_ChanPatch_70.Checked = True

                            Case Is = 71 ' channel 71
                                .ck_ZI_ChanPatch_71.Checked = True
                            Case Is = 72 ' channel 72
                                .ck_ZI_ChanPatch_72.Checked = True
                            Case Is = 73 ' channel 73
                                .ck_ZI_ChanPatch_73.Checked = True
                            Case Is = 74 ' channel 74
                                .ck_ZI_ChanPatch_74.Checked = True
                            Case Is = 75 ' channel 75
                                .ck_ZI_ChanPatch_75.Checked = True
                            Case Is = 76 ' channel 76
                                .ck_ZI_ChanPatch_76.Checked = True
                            Case Is = 77 ' channel 77
                                .ck_ZI_ChanPatch_77.Checked = True
                            Case Is = 78 ' channel 78
                                .ck_ZI_ChanPatch_78.Checked = True
                            Case Is = 79 ' channel 79
                                .ck_ZI_ChanPatch_79.Checked = True
                            Case Is = 80 ' channel 80
                                .ck_ZI_ChanPatch_80.Checked = True

                            Case Is = 81 ' channel 81
                                .ck_ZI_ChanPatch_81.Checked = True
                            Case Is = 82 ' channel 82
                                .ck_ZI_ChanPatch_82.Checked = True
                            Case Is = 83 ' channel 83
                                .ck_ZI_ChanPatch_83.Checked = True
                            Case Is = 84 ' channel 84
                                .ck_ZI_ChanPatch_84.Checked = True
                            Case Is = 85 ' channel 85
                                .ck_ZI_ChanPatch_85.Checked = True
                            Case Is = 86 ' channel 86
                                .ck_ZI_ChanPatch_86.Checked = True
                            Case Is = 87 ' channel 87
                                .ck_ZI_ChanPatch_87.Checked = True
                            Case Is = 88 ' channel 88
                                .ck_ZI_ChanPatch_88.Checked = True
                            Case Is = 89 ' channel 89
                                .ck_ZI_ChanPatch_89.Checked = True
                            Case Is = 90 ' channel 90
                                .ck_ZI_ChanPatch_90.Checked = True

                            Case Is = 91 ' channel 91
                                .ck_ZI_ChanPatch_91.Checked = True
                            Case Is = 92 ' channel 92
                                .ck_ZI_ChanPatch_92.Checked = True
                            Case Is = 93 ' channel 93
                                .ck_ZI_ChanPatch_93.Checked = True
                            Case Is = 94 ' channel 94
                                .ck_ZI_ChanPatch_94.Checked = True
                            Case Is = 95 ' channel 95
                                .ck_ZI_ChanPatch_95.Checked = True
                            Case Is = 96 ' channel 96
                                .ck_ZI_ChanPatch_96.Checked = True
                            Case Is = 97 ' channel 97
                                .ck_ZI_ChanPatch_97.Checked = True
                            ' Positions 98 to 100 are ordinary as well. The offset of 98 changes
                            ' the channel value sought, not which boxes can be checked.
                            Case Is = 98 ' channel 98
                                .ck_ZI_ChanPatch_98.Checked = True
                            Case Is = 99 ' channel 99
                                .ck_ZI_ChanPatch_99.Checked = True
                            Case Is = 100 ' channel 100
                                .ck_ZI_ChanPatch_100.Checked = True


                            Case Is = 101 ' channel 101
                                .ck_ZI_ChanPatch_101.Checked = True
                            Case Is = 102 ' channel 102
                                .ck_ZI_ChanPatch_102.Checked = True
                            Case Is = 103 ' channel 103
                                .ck_ZI_ChanPatch_103.Checked = True
                            Case Is = 104 ' channel 104
                                .ck_ZI_ChanPatch_104.Checked = True
                            Case Is = 105 ' channel 105
                                .ck_ZI_ChanPatch_105.Checked = True
                            Case Is = 106 ' channel 106
                                .ck_ZI_ChanPatch_106.Checked = True
                            Case Is = 107 ' channel 107
                                .ck_ZI_ChanPatch_107.Checked = True
                            Case Is = 108 ' channel 108
                                .ck_ZI_ChanPatch_108.Checked = True
                            Case Is = 109 ' channel 109
                                .ck_ZI_ChanPatch_109.Checked = True
                            Case Is = 110 ' channel 110
                                .ck_ZI_ChanPatch_110.Checked = True

                            Case Is = 111 ' channel 111
                                .ck_ZI_ChanPatch_111.Checked = True
                            Case Is = 112 ' channel 112
                                .ck_ZI_ChanPatch_112.Checked = True
                            Case Is = 113 ' channel 113
                                .ck_ZI_ChanPatch_113.Checked = True
                            Case Is = 114 ' channel 114
                                .ck_ZI_ChanPatch_114.Checked = True
                            Case Is = 115 ' channel 115
                                .ck_ZI_ChanPatch_115.Checked = True
                            Case Is = 116 ' channel 116
                                .ck_ZI_ChanPatch_116.Checked = True
                            Case Is = 117 ' channel 117
                                .ck_ZI_ChanPatch_117.Checked = True
                            Case Is = 118 ' channel 118
                                .ck_ZI_ChanPatch_118.Checked = True
                            Case Is = 119 ' channel 119
                                .ck_ZI_ChanPatch_119.Checked = True
                            Case Is = 120 ' channel 120
                                .ck_ZI_ChanPatch_120.Checked = True

                            Case Is = 121 ' channel 121
                                .ck_ZI_ChanPatch_121.Checked = True
                            Case Is = 122 ' channel 122
                                .ck_ZI_ChanPatch_122.Checked = True
                            Case Is = 123 ' channel 123
                                .ck_ZI_ChanPatch_123.Checked = True
                            Case Is = 124 ' channel 124
                                .ck_ZI_ChanPatch_124.Checked = True
                            Case Is = 125 ' channel 125
                                .ck_ZI_ChanPatch_125.Checked = True
                            Case Is = 126 ' channel 126
                                .ck_ZI_ChanPatch_126.Checked = True
                            Case Is = 127 ' channel 127
                                .ck_ZI_ChanPatch_127.Checked = True
                            Case Is = 128 ' channel 128
                                .ck_ZI_ChanPatch_128.Checked = True
                            Case Is = 129 ' channel 129
                                .ck_ZI_ChanPatch_129.Checked = True
                            Case Is = 130 ' channel 130
                                .ck_ZI_ChanPatch_130.Checked = True


                            Case Is = 131 ' channel 131
                                .ck_ZI_ChanPatch_131.Checked = True
                            Case Is = 132 ' channel 132
                                .ck_ZI_ChanPatch_132.Checked = True
                            Case Is = 133 ' channel 133
                                .ck_ZI_ChanPatch_133.Checked = True
                            Case Is = 134 ' channel 134
                                .ck_ZI_ChanPatch_134.Checked = True
                            Case Is = 135 ' channel 135
                                .ck_ZI_ChanPatch_135.Checked = True
                            Case Is = 136 ' channel 136
                                .ck_ZI_ChanPatch_136.Checked = True
                            Case Is = 137 ' channel 137
                                .ck_ZI_ChanPatch_137.Checked = True
                            Case Is = 138 ' channel 138
                                .ck_ZI_ChanPatch_138.Checked = True
                            Case Is = 139 ' channel 139
                                .ck_ZI_ChanPatch_139.Checked = True
                            Case Is = 140 ' channel 140
                                .ck_ZI_ChanPatch_140.Checked = True

                            Case Is = 141 ' channel 141
                                .ck_ZI_ChanPatch_141.Checked = True
                            Case Is = 142 ' channel 142
                                .ck_ZI_ChanPatch_142.Checked = True
                            Case Is = 143 ' channel 143
                                .ck_ZI_ChanPatch_143.Checked = True
                            ' Position 144 is the last case. A loop bound above 144 would reach no
                            ' case and set no box, so the loop limit and both case lists must grow
                            ' together.
                            Case Is = 144 ' channel 144
                                .ck_ZI_ChanPatch_144.Checked = True

                        End Select

                    ' Every position whose patch entry differs from the value sought ends up here.
                    ' This clears a box left checked by an earlier call for another channel or
                    ' processor; without this branch, boxes from a previous call would stay
                    ' checked alongside the new ones.
                    Case Else

                        ' This uses the same position-to-box mapping as the checking branch above,
                        ' with False instead of True. A box added to one list must be added to the
                        ' other as well, or that position would only ever be set one way.
                        Select Case intTempInnerLoop

                            ' Position 1 is cleared when its patch entry is 0 or any other
                            ' channel. For a dimming call with 5 and OutputChannelPatch(p, 1) = 7,
                            ' this is the box set to False.
                            Case Is = 1 ' channel 1
                                .ck_ZI_ChanPatch_1.Checked = False
                            Case Is = 2 ' channel 2
                                .ck_ZI_ChanPatch_2.Checked = False
                            Case Is = 3 ' channel 3
                                .ck_ZI_ChanPatch_3.Checked = False
                            Case Is = 4 ' channel 4
                                .ck_ZI_ChanPatch_4.Checked = False
                            Case Is = 5 ' channel 5
                                .ck_ZI_ChanPatch_5.Checked = False
                            Case Is = 6 ' channel 6
                                .ck_ZI_ChanPatch_6.Checked = False
                            Case Is = 7 ' channel 7
                                .ck_ZI_ChanPatch_7.Checked = False
                            Case Is = 8 ' channel 8
                                .ck_ZI_ChanPatch_8.Checked = False
                            Case Is = 9 ' channel 9
                                .ck_ZI_ChanPatch_9.Checked = False
                            Case Is = 10 ' channel 10
                                .ck_ZI_ChanPatch_10.Checked = False


                            Case Is = 11 ' channel 11
                                .ck_ZI_ChanPatch_11.Checked = False
                            Case Is = 12 ' channel 12
                                .ck_ZI_ChanPatch_12.Checked = False
                            Case Is = 13 ' channel 13
                                .ck_ZI_ChanPatch_13.Checked = False
                            Case Is = 14 ' channel 14
                                .ck_ZI_ChanPatch_14.Checked = False
                            Case Is = 15 ' channel 15
                                .ck_ZI_ChanPatch_15.Checked = False
                            Case Is = 16 ' channel 16
                                .ck_ZI_ChanPatch_16.Checked = False
                            Case Is = 17 ' channel 17
                                .ck_ZI_ChanPatch_17.Checked = False
                            Case Is = 18 ' channel 18
                                .ck_ZI_ChanPatch_18.Checked = False
                            Case Is = 19 ' channel 19
                                .ck_ZI_ChanPatch_19.Checked = False
                            Case Is = 20 ' channel 20
                                .ck_ZI_ChanPatch_20.Checked = False


                            ' A position patched to a value outside both ranges, such as 200,
                            ' matches no call made with dimming 1 to 144 or relay 1 to 48 (99 to
                            ' 146 after the shift), so for those inputs its box is always cleared.
                            Case Is = 21 ' channel 21
                                .ck_ZI_ChanPatch_21.Checked = False
                            Case Is = 22 ' channel 22
                                .ck_ZI_ChanPatch_22.Checked = False
                            Case Is = 23 ' channel 23
                                .ck_ZI_ChanPatch_23.Checked = False
                            Case Is = 24 ' channel 24
                                .ck_ZI_ChanPatch_24.Checked = False
                            Case Is = 25 ' channel 25
                                .ck_ZI_ChanPatch_25.Checked = False
                            Case Is = 26 ' channel 26
                                .ck_ZI_ChanPatch_26.Checked = False
                            Case Is = 27 ' channel 27
                                .ck_ZI_ChanPatch_27.Checked = False
                            Case Is = 28 ' channel 28
                                .ck_ZI_ChanPatch_28.Checked = False
                            Case Is = 29 ' channel 29
                                .ck_ZI_ChanPatch_29.Checked = False
                            Case Is = 30 ' channel 30
                                .ck_ZI_ChanPatch_30.Checked = False


                            Case Is = 31 ' channel 31
                                .ck_ZI_ChanPatch_31.Checked = False
                            Case Is = 32 ' channel 32
                                .ck_ZI_ChanPatch_32.Checked = False
                            Case Is = 33 ' channel 33
                                .ck_ZI_ChanPatch_33.Checked = False
                            Case Is = 34 ' channel 34
                                .ck_ZI_ChanPatch_34.Checked = False
                            Case Is = 35 ' channel 35
                                .ck_ZI_ChanPatch_35.Checked = False
                            Case Is = 36 ' channel 36
                                .ck_ZI_ChanPatch_36.Checked = False
                            Case Is = 37 ' channel 37
                                .ck_ZI_ChanPatch_37.Checked = False
                            Case Is = 38 ' channel 38
                                .ck_ZI_ChanPatch_38.Checked = False
                            Case Is = 39 ' channel 39
                                .ck_ZI_ChanPatch_39.Checked = False
                            Case Is = 40 ' channel 40
                                .ck_ZI_ChanPatch_40.Checked = False


                            Case Is = 41 ' channel 41
                                .ck_ZI_ChanPatch_41.Checked = False
                            Case Is = 42 ' channel 42
                                .ck_ZI_ChanPatch_42.Checked = False
                            Case Is = 43 ' channel 43
                                .ck_ZI_ChanPatch_43.Checked = False
                            Case Is = 44 ' channel 44
                                .ck_ZI_ChanPatch_44.Checked = False
                            Case Is = 45 ' channel 45
                                .ck_ZI_ChanPatch_45.Checked = False
                            Case Is = 46 ' channel 46
                                .ck_ZI_ChanPatch_46.Checked = False
                            Case Is = 47 ' channel 47
                                .ck_ZI_ChanPatch_47.Checked = False
                            Case Is = 48 ' channel 48
                                .ck_ZI_ChanPatch_48.Checked = False
                            Case Is = 49 ' channel 49
                                .ck_ZI_ChanPatch_49.Checked = False
                            Case Is = 50 ' channel 50
                                .ck_ZI_ChanPatch_50.Checked = False


                            Case Is = 51 ' channel 51
                                .ck_ZI_ChanPatch_51.Checked = False
                            Case Is = 52 ' channel 52
                                .ck_ZI_ChanPatch_52.Checked = False
                            Case Is = 53 ' channel 53
                                .ck_ZI_ChanPatch_53.Checked = False
                            Case Is = 54 ' channel 54
                                .ck_ZI_ChanPatch_54.Checked = False
                            Case Is = 55 ' channel 55
                                .ck_ZI_ChanPatch_55.Checked = False
                            Case Is = 56 ' channel 56
                                .ck_ZI_ChanPatch_56.Checked = False
                            Case Is = 57 ' channel 57
                                .ck_ZI_ChanPatch_57.Checked = False
                            Case Is = 58 ' channel 58
                                .ck_ZI_ChanPatch_58.Checked = False
                            Case Is = 59 ' channel 59
                                .ck_ZI_ChanPatch_59.Checked = False
                            Case Is = 60 ' channel 60
                                .ck_ZI_ChanPatch_60.Checked = False


                            Case Is = 61 ' channel 61
                                .ck_ZI_ChanPatch_61.Checked = False
                            Case Is = 62 ' channel 62
                                .ck_ZI_ChanPatch_62.Checked = False
                            Case Is = 63 ' channel 63
                                .ck_ZI_ChanPatch_63.Checked = False
                            Case Is = 64 ' channel 64
                                .ck_ZI_ChanPatch_64.Checked = False
                            Case Is = 65 ' channel 65
                                .ck_ZI_ChanPatch_65.Checked = False
                            Case Is = 66 ' channel 66
                                .ck_ZI_ChanPatch_66.Checked = False
                            Case Is = 67 ' channel 67
                                .ck_ZI_ChanPatch_67.Checked = False
                            Case Is = 68 ' channel 68
                                .ck_ZI_ChanPatch_68.Checked = False
                            Case Is = 69 ' channel 69
                                .ck_ZI_ChanPatch_69.Checked = False
                            Case Is = 70 ' channel 70
                                .ck_ZI_ChanPatch_70.Checked = False


                            Case Is = 71 ' channel 71
                                .ck_ZI_ChanPatch_71.Checked = False
                            Case Is = 72 ' channel 72
                                .ck_ZI_ChanPatch_72.Checked = False
                            Case Is = 73 ' channel 73
                                .ck_ZI_ChanPatch_73.Checked = False
                            Case Is = 74 ' channel 74
                                .ck_ZI_ChanPatch_74.Checked = False
                            Case Is = 75 ' channel 75
                                .ck_ZI_ChanPatch_75.Checked = False
                            Case Is = 76 ' channel 76
                                .ck_ZI_ChanPatch_76.Checked = False
                            Case Is = 77 ' channel 77
                                .ck_ZI_ChanPatch_77.Checked = False
                            Case Is = 78 ' channel 78
                                .ck_ZI_ChanPatch_78.Checked = False
                            Case Is = 79 ' channel 79
                                .ck_ZI_ChanPatch_79.Checked = False
                            Case Is = 80 ' channel 80
                                .ck_ZI_ChanPatch_80.Checked = False


                            Case Is = 81 ' channel 81
                                .ck_ZI_ChanPatch_81.Checked = False
                            Case Is = 82 ' channel 82
                                .ck_ZI_ChanPatch_82.Checked = False
                            Case Is = 83 ' channel 83
                                .ck_ZI_ChanPatch_83.Checked = False
                            Case Is = 84 ' channel 84
                                .ck_ZI_ChanPatch_84.Checked = False
                            Case Is = 85 ' channel 85
                                .ck_ZI_ChanPatch_85.Checked = False
                            Case Is = 86 ' channel 86
                                .ck_ZI_ChanPatch_86.Checked = False
                            Case Is = 87 ' channel 87
                                .ck_ZI_ChanPatch_87.Checked = False
                            Case Is = 88 ' channel 88
                                .ck_ZI_ChanPatch_88.Checked = False
                            Case Is = 89 ' channel 89
                                .ck_ZI_ChanPatch_89.Checked = False
                            Case Is = 90 ' channel 90
                                .ck_ZI_ChanPatch_90.Checked = False


                            Case Is = 91 ' channel 91
                                .ck_ZI_ChanPatch_91.Checked = False
                            Case Is = 92 ' channel 92
                                .ck_ZI_ChanPatch_92.Checked = False
                            Case Is = 93 ' channel 93
                                .ck_ZI_ChanPatch_93.Checked = False
                            Case Is = 94 ' channel 94
                                .ck_ZI_ChanPatch_94.Checked = False
                            Case Is = 95 ' channel 95
                                .ck_ZI_ChanPatch_95.Checked = False
                            Case Is = 96 ' channel 96
                                .ck_ZI_ChanPatch_96.Checked = False
                            Case Is = 97 ' channel 97
                                .ck_ZI_ChanPatch_97.Checked = False
                            Case Is = 98 ' channel 98
                                .ck_ZI_ChanPatch_98.Checked = False
                            Case Is = 99 ' channel 99
                                .ck_ZI_ChanPatch_99.Checked = False
                            Case Is = 100 ' channel 100
                                .ck_ZI_ChanPatch_100.Checked = False


                            Case Is = 101 ' channel 101
                                .ck_ZI_ChanPatch_101.Checked = False
                            Case Is = 102 ' channel 102
                                .ck_ZI_ChanPatch_102.Checked = False
                            Case Is = 103 ' channel 103
                                .ck_ZI_ChanPatch_103.Checked = False
                            Case Is = 104 ' channel 104
                                .ck_ZI_ChanPatch_104.Checked = False
                            Case Is = 105 ' channel 105
                                .ck_ZI_ChanPatch_105.Checked = False
                            Case Is = 106 ' channel 106
                                .ck_ZI_ChanPatch_106.Checked = False
                            Case Is = 107 ' channel 107
                                .ck_ZI_ChanPatch_107.Checked = False
                            Case Is = 108 ' channel 108
                                .ck_ZI_ChanPatch_108.Checked = False
                            Case Is = 109 ' channel 109
                                .ck_ZI_ChanPatch_109.Checked = False
                            Case Is = 110 ' channel 110
                                .ck_ZI_ChanPatch_110.Checked = False

                            Case Is = 111 ' channel 111
                                .ck_ZI_ChanPatch_111.Checked = False
                            Case Is = 112 ' channel 112
                                .ck_ZI_ChanPatch_112.Checked = False
                            Case Is = 113 ' channel 113
                                .ck_ZI_ChanPatch_113.Checked = False
                            Case Is = 114 ' channel 114
                                .ck_ZI_ChanPatch_114.Checked = False
                            Case Is = 115 ' channel 115
                                .ck_ZI_ChanPatch_115.Checked = False
                            Case Is = 116 ' channel 116
                                .ck_ZI_ChanPatch_116.Checked = False
                            Case Is = 117 ' channel 117
                                .ck_ZI_ChanPatch_117.Checked = False
                            Case Is = 118 ' channel 118
                                .ck_ZI_ChanPatch_118.Checked = False
                            Case Is = 119 ' channel 119
                                .ck_ZI_ChanPatch_119.Checked = False
                            Case Is = 120 ' channel 120
                                .ck_ZI_ChanPatch_120.Checked = False


                            Case Is = 121 ' channel 121
                                .ck_ZI_ChanPatch_121.Checked = False
                            Case Is = 122 ' channel 122
                                .ck_ZI_ChanPatch_122.Checked = False
                            Case Is = 123 ' channel 123
                                .ck_ZI_ChanPatch_123.Checked = False
                            Case Is = 124 ' channel 124
                                .ck_ZI_ChanPatch_124.Checked = False
                            Case Is = 125 ' channel 125
                                .ck_ZI_ChanPatch_125.Checked = False
                            Case Is = 126 ' channel 126
                                .ck_ZI_ChanPatch_126.Checked = False
                            Case Is = 127 ' channel 127
                                .ck_ZI_ChanPatch_127.Checked = False
                            Case Is = 128 ' channel 128
                                .ck_ZI_ChanPatch_128.Checked = False
                            Case Is = 129 ' channel 129
                                .ck_ZI_ChanPatch_129.Checked = False
                            Case Is = 130 ' channel 130
                                .ck_ZI_ChanPatch_130.Checked = False


                            Case Is = 131 ' channel 131
                                .ck_ZI_ChanPatch_131.Checked = False
                            Case Is = 132 ' channel 132
                                .ck_ZI_ChanPatch_132.Checked = False
                            Case Is = 133 ' channel 133
                                .ck_ZI_ChanPatch_133.Checked = False
                            Case Is = 134 ' channel 134
                                .ck_ZI_ChanPatch_134.Checked = False
                            Case Is = 135 ' channel 135
                                .ck_ZI_ChanPatch_135.Checked = False
                            Case Is = 136 ' channel 136
                                .ck_ZI_ChanPatch_136.Checked = False
                            Case Is = 137 ' channel 137
                                .ck_ZI_ChanPatch_137.Checked = False
                            Case Is = 138 ' channel 138
                                .ck_ZI_ChanPatch_138.Checked = False
                            Case Is = 139 ' channel 139
                                .ck_ZI_ChanPatch_139.Checked = False
                            Case Is = 140 ' channel 140
                                .ck_ZI_ChanPatch_140.Checked = False


                            Case Is = 141 ' channel 141
                                .ck_ZI_ChanPatch_141.Checked = False
                            Case Is = 142 ' channel 142
                                .ck_ZI_ChanPatch_142.Checked = False
                            Case Is = 143 ' channel 143
                                .ck_ZI_ChanPatch_143.Checked = False
                            ' This is the last clearing case. Together with the checking list it
                            ' covers the same 144 positions, so each box is assigned exactly once
                            ' per call.
                            Case Is = 144 ' channel 144
                                .ck_ZI_ChanPatch_144.Checked = False

                        End Select

                End Select

            Next intTempInnerLoop

            ' The flag is lowered only after all 144 boxes hold their new state, so it is back to
            ' False when the routine returns normally.
            .bolIgnorCheckBox = False

        End With

    End Sub

End Module
