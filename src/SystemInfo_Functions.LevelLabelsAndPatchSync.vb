' Keeps the light-level labels and the two output patch tables on DorlaTo in step for the current
' system. One routine copies each of the 96 ZI light-level scroll-bar values into its matching
' label. The other two convert between two views of the same routing. OutputChannelPatch is
' indexed by output channel 1 to 144 and holds a control number offset by the zone's first
' channel. OutputControlPatch is indexed by zone 1 to 16 and control channel and holds an output
' channel. Both conversions call Get_BasicConfig first and touch only the CurrentSystem slice of
' each array.
Partial Module SystemInfo_Functions

    ''' <summary>
    ''' Each label shows the current Value of the scroll bar with the same number, so a bar at 42
    ''' shows "42". The Integer becomes the label's String through implicit conversion. The sub must
    ''' be called again after any bar moves, because nothing else shown here refreshes the labels.
    ''' </summary>
    Public Sub SI_UpdateLevelLabels()

        With DorlaTo

            ' The 96 pairs are written in fixed blocks of eight. Adding or removing a level means
            ' adding or removing one matching lb_/hsb_ pair here.
            .lb_ZI_LightLevel_1.Text = .hsb_ZI_LightLevel_1.Value
            .lb_ZI_LightLevel_2.Text = .hsb_ZI_LightLevel_2.Value
            .lb_ZI_LightLevel_3.Text = .hsb_ZI_LightLevel_3.Value
            .lb_ZI_LightLevel_4.Text = .hsb_ZI_LightLevel_4.Value
            .lb_ZI_LightLevel_5.Text = .hsb_ZI_LightLevel_5.Value
            .lb_ZI_LightLevel_6.Text = .hsb_ZI_LightLevel_6.Value
            .lb_ZI_LightLevel_7.Text = .hsb_ZI_LightLevel_7.Value
            .lb_ZI_LightLevel_8.Text = .hsb_ZI_LightLevel_8.Value

            .lb_ZI_LightLevel_9.Text = .hsb_ZI_LightLevel_9.Value
            .lb_ZI_LightLevel_10.Text = .hsb_ZI_LightLevel_10.Value
            .lb_ZI_LightLevel_11.Text = .hsb_ZI_LightLevel_11.Value
            .lb_ZI_LightLevel_12.Text = .hsb_ZI_LightLevel_12.Value
            .lb_ZI_LightLevel_13.Text = .hsb_ZI_LightLevel_13.Value
            .lb_ZI_LightLevel_14.Text = .hsb_ZI_LightLevel_14.Value
            .lb_ZI_LightLevel_15.Text = .hsb_ZI_LightLevel_15.Value
            .lb_ZI_LightLevel_16.Text = .hsb_ZI_LightLevel_16.Value

            .lb_ZI_LightLevel_17.Text = .hsb_ZI_LightLevel_17.Value
            .lb_ZI_LightLevel_18.Text = .hsb_ZI_LightLevel_18.Value
            .lb_ZI_LightLevel_19.Text = .hsb_ZI_LightLevel_19.Value
            .lb_ZI_LightLevel_20.Text = .hsb_ZI_LightLevel_20.Value
            .lb_ZI_LightLevel_21.Text = .hsb_ZI_LightLevel_21.Value
            .lb_ZI_LightLevel_22.Text = .hsb_ZI_LightLevel_22.Value
            .lb_ZI_LightLevel_23.Text = .hsb_ZI_LightLevel_23.Value
            .lb_ZI_LightLevel_24.Text = .hsb_ZI_LightLevel_24.Value

            .lb_ZI_LightLevel_25.Text = .hsb_ZI_LightLevel_25.Value
            .lb_ZI_LightLevel_26.Text = .hsb_ZI_LightLevel_26.Value
            .lb_ZI_LightLevel_27.Text = .hsb_ZI_LightLevel_27.Value
            .lb_ZI_LightLevel_28.Text = .hsb_ZI_LightLevel_28.Value
            .lb_ZI_LightLevel_29.Text = .hsb_ZI_LightLevel_29.Value
            .lb_ZI_LightLevel_30.Text = .hsb_ZI_LightLevel_30.Value
            .lb_ZI_LightLevel_31.Text = .hsb_ZI_LightLevel_31.Value
            .lb_ZI_LightLevel_32.Text = .hsb_ZI_LightLevel_32.Value

            .lb_ZI_LightLevel_33.Text = .hsb_ZI_LightLevel_33.Value
            .lb_ZI_LightLevel_34.Text = .hsb_ZI_LightLevel_34.Value
            .lb_ZI_LightLevel_35.Text = .hsb_ZI_LightLevel_35.Value
            .lb_ZI_LightLevel_36.Text = .hsb_ZI_LightLevel_36.Value
            .lb_ZI_LightLevel_37.Text = .hsb_ZI_LightLevel_37.Value
            .lb_ZI_LightLevel_38.Text = .hsb_ZI_LightLevel_38.Value
            .lb_ZI_LightLevel_39.Text = .hsb_ZI_LightLevel_39.Value
            .lb_ZI_LightLevel_40.Text = .hsb_ZI_LightLevel_40.Value

            .lb_ZI_LightLevel_41.Text = .hsb_ZI_LightLevel_41.Value
            .lb_ZI_LightLevel_42.Text = .hsb_ZI_LightLevel_42.Value
            .lb_ZI_LightLevel_43.Text = .hsb_ZI_LightLevel_43.Value
            .lb_ZI_LightLevel_44.Text = .hsb_ZI_LightLevel_44.Value
            .lb_ZI_LightLevel_45.Text = .hsb_ZI_LightLevel_45.Value
            .lb_ZI_LightLevel_46.Text = .hsb_ZI_LightLevel_46.Value
            .lb_ZI_LightLevel_47.Text = .hsb_ZI_LightLevel_47.Value
            .lb_ZI_LightLevel_48.Text = .hsb_ZI_LightLevel_48.Value

            .lb_ZI_LightLevel_49.Text = .hsb_ZI_LightLevel_49.Value
            .lb_ZI_LightLevel_50.Text = .hsb_ZI_LightLevel_50.Value
            .lb_ZI_LightLevel_51.Text = .hsb_ZI_LightLevel_51.Value
            .lb_ZI_LightLevel_52.Text = .hsb_ZI_LightLevel_52.Value
            .lb_ZI_LightLevel_53.Text = .hsb_ZI_LightLevel_53.Value
            .lb_ZI_LightLevel_54.Text = .hsb_ZI_LightLevel_54.Value
            .lb_ZI_LightLevel_55.Text = .hsb_ZI_LightLevel_55.Value
            .lb_ZI_LightLevel_56.Text = .hsb_ZI_LightLevel_56.Value

            .lb_ZI_LightLevel_57.Text = .hsb_ZI_LightLevel_57.Value
            .lb_ZI_LightLevel_58.Text = .hsb_ZI_LightLevel_58.Value
            .lb_ZI_LightLevel_59.Text = .hsb_ZI_LightLevel_59.Value
            .lb_ZI_LightLevel_60.Text = .hsb_ZI_LightLevel_60.Value
            .lb_ZI_LightLevel_61.Text = .hsb_ZI_LightLevel_61.Value
            .lb_ZI_LightLevel_62.Text = .hsb_ZI_LightLevel_62.Value
            .lb_ZI_LightLevel_63.Text = .hsb_ZI_LightLevel_63.Value
            .lb_ZI_LightLevel_64.Text = .hsb_ZI_LightLevel_64.Value

            .lb_ZI_LightLevel_65.Text = .hsb_ZI_LightLevel_65.Value
            .lb_ZI_LightLevel_66.Text = .hsb_ZI_LightLevel_66.Value
            .lb_ZI_LightLevel_67.Text = .hsb_ZI_LightLevel_67.Value
            .lb_ZI_LightLevel_68.Text = .hsb_ZI_LightLevel_68.Value
            .lb_ZI_LightLevel_69.Text = .hsb_ZI_LightLevel_69.Value
            .lb_ZI_LightLevel_70.Text = .hsb_ZI_LightLevel_70.Value
            .lb_ZI_LightLevel_71.Text = .hsb_ZI_LightLevel_71.Value
            .lb_ZI_LightLevel_72.Text = .hsb_ZI_LightLevel_72.Value

            .lb_ZI_LightLevel_73.Text = .hsb_ZI_LightLevel_73.Value
            .lb_ZI_LightLevel_74.Text = .hsb_ZI_LightLevel_74.Value
            .lb_ZI_LightLevel_75.Text = .hsb_ZI_LightLevel_75.Value
            .lb_ZI_LightLevel_76.Text = .hsb_ZI_LightLevel_76.Value
            .lb_ZI_LightLevel_77.Text = .hsb_ZI_LightLevel_77.Value
            .lb_ZI_LightLevel_78.Text = .hsb_ZI_LightLevel_78.Value
            .lb_ZI_LightLevel_79.Text = .hsb_ZI_LightLevel_79.Value
            .lb_ZI_LightLevel_80.Text = .hsb_ZI_LightLevel_80.Value

            .lb_ZI_LightLevel_81.Text = .hsb_ZI_LightLevel_81.Value
            .lb_ZI_LightLevel_82.Text = .hsb_ZI_LightLevel_82.Value
            .lb_ZI_LightLevel_83.Text = .hsb_ZI_LightLevel_83.Value
            .lb_ZI_LightLevel_84.Text = .hsb_ZI_LightLevel_84.Value
            .lb_ZI_LightLevel_85.Text = .hsb_ZI_LightLevel_85.Value
            .lb_ZI_LightLevel_86.Text = .hsb_ZI_LightLevel_86.Value
            .lb_ZI_LightLevel_87.Text = .hsb_ZI_LightLevel_87.Value
            .lb_ZI_LightLevel_88.Text = .hsb_ZI_LightLevel_88.Value

            .lb_ZI_LightLevel_89.Text = .hsb_ZI_LightLevel_89.Value
            .lb_ZI_LightLevel_90.Text = .hsb_ZI_LightLevel_90.Value
            .lb_ZI_LightLevel_91.Text = .hsb_ZI_LightLevel_91.Value
            .lb_ZI_LightLevel_92.Text = .hsb_ZI_LightLevel_92.Value
            .lb_ZI_LightLevel_93.Text = .hsb_ZI_LightLevel_93.Value
            .lb_ZI_LightLevel_94.Text = .hsb_ZI_LightLevel_94.Value
            .lb_ZI_LightLevel_95.Text = .hsb_ZI_LightLevel_95.Value
            .lb_ZI_LightLevel_96.Text = .hsb_ZI_LightLevel_96.Value

        End With
    End Sub

    '------------------------------------------------------------------------------------------------------
    '--------- Update output control patch according to output channel patch ------------------
    '------------------------------------------------------------------------------------------------------
    Public Sub SI_Fill_OutputControlPatch_From_OutputChannelPatch()
        ' Builds the zone-by-control table from the channel table by searching for each control's
        ' offset number among all 144 output channels. The table is not cleared first, so a
        ' control with no matching output channel keeps its previous entry.
        Dim icr As Integer
        Dim icp As Integer
        Dim s As Short
        Dim l As Integer

        With DorlaTo

            ' Called with the current system number before any loop reads NumberOfControlChannels
            ' or FirstChannelNumberOfZone.
            Call ProcessorVersionSelect.Get_BasicConfig(.CurrentSystem)

            Dim OutputControlPatch As Object = .OutputControlPatch
            Dim OutputChannelPatch As Object = .OutputChannelPatch

            s = .CurrentSystem
            For l = 1 To 16
                ' A zone whose NumberOfControlChannels is 0 is skipped entirely, and its control
                ' entries are left untouched.
                For icr = 1 To .NumberOfControlChannels(s, l)

                    For icp = 1 To 144

                        ' The value a control is looked up by is its own number plus the zone's
                        ' first channel number. For example, with FirstChannelNumberOfZone = 8,
                        ' control 3 looks for the value 11. If output channels 20 and 35 both hold
                        ' 11, the scan ends with 35 stored, because later matches overwrite
                        ' earlier ones.
                        If .OutputChannelPatch(s, icp) = icr + .FirstChannelNumberOfZone(s, l) Then
                            .OutputControlPatch(s, l, icr) = icp
                        End If

                    Next
                Next
            Next
        End With
    End Sub

    '------------------------------------------------------------------------------------------------------
    '--------- Update output channel patch according to output control patch ------------------
    '------------------------------------------------------------------------------------------------------
    Public Sub SI_Fill_OutputChannelPatch_From_OutputControlPatch()
        ' This is the reverse of the routine above. It rebuilds the channel table from the
        ' zone-by-control table, so the two agree whenever each control maps to one distinct
        ' output channel.
        Dim icr As Integer
        Dim icp As Integer
        Dim s As Short
        Dim l As Integer
        Dim i0 As Integer

        With DorlaTo

            Call ProcessorVersionSelect.Get_BasicConfig(.CurrentSystem)

            Dim OutputControlPatch As Object = .OutputControlPatch
            Dim OutputChannelPatch As Object = .OutputChannelPatch

            s = .CurrentSystem

            ' Every output channel is reset to 97 before the loops run. Any channel that no
            ' control points to therefore ends with 97 rather than a value left over from an
            ' earlier patch.
            For icp = 1 To 144
                .OutputChannelPatch(s, icp) = 97
            Next

            For l = 1 To 16
                For icr = 1 To .NumberOfControlChannels(s, l)

                    ' i0 is taken straight from the control table without a range check, so it
                    ' must already be a valid index into OutputChannelPatch for the current
                    ' system.
                    i0 = .OutputControlPatch(s, l, icr)
                    ' This writes the same offset number the forward routine searches for. For
                    ' example, with FirstChannelNumberOfZone = 8, control 3 and a control entry of
                    ' 20, OutputChannelPatch(s, 20) becomes 11. If two controls name the same
                    ' output channel, the one reached later overwrites the earlier one, meaning
                    ' the higher control number within a zone or the higher zone.
                    .OutputChannelPatch(s, i0) = icr + .FirstChannelNumberOfZone(s, l)

                Next
            Next
        End With
    End Sub

End Module
