Partial Module SystemInfo_Functions

    ''' <summary>
    ''' Slider n takes SliderLevels(n) for n from 1 to 96, so element 0 is never read here. The
    ''' array needs an upper bound of at least 96 or the later lines throw IndexOutOfRangeException.
    ''' </summary>
    Public Sub SI_SetAllLightLevelSliders()
        ' My.Forms returns the project's default instance of the form and creates it if it does
        ' not exist yet. A copy of the form made with New is not touched by this routine.
        With My.Forms.DorlaTo
            ' Each assignment must fall within that slider's current Minimum to Maximum or Windows
            ' Forms throws ArgumentOutOfRangeException. The stored levels must therefore already
            ' be in the active scale, 0 to 100 while bolPercentage is True and 0 to 255 otherwise.
            ' Call the matching scale routine first if the scale is about to change.
            .hsb_ZI_LightLevel_1.Value = .SliderLevels(1)
            ' Each slider is paired with its array slot only by the number written in both names,
            ' with no loop or lookup between them. A new or renumbered slider needs its own line
            ' here and one in each of the two scale routines below, or it keeps whatever Value it
            ' had.
            .hsb_ZI_LightLevel_2.Value = .SliderLevels(2)
            .hsb_ZI_LightLevel_3.Value = .SliderLevels(3)
            .hsb_ZI_LightLevel_4.Value = .SliderLevels(4)
            .hsb_ZI_LightLevel_5.Value = .SliderLevels(5)
            .hsb_ZI_LightLevel_6.Value = .SliderLevels(6)
            .hsb_ZI_LightLevel_7.Value = .SliderLevels(7)
            .hsb_ZI_LightLevel_8.Value = .SliderLevels(8)
            .hsb_ZI_LightLevel_9.Value = .SliderLevels(9)
            .hsb_ZI_LightLevel_10.Value = .SliderLevels(10)
            .hsb_ZI_LightLevel_11.Value = .SliderLevels(11)
            .hsb_ZI_LightLevel_12.Value = .SliderLevels(12)
            .hsb_ZI_LightLevel_13.Value = .SliderLevels(13)
            .hsb_ZI_LightLevel_14.Value = .SliderLevels(14)
            ' Each assignment that changes the number raises that slider's ValueChanged event, and
            ' its handler runs before the next line. A handler here sees sliders 1 to 15 already
            ' holding their new levels, while sliders 16 to 96 still show their earlier values.
            .hsb_ZI_LightLevel_15.Value = .SliderLevels(15)
            .hsb_ZI_LightLevel_16.Value = .SliderLevels(16)
            .hsb_ZI_LightLevel_17.Value = .SliderLevels(17)
            .hsb_ZI_LightLevel_18.Value = .SliderLevels(18)
            .hsb_ZI_LightLevel_19.Value = .SliderLevels(19)
            .hsb_ZI_LightLevel_20.Value = .SliderLevels(20)
            .hsb_ZI_LightLevel_21.Value = .SliderLevels(21)
            .hsb_ZI_LightLevel_22.Value = .SliderLevels(22)
            .hsb_ZI_LightLevel_23.Value = .SliderLevels(23)
            .hsb_ZI_LightLevel_24.Value = .SliderLevels(24)
            .hsb_ZI_LightLevel_25.Value = .SliderLevels(25)
            .hsb_ZI_LightLevel_26.Value = .SliderLevels(26)
            .hsb_ZI_LightLevel_27.Value = .SliderLevels(27)
            .hsb_ZI_LightLevel_28.Value = .SliderLevels(28)
            .hsb_ZI_LightLevel_29.Value = .SliderLevels(29)
            .hsb_ZI_LightLevel_30.Value = .SliderLevels(30)
            .hsb_ZI_LightLevel_31.Value = .SliderLevels(31)
            .hsb_ZI_LightLevel_32.Value = .SliderLevels(32)
            ' An assignment that gives a slider the Value it already has raises no ValueChanged
            ' event. Calling this routine twice in a row with an unchanged array therefore fires
            ' handlers only on the first call, and only for sliders whose Value actually moved.
            .hsb_ZI_LightLevel_33.Value = .SliderLevels(33)
            .hsb_ZI_LightLevel_34.Value = .SliderLevels(34)
            .hsb_ZI_LightLevel_35.Value = .SliderLevels(35)
            .hsb_ZI_LightLevel_36.Value = .SliderLevels(36)
            .hsb_ZI_LightLevel_37.Value = .SliderLevels(37)
            .hsb_ZI_LightLevel_38.Value = .SliderLevels(38)
            .hsb_ZI_LightLevel_39.Value = .SliderLevels(39)
            .hsb_ZI_LightLevel_40.Value = .SliderLevels(40)
            .hsb_ZI_LightLevel_41.Value = .SliderLevels(41)
            .hsb_ZI_LightLevel_42.Value = .SliderLevels(42)
            .hsb_ZI_LightLevel_43.Value = .SliderLevels(43)
            .hsb_ZI_LightLevel_44.Value = .SliderLevels(44)
            .hsb_ZI_LightLevel_45.Value = .SliderLevels(45)
            .hsb_ZI_LightLevel_46.Value = .SliderLevels(46)
            .hsb_ZI_LightLevel_47.Value = .SliderLevels(47)
            .hsb_ZI_LightLevel_48.Value = .SliderLevels(48)
            .hsb_ZI_LightLevel_49.Value = .SliderLevels(49)
            .hsb_ZI_LightLevel_50.Value = .SliderLevels(50)
            ' There is no rollback if one assignment throws. In percent mode with SliderLevels(50)
            ' holding 180, this line throws after sliders 1 to 49 have taken their new levels, and
            ' sliders 51 to 96 keep their old ones, so the form is left half updated.
            .hsb_ZI_LightLevel_51.Value = .SliderLevels(51)
            .hsb_ZI_LightLevel_52.Value = .SliderLevels(52)
            .hsb_ZI_LightLevel_53.Value = .SliderLevels(53)
            .hsb_ZI_LightLevel_54.Value = .SliderLevels(54)
            .hsb_ZI_LightLevel_55.Value = .SliderLevels(55)
            .hsb_ZI_LightLevel_56.Value = .SliderLevels(56)
            .hsb_ZI_LightLevel_57.Value = .SliderLevels(57)
            .hsb_ZI_LightLevel_58.Value = .SliderLevels(58)
            .hsb_ZI_LightLevel_59.Value = .SliderLevels(59)
            .hsb_ZI_LightLevel_60.Value = .SliderLevels(60)
            .hsb_ZI_LightLevel_61.Value = .SliderLevels(61)
            .hsb_ZI_LightLevel_62.Value = .SliderLevels(62)
            .hsb_ZI_LightLevel_63.Value = .SliderLevels(63)
            .hsb_ZI_LightLevel_64.Value = .SliderLevels(64)
            .hsb_ZI_LightLevel_65.Value = .SliderLevels(65)
            .hsb_ZI_LightLevel_66.Value = .SliderLevels(66)
            .hsb_ZI_LightLevel_67.Value = .SliderLevels(67)
            .hsb_ZI_LightLevel_68.Value = .SliderLevels(68)
            ' The routine only reads SliderLevels and never writes back to it. A slider's Value
            ' and its array entry can drift apart after a user drag or a range change, and this
            ' routine is the only place in this module that realigns them.
            .hsb_ZI_LightLevel_69.Value = .SliderLevels(69)
            .hsb_ZI_LightLevel_70.Value = .SliderLevels(70)
            .hsb_ZI_LightLevel_71.Value = .SliderLevels(71)
            .hsb_ZI_LightLevel_72.Value = .SliderLevels(72)
            .hsb_ZI_LightLevel_73.Value = .SliderLevels(73)
            .hsb_ZI_LightLevel_74.Value = .SliderLevels(74)
            .hsb_ZI_LightLevel_75.Value = .SliderLevels(75)
            .hsb_ZI_LightLevel_76.Value = .SliderLevels(76)
            .hsb_ZI_LightLevel_77.Value = .SliderLevels(77)
            .hsb_ZI_LightLevel_78.Value = .SliderLevels(78)
            .hsb_ZI_LightLevel_79.Value = .SliderLevels(79)
            .hsb_ZI_LightLevel_80.Value = .SliderLevels(80)
            .hsb_ZI_LightLevel_81.Value = .SliderLevels(81)
            .hsb_ZI_LightLevel_82.Value = .SliderLevels(82)
            .hsb_ZI_LightLevel_83.Value = .SliderLevels(83)
            .hsb_ZI_LightLevel_84.Value = .SliderLevels(84)
            .hsb_ZI_LightLevel_85.Value = .SliderLevels(85)
            .hsb_ZI_LightLevel_86.Value = .SliderLevels(86)
            .hsb_ZI_LightLevel_87.Value = .SliderLevels(87)
            .hsb_ZI_LightLevel_88.Value = .SliderLevels(88)
            .hsb_ZI_LightLevel_89.Value = .SliderLevels(89)
            .hsb_ZI_LightLevel_90.Value = .SliderLevels(90)
            .hsb_ZI_LightLevel_91.Value = .SliderLevels(91)
            .hsb_ZI_LightLevel_92.Value = .SliderLevels(92)
            .hsb_ZI_LightLevel_93.Value = .SliderLevels(93)
            .hsb_ZI_LightLevel_94.Value = .SliderLevels(94)
            .hsb_ZI_LightLevel_95.Value = .SliderLevels(95)
            ' Once this last line completes, each of the 96 sliders equals its array entry.
            ' Nothing is returned or redrawn here beyond what the controls do when their Value
            ' changes.
            .hsb_ZI_LightLevel_96.Value = .SliderLevels(96)
        End With
    End Sub

    ''' <summary>
    ''' Switches every slider to the 0 to 100 scale and records it in bolPercentage. Keep the flag
    ''' and the 96 Maximum values in step, because the level routine relies on both matching the
    ''' stored levels.
    ''' </summary>
    Public Sub SI_SetSlidersToPercentage()
        ' The With target is evaluated once, so the flag and all 96 ranges below go to the same
        ' form instance. If the default instance has been closed and disposed, My.Forms creates a
        ' fresh one, and the changes land on that new form.
        With My.Forms.DorlaTo
            ' The flag is set before any range changes, so anything that reads it while the 96
            ' ranges are being updated already sees percent mode.
            .bolPercentage = True
            ' Only the range changes here and no Value is converted. A raw level of 200 does not
            ' become 200 / 255 * 100 = 78 percent. A level already within 0 to 100 keeps its
            ' number but now reads as a percentage, so 50 of 255 (about 20 percent) becomes 50
            ' percent.
            .hsb_ZI_LightLevel_1.Maximum = 100
            ' The control itself pulls any Value above the new Maximum down to 100. A slider
            ' sitting at 200 ends at 100, not at the 78 a conversion would give, and that forced
            ' change raises its ValueChanged event while the routine is still running.
            .hsb_ZI_LightLevel_2.Maximum = 100
            .hsb_ZI_LightLevel_3.Maximum = 100
            .hsb_ZI_LightLevel_4.Maximum = 100
            .hsb_ZI_LightLevel_5.Maximum = 100
            .hsb_ZI_LightLevel_6.Maximum = 100
            .hsb_ZI_LightLevel_7.Maximum = 100
            .hsb_ZI_LightLevel_8.Maximum = 100
            .hsb_ZI_LightLevel_9.Maximum = 100
            .hsb_ZI_LightLevel_10.Maximum = 100
            .hsb_ZI_LightLevel_11.Maximum = 100
            .hsb_ZI_LightLevel_12.Maximum = 100
            .hsb_ZI_LightLevel_13.Maximum = 100
            .hsb_ZI_LightLevel_14.Maximum = 100
            .hsb_ZI_LightLevel_15.Maximum = 100
            .hsb_ZI_LightLevel_16.Maximum = 100
            .hsb_ZI_LightLevel_17.Maximum = 100
            .hsb_ZI_LightLevel_18.Maximum = 100
            .hsb_ZI_LightLevel_19.Maximum = 100
            .hsb_ZI_LightLevel_20.Maximum = 100
            .hsb_ZI_LightLevel_21.Maximum = 100
            ' SliderLevels is not touched here, so an entry above 100 survives the switch. If
            ' SliderLevels(7) holds 150, the next call to SI_SetAllLightLevelSliders throws at
            ' slider 7 unless that entry is brought into 0 to 100 first.
            .hsb_ZI_LightLevel_22.Maximum = 100
            .hsb_ZI_LightLevel_23.Maximum = 100
            .hsb_ZI_LightLevel_24.Maximum = 100
            .hsb_ZI_LightLevel_25.Maximum = 100
            .hsb_ZI_LightLevel_26.Maximum = 100
            .hsb_ZI_LightLevel_27.Maximum = 100
            .hsb_ZI_LightLevel_28.Maximum = 100
            .hsb_ZI_LightLevel_29.Maximum = 100
            .hsb_ZI_LightLevel_30.Maximum = 100
            .hsb_ZI_LightLevel_31.Maximum = 100
            .hsb_ZI_LightLevel_32.Maximum = 100
            .hsb_ZI_LightLevel_33.Maximum = 100
            .hsb_ZI_LightLevel_34.Maximum = 100
            .hsb_ZI_LightLevel_35.Maximum = 100
            .hsb_ZI_LightLevel_36.Maximum = 100
            .hsb_ZI_LightLevel_37.Maximum = 100
            .hsb_ZI_LightLevel_38.Maximum = 100
            .hsb_ZI_LightLevel_39.Maximum = 100
            .hsb_ZI_LightLevel_40.Maximum = 100
            .hsb_ZI_LightLevel_41.Maximum = 100
            .hsb_ZI_LightLevel_42.Maximum = 100
            .hsb_ZI_LightLevel_43.Maximum = 100
            .hsb_ZI_LightLevel_44.Maximum = 100
            .hsb_ZI_LightLevel_45.Maximum = 100
            .hsb_ZI_LightLevel_46.Maximum = 100
            .hsb_ZI_LightLevel_47.Maximum = 100
            .hsb_ZI_LightLevel_48.Maximum = 100
            .hsb_ZI_LightLevel_49.Maximum = 100
            ' Only Maximum is set, and Minimum keeps whatever the designer or earlier code gave
            ' it. The 0 to 100 range stated in the summary holds only while every slider's Minimum
            ' is 0.
            .hsb_ZI_LightLevel_50.Maximum = 100
            .hsb_ZI_LightLevel_51.Maximum = 100
            .hsb_ZI_LightLevel_52.Maximum = 100
            .hsb_ZI_LightLevel_53.Maximum = 100
            .hsb_ZI_LightLevel_54.Maximum = 100
            .hsb_ZI_LightLevel_55.Maximum = 100
            .hsb_ZI_LightLevel_56.Maximum = 100
            .hsb_ZI_LightLevel_57.Maximum = 100
            .hsb_ZI_LightLevel_58.Maximum = 100
            .hsb_ZI_LightLevel_59.Maximum = 100
            .hsb_ZI_LightLevel_60.Maximum = 100
            .hsb_ZI_LightLevel_61.Maximum = 100
            .hsb_ZI_LightLevel_62.Maximum = 100
            .hsb_ZI_LightLevel_63.Maximum = 100
            .hsb_ZI_LightLevel_64.Maximum = 100
            .hsb_ZI_LightLevel_65.Maximum = 100
            .hsb_ZI_LightLevel_66.Maximum = 100
            .hsb_ZI_LightLevel_67.Maximum = 100
            .hsb_ZI_LightLevel_68.Maximum = 100
            .hsb_ZI_LightLevel_69.Maximum = 100
            .hsb_ZI_LightLevel_70.Maximum = 100
            .hsb_ZI_LightLevel_71.Maximum = 100
            ' Running this routine a second time changes nothing. Each Maximum is already 100, no
            ' Value is above it, and so no slider is clamped and no ValueChanged event fires.
            .hsb_ZI_LightLevel_72.Maximum = 100
            .hsb_ZI_LightLevel_73.Maximum = 100
            .hsb_ZI_LightLevel_74.Maximum = 100
            .hsb_ZI_LightLevel_75.Maximum = 100
            .hsb_ZI_LightLevel_76.Maximum = 100
            .hsb_ZI_LightLevel_77.Maximum = 100
            .hsb_ZI_LightLevel_78.Maximum = 100
            .hsb_ZI_LightLevel_79.Maximum = 100
            .hsb_ZI_LightLevel_80.Maximum = 100
            .hsb_ZI_LightLevel_81.Maximum = 100
            .hsb_ZI_LightLevel_82.Maximum = 100
            .hsb_ZI_LightLevel_83.Maximum = 100
            .hsb_ZI_LightLevel_84.Maximum = 100
            .hsb_ZI_LightLevel_85.Maximum = 100
            .hsb_ZI_LightLevel_86.Maximum = 100
            .hsb_ZI_LightLevel_87.Maximum = 100
            .hsb_ZI_LightLevel_88.Maximum = 100
            .hsb_ZI_LightLevel_89.Maximum = 100
            .hsb_ZI_LightLevel_90.Maximum = 100
            .hsb_ZI_LightLevel_91.Maximum = 100
            .hsb_ZI_LightLevel_92.Maximum = 100
            .hsb_ZI_LightLevel_93.Maximum = 100
            .hsb_ZI_LightLevel_94.Maximum = 100
            .hsb_ZI_LightLevel_95.Maximum = 100
            ' After this line all 96 sliders share the range, but a clamped Value is not copied
            ' into SliderLevels. Code that later reads the array still sees the pre-switch number,
            ' such as 200, rather than the 100 the slider now shows.
            .hsb_ZI_LightLevel_96.Maximum = 100
        End With
    End Sub

    ''' <summary>
    ''' Switches every slider to the raw 0 to 255 scale and records it by clearing bolPercentage.
    ''' The stored levels are not rewritten, so any conversion between scales has to happen before
    ''' the sliders are set again.
    ''' </summary>
    Public Sub SI_SetSlidersToHexadecimal()
        ' As in the percent routine, the With target is taken once. The flag and every range below
        ' go to the single default instance, which is created here if it does not exist yet.
        With My.Forms.DorlaTo
            ' The flag is cleared before any range changes, so anything that reads it during these
            ' updates already sees the 0 to 255 scale.
            .bolPercentage = False
            ' Raising the range does not scale values up either. A slider at 100 percent stays at
            ' 100, which now means 100 of 255, about 39 percent of full.
            .hsb_ZI_LightLevel_1.Maximum = 255
            ' Raising the Maximum from 100 never moves a Value, because each Value already sits at
            ' or below the old Maximum. For sliders that were at 100, this routine raises no
            ' ValueChanged events at all.
            .hsb_ZI_LightLevel_2.Maximum = 255
            .hsb_ZI_LightLevel_3.Maximum = 255
            .hsb_ZI_LightLevel_4.Maximum = 255
            .hsb_ZI_LightLevel_5.Maximum = 255
            .hsb_ZI_LightLevel_6.Maximum = 255
            .hsb_ZI_LightLevel_7.Maximum = 255
            .hsb_ZI_LightLevel_8.Maximum = 255
            .hsb_ZI_LightLevel_9.Maximum = 255
            .hsb_ZI_LightLevel_10.Maximum = 255
            .hsb_ZI_LightLevel_11.Maximum = 255
            .hsb_ZI_LightLevel_12.Maximum = 255
            .hsb_ZI_LightLevel_13.Maximum = 255
            .hsb_ZI_LightLevel_14.Maximum = 255
            .hsb_ZI_LightLevel_15.Maximum = 255
            .hsb_ZI_LightLevel_16.Maximum = 255
            .hsb_ZI_LightLevel_17.Maximum = 255
            .hsb_ZI_LightLevel_18.Maximum = 255
            .hsb_ZI_LightLevel_19.Maximum = 255
            .hsb_ZI_LightLevel_20.Maximum = 255
            .hsb_ZI_LightLevel_21.Maximum = 255
            .hsb_ZI_LightLevel_22.Maximum = 255
            .hsb_ZI_LightLevel_23.Maximum = 255
            .hsb_ZI_LightLevel_24.Maximum = 255
            .hsb_ZI_LightLevel_25.Maximum = 255
            .hsb_ZI_LightLevel_26.Maximum = 255
            ' Levels stored while in percent mode always fit this wider range, since 0 to 100 lies
            ' inside 0 to 255. Calling SI_SetAllLightLevelSliders right after this switch cannot
            ' throw for range reasons, but each level shows as a smaller share of full.
            .hsb_ZI_LightLevel_27.Maximum = 255
            .hsb_ZI_LightLevel_28.Maximum = 255
            .hsb_ZI_LightLevel_29.Maximum = 255
            .hsb_ZI_LightLevel_30.Maximum = 255
            .hsb_ZI_LightLevel_31.Maximum = 255
            .hsb_ZI_LightLevel_32.Maximum = 255
            .hsb_ZI_LightLevel_33.Maximum = 255
            .hsb_ZI_LightLevel_34.Maximum = 255
            .hsb_ZI_LightLevel_35.Maximum = 255
            .hsb_ZI_LightLevel_36.Maximum = 255
            .hsb_ZI_LightLevel_37.Maximum = 255
            .hsb_ZI_LightLevel_38.Maximum = 255
            .hsb_ZI_LightLevel_39.Maximum = 255
            .hsb_ZI_LightLevel_40.Maximum = 255
            .hsb_ZI_LightLevel_41.Maximum = 255
            .hsb_ZI_LightLevel_42.Maximum = 255
            .hsb_ZI_LightLevel_43.Maximum = 255
            .hsb_ZI_LightLevel_44.Maximum = 255
            .hsb_ZI_LightLevel_45.Maximum = 255
            .hsb_ZI_LightLevel_46.Maximum = 255
            .hsb_ZI_LightLevel_47.Maximum = 255
            .hsb_ZI_LightLevel_48.Maximum = 255
            .hsb_ZI_LightLevel_49.Maximum = 255
            .hsb_ZI_LightLevel_50.Maximum = 255
            ' Minimum is again left as it was. With a Minimum of 0, level 255 is the top of the
            ' scale and level 128 sits at about the middle of the slider.
            .hsb_ZI_LightLevel_51.Maximum = 255
            .hsb_ZI_LightLevel_52.Maximum = 255
            .hsb_ZI_LightLevel_53.Maximum = 255
            .hsb_ZI_LightLevel_54.Maximum = 255
            .hsb_ZI_LightLevel_55.Maximum = 255
            .hsb_ZI_LightLevel_56.Maximum = 255
            .hsb_ZI_LightLevel_57.Maximum = 255
            .hsb_ZI_LightLevel_58.Maximum = 255
            .hsb_ZI_LightLevel_59.Maximum = 255
            .hsb_ZI_LightLevel_60.Maximum = 255
            .hsb_ZI_LightLevel_61.Maximum = 255
            .hsb_ZI_LightLevel_62.Maximum = 255
            .hsb_ZI_LightLevel_63.Maximum = 255
            .hsb_ZI_LightLevel_64.Maximum = 255
            .hsb_ZI_LightLevel_65.Maximum = 255
            .hsb_ZI_LightLevel_66.Maximum = 255
            .hsb_ZI_LightLevel_67.Maximum = 255
            .hsb_ZI_LightLevel_68.Maximum = 255
            .hsb_ZI_LightLevel_69.Maximum = 255
            .hsb_ZI_LightLevel_70.Maximum = 255
            .hsb_ZI_LightLevel_71.Maximum = 255
            .hsb_ZI_LightLevel_72.Maximum = 255
            ' A slider whose earlier Maximum was larger than 255 would be clamped down here. That
            ' case only arises if a Maximum above 255 was set somewhere other than these two
            ' routines.
            .hsb_ZI_LightLevel_73.Maximum = 255
            .hsb_ZI_LightLevel_74.Maximum = 255
            .hsb_ZI_LightLevel_75.Maximum = 255
            .hsb_ZI_LightLevel_76.Maximum = 255
            .hsb_ZI_LightLevel_77.Maximum = 255
            .hsb_ZI_LightLevel_78.Maximum = 255
            .hsb_ZI_LightLevel_79.Maximum = 255
            .hsb_ZI_LightLevel_80.Maximum = 255
            .hsb_ZI_LightLevel_81.Maximum = 255
            .hsb_ZI_LightLevel_82.Maximum = 255
            .hsb_ZI_LightLevel_83.Maximum = 255
            .hsb_ZI_LightLevel_84.Maximum = 255
            .hsb_ZI_LightLevel_85.Maximum = 255
            .hsb_ZI_LightLevel_86.Maximum = 255
            .hsb_ZI_LightLevel_87.Maximum = 255
            .hsb_ZI_LightLevel_88.Maximum = 255
            .hsb_ZI_LightLevel_89.Maximum = 255
            .hsb_ZI_LightLevel_90.Maximum = 255
            .hsb_ZI_LightLevel_91.Maximum = 255
            .hsb_ZI_LightLevel_92.Maximum = 255
            .hsb_ZI_LightLevel_93.Maximum = 255
            .hsb_ZI_LightLevel_94.Maximum = 255
            .hsb_ZI_LightLevel_95.Maximum = 255
            ' This routine never reads SliderLevels. To show raw levels on the new scale, convert
            ' or reload the array first, then call SI_SetAllLightLevelSliders so that each slider
            ' takes its raw value.
            .hsb_ZI_LightLevel_96.Maximum = 255
        End With
    End Sub

End Module
