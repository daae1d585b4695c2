' Keeps a table of true/false light level flags on the DorlaTo form in step with the form's 96
' chk_ZI_LightLevel check boxes, and turns that table into flat text and back. The table,
' LightLevels_CheckBoxes, is indexed by system or processor address, zone, LED number 1 to 96 and
' a group slot. SI_SetupCheckBoxes copies one zone's flags for its stored group into the boxes.
' The enable and disable routines only switch the boxes' Enabled state and leave both Checked and
' the table alone. LLCB_CreateStoreString writes one processor's flags as a header followed by one
' T or F per flag, and LLCB_ReadStoreString parses that layout back into the table and then calls
' SI_SetupCheckBoxes so the boxes show what was loaded. Only group slots 1 to 3 pass through the
' string routines; slot 4 is rebuilt as all True on each setup call, and slot 0 is only ever read
' here.
Partial Module SystemInfo_Functions

    ''' <summary>
    ''' Shows one zone's flags in the 96 check boxes, using the group slot stored for that system
    ''' and zone in LightLevels_CheckBoxes_Group. intSystem indexes the same first dimension that
    ''' the store string routines index with a processor address, which is why LLCB_ReadStoreString
    ''' can pass its address straight in. Nothing is returned; the result is the Checked state of
    ''' every box, set in LED order from 1 to 96, plus the slot 4 reset described below.
    ''' </summary>
    Public Sub SI_SetupCheckBoxes(ByVal intSystem As Int16, ByVal intZone As Int16)
        Dim intGroupNumber As Int16
        With My.Forms.DorlaTo
            ' Raised before any Checked value changes and lowered only after box 96, so any code
            ' on the form that reads bolDontUpdate while these assignments run sees True.
            .bolDontUpdate = True

            ' The stored group picks the fourth index of LightLevels_CheckBoxes for all 96 reads
            ' below, so a single value decides which slot the whole panel shows.
            intGroupNumber = .LightLevels_CheckBoxes_Group(intSystem, intZone)
            ' Any group outside 1 to 4 falls back to slot 0. A stored 5 or -1 therefore shows slot
            ' 0, while a stored 3 shows slot 3. Slot 0 is read here, but no routine in this module
            ' writes it or saves it.
            If intGroupNumber > 4 Or intGroupNumber < 1 Then
                intGroupNumber = 0
            End If

            ' Slot 4 of this zone is forced to True for all 96 LEDs on every call, before the
            ' boxes are read. A zone whose group is 4 therefore always shows all 96 boxes checked,
            ' whatever slot 4 held before. Slots 1 to 3 are not touched, so calling this method
            ' right after a load keeps the loaded values.
            For intNum As Int16 = 1 To 96
                .LightLevels_CheckBoxes(intSystem, intZone, intNum, 4) = True
            Next

            ' Box n takes the flag for LED n in the chosen slot. The pairing exists only through
            ' the control names, so adding or renaming a box means editing this list and the
            ' matching lines in the enable and disable routines.
            .chk_ZI_LightLevel_1.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 1, intGroupNumber)
            .chk_ZI_LightLevel_2.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 2, intGroupNumber)
            .chk_ZI_LightLevel_3.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 3, intGroupNumber)
            .chk_ZI_LightLevel_4.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 4, intGroupNumber)
            .chk_ZI_LightLevel_5.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 5, intGroupNumber)
            .chk_ZI_LightLevel_6.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 6, intGroupNumber)
            .chk_ZI_LightLevel_7.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 7, intGroupNumber)
            .chk_ZI_LightLevel_8.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 8, intGroupNumber)
            .chk_ZI_LightLevel_9.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 9, intGroupNumber)
            .chk_ZI_LightLevel_10.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 10, intGroupNumber)
            .chk_ZI_LightLevel_11.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 11, intGroupNumber)
            .chk_ZI_LightLevel_12.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 12, intGroupNumber)
            .chk_ZI_LightLevel_13.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 13, intGroupNumber)
            .chk_ZI_LightLevel_14.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 14, intGroupNumber)
            .chk_ZI_LightLevel_15.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 15, intGroupNumber)
            .chk_ZI_LightLevel_16.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 16, intGroupNumber)
            .chk_ZI_LightLevel_17.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 17, intGroupNumber)
            .chk_ZI_LightLevel_18.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 18, intGroupNumber)
            .chk_ZI_LightLevel_19.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 19, intGroupNumber)
            .chk_ZI_LightLevel_20.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 20, intGroupNumber)
            .chk_ZI_LightLevel_21.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 21, intGroupNumber)
            .chk_ZI_LightLevel_22.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 22, intGroupNumber)
            .chk_ZI_LightLevel_23.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 23, intGroupNumber)
            .chk_ZI_LightLevel_24.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 24, intGroupNumber)
            .chk_ZI_LightLevel_25.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 25, intGroupNumber)
            .chk_ZI_LightLevel_26.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 26, intGroupNumber)
            .chk_ZI_LightLevel_27.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 27, intGroupNumber)
            .chk_ZI_LightLevel_28.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 28, intGroupNumber)
            .chk_ZI_LightLevel_29.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 29, intGroupNumber)
            .chk_ZI_LightLevel_30.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 30, intGroupNumber)
            .chk_ZI_LightLevel_31.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 31, intGroupNumber)
            .chk_ZI_LightLevel_32.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 32, intGroupNumber)
            .chk_ZI_LightLevel_33.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 33, intGroupNumber)
            .chk_ZI_LightLevel_34.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 34, intGroupNumber)
            .chk_ZI_LightLevel_35.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 35, intGroupNumber)
            .chk_ZI_LightLevel_36.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 36, intGroupNumber)
            .chk_ZI_LightLevel_37.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 37, intGroupNumber)
            .chk_ZI_LightLevel_38.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 38, intGroupNumber)
            .chk_ZI_LightLevel_39.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 39, intGroupNumber)
            .chk_ZI_LightLevel_40.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 40, intGroupNumber)
            .chk_ZI_LightLevel_41.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 41, intGroupNumber)
            .chk_ZI_LightLevel_42.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 42, intGroupNumber)
            .chk_ZI_LightLevel_43.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 43, intGroupNumber)
            .chk_ZI_LightLevel_44.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 44, intGroupNumber)
            .chk_ZI_LightLevel_45.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 45, intGroupNumber)
            .chk_ZI_LightLevel_46.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 46, intGroupNumber)
            .chk_ZI_LightLevel_47.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 47, intGroupNumber)
            .chk_ZI_LightLevel_48.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 48, intGroupNumber)
            .chk_ZI_LightLevel_49.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 49, intGroupNumber)
            .chk_ZI_LightLevel_50.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 50, intGroupNumber)
            .chk_ZI_LightLevel_51.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 51, intGroupNumber)
            .chk_ZI_LightLevel_52.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 52, intGroupNumber)
            .chk_ZI_LightLevel_53.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 53, intGroupNumber)
            .chk_ZI_LightLevel_54.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 54, intGroupNumber)
            .chk_ZI_LightLevel_55.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 55, intGroupNumber)
            .chk_ZI_LightLevel_56.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 56, intGroupNumber)
            .chk_ZI_LightLevel_57.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 57, intGroupNumber)
            .chk_ZI_LightLevel_58.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 58, intGroupNumber)
            .chk_ZI_LightLevel_59.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 59, intGroupNumber)
            .chk_ZI_LightLevel_60.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 60, intGroupNumber)
            .chk_ZI_LightLevel_61.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 61, intGroupNumber)
            .chk_ZI_LightLevel_62.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 62, intGroupNumber)
            .chk_ZI_LightLevel_63.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 63, intGroupNumber)
            .chk_ZI_LightLevel_64.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 64, intGroupNumber)
            .chk_ZI_LightLevel_65.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 65, intGroupNumber)
            .chk_ZI_LightLevel_66.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 66, intGroupNumber)
            .chk_ZI_LightLevel_67.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 67, intGroupNumber)
            .chk_ZI_LightLevel_68.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 68, intGroupNumber)
            .chk_ZI_LightLevel_69.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 69, intGroupNumber)
            .chk_ZI_LightLevel_70.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 70, intGroupNumber)
            .chk_ZI_LightLevel_71.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 71, intGroupNumber)
            .chk_ZI_LightLevel_72.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 72, intGroupNumber)
            .chk_ZI_LightLevel_73.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 73, intGroupNumber)
            .chk_ZI_LightLevel_74.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 74, intGroupNumber)
            .chk_ZI_LightLevel_75.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 75, intGroupNumber)
            .chk_ZI_LightLevel_76.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 76, intGroupNumber)
            .chk_ZI_LightLevel_77.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 77, intGroupNumber)
            .chk_ZI_LightLevel_78.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 78, intGroupNumber)
            .chk_ZI_LightLevel_79.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 79, intGroupNumber)
            .chk_ZI_LightLevel_80.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 80, intGroupNumber)
            .chk_ZI_LightLevel_81.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 81, intGroupNumber)
            .chk_ZI_LightLevel_82.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 82, intGroupNumber)
            .chk_ZI_LightLevel_83.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 83, intGroupNumber)
            .chk_ZI_LightLevel_84.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 84, intGroupNumber)
            .chk_ZI_LightLevel_85.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 85, intGroupNumber)
            .chk_ZI_LightLevel_86.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 86, intGroupNumber)
            .chk_ZI_LightLevel_87.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 87, intGroupNumber)
            .chk_ZI_LightLevel_88.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 88, intGroupNumber)
            .chk_ZI_LightLevel_89.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 89, intGroupNumber)
            .chk_ZI_LightLevel_90.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 90, intGroupNumber)
            .chk_ZI_LightLevel_91.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 91, intGroupNumber)
            .chk_ZI_LightLevel_92.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 92, intGroupNumber)
            .chk_ZI_LightLevel_93.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 93, intGroupNumber)
            .chk_ZI_LightLevel_94.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 94, intGroupNumber)
            .chk_ZI_LightLevel_95.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 95, intGroupNumber)
            .chk_ZI_LightLevel_96.Checked = .LightLevels_CheckBoxes(intSystem, intZone, 96, intGroupNumber)

            ' Lowered only after all 96 assignments have run, so the flag is False again once
            ' every box matches the table.
            .bolDontUpdate = False
        End With
    End Sub

    ''' <summary>
    ''' Greys out all 96 light level boxes. Checked, the table and bolDontUpdate are left as they
    ''' are, so the boxes keep showing their last values and SI_SetupCheckBoxes can still set
    ''' Checked on them while they are disabled.
    ''' </summary>
    Public Sub SI_Disable_CheckBoxes()
        With My.Forms.DorlaTo
            .chk_ZI_LightLevel_1.Enabled = False
            .chk_ZI_LightLevel_2.Enabled = False
            .chk_ZI_LightLevel_3.Enabled = False
            .chk_ZI_LightLevel_4.Enabled = False
            .chk_ZI_LightLevel_5.Enabled = False
            .chk_ZI_LightLevel_6.Enabled = False
            .chk_ZI_LightLevel_7.Enabled = False
            .chk_ZI_LightLevel_8.Enabled = False
            .chk_ZI_LightLevel_9.Enabled = False
            .chk_ZI_LightLevel_10.Enabled = False
            .chk_ZI_LightLevel_11.Enabled = False
            .chk_ZI_LightLevel_12.Enabled = False
            .chk_ZI_LightLevel_13.Enabled = False
            .chk_ZI_LightLevel_14.Enabled = False
            .chk_ZI_LightLevel_15.Enabled = False
            .chk_ZI_LightLevel_16.Enabled = False
            .chk_ZI_LightLevel_17.Enabled = False
            .chk_ZI_LightLevel_18.Enabled = False
            .chk_ZI_LightLevel_19.Enabled = False
            .chk_ZI_LightLevel_20.Enabled = False
            .chk_ZI_LightLevel_21.Enabled = False
            .chk_ZI_LightLevel_22.Enabled = False
            .chk_ZI_LightLevel_23.Enabled = False
            .chk_ZI_LightLevel_24.Enabled = False
            .chk_ZI_LightLevel_25.Enabled = False
            .chk_ZI_LightLevel_26.Enabled = False
            .chk_ZI_LightLevel_27.Enabled = False
            .chk_ZI_LightLevel_28.Enabled = False
            .chk_ZI_LightLevel_29.Enabled = False
            .chk_ZI_LightLevel_30.Enabled = False
            .chk_ZI_LightLevel_31.Enabled = False
            .chk_ZI_LightLevel_32.Enabled = False
            .chk_ZI_LightLevel_33.Enabled = False
            .chk_ZI_LightLevel_34.Enabled = False
            .chk_ZI_LightLevel_35.Enabled = False
            .chk_ZI_LightLevel_36.Enabled = False
            .chk_ZI_LightLevel_37.Enabled = False
            .chk_ZI_LightLevel_38.Enabled = False
            .chk_ZI_LightLevel_39.Enabled = False
            .chk_ZI_LightLevel_40.Enabled = False
            .chk_ZI_LightLevel_41.Enabled = False
            .chk_ZI_LightLevel_42.Enabled = False
            .chk_ZI_LightLevel_43.Enabled = False
            .chk_ZI_LightLevel_44.Enabled = False
            .chk_ZI_LightLevel_45.Enabled = False
            .chk_ZI_LightLevel_46.Enabled = False
            .chk_ZI_LightLevel_47.Enabled = False
            .chk_ZI_LightLevel_48.Enabled = False
            .chk_ZI_LightLevel_49.Enabled = False
            .chk_ZI_LightLevel_50.Enabled = False
            .chk_ZI_LightLevel_51.Enabled = False
            .chk_ZI_LightLevel_52.Enabled = False
            .chk_ZI_LightLevel_53.Enabled = False
            .chk_ZI_LightLevel_54.Enabled = False
            .chk_ZI_LightLevel_55.Enabled = False
            .chk_ZI_LightLevel_56.Enabled = False
            .chk_ZI_LightLevel_57.Enabled = False
            .chk_ZI_LightLevel_58.Enabled = False
            .chk_ZI_LightLevel_59.Enabled = False
            .chk_ZI_LightLevel_60.Enabled = False
            .chk_ZI_LightLevel_61.Enabled = False
            .chk_ZI_LightLevel_62.Enabled = False
            .chk_ZI_LightLevel_63.Enabled = False
            .chk_ZI_LightLevel_64.Enabled = False
            .chk_ZI_LightLevel_65.Enabled = False
            .chk_ZI_LightLevel_66.Enabled = False
            .chk_ZI_LightLevel_67.Enabled = False
            .chk_ZI_LightLevel_68.Enabled = False
            .chk_ZI_LightLevel_69.Enabled = False
            .chk_ZI_LightLevel_70.Enabled = False
            .chk_ZI_LightLevel_71.Enabled = False
            .chk_ZI_LightLevel_72.Enabled = False
            .chk_ZI_LightLevel_73.Enabled = False
            .chk_ZI_LightLevel_74.Enabled = False
            .chk_ZI_LightLevel_75.Enabled = False
            .chk_ZI_LightLevel_76.Enabled = False
            .chk_ZI_LightLevel_77.Enabled = False
            .chk_ZI_LightLevel_78.Enabled = False
            .chk_ZI_LightLevel_79.Enabled = False
            .chk_ZI_LightLevel_80.Enabled = False
            .chk_ZI_LightLevel_81.Enabled = False
            .chk_ZI_LightLevel_82.Enabled = False
            .chk_ZI_LightLevel_83.Enabled = False
            .chk_ZI_LightLevel_84.Enabled = False
            .chk_ZI_LightLevel_85.Enabled = False
            .chk_ZI_LightLevel_86.Enabled = False
            .chk_ZI_LightLevel_87.Enabled = False
            .chk_ZI_LightLevel_88.Enabled = False
            .chk_ZI_LightLevel_89.Enabled = False
            .chk_ZI_LightLevel_90.Enabled = False
            .chk_ZI_LightLevel_91.Enabled = False
            .chk_ZI_LightLevel_92.Enabled = False
            .chk_ZI_LightLevel_93.Enabled = False
            .chk_ZI_LightLevel_94.Enabled = False
            .chk_ZI_LightLevel_95.Enabled = False
            .chk_ZI_LightLevel_96.Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' Reverses SI_Disable_CheckBoxes for the same 96 boxes, in the same order. Like that routine,
    ''' it leaves Checked, the table and bolDontUpdate unchanged.
    ''' </summary>
    Public Sub SI_Enable_CheckBoxes()
        With My.Forms.DorlaTo
            .chk_ZI_LightLevel_1.Enabled = True
            .chk_ZI_LightLevel_2.Enabled = True
            .chk_ZI_LightLevel_3.Enabled = True
            .chk_ZI_LightLevel_4.Enabled = True
            .chk_ZI_LightLevel_5.Enabled = True
            .chk_ZI_LightLevel_6.Enabled = True
            .chk_ZI_LightLevel_7.Enabled = True
            .chk_ZI_LightLevel_8.Enabled = True
            .chk_ZI_LightLevel_9.Enabled = True
            .chk_ZI_LightLevel_10.Enabled = True
            .chk_ZI_LightLevel_11.Enabled = True
            .chk_ZI_LightLevel_12.Enabled = True
            .chk_ZI_LightLevel_13.Enabled = True
            .chk_ZI_LightLevel_14.Enabled = True
            .chk_ZI_LightLevel_15.Enabled = True
            .chk_ZI_LightLevel_16.Enabled = True
            .chk_ZI_LightLevel_17.Enabled = True
            .chk_ZI_LightLevel_18.Enabled = True
            .chk_ZI_LightLevel_19.Enabled = True
            .chk_ZI_LightLevel_20.Enabled = True
            .chk_ZI_LightLevel_21.Enabled = True
            .chk_ZI_LightLevel_22.Enabled = True
            .chk_ZI_LightLevel_23.Enabled = True
            .chk_ZI_LightLevel_24.Enabled = True
            .chk_ZI_LightLevel_25.Enabled = True
            .chk_ZI_LightLevel_26.Enabled = True
            .chk_ZI_LightLevel_27.Enabled = True
            .chk_ZI_LightLevel_28.Enabled = True
            .chk_ZI_LightLevel_29.Enabled = True
            .chk_ZI_LightLevel_30.Enabled = True
            .chk_ZI_LightLevel_31.Enabled = True
            .chk_ZI_LightLevel_32.Enabled = True
            .chk_ZI_LightLevel_33.Enabled = True
            .chk_ZI_LightLevel_34.Enabled = True
            .chk_ZI_LightLevel_35.Enabled = True
            .chk_ZI_LightLevel_36.Enabled = True
            .chk_ZI_LightLevel_37.Enabled = True
            .chk_ZI_LightLevel_38.Enabled = True
            .chk_ZI_LightLevel_39.Enabled = True
            .chk_ZI_LightLevel_40.Enabled = True
            .chk_ZI_LightLevel_41.Enabled = True
            .chk_ZI_LightLevel_42.Enabled = True
            .chk_ZI_LightLevel_43.Enabled = True
            .chk_ZI_LightLevel_44.Enabled = True
            .chk_ZI_LightLevel_45.Enabled = True
            .chk_ZI_LightLevel_46.Enabled = True
            .chk_ZI_LightLevel_47.Enabled = True
            .chk_ZI_LightLevel_48.Enabled = True
            .chk_ZI_LightLevel_49.Enabled = True
            .chk_ZI_LightLevel_50.Enabled = True
            .chk_ZI_LightLevel_51.Enabled = True
            .chk_ZI_LightLevel_52.Enabled = True
            .chk_ZI_LightLevel_53.Enabled = True
            .chk_ZI_LightLevel_54.Enabled = True
            .chk_ZI_LightLevel_55.Enabled = True
            .chk_ZI_LightLevel_56.Enabled = True
            .chk_ZI_LightLevel_57.Enabled = True
            .chk_ZI_LightLevel_58.Enabled = True
            .chk_ZI_LightLevel_59.Enabled = True
            .chk_ZI_LightLevel_60.Enabled = True
            .chk_ZI_LightLevel_61.Enabled = True
            .chk_ZI_LightLevel_62.Enabled = True
            .chk_ZI_LightLevel_63.Enabled = True
            .chk_ZI_LightLevel_64.Enabled = True
            .chk_ZI_LightLevel_65.Enabled = True
            .chk_ZI_LightLevel_66.Enabled = True
            .chk_ZI_LightLevel_67.Enabled = True
            .chk_ZI_LightLevel_68.Enabled = True
            .chk_ZI_LightLevel_69.Enabled = True
            .chk_ZI_LightLevel_70.Enabled = True
            .chk_ZI_LightLevel_71.Enabled = True
            .chk_ZI_LightLevel_72.Enabled = True
            .chk_ZI_LightLevel_73.Enabled = True
            .chk_ZI_LightLevel_74.Enabled = True
            .chk_ZI_LightLevel_75.Enabled = True
            .chk_ZI_LightLevel_76.Enabled = True
            .chk_ZI_LightLevel_77.Enabled = True
            .chk_ZI_LightLevel_78.Enabled = True
            .chk_ZI_LightLevel_79.Enabled = True
            .chk_ZI_LightLevel_80.Enabled = True
            .chk_ZI_LightLevel_81.Enabled = True
            .chk_ZI_LightLevel_82.Enabled = True
            .chk_ZI_LightLevel_83.Enabled = True
            .chk_ZI_LightLevel_84.Enabled = True
            .chk_ZI_LightLevel_85.Enabled = True
            .chk_ZI_LightLevel_86.Enabled = True
            .chk_ZI_LightLevel_87.Enabled = True
            .chk_ZI_LightLevel_88.Enabled = True
            .chk_ZI_LightLevel_89.Enabled = True
            .chk_ZI_LightLevel_90.Enabled = True
            .chk_ZI_LightLevel_91.Enabled = True
            .chk_ZI_LightLevel_92.Enabled = True
            .chk_ZI_LightLevel_93.Enabled = True
            .chk_ZI_LightLevel_94.Enabled = True
            .chk_ZI_LightLevel_95.Enabled = True
            .chk_ZI_LightLevel_96.Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' Serialises the flags of one processor address as its ProcessorID text followed by 4608
    ''' characters, one for each flag across 16 zones, 3 group slots and 96 LEDs, with T for True
    ''' and F for False. LLCB_ReadStoreString accepts the result only when the ProcessorID prefix is
    ''' exactly 16 characters long, because the reader requires 4624 = 16 + 4608 characters in
    ''' total. The table is only read here and never changed.
    ''' </summary>
    Public Function LLCB_CreateStoreString(ByVal intProcessorAddress As Int16) As String
        Dim strTemp As String = Nothing

        With My.Forms.DorlaTo
            ' The header is used exactly as stored, with no padding or trimming to 16 characters,
            ' so its length alone decides whether the string can be read back.
            strTemp = .ProcessorID(intProcessorAddress)

            ' Zone is the outer loop, group slot the middle and LED the inner, and the reader
            ' walks the same order. The flag for zone z, slot b and LED n sits at ((z - 1) * 3 +
            ' (b - 1)) * 96 + (n - 1) after the header. For example, zone 2, slot 1, LED 5 gives
            ' (3 + 0) * 96 + 4 = 292.
            For intZone As Int16 = 1 To 16
                ' Only slots 1 to 3 are saved. Slot 4, which SI_SetupCheckBoxes rebuilds anyway,
                ' and slot 0 never reach the string.
                For intButton As Int16 = 1 To 3
                    For intLED As Int16 = 1 To 96
                        ' Each flag adds exactly one character, T or F, so the text after the
                        ' header is always 4608 characters long, whatever the flag values are.
                        If .LightLevels_CheckBoxes(intProcessorAddress, intZone, intLED, intButton) = True Then
                            strTemp = strTemp & "T"
                        Else
                            strTemp = strTemp & "F"
                        End If
                    Next
                Next
            Next
        End With

        Return strTemp

    End Function

    ''' <summary>
    ''' Parses text in the LLCB_CreateStoreString layout back into one processor address's flags in
    ''' slots 1 to 3 for all 16 zones, then refreshes the boxes. It returns True when the text was
    ''' applied and False when it was rejected.
    ''' </summary>
    Public Function LLCB_ReadStoreString(ByVal intprocessorAddress As Int16, ByVal strInput As String) As Boolean
        Dim strReadHeader As String
        ' A wrong length returns False before anything changes, so text that is too short or too
        ' long leaves the table and the boxes as they were. 4624 is the 16-character header plus
        ' 16 * 3 * 96 = 4608 flag characters.
        If strInput.Length <> 4624 Then Return False

        With My.Forms.DorlaTo
            strReadHeader = strInput.Substring(0, 16)
            ' After the header is removed, exactly 4608 characters remain, which is one for each
            ' pass of the three loops below.
            strInput = strInput.Remove(0, 16)

            ' Uses the same zone, slot and LED order as LLCB_CreateStoreString, so each character
            ' goes back onto the flag it came from. Character 292 after the header lands on zone
            ' 2, slot 1, LED 5.
            For intZone As Int16 = 1 To 16
                For intButton As Int16 = 1 To 3
                    For intLED As Int16 = 1 To 96
                        ' Only an upper-case T sets True. F, and any other character such as a
                        ' lower-case t or a space, sets False, so text with invalid characters
                        ' still loads with those flags cleared instead of failing.
                        If strInput.Substring(0, 1) = "T" Then
                            .LightLevels_CheckBoxes(intprocessorAddress, intZone, intLED, intButton) = True
                        Else
                            .LightLevels_CheckBoxes(intprocessorAddress, intZone, intLED, intButton) = False
                        End If
                        ' Removing the character just read keeps the next one at index 0, so
                        ' Substring(0, 1) always sees the next flag. After the last pass the
                        ' string is empty, which the length check above guarantees.
                        strInput = strInput.Remove(0, 1)
                    Next
                Next
            Next

            ' Redraws the boxes for the address just loaded and the form's CurrentZone, converted
            ' to Int16. This also runs the slot 4 reset in SI_SetupCheckBoxes, which does not
            ' touch the slots 1 to 3 loaded above.
            SI_SetupCheckBoxes(intprocessorAddress, CShort(.CurrentZone))

            ' True is returned only after both the table update and the redraw of the boxes have
            ' finished.
            Return True
        End With
    End Function

End Module
