''' <summary>
''' Keeps a processor's configuration as a memory image of two-digit hex strings on DorlaTo, indexed
''' by processor address and byte address up to &amp;H5000, and converts between that image and
''' DorlaTo's named arrays when the processor is worked on offline. SetFactoryDefaults fills
''' OfflineMemory with a starting layout. Each Update function copies the whole image from
''' FileMemory, or from OfflineMemory or ProcessorMemory, into a local buffer and decodes one region
''' into arrays; most then copy those arrays into Backup_ arrays. Most Get functions return at once
''' when their cache flag is set; otherwise they snapshot memory into a Store array, set the flag
''' and call their Update. The Write functions that take bolToFile encode arrays into a copy of
''' ProcessorMemory and hand an address range to Comms.WriteMemoryBlock, but only when bolToFile is
''' True.
''' </summary>
Module Q57_Offline_Offline

    ''' <summary>
    ''' Writes default hex strings directly into DorlaTo.OfflineMemory for one processor address,
    ''' one region at a time, so that Update functions reading OfflineMemory afterwards find a
    ''' layout they can decode. Only the ranges assigned below are touched, and bytes outside them
    ''' keep their old contents. Every value is stored as two uppercase hex digits, the same form
    ''' the Update functions parse with Convert.ToInt16(value, 16), so any new default must use that
    ''' form.
    ''' </summary>
    Public Sub Q57_Offline_SetFactoryDefaults(ByVal intProcessorAddress As Short)
        ' This sub loads factory default values into the processor memory

        Dim intCounter1, intCounter2, intCounter3, intCounter4, intCounter5 As Short
        Dim strMemBlockIn As String
        Dim tempObject1, tempObject2, tempObject3, tempObject4 As Object
        Dim tempObject5, tempObject6, tempObject7, tempObject8 As Object
        Dim tempTime As Date                    ' Needed to set default value
        Dim strTime As String                   ' Needed to set default value
        Dim j1 As Short                     ' Needed to set default value
        Dim k1 As String                        ' Needed to set default value
        Dim L1 As Object                        ' Needed to set default value
        Dim intTimeChar As Short                ' Needed to set default value
        Dim strTimeChar As String               ' Needed to set default value


        With DorlaTo

            ' Bytes &H60 to &H77 (96 to 119) receive 00 to 17 hex in order. Update_BasicConfig
            ' reads channel n's output patch from byte 95 + n and adds one, so channels 1 to 24
            ' come back patched to outputs 1 to 24: channel 1 reads byte 96 = 00 and gets 1, and
            ' channel 24 reads byte 119 = 17 hex = 23 and gets 24.
            intCounter2 = Convert.ToInt16("0060", 16)
            intCounter4 = Convert.ToInt16("00EF", 16)
            intCounter1 = 0
            ' intCounter1 advances in step with the address, and ToString("X2") gives two
            ' uppercase hex digits, so the tenth value, 10, is stored as "0A" and the last, 23, as
            ' "17".
            For intCounter3 = intCounter2 To (intCounter2 + 23)
                .OfflineMemory(intProcessorAddress, intCounter3) = intCounter1.ToString("X2")
                intCounter1 = intCounter1 + 1
            Next intCounter3

            ' The remainder of the patch table, bytes 120 to 239, is filled with 60 hex (96),
            ' which Update_BasicConfig turns into output 97 for channels 25 to 144. intCounter1 is
            ' not advanced inside this loop, so every byte gets the same value.
            intCounter1 = &H60
            For intCounter3 = (intCounter2 + 24) To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = intCounter1.ToString("X2")
            Next intCounter3

            ' Bytes &HF0 to &HFF (240 to 255) are zeroed. Write_BasicConfig writes this same range
            ' as 00 in its loop over zones 1 to 16, so defaults and written data agree here.
            intCounter2 = Convert.ToInt16("00F0", 16)
            intCounter4 = Convert.ToInt16("00FF", 16)
            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "00"
            Next intCounter3

            ' Byte 256 sits just before the zone range table. Write_BasicConfig also forces it to
            ' 00, and Update_BasicConfig never decodes it directly.
            intCounter3 = Convert.ToInt16("0100", 16)
            .OfflineMemory(intProcessorAddress, intCounter3) = "00"     ' Zone Mode register

            ' Bytes 257 to 273 form the zone boundary table: zone n begins at the value in byte
            ' 256 + n and ends where byte 257 + n begins. Writing 00 at 257 and 18 hex (24) at 258
            ' to 273 gives Update_BasicConfig zone 1 = 24 - 0 = 24 channels and zones 2 to 16 = 24
            ' - 24 = 0 channels. The defaults therefore describe one used zone of 24 channels
            ' starting at channel 0.
            intCounter2 = Convert.ToInt16("0101", 16)
            intCounter4 = Convert.ToInt16("0111", 16)
            .OfflineMemory(intProcessorAddress, intCounter2) = "00"


            ' The loop starts one past intCounter2 because byte 257, zone 1's first channel, was
            ' just set to 00 on the line above.
            For intCounter3 = (intCounter2 + 1) To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "18"
            Next intCounter3

            ' Bytes &H124 to &H163 (292 to 355) are the 64 relay values that Update_RelaySwitch
            ' reads into RelaySwitchPatch from offset 291 + n. All of them start at 00.
            intCounter2 = Convert.ToInt16("0124", 16)
            intCounter4 = Convert.ToInt16("0163", 16)
            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "00"
            Next intCounter3

            ' Bytes &H164 to &H1A3 (356 to 419) are the 64 relay function values that
            ' Update_RelaySwitch reads from offset 355 + n. These also start at 00.
            intCounter2 = Convert.ToInt16("0164", 16)
            intCounter4 = Convert.ToInt16("01A3", 16)
            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "00"
            Next intCounter3

            ' &H1A5 to &H1C4 is the zone mastering table, two bytes per zone at 419 + 2n and 420 +
            ' 2n. Zeroing it makes Update_ZoneMastering clear all 16 mastering flags of every
            ' zone.
            intCounter2 = Convert.ToInt16("01A5", 16)
            intCounter4 = Convert.ToInt16("01C4", 16)
            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "00"
            Next intCounter3

            ' Zone Names
            intCounter2 = Convert.ToInt16("02A9", 16)
            intCounter4 = Convert.ToInt16("0398", 16)
            For intCounter1 = 1 To 16
                ' Each zone record is 15 bytes: one length byte followed by 14 character bytes.
                ' Zone 1 starts at &H2A9 (681) and zone 16 at 681 + 15 * 15 = 906, so zone 16's
                ' record ends at 920 = &H398. That is exactly the span Update_Names_Zone reads and
                ' Write_Names_Zone sends.
                intCounter3 = intCounter2 + ((intCounter1 - 1) * 15)
                ' The text is padded to exactly 14 characters so that Substring(j1, 1) for j1 = 0
                ' to 13 always finds a character. "Zone " plus a two-digit number is 7 characters,
                ' which matches the length byte written next.
                k1 = "Zone " & intCounter1.ToString("D2") & "       "
                .OfflineMemory(intProcessorAddress, intCounter3) = "07"  ' Set length of the text
                For j1 = 0 To 13
                    L1 = Asc(k1.Substring(j1, 1)).ToString("X2")
                    ' Asc gives the character code and X2 stores it as hex text. This is the
                    ' reverse of Chr(Convert.ToInt16(..., 16)) in Update_Names_Zone. Because the
                    ' length byte is 07, only the first 7 of the 14 stored characters are read
                    ' back, and the padding spaces are ignored.
                    .OfflineMemory(intProcessorAddress, intCounter3 + j1 + 1) = Asc(k1.Substring(j1, 1)).ToString("X2")
                Next j1
            Next intCounter1

            ' &H399 to &H1658 holds the scene name records, 300 bytes per zone (20 records of 15).
            ' Zeroing it sets every length byte to 0, and Update_Names_Scene turns a 0 length into
            ' its default names of the form "Scene - 01".
            intCounter2 = Convert.ToInt16("0399", 16)
            intCounter4 = Convert.ToInt16("1658", 16)
            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "00"
            Next intCounter3

            ' Channel Names
            intCounter2 = Convert.ToInt16("1659", 16)
            intCounter4 = Convert.ToInt16("1BF8", 16)
            For intCounter1 = 1 To 96
                ' Channel records use the same 15-byte layout starting at &H1659 (5721). Channel
                ' 96 starts at 5721 + 95 * 15 = 7146 and ends at 7160 = &H1BF8, so the 96 records
                ' fill the channel name region exactly.
                intCounter3 = intCounter2 + ((intCounter1 - 1) * 15)
                ' "Ch " plus two digits plus nine spaces makes the 14 characters the inner loop
                ' reads. The length byte written for each channel record is 07.
                k1 = "Ch " & intCounter1.ToString("D2") & "         "
                .OfflineMemory(intProcessorAddress, intCounter3) = "07"  ' Set length of the text
                For j1 = 0 To 13
                    L1 = Asc(k1.Substring(j1, 1)).ToString("X2")
                    .OfflineMemory(intProcessorAddress, intCounter3 + j1 + 1) = Asc(k1.Substring(j1, 1)).ToString("X2")

                Next j1
            Next intCounter1

            ' The light levels are 20 scenes of 96 bytes each, with scene n at &H2000 + (n - 1) *
            ' 96. Scene 20 therefore ends at &H2000 + 1919 = &H277F, the end of the range
            ' Write_LightFade_Light sends. Inside a scene, every byte gets the same value, chosen
            ' by scene number.
            For intCounter5 = 1 To 20
                intCounter2 = Convert.ToInt16("2000", 16) + ((intCounter5 - 1) * 96)
                intCounter4 = intCounter2 + 95
                For intCounter3 = intCounter2 To intCounter4
                    ' Scenes 1 to 16 cycle through FF, 99, 33 and 00 in groups of four, and scenes
                    ' 17 to 20 get FF, 00, FF and FF. Update_LightFade_Light parses these as 255,
                    ' 153, 51 and 0.
                    Select Case intCounter5
                        Case 1
                            .OfflineMemory(intProcessorAddress, intCounter3) = "FF"  ' Set Level
                        Case 2
                            .OfflineMemory(intProcessorAddress, intCounter3) = "99"  ' Set Level
                        Case 3
                            .OfflineMemory(intProcessorAddress, intCounter3) = "33"  ' Set Level
                        Case 4
                            .OfflineMemory(intProcessorAddress, intCounter3) = "00"  ' Set Level
                        Case 5
                            .OfflineMemory(intProcessorAddress, intCounter3) = "FF"  ' Set Level
                        Case 6
                            .OfflineMemory(intProcessorAddress, intCounter3) = "99"  ' Set Level
                        Case 7
                            .OfflineMemory(intProcessorAddress, intCounter3) = "33"  ' Set Level
                        Case 8
                            .OfflineMemory(intProcessorAddress, intCounter3) = "00"  ' Set Level
                        Case 9
                            .OfflineMemory(intProcessorAddress, intCounter3) = "FF"  ' Set Level
                        Case 10
                            .OfflineMemory(intProcessorAddress, intCounter3) = "99"  ' Set Level
                        Case 11
                            .OfflineMemory(intProcessorAddress, intCounter3) = "33"  ' Set Level
                        Case 12
                            .OfflineMemory(intProcessorAddress, intCounter3) = "00"  ' Set Level
                        Case 13
                            .OfflineMemory(intProcessorAddress, intCounter3) = "FF"  ' Set Level
                        Case 14
                            .OfflineMemory(intProcessorAddress, intCounter3) = "99"  ' Set Level
                        Case 15
                            .OfflineMemory(intProcessorAddress, intCounter3) = "33"  ' Set Level
                        Case 16
                            .OfflineMemory(intProcessorAddress, intCounter3) = "00"  ' Set Level
                        Case 17
                            .OfflineMemory(intProcessorAddress, intCounter3) = "FF"  ' Set Level
                        Case 18
                            .OfflineMemory(intProcessorAddress, intCounter3) = "00"  ' Set Level
                        Case 19
                            .OfflineMemory(intProcessorAddress, intCounter3) = "FF"  ' Set Level
                        Case 20
                            .OfflineMemory(intProcessorAddress, intCounter3) = "FF"  ' Set Level
                    End Select
                Next intCounter3
            Next intCounter5

            ' Fade rates are 16 zones of 19 two-byte entries (38 bytes, &H26 each), with zone n at
            ' &H2780 + (n - 1) * 38. Each entry is stored low byte first, so the pair "04" then
            ' "00" reads back in Update_LightFade_Fade as &H0004 = 4.
            For intCounter4 = 1 To 16
                intCounter2 = Convert.ToInt16("2780", 16) + ((intCounter4 - 1) * 38)
                For intCounter3 = 1 To 19
                    .OfflineMemory(intProcessorAddress, (intCounter2 + ((intCounter3 - 1) * 2))) = "04"
                    .OfflineMemory(intProcessorAddress, (intCounter2 + ((intCounter3 - 1) * 2)) + 1) = "00"
                Next intCounter3
            Next intCounter4

            ' &H29E0 to &H2B0F is the scene link table: 16 zones of 19 single bytes, 304 bytes in
            ' all. Zeroing it gives every zone and scene a link value of 0.
            intCounter2 = (Convert.ToInt16("29E0", 16))
            intCounter4 = (Convert.ToInt16("2B0F", 16))
            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "00"
            Next intCounter3

            ' Scene link delays follow the links at &H2B10, in the same 38-byte block per zone and
            ' two bytes per scene as fade rates. Both bytes set to 00 gives a delay of 0.
            For intCounter4 = 1 To 16
                intCounter2 = Convert.ToInt16("2B10", 16) + ((intCounter4 - 1) * 38)
                For intCounter3 = 1 To 19
                    .OfflineMemory(intProcessorAddress, (intCounter2 + ((intCounter3 - 1) * 2))) = "00"
                    .OfflineMemory(intProcessorAddress, (intCounter2 + ((intCounter3 - 1) * 2)) + 1) = "00"
                Next intCounter3
            Next intCounter4

            tempObject1 = .OfflineMemory(intProcessorAddress, &H2780)
            tempObject2 = .OfflineMemory(intProcessorAddress, &H2780 + &H1)
            tempObject3 = .OfflineMemory(intProcessorAddress, &H2780 + &H2)
            tempObject4 = .OfflineMemory(intProcessorAddress, &H2780 + &H3)
            tempObject5 = .OfflineMemory(intProcessorAddress, &H2780 + &H4)
            tempObject6 = .OfflineMemory(intProcessorAddress, &H2780 + &H5)
            tempObject7 = .OfflineMemory(intProcessorAddress, &H2780 + &H6)
            tempObject8 = .OfflineMemory(intProcessorAddress, &H2780 + &H7)

            ' &H2DE1 to &H2E40 is cleared here. No function in this module reads bytes in this
            ' range back.
            intCounter2 = &H2DE1
            intCounter4 = &H2E40

            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "00"
            Next intCounter3

            ' &H2E5B to &H2EBA is cleared in the same way, and it is not decoded anywhere in this
            ' module.
            intCounter2 = &H2E5B
            intCounter4 = &H2EBA

            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "00"
            Next intCounter3

            ' Time cues are 160 records of 9 bytes from &H4001, so the last record ends at &H4001
            ' + 1439 = &H45A0. A zero flags byte and zero zone bytes read back in Update_TimeCues
            ' as an inactive cue with no zones selected.
            intCounter2 = &H4001
            intCounter4 = &H45A0

            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "00"
            Next intCounter3

            ' &H4800 to &H491F is cleared in two blocks of 144 bytes. Neither block is decoded by
            ' any function in this module.
            intCounter2 = &H4800
            intCounter4 = &H488F
            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "00"
            Next intCounter3

            intCounter2 = &H4890
            intCounter4 = &H491F
            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "00"
            Next intCounter3

            ' &H3C10 to &H3C1F holds one scene count per zone. The value 09 gives each of the 16
            ' zones 9 scenes. Update_UserMemory keeps that value because it only caps counts above
            ' 20, and a count of 9 selects the 9-scene radio button.
            intCounter2 = &H3C10
            intCounter4 = &H3C1F
            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "09"
            Next intCounter3

            ' &H3C20 to &H3C2F is the first half of the 32-byte field that Update_UserMemory reads
            ' as the serial number. The second half of that field is &H3C30 to &H3C3F, which is
            ' also the start of the date field written next, so the date text shares those bytes.
            intCounter2 = &H3C20
            intCounter4 = &H3C2F
            For intCounter3 = intCounter2 To intCounter4
                .OfflineMemory(intProcessorAddress, intCounter3) = "20"
            Next intCounter3

            intCounter2 = &H3C30
            intCounter4 = &H3C3F

            ' The current date and time is turned into text in the current culture's format and
            ' padded with spaces to at least 32 characters. Only characters 0 to 31 are written,
            ' so a longer string is cut at 32 and a shorter one never makes Substring fail.
            tempTime = Now
            strTime = tempTime.ToString
            Do While strTime.Length < 32
                strTime = strTime & " "
            Loop

            For intCounter3 = 0 To 31
                ' Each character code goes to &H3C30 onward as two hex digits. Update_UserMemory
                ' reads this address as the date last updated.
                intTimeChar = Asc(strTime.Substring(intCounter3, 1))
                strTimeChar = (intTimeChar.ToString("X2"))
                .OfflineMemory(intProcessorAddress, intCounter2 + intCounter3) = strTimeChar
            Next intCounter3

            ' The four 32-byte fields at &H3CFF, &H3D1F, &H3D3F and &H3D5F are read by
            ' Update_UserMemory as the system, designer, company and project names. Each loop
            ' reads characters 0 to 31, so every string assigned to strMemBlockIn here must be at
            ' least 32 characters long.
            strMemBlockIn = "System 01                            "

            intCounter2 = &H3CFF
            For intCounter3 = 0 To 31
                .OfflineMemory(intProcessorAddress, intCounter3 + intCounter2) = Asc(strMemBlockIn.Substring(intCounter3, 1)).ToString("X2")
            Next intCounter3

            ' The designer, company and project fields all start as spaces. Update_UserMemory
            ' trims trailing spaces only from the system name, so these three fields read back as
            ' 32 spaces.
            strMemBlockIn = "                                            "

            intCounter2 = &H3D1F
            For intCounter3 = 0 To 31
                .OfflineMemory(intProcessorAddress, intCounter3 + intCounter2) = Asc(strMemBlockIn.Substring(intCounter3, 1)).ToString("X2")
            Next intCounter3

            strMemBlockIn = "                                            "

            intCounter2 = &H3D3F
            For intCounter3 = 0 To 31
                .OfflineMemory(intProcessorAddress, intCounter3 + intCounter2) = Asc(strMemBlockIn.Substring(intCounter3, 1)).ToString("X2")
            Next intCounter3

            strMemBlockIn = "                                            "

            intCounter2 = &H3D5F
            For intCounter3 = 0 To 31
                .OfflineMemory(intProcessorAddress, intCounter3 + intCounter2) = Asc(strMemBlockIn.Substring(intCounter3, 1)).ToString("X2")
            Next intCounter3

            ' Provision is made for the factory setting of zones, scenes, etc

        End With
    End Sub

    ''' <summary>
    ''' Rebuilds every named array for one processor from memory and then sets or clears the cache
    ''' flags together. BasicConfig runs first because NumberOfZonesInProcessor,
    ''' FirstChannelNumberOfZone and NumberOfControlChannels, which it sets, decide how many zones
    ''' get scene names and where channel names and light levels are read from. Each Update function
    ''' shown here ends with Return True, so a byte that is not valid hex throws out of this
    ''' function rather than turning bolGoodRead False.
    ''' </summary>
    Public Function Q57_Offline_Update_All(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean)
        ' This sub updates all the variables with the data in memory
        Dim Counter4 As Short
        Dim bolTemp1 As Boolean
        Dim bolGoodRead As Boolean

        ' The flag starts True and is only ever lowered, so a single failing step marks the whole
        ' read as bad while the remaining steps still run.
        bolGoodRead = True


        ' With bolFromFile True every step reads FileMemory. With False, each step uses its own
        ' source, which is OfflineMemory for most steps and ProcessorMemory for relay switch and
        ' zone mastering.
        bolTemp1 = Q57_Offline_Update_BasicConfig(intProcessorAddress, bolFromFile)
        If bolTemp1 = False Then bolGoodRead = False

        bolTemp1 = Q57_Offline_Update_RelaySwitch(intProcessorAddress, bolFromFile)
        If bolTemp1 = False Then bolGoodRead = False

        bolTemp1 = Q57_Offline_Update_ZoneMastering(intProcessorAddress, bolFromFile)
        If bolTemp1 = False Then bolGoodRead = False

        bolTemp1 = Q57_Offline_Update_Names_Zone(intProcessorAddress, bolFromFile)
        If bolTemp1 = False Then bolGoodRead = False

        ' Scene names are decoded for zones 1 up to the used-zone count that Update_BasicConfig
        ' just set. With the factory defaults that count is 1, so only zone 1's scene names are
        ' read.
        For Counter4 = 1 To DorlaTo.NumberOfZonesInProcessor(intProcessorAddress)
            bolTemp1 = Q57_Offline_Update_Names_Scene(intProcessorAddress, Counter4, bolFromFile)
            If bolTemp1 = False Then bolGoodRead = False
        Next

        bolTemp1 = Q57_Offline_Update_Names_Channel(intProcessorAddress, bolFromFile)
        If bolTemp1 = False Then bolGoodRead = False

        bolTemp1 = Q57_Offline_Update_LightFade_Light(intProcessorAddress, bolFromFile)
        If bolTemp1 = False Then bolGoodRead = False

        bolTemp1 = Q57_Offline_Update_LightFade_Fade(intProcessorAddress, bolFromFile)
        If bolTemp1 = False Then bolGoodRead = False

        bolTemp1 = Q57_Offline_Update_LightFade_LinkScene(intProcessorAddress, bolFromFile)
        If bolTemp1 = False Then bolGoodRead = False

        bolTemp1 = Q57_Offline_Update_TimeCues(intProcessorAddress, bolFromFile)
        If bolTemp1 = False Then bolGoodRead = False

        bolTemp1 = Q57_Offline_Update_UserMemory(intProcessorAddress, bolFromFile)
        If bolTemp1 = False Then bolGoodRead = False

        With DorlaTo
            ' On success these flags tell the Get functions that the arrays are current, so those
            ' functions return immediately instead of decoding again. On failure the same flags
            ' are cleared so the next Get call reloads. The relay switch, zone mastering and time
            ' cue flags are not set or cleared here.
            If bolGoodRead = True Then
                .bolBasicConfig(intProcessorAddress) = True

                .bolNames_ZoneNames(intProcessorAddress) = True
                For Counter4 = 1 To .NumberOfZonesInProcessor(intProcessorAddress)
                    .bolNames_SceneNames(intProcessorAddress, Counter4) = True
                Next Counter4

                .bolNames_ChannelNames(intProcessorAddress) = True

                .bolLightFade_Light(intProcessorAddress) = True
                .bolLightFade_Fade(intProcessorAddress) = True
                .bolLightFade_Link(intProcessorAddress) = True

                .bolUserMemory(intProcessorAddress) = True
            Else
                .bolBasicConfig(intProcessorAddress) = False

                .bolNames_ZoneNames(intProcessorAddress) = False
                For Counter4 = 1 To .NumberOfZonesInProcessor(intProcessorAddress)
                    .bolNames_SceneNames(intProcessorAddress, Counter4) = False
                Next Counter4

                .bolNames_ChannelNames(intProcessorAddress) = False

                .bolLightFade_Light(intProcessorAddress) = False
                .bolLightFade_Fade(intProcessorAddress) = False
                .bolLightFade_Link(intProcessorAddress) = False

                .bolUserMemory(intProcessorAddress) = False
            End If
        End With

        Return bolGoodRead
    End Function

' Basic Config ---------------------------------------------------------------

    Public Function Q57_Offline_Get_BasicConfig(ByVal intProcessorAddress As Integer) As Boolean
        Dim New_Name As Integer = 0
        Dim New_Zone As Integer = 0
        Dim New_Channel As Integer = 0

        Dim bolCancel As Boolean

        With DorlaTo
            ' When bolBasicConfig is already set, the function returns before the snapshot and the
            ' decode, so the arrays keep any edits made since they were last loaded.
            If .bolBasicConfig(intProcessorAddress) = True Then
                Return True     ' We already have the records for this processor
            Else
                ' A loop can be created here to cycle through each byte of the processor memory
                For cntCounter1 = 0 To &H5000
                    ' Copies bytes 0 to &H5000 (20480) of OfflineMemory into OfflineMemoryStore.
                    ' This is the same address range each Update function copies into its local
                    ' buffer.
                    .OfflineMemoryStore(intProcessorAddress, cntCounter1) = .OfflineMemory(intProcessorAddress, cntCounter1)
                Next cntCounter1

                Dim myString As String = Nothing
                Dim myString2 As String = Nothing
                bolCancel = False

            End If

            ' The flag is raised before decoding. Update_BasicConfig is called with bolFromFile
            ' False, so it decodes from OfflineMemory, the array just snapshotted.
            .bolBasicConfig(intProcessorAddress) = True
            Q57_Offline_Update_BasicConfig(intProcessorAddress, False)

            ' Update the Processor ID as no ID is stored in offline memory
            .ProcessorID(intProcessorAddress) = "0000000000000000"

        End With

        ' The function reports success on both paths, whether it returned early from the cache or
        ' decoded.
        Return True

    End Function

    ''' <summary>
    ''' Builds a 482-byte block covering addresses 0 to &amp;H1E1 from ProcessorMemory and
    ''' overwrites its switch mode, output patch and zone range parts from the named arrays. It then
    ''' passes addresses &amp;H0000 to &amp;H0111 (0 to 273) to Comms.WriteMemoryBlock. The byte
    ''' layout mirrors what Q57_Offline_Update_BasicConfig decodes, so the two functions must change
    ''' together.
    ''' </summary>
    Public Function Q57_Offline_Write_BasicConfig(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean
        ' This function writes the basic config to the processor
        Dim strMemoryData1(0 To 481) As String
        Dim strTemp1, strTemp2 As String
        Dim intTemp1 As Short
        Dim bolTemp1 As Boolean

        ' Used if working offline and just accessing the file memory
        If bolToFile = False Then
            ' With bolToFile False nothing is built or sent. Every path below this line therefore
            ' runs with bolToFile True.
            Return True
        End If

        With DorlaTo
            ' Copy the memory to this variable
            For intCounter1 = 0 To 481
                ' The block starts as a copy of ProcessorMemory so that bytes this function does
                ' not encode are sent unchanged.
                strMemoryData1(intCounter1) = .ProcessorMemory(intProcessorAddress, intCounter1)
            Next intCounter1

            ' Patch the switch mode data into the memory block
            For intCounter2 = 1 To 96
                ' FF marks a switch-mode channel, as Q57_Offline_Update_BasicConfig reads it.
                bolTemp1 = .SwitchModePatch(intProcessorAddress, intCounter2)
                If bolTemp1 = True Then
                    strTemp1 = "FF"
                Else
                    strTemp1 = "00"
                End If
                ' Channel n is stored at byte n - 1, so channel 1 is byte 0 and channel 96 is byte
                ' 95.
                strMemoryData1((intCounter2 - 1)) = strTemp1
            Next intCounter2

            ' Update the channel patching
            For intCounter2 = 1 To 144
                ' The array holds output numbers counting from 1, and memory holds them counting
                ' from 0, matching the + 1 in Update_BasicConfig. For example, output 5 for
                ' channel n is stored as 4 at byte 95 + n.
                intTemp1 = .OutputChannelPatch(intProcessorAddress, intCounter2) - 1
                strTemp1 = Format_IntToString(intTemp1, 2)
                strMemoryData1((intCounter2 + 95)) = strTemp1
            Next intCounter2

            ' Update the zone mastering starting channels
            For intCounter2 = 1 To 16
                ' Bytes 240 to 255 are always written as 00, whatever the arrays hold.
                strMemoryData1(intCounter2 + 239) = "00"
            Next intCounter2

            ' Clear the zone mastering chanels
            strMemoryData1(256) = "00"

            ' Update the channel range for each zone
            For intCounter2 = 1 To 16
                ' Zone n's first channel goes to byte 256 + n. Update_BasicConfig derives each
                ' zone's channel count from the difference between this byte and the next one: if
                ' zone 1 starts at 0 and zone 2 at 12, zone 1 gets twelve channels.
                intTemp1 = CType(.FirstChannelNumberOfZone(intProcessorAddress, intCounter2), Int16)
                strTemp1 = Format_IntToString(intTemp1, 2)
                strMemoryData1((intCounter2 + 256)) = strTemp1
            Next intCounter2


            ' Byte 273 closes zone 16's range: zone 16's start plus its channel count.
            strMemoryData1(273) = Format_IntToString(.FirstChannelNumberOfZone(intProcessorAddress, 16) + .NumberOfControlChannels(intProcessorAddress, 16), 2)


            ' Write the memory block
            bolTemp1 = False
            ' Start and end are given as four-digit hex addresses. &H0111 is byte 273, the last
            ' byte of the zone range table, so the bytes from 274 to 481 of the block are not
            ' sent.
            bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "0000", "0111", "Writing Basic Config to Processor", strMemoryData1, bolToFile)

            If bolToFile = False Then
                ' Write the page to EEPROM and verify it
                strTemp2 = SendString2(":000181017D" & vbCr, "", False, 750)
            Else
                ' Every call that reaches this point returns True here, because the early exit at
                ' the top leaves only bolToFile True.
                Return True
            End If


            If bolTemp1 = True Then
                ' Store the transfered data in memory
                If strTemp2 = "*" Then
                    ' Verify that the data was written to the processor memory correctly
                    DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                    For intCounter1 = 0 To 481
                        .ProcessorMemory(intProcessorAddress, intCounter1) = strMemoryData1(intCounter1)
                    Next intCounter1
                    Return True
                Else
                    DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                    Return False
                End If
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If


        End With

    End Function

    ''' <summary>
    ''' Decodes bytes 0 to 273 from FileMemory when bolFromFile is True, and from OfflineMemory
    ''' otherwise. It fills SwitchModePatch, the zone range arrays, OutputChannelPatch and
    ''' NumberOfZonesInProcessor, then copies each of them into its Backup_ array. Every byte is
    ''' parsed with Convert.ToInt16(value, 16), so text that is not hex throws, while a Nothing
    ''' entry parses as 0.
    ''' </summary>
    Public Function Q57_Offline_Update_BasicConfig(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        ' This sub updates the basic config variables with the data in memory
        Dim intTemp1, intTemp2, intTemp3 As Short
        Dim instrTemp1 As Integer = 0             'Used to count the number of zones that are used in a system
        ' The buffer is sized 0 To 20480 (&H5000) to hold the whole memory image copied below,
        ' even though only bytes 0 to 273 are decoded.
        Dim strMemoryData1(0 To 20480) As String

        With DorlaTo

            ' Copy the memory to this variable
            For intCounter1 = 0 To 20480
                If bolFromFile Then
                    strMemoryData1(intCounter1) = .FileMemory(intProcessorAddress, intCounter1)
                Else
                    strMemoryData1(intCounter1) = .OfflineMemory(intProcessorAddress, intCounter1)
                End If
            Next intCounter1

            ' Copy the channel switch mode into a named array
            For intCounter2 = 1 To 96    'Channel configurations
                intTemp1 = Convert.ToInt16(strMemoryData1((intCounter2 - 1)), 16)
                ' Only FF (255) marks a switch-mode channel; any other value, including 00, gives
                ' False. The Short is compared with the string "255" through VB's implicit
                ' conversion.
                If intTemp1 = "255" Then
                    .SwitchModePatch(intProcessorAddress, intCounter2) = True
                Else
                    .SwitchModePatch(intProcessorAddress, intCounter2) = False
                End If
            Next intCounter2

            ' Update the number of zones in the system
            For intCounter2 = 1 To 16
                ' Zone n runs from the value in byte 256 + n up to the value in byte 257 + n. Zone
                ' 16 uses byte 273 as its end, which Write_BasicConfig fills. With the defaults,
                ' byte 257 = 0 and byte 258 = 24 give zone 1 twenty-four channels.
                intTemp1 = Convert.ToInt16(strMemoryData1(256 + intCounter2), 16)
                intTemp2 = Convert.ToInt16(strMemoryData1(257 + intCounter2), 16)
                intTemp3 = (intTemp2 - intTemp1)
                .NumberOfControlChannels(intProcessorAddress, intCounter2) = intTemp3
                .FirstChannelNumberOfZone(intProcessorAddress, intCounter2) = intTemp1

                ' A zone is counted only when its width is positive. The result is therefore how
                ' many zones are used, not which zone numbers they have: zones 1 and 3 in use give
                ' a count of 2.
                If intTemp3 > 0 Then instrTemp1 += 1

            Next intCounter2

            ' Update the channel patching
            For intCounter2 = 1 To 144
                ' Channel n's output is the value in byte 95 + n plus one, so a stored 00 becomes
                ' output 1 and 17 hex becomes output 24.
                intTemp1 = Convert.ToInt16(strMemoryData1(95 + intCounter2), 16)
                .OutputChannelPatch(intProcessorAddress, intCounter2) = (intTemp1 + 1)
            Next intCounter2

            ' Update the number of zones in the system
            .NumberOfZonesInProcessor(intProcessorAddress) = instrTemp1

            ' Update the backup arrays
            Array.Copy(.NumberOfControlChannels, .Backup_NumberOfControlChannels, .NumberOfControlChannels.Length)
            ' Each Array.Copy takes the whole array for every processor address, not just this
            ' one. The backups are taken after decoding, so they hold the values just loaded.
            Array.Copy(.FirstChannelNumberOfZone, .Backup_FirstChannelNumberOfZone, .FirstChannelNumberOfZone.Length)
            Array.Copy(.NumberOfZonesInProcessor, .Backup_NumberOfZonesInProcessor, .NumberOfZonesInProcessor.Length)
            Array.Copy(.OutputChannelPatch, .Backup_OutputChannelPatch, .OutputChannelPatch.Length)
            Array.Copy(.SwitchModePatch, .Backup_SwitchModePatch, .SwitchModePatch.Length)

        End With

        ' Always True. A malformed byte surfaces as an exception from Convert.ToInt16 instead of a
        ' False result.
        Return True

    End Function

' Relay Switch ---------------------------------------------------------------

    Public Function Q57_Offline_Get_RelaySwitch(ByVal intProcessorAddress As Integer) As Boolean
        Dim New_Name As Integer = 0
        Dim New_Zone As Integer = 0
        Dim New_Channel As Integer = 0

        Dim bolCancel As Boolean

        With DorlaTo
            ' Returns at once when the relay data is already cached for this processor.
            If .bolRelaySwitch(intProcessorAddress) = True Then
                Return True     ' We already have the records for this processor
            Else
                ' A loop can be created here to cycle through each byte of the processor memory
                For cntCounter1 = 0 To &H5000
                    ' Unlike Get_BasicConfig, this snapshots ProcessorMemory into
                    ' ProcessorMemoryStore. Update_RelaySwitch called with False also reads
                    ' ProcessorMemory.
                    .ProcessorMemoryStore(intProcessorAddress, cntCounter1) = .ProcessorMemory(intProcessorAddress, cntCounter1)
                Next cntCounter1

                Dim myString As String = Nothing
                Dim myString2 As String = Nothing
                bolCancel = False

            End If

            .bolRelaySwitch(intProcessorAddress) = True
            Q57_Offline_Update_RelaySwitch(intProcessorAddress, False)
        End With

        Return True

    End Function

    ''' <summary>
    ''' Encodes RelaySwitchPatch into bytes 292 to 355 (291 + n) and RelaySwitchFunctions into bytes
    ''' 356 to 419 (355 + n) for relays 1 to 64, then passes &amp;H0124 to &amp;H01A3 to
    ''' Comms.WriteMemoryBlock. The values come from the .CurrentSystem row of the arrays, while
    ''' memory is copied for intProcessorAddress.
    ''' </summary>
    Public Function Q57_Offline_Write_RelaySwitch(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean
        ' This function writes the Relay Switch to the processor
        Dim strMemoryData1(0 To 481) As String
        Dim strTemp1, strTemp2 As String
        Dim intTemp1 As Short
        Dim bolTemp1 As Boolean

        ' Used if working offline and just accessing the file memory
        If bolToFile = False Then
            Return True
        End If

        With DorlaTo
            ' Copy the memory to this variable
            For intCounter1 = 0 To 481
                strMemoryData1(intCounter1) = .ProcessorMemory(intProcessorAddress, intCounter1)
            Next intCounter1

            For intCounter2 = 1 To 64
                ' Patch the realy ON/OFF time into the memory
                intTemp1 = .RelaySwitchPatch(.CurrentSystem, intCounter2)
                ' ToString("X2") gives one byte's worth of digits only for values 0 to 255; a
                ' larger value produces three digits, for example 256 becomes "100".
                strTemp1 = intTemp1.ToString("X2")
                strMemoryData1(291 + intCounter2) = strTemp1
                intTemp1 = .RelaySwitchFunctions(.CurrentSystem, intCounter2)
                strTemp1 = intTemp1.ToString("X2")
                strMemoryData1(355 + intCounter2) = strTemp1
            Next intCounter2

            ' Write the memory block
            bolTemp1 = False
            ' &H0124 to &H01A3 covers both 64-byte tables exactly and nothing else.
            bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "0124", "01A3", "Writing Relay Switch date to Processor", strMemoryData1, bolToFile)

            If bolToFile = False Then
                ' Write the page to EEPROM and verify it
                strTemp2 = SendString2(":000181017D" & vbCr, "", False, 750)
            Else
                Return True
            End If

            If bolTemp1 = True Then
                ' Store the transfered data in memory
                If strTemp2 = "*" Then
                    ' Verify that the data was written to the processor memory correctly
                    DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                    For intCounter1 = 0 To 481
                        .ProcessorMemory(intProcessorAddress, intCounter1) = strMemoryData1(intCounter1)
                    Next intCounter1
                    Return True
                Else
                    DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                    Return False
                End If
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If

        End With
    End Function

    ''' <summary>
    ''' Decodes 64 relay function bytes and 64 relay time bytes from FileMemory or ProcessorMemory
    ''' into the .CurrentSystem row of RelaySwitchFunctions and RelaySwitchPatch, then copies both
    ''' whole arrays to their backups. The offsets 355 + n and 291 + n match Write_RelaySwitch, so a
    ''' value written by one is read back by the other.
    ''' </summary>
    Public Function Q57_Offline_Update_RelaySwitch(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        ' This sub updates the relay switch variables with the data in memory
        Dim intTemp1 As Short = 0
        Dim Temp_Memory(0 To 20480) As String
        Dim UpdateRelayFunction, UpdateRelayPatch As String

        With DorlaTo
            ' Copy the memory to this variable
            For intCounter1 = 0 To 20480
                If bolFromFile Then
                    Temp_Memory(intCounter1) = .FileMemory(intProcessorAddress, intCounter1)
                Else
                    Temp_Memory(intCounter1) = .ProcessorMemory(intProcessorAddress, intCounter1)
                End If
            Next intCounter1

            For intCounter2 = 1 To 64
                ' copy the RelaySwitch functions into an array
                UpdateRelayFunction = Temp_Memory((355 + intCounter2))
                ' Hex text becomes a number, so "1E" gives 30. A Nothing entry gives 0.
                intTemp1 = Convert.ToInt16(UpdateRelayFunction, 16)
                .RelaySwitchFunctions(.CurrentSystem, intCounter2) = intTemp1
            Next intCounter2

            For intCounter2 = 1 To 64
                ' copy the RelaySwitch times into an array
                UpdateRelayPatch = Temp_Memory((291 + intCounter2))
                intTemp1 = Convert.ToInt16(UpdateRelayPatch, 16)
                .RelaySwitchPatch(.CurrentSystem, intCounter2) = intTemp1
            Next intCounter2

            'Update the backup arrays
            Array.Copy(.RelaySwitchFunctions, .Backup_RelaySwitchFunctions, .RelaySwitchFunctions.Length)
            Array.Copy(.RelaySwitchPatch, .Backup_RelaySwitchPatch, .RelaySwitchPatch.Length)
        End With

        Return True

    End Function

' Zone Mastering -------------------------------------------------------------

    Public Function Q57_Offline_Get_ZoneMastering(ByVal intProcessorAddress As Integer) As Boolean
        Dim New_Name As Integer = 0
        Dim New_Zone As Integer = 0
        Dim New_Channel As Integer = 0

        With DorlaTo
            ' Returns at once when the mastering flags are already cached for this processor.
            If .bolZoneMastering(intProcessorAddress) = True Then
                Return True     ' We already have the records for this processor
            Else
                ' A loop can be created here to cycle through each byte of the processor memory
                For cntCounter1 = 0 To &H5000
                    ' Snapshots ProcessorMemory before decoding. Update_ZoneMastering called with
                    ' False also reads ProcessorMemory.
                    .ProcessorMemoryStore(intProcessorAddress, cntCounter1) = .ProcessorMemory(intProcessorAddress, cntCounter1)
                Next cntCounter1
            End If
            .bolZoneMastering(intProcessorAddress) = True
            Q57_Offline_Update_ZoneMastering(intProcessorAddress, False)

        End With
        Return True
    End Function

    ''' <summary>
    ''' Each zone's 16 mastering flags become two bytes: flags 1 to 8 at 419 + 2n and flags 9 to 16
    ''' at 420 + 2n. Zone 1 uses bytes 421 and 422, and the whole table goes out as &amp;H01A5 to
    ''' &amp;H01C4. With bolToFile False nothing is written and True is returned.
    ''' </summary>
    Public Function Q57_Offline_Write_ZoneMastering(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean
        ' This function writes the Zone Mastering to the processor
        Dim strMemoryData1(0 To 481) As String
        Dim strTemp1, strTemp2 As String
        Dim intTemp1 As Short
        Dim bolTemp1 As Boolean
        Dim strTemp3, strTemp4 As String
        Dim intCounter2 As Short

        ' Used if working offline and just accessing the file memory
        If bolToFile = False Then
            Return True
        End If

        With DorlaTo
            ' Copy the memory to this variable
            For intCounter1 = 0 To 481
                strMemoryData1(intCounter1) = .ProcessorMemory(intProcessorAddress, intCounter1)
            Next intCounter1

            ' Each new flag is prepended to the string, so flag 1 ends up as the rightmost binary
            ' digit. If flags 1 and 3 are set and the rest are clear, strTemp3 is "00000101",
            ' Convert.ToInt16(strTemp3, 2) gives 5, and "05" is stored.
            For intCounter1 = 1 To 16
                strTemp3 = ""
                strTemp4 = ""
                ' One pass fills both bytes: flag intCounter2 goes into strTemp3 and flag
                ' intCounter2 + 8 into strTemp4. After eight passes each string holds exactly
                ' eight digits.
                For intCounter2 = 1 To 8
                    bolTemp1 = .ZoneMasteringPatch(intProcessorAddress, intCounter1, intCounter2)
                    If bolTemp1 = True Then
                        strTemp3 = "1" & strTemp3
                    Else
                        strTemp3 = "0" & strTemp3
                    End If

                    bolTemp1 = .ZoneMasteringPatch(intProcessorAddress, intCounter1, (intCounter2 + 8))
                    If bolTemp1 = True Then
                        strTemp4 = "1" & strTemp4
                    Else
                        strTemp4 = "0" & strTemp4
                    End If

                Next intCounter2

                ' Eight binary digits never exceed 255, so X2 always yields exactly two hex
                ' digits.
                intTemp1 = Convert.ToInt16(strTemp3, 2)
                strTemp1 = intTemp1.ToString("X2")
                strMemoryData1((419 + (intCounter1 * 2))) = strTemp1

                intTemp1 = Convert.ToInt16(strTemp4, 2)
                strTemp1 = intTemp1.ToString("X2")
                strMemoryData1((420 + (intCounter1 * 2))) = strTemp1

            Next intCounter1

            bolTemp1 = False
            bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "01A5", "01C4", "Writing Zone Mastering data to Processor", strMemoryData1, bolToFile)

            If bolToFile = False Then
                ' Write the page to EEPROM and verify it
                strTemp2 = SendString2(":000181017D" & vbCr, "", False, 750)
            Else
                Return True
            End If

            If bolTemp1 = True Then
                ' Store the transfered data in memory
                If strTemp2 = "*" Then
                    ' Verify that the data was written to the processor memory correctly
                    DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                    For intCounter1 = 0 To 481
                        .ProcessorMemory(intProcessorAddress, intCounter1) = strMemoryData1(intCounter1)
                    Next intCounter1
                    Return True
                Else
                    DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                    Return False
                End If
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If

        End With

    End Function

    ''' <summary>
    ''' Reverses Write_ZoneMastering. Each zone's two bytes become eight-digit binary strings, and
    ''' characters 7 down to 0 map to flags 1 to 8 from the first byte and flags 9 to 16 from the
    ''' second. It reads FileMemory when bolFromFile is True and ProcessorMemory otherwise, then
    ''' backs up the whole flag array.
    ''' </summary>
    Public Function Q57_Offline_Update_ZoneMastering(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        'Update the patching of the zone mastering channels
        Dim intTemp1 As Integer
        Dim strTemp1, strTemp2 As String
        Dim Temporary_Memory(0 To 20480) As String


        With DorlaTo
            ' Copy the memory to this variable
            For intCounter2 = 0 To 20480
                If bolFromFile Then
                    Temporary_Memory(intCounter2) = .FileMemory(intProcessorAddress, intCounter2)
                Else
                    Temporary_Memory(intCounter2) = .ProcessorMemory(intProcessorAddress, intCounter2)
                End If
            Next intCounter2

            ' Copy the zone mastering patch into a named array
            For intCounter1 = 1 To 16
                strTemp1 = Temporary_Memory((419 + (intCounter1 * 2)))
                intTemp1 = Convert.ToInt16(strTemp1, 16)
                ' PadLeft keeps the string at eight digits so the fixed Substring positions below
                ' always exist. For example, "05" gives "101", padded to "00000101", which sets
                ' flags 1 and 3.
                strTemp1 = (Convert.ToString(intTemp1, 2).PadLeft(8, "0"c))
                strTemp2 = Temporary_Memory((420 + (intCounter1 * 2)))
                intTemp1 = Convert.ToInt16(strTemp2, 16)
                strTemp2 = (Convert.ToString(intTemp1, 2).PadLeft(8, "0"c))

                ' Each position is tested separately for "1" and for "0". Since the string holds
                ' only those two characters, exactly one test of each pair assigns.
                If strTemp1.Substring(7, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 1) = True
                If strTemp1.Substring(7, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 1) = False
                If strTemp1.Substring(6, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 2) = True
                If strTemp1.Substring(6, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 2) = False
                If strTemp1.Substring(5, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 3) = True
                If strTemp1.Substring(5, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 3) = False
                If strTemp1.Substring(4, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 4) = True
                If strTemp1.Substring(4, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 4) = False
                If strTemp1.Substring(3, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 5) = True
                If strTemp1.Substring(3, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 5) = False
                If strTemp1.Substring(2, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 6) = True
                If strTemp1.Substring(2, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 6) = False
                If strTemp1.Substring(1, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 7) = True
                If strTemp1.Substring(1, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 7) = False
                If strTemp1.Substring(0, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 8) = True
                If strTemp1.Substring(0, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 8) = False

                ' The second byte maps the same way onto flags 9 to 16, with its rightmost digit
                ' as flag 9.
                If strTemp2.Substring(7, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 9) = True
                If strTemp2.Substring(7, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 9) = False
                If strTemp2.Substring(6, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 10) = True
                If strTemp2.Substring(6, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 10) = False
                If strTemp2.Substring(5, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 11) = True
                If strTemp2.Substring(5, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 11) = False
                If strTemp2.Substring(4, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 12) = True
                If strTemp2.Substring(4, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 12) = False
                If strTemp2.Substring(3, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 13) = True
                If strTemp2.Substring(3, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 13) = False
                If strTemp2.Substring(2, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 14) = True
                If strTemp2.Substring(2, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 14) = False
                If strTemp2.Substring(1, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 15) = True
                If strTemp2.Substring(1, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 15) = False
                If strTemp2.Substring(0, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 16) = True
                If strTemp2.Substring(0, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, intCounter1, 16) = False


            Next intCounter1

            'Update the backup arrays
            Array.Copy(.ZoneMasteringPatch, .Backup_ZoneMasteringPatch, .ZoneMasteringPatch.Length)

        End With

        Return True

    End Function

' Zone Naming ----------------------------------------------------------------

    Public Function Q57_Offline_Get_Names_Zone(ByVal intProcessorAddress As Short) As Boolean
        ' Returns at once when zone names are cached. Otherwise it snapshots ProcessorMemory, sets
        ' the flag and decodes with bolFromFile False, which makes Update_Names_Zone read
        ' OfflineMemory.
        If DorlaTo.bolNames_ZoneNames(intProcessorAddress) = True Then
            Return True
        Else
            ' We do not have the Zone names, so we will need to transfer them from the processor

            For cntCounter1 = 0 To &H5000
                DorlaTo.ProcessorMemoryStore(intProcessorAddress, cntCounter1) = DorlaTo.ProcessorMemory(intProcessorAddress, cntCounter1)
            Next cntCounter1

            Dim myString As String = Nothing
            Dim bolCancel As Boolean = False

            ' Set the flag so we read this file again if we need to
            DorlaTo.bolNames_ZoneNames(intProcessorAddress) = True
            Q57_Offline_Update_Names_Zone(intProcessorAddress, False)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Encodes SystemName and the 16 ZoneName strings into 15-byte records from &amp;H29A to
    ''' &amp;H398, then passes that range to Comms.WriteMemoryBlock. The system name takes the
    ''' record at &amp;H29A and zone n takes the record at &amp;H29A + 15n, so zone 1 sits at
    ''' &amp;H2A9, where Update_Names_Zone starts reading zone names.
    ''' </summary>
    Public Function Q57_Offline_Write_Names_Zone(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean
        ' This function writes the Zone Names to the processor
        Dim intTemp1, intTemp2, intTemp3 As Short
        ' The buffer is indexed by absolute address, so its upper bound must reach &H398 (920).
        Dim strMemoryData1(0 To 920) As String
        Dim strTemp1, strTemp2 As String
        Dim bolTemp1 As Boolean
        Dim intTemp4 As Short
        Dim cTemp1, cTemp2 As Char
        Dim intTemp7 As Short


        If bolToFile = False Then
            Return True
        End If

        With DorlaTo
            ' Only the name region is copied from ProcessorMemory. Bytes of a record beyond the
            ' new name's length keep their old values, and the length byte alone decides how many
            ' characters are read back.
            For intTemp4 = &H29A To &H398
                strMemoryData1(intTemp4) = .ProcessorMemory(intProcessorAddress, intTemp4)
            Next intTemp4


            ' Each record holds one length byte and 14 character bytes, so names must stay within
            ' 14 characters to fit their own record. The length goes first and each character
            ' follows as its Asc code.
            intTemp1 = .SystemName(intProcessorAddress).Length                      ' get the length of the string to be written, 
            strTemp1 = Format_IntToString(intTemp1, 2)
            strMemoryData1(&H29A) = strTemp1
            For intTemp2 = 1 To intTemp1                                            ' Cycle through character at a time
                cTemp1 = .SystemName(intProcessorAddress).Substring((intTemp2 - 1), 1)
                intTemp3 = Asc(cTemp1)
                strTemp1 = Format_IntToString(intTemp3, 2)
                strMemoryData1(&H29A + intTemp2) = strTemp1
            Next intTemp2

            For intTemp7 = 1 To 16
                intTemp1 = .ZoneName(intProcessorAddress, intTemp7).Length          ' get the length of the string to be written, 
                strTemp1 = Format_IntToString(intTemp1, 2)
                ' Zone 3's record starts at &H29A + 45 = &H2C7, which equals &H2A9 + 2 * 15 as
                ' computed by Update_Names_Zone.
                strMemoryData1(&H29A + (15 * intTemp7)) = strTemp1
                For intTemp2 = 1 To intTemp1                                        ' Cycle through character at a time
                    cTemp2 = .ZoneName(intProcessorAddress, intTemp7).Substring((intTemp2 - 1), 1)
                    intTemp3 = Asc(cTemp2)
                    strTemp1 = Format_IntToString(intTemp3, 2)
                    strMemoryData1(&H29A + (15 * intTemp7) + intTemp2) = strTemp1
                Next intTemp2
            Next intTemp7

            bolTemp1 = False
            ' &H029A to &H0398 spans the system record plus 16 zone records, 17 * 15 = 255 bytes.
            bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "029A", "0398", "Writing Zone Names to Processor", strMemoryData1, bolToFile)

            If bolToFile = False Then
                ' Write the memory block to EEPROM and verify it
                strTemp2 = SendString(":00010801F6" & vbCr, "", False)
            Else
                Return True
            End If

            If bolTemp1 = True Then
                ' Store the transfered data in memory
                If strTemp2 = vbCrLf & "->" Then
                    ' Verify that the data was written to the processor memory correctly
                    DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                    For intCounter1 = &H29A To &H398
                        DorlaTo.ProcessorMemory(intProcessorAddress, intCounter1) = strMemoryData1(intCounter1)
                    Next intCounter1
                    Return True
                Else
                    DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                    Return False
                End If
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If

        End With

    End Function

    ''' <summary>
    ''' Decodes the system name and the 16 zone names from FileMemory or OfflineMemory. Each record
    ''' is a hex length byte followed by that many hex character codes, which Chr turns back into
    ''' text. Both arrays are then copied whole into their backups.
    ''' </summary>
    Public Function Q57_Offline_Update_Names_Zone(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        ' This sub updates the zone name variables with the data in memory
        Dim intTemp1, intTemp2, intTemp3 As Integer
        Dim itemp1 As Object = Nothing
        Dim Name As Object = Nothing
        Dim strMemoryData1(0 To 20480) As String
        Dim strTemp1 As String
        Dim intCounter1, intCounter2 As Short
        Dim cTemp1 As String

        With DorlaTo

            ' Copy the memory to this variable
            For intCounter1 = 0 To 20480
                If bolFromFile Then
                    strMemoryData1(intCounter1) = .FileMemory(intProcessorAddress, intCounter1)
                Else
                    strMemoryData1(intCounter1) = .OfflineMemory(intProcessorAddress, intCounter1)
                End If
            Next intCounter1

            ' This is the system name record at &H29A. A length of 0 leaves Name as Nothing, which
            ' the default below replaces.
            intTemp1 = Convert.ToInt16(strMemoryData1(&H29A), 16)
            For intCounter2 = 1 To intTemp1
                strTemp1 = strMemoryData1((intCounter2 + &H29A))
                intTemp2 = Convert.ToInt16(strTemp1, 16)
                cTemp1 = Chr(intTemp2)
                Name = Name + cTemp1
            Next intCounter2

            ' The default is built from the processor address, so address 3 gives "System 03".
            If Name = Nothing Then Name = "System " & intProcessorAddress.ToString("D2")
            .SystemName(intProcessorAddress) = CType(Name, String)

            ' Update the zone names
            For intCounter1 = 0 To 15
                ' Zone record n, counted from 0 here, starts at &H2A9 + 15n. The last one, n = 15,
                ' starts at 681 + 225 = 906.
                intTemp3 = (&H2A9 + (intCounter1 * 15))         ' Updated for firmware version 01.05
                itemp1 = ""
                intTemp1 = Convert.ToInt16(strMemoryData1(intTemp3), 16)
                ' Reads from the first character byte up to length bytes later. A length of 0
                ' makes the loop empty, so the zone name stays as "".
                For intCounter2 = intTemp3 + 1 To (intTemp3 + intTemp1)
                    strTemp1 = strMemoryData1(intCounter2)
                    intTemp2 = Convert.ToInt16(strTemp1, 16)
                    cTemp1 = Chr(intTemp2)
                    itemp1 = itemp1 + cTemp1
                Next intCounter2

                ' A zero length leaves the zone name empty. There is no default name here.
                .ZoneName(intProcessorAddress, intCounter1 + 1) = CType(itemp1, String)

            Next intCounter1

            'Update the backup arrays
            Array.Copy(.SystemName, .Backup_SystemName, .SystemName.Length)
            ' Both copies take the whole array, covering every processor address.
            Array.Copy(.ZoneName, .Backup_ZoneName, .ZoneName.Length)

        End With

        Return True

    End Function

' Scene Naming ---------------------------------------------------------------

    Public Function Q57_Offline_Get_Names_Scene(ByVal intProcessorAddress As Int32, ByVal intZone As Int32) As Boolean
        ' The cache flag is kept per processor and per zone, so each zone's scene names load
        ' separately.
        If DorlaTo.bolNames_SceneNames(intProcessorAddress, intZone) = True Then
            Return True
        Else
            ' We do not have the Scene names, so we will need to transfer them from the processor

            For cntCounter1 = 0 To &H5000
                DorlaTo.ProcessorMemoryStore(intProcessorAddress, cntCounter1) = DorlaTo.ProcessorMemory(intProcessorAddress, cntCounter1)
            Next cntCounter1

            Dim myString As String = Nothing
            Dim bolCancel As Boolean = False


            ' Set the flag so we read this file again if we need to
            DorlaTo.bolNames_SceneNames(intProcessorAddress, intZone) = True
            ' Decodes only this zone. Update_All instead loops over zones 1 up to the used-zone
            ' count.
            Q57_Offline_Update_Names_Scene(intProcessorAddress, intZone, False)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Fills in missing scene names, encodes the 20 scene names of one zone into 15-byte records,
    ''' and passes only that zone's 300-byte slice of &amp;H399 to &amp;H1658 to
    ''' Comms.WriteMemoryBlock. A zone outside 1 to 16 returns False without writing anything.
    ''' </summary>
    Public Function Q57_Offline_Write_Names_Scene(ByVal intProcessorAddress As Int32, ByVal intZone As Short, ByVal bolToFile As Boolean) As Boolean
        ' This function writes the Scene Names to the processor
        Dim intTemp1, intTemp2, intTemp3 As Short
        ' The buffer is indexed by absolute address, up to &H1658 (5720).
        Dim strMemoryData1(0 To 5720) As String
        Dim strTemp1, strTemp2 As String
        Dim bolTemp1 As Boolean
        Dim intTemp4 As Short
        Dim cTemp1 As Char

        If bolToFile = False Then
            Return True
        End If

        With DorlaTo

            For intTemp4 = &H399 To &H1658
                strMemoryData1(intTemp4) = .ProcessorMemory(intProcessorAddress, intTemp4)
            Next intTemp4

            For intTemp2 = 1 To 20
                ' A scene with no name is given "S-" followed by its number, for example "S-7",
                ' and that default is stored back into SceneName, so the array changes even when
                ' nothing was edited.
                If .SceneName(intProcessorAddress, intZone, intTemp2) = Nothing Then
                    .SceneName(intProcessorAddress, intZone, intTemp2) = "S-" & intTemp2
                End If
                intTemp1 = .SceneName(intProcessorAddress, intZone, intTemp2).Length
                strTemp1 = Format_IntToString(intTemp1, 2)
                ' Scene s of zone z starts at 606 + 300z + 15s. Zone 1 scene 1 is at 921 = &H399,
                ' and zone 2 scene 1 is at 1221 = &H4C5, the start of the Z02 block below.
                strMemoryData1((606 + (300 * intZone) + (intTemp2 * 15))) = strTemp1
                For intCounter3 = 1 To intTemp1
                    cTemp1 = .SceneName(intProcessorAddress, intZone, intTemp2).Substring((intCounter3 - 1), 1)
                    intTemp3 = Asc(cTemp1)
                    strTemp1 = Format_IntToString(intTemp3, 2)
                    strMemoryData1((606 + (300 * intZone) + (intTemp2 * 15) + intCounter3)) = strTemp1
                Next intCounter3
            Next intTemp2

            bolTemp1 = False
            ' Each case sends &H399 + 300(z - 1) through the 299 bytes after it. This table must
            ' stay in step with the 606 + 300z offset above.
            Select Case intZone
                Case 1
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "0399", "04C4", "Writing Scene Names to Processor (Z01)", strMemoryData1, bolToFile)
                Case 2
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "04C5", "05F0", "Writing Scene Names to Processor (Z02)", strMemoryData1, bolToFile)
                Case 3
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "05F1", "071C", "Writing Scene Names to Processor (Z03)", strMemoryData1, bolToFile)
                Case 4
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "071D", "0848", "Writing Scene Names to Processor (Z04)", strMemoryData1, bolToFile)
                Case 5
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "0849", "0974", "Writing Scene Names to Processor (Z05)", strMemoryData1, bolToFile)
                Case 6
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "0975", "0AA0", "Writing Scene Names to Processor (Z06)", strMemoryData1, bolToFile)
                Case 7
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "0AA1", "0BCC", "Writing Scene Names to Processor (Z07)", strMemoryData1, bolToFile)
                Case 8
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "0BCD", "0CF8", "Writing Scene Names to Processor (Z08)", strMemoryData1, bolToFile)
                Case 9
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "0CF9", "0E24", "Writing Scene Names to Processor (Z09)", strMemoryData1, bolToFile)
                Case 10
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "0E25", "0F50", "Writing Scene Names to Processor (Z10)", strMemoryData1, bolToFile)
                Case 11
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "0F51", "107C", "Writing Scene Names to Processor (Z11)", strMemoryData1, bolToFile)
                Case 12
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "107D", "11A8", "Writing Scene Names to Processor (Z12)", strMemoryData1, bolToFile)
                Case 13
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "11A9", "12D4", "Writing Scene Names to Processor (Z13)", strMemoryData1, bolToFile)
                Case 14
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "12D5", "1400", "Writing Scene Names to Processor (Z14)", strMemoryData1, bolToFile)
                Case 15
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "1401", "152C", "Writing Scene Names to Processor (Z15)", strMemoryData1, bolToFile)
                Case 16
                    bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "152D", "1658", "Writing Scene Names to Processor (Z16)", strMemoryData1, bolToFile)
                Case Else
                    Return False
            End Select

            If bolToFile = False Then
                ' Write the memory block to EEPROM and verify it
                strTemp2 = SendString(":00010801F6" & vbCr, "", False)
            Else
                Return True
            End If

            If bolTemp1 = True Then
                ' Store the transfered data in memory
                If strTemp2 = vbCrLf & "->" Then
                    ' Verify that the data was written to the processor memory correctly
                    DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                    For intCounter1 = &H399 To &H1658
                        DorlaTo.ProcessorMemory(intProcessorAddress, intCounter1) = strMemoryData1(intCounter1)
                    Next intCounter1
                    Return True
                Else
                    DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                    Return False
                End If
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If


        End With

    End Function

    ''' <summary>
    ''' Decodes the 20 scene names of one zone from FileMemory or OfflineMemory into SceneName. Any
    ''' record whose length byte is 0 gets a name of the form "Scene - 01". The whole SceneName
    ''' array is then copied into its backup.
    ''' </summary>
    Public Function Q57_Offline_Update_Names_Scene(ByVal intProcessorAddress As Short, ByVal intZone As Short, ByVal bolFromFile As Boolean) As Boolean
        ' This sub updates the scene name variables with the data in memory
        Dim intTemp1, intTemp2, intTemp3 As Integer
        Dim strMemoryData1(0 To 20480) As String
        Dim strTemp1 As String
        Dim itemp1 As Object = Nothing
        Dim Name As Object = Nothing
        Dim cTemp1 As String

        With DorlaTo

            ' Copy the memory to this variable
            For intCounter1 = 0 To 20480
                If bolFromFile Then
                    strMemoryData1(intCounter1) = .FileMemory(intProcessorAddress, intCounter1)
                Else
                    strMemoryData1(intCounter1) = .OfflineMemory(intProcessorAddress, intCounter1)
                End If
            Next intCounter1


            ' Update the scene names
            For scenes As Short = 0 To 19
                ' &H26D is 621, so zone 1 scene index 0 starts at 921 = &H399. This is the same
                ' record Write_Names_Scene fills at 606 + 300 + 15.
                intTemp3 = &H26D + (300 * intZone) + (scenes * 15)      ' Updated for firmware Version 01.05
                itemp1 = Nothing
                ' A Nothing entry parses as 0, so an unset record also falls back to the default
                ' name.
                intTemp1 = Convert.ToInt16(strMemoryData1(intTemp3), 16)
                For intCounter2 = intTemp3 + 1 To (intTemp3 + intTemp1)
                    strTemp1 = strMemoryData1(intCounter2)
                    intTemp2 = Convert.ToInt16(strTemp1, 16)
                    cTemp1 = Chr(intTemp2)
                    itemp1 = itemp1 + cTemp1
                Next intCounter2

                ' itemp1 starts as Nothing and stays Nothing when the length is 0, so the default
                ' applies. Scene index 4 becomes "Scene - 05".
                If itemp1 = Nothing Then itemp1 = "Scene - " & (scenes + 1).ToString("D2")

                .SceneName(intProcessorAddress, intZone, (scenes + 1)) = CType(itemp1, String)

            Next scenes

            'Update the backup arrays
            Array.Copy(.SceneName, .Backup_SceneName, .SceneName.Length)

        End With

        Return True

    End Function

' Channel Naming -------------------------------------------------------------

    Public Function Q57_Offline_Get_Names_Channel(ByVal intProcessorAddress As Int32) As Boolean
        ' Returns at once when channel names are cached. Otherwise it snapshots ProcessorMemory
        ' and decodes from OfflineMemory through Update_Names_Channel.
        If DorlaTo.bolNames_ChannelNames(intProcessorAddress) = True Then
            Return True
        Else
            ' We do not have the Channel names, so we will need to transfer them from the processor

            For cntCounter1 = 0 To &H5000
                DorlaTo.ProcessorMemoryStore(intProcessorAddress, cntCounter1) = DorlaTo.ProcessorMemory(intProcessorAddress, cntCounter1)
            Next cntCounter1

            Dim myString As String = Nothing
            Dim bolCancel As Boolean = False


            ' Set the flag so we read this file again if we need to
            DorlaTo.bolNames_ChannelNames(intProcessorAddress) = True
            Q57_Offline_Update_Names_Channel(intProcessorAddress, False)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Packs the channel names of zones 1 to 16, NumberOfControlChannels names for each, into
    ''' consecutive 15-byte records from &amp;H1659, then passes the region to
    ''' Comms.WriteMemoryBlock. Any missing name becomes "Ch " plus its channel number within the
    ''' zone, and that default is stored back into ControlChannelName.
    ''' </summary>
    Public Function Q57_Offline_Write_Names_Channel(ByVal intProcessorAddress As Int32, ByVal bolToFile As Boolean) As Boolean
        ' This function writes the Channel Names to the processor
        Dim intTemp1, intTemp2, intTemp3 As Short
        Dim strMemoryData1(0 To 7161) As String
        Dim strTemp1, strTemp2 As String
        Dim bolTemp1 As Boolean
        Dim intTemp4 As Short
        Dim cTemp1 As Char
        Dim intTemp5, intTemp6 As Short

        If bolToFile = False Then
            Return True
        End If

        With DorlaTo

            For intTemp4 = &H1659 To &H1BF8
                strMemoryData1(intTemp4) = .ProcessorMemory(intProcessorAddress, intTemp4)
            Next intTemp4

            ' intTemp5 numbers records across zones, so zone 2's first channel follows zone 1's
            ' last. Update_Names_Channel places a zone's records by FirstChannelNumberOfZone
            ' instead; the two agree when zones start at channel 0 and follow each other. For
            ' example, with zone 1 holding 24 channels and zone 2 starting at 24, both put zone 2
            ' channel 1 at 5706 + 25 * 15 = 6081.
            intTemp5 = 1
            For intTemp2 = 1 To 16
                For intTemp6 = 1 To .NumberOfControlChannels(intProcessorAddress, intTemp2)
                    If .ControlChannelName(intProcessorAddress, intTemp2, intTemp6) = Nothing Then
                        .ControlChannelName(intProcessorAddress, intTemp2, intTemp6) = "Ch " & intTemp6
                    End If
                    intTemp1 = .ControlChannelName(intProcessorAddress, intTemp2, intTemp6).Length
                    strTemp1 = Format_IntToString(intTemp1, 2)
                    ' 5706 is &H1659 - 15, so record 1 starts at &H1659.
                    strMemoryData1(5706 + (intTemp5 * 15)) = strTemp1
                    For intTemp3 = 1 To intTemp1
                        cTemp1 = .ControlChannelName(intProcessorAddress, intTemp2, intTemp6).Substring((intTemp3 - 1), 1)
                        intTemp4 = Asc(cTemp1)
                        strTemp1 = Format_IntToString(intTemp4, 2)
                        strMemoryData1(5706 + (intTemp5 * 15) + intTemp3) = strTemp1
                    Next intTemp3
                    intTemp5 += 1
                Next intTemp6
            Next intTemp2

            bolTemp1 = False
            ' &H1659 to &H1BF8 is 1440 bytes, room for 96 records of 15.
            bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "1659", "1BF8", "Writing Control Channel Names to Processor", strMemoryData1, bolToFile)

            If bolToFile = False Then
                ' Write the memory block to EEPROM and verify it
                strTemp2 = SendString(":00010801F6" & vbCr, "", False)
            Else
                Return True
            End If

            If bolTemp1 = True Then
                ' Store the transfered data in memory
                If strTemp2 = vbCrLf & "->" Then
                    ' Verify that the data was written to the processor memory correctly
                    DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                    For intCounter1 = &H1659 To &H1BF8
                        DorlaTo.ProcessorMemory(intProcessorAddress, intCounter1) = strMemoryData1(intCounter1)
                    Next intCounter1
                    Return True
                Else
                    DorlaTo.CommsInfoText.Text = "Data Transfer, Data in processor may be corrupted"
                    Return False
                End If
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer, Data in processor may be corrupted"
                Return False
            End If


        End With

    End Function

    ''' <summary>
    ''' Resets all 96 names of every zone to defaults such as "Ch 01", then overwrites the first
    ''' NumberOfControlChannels names of each zone from the 15-byte records at 5706 + 15 * (first
    ''' channel + n). It reads FileMemory or OfflineMemory and depends on Update_BasicConfig having
    ''' already set FirstChannelNumberOfZone and NumberOfControlChannels.
    ''' </summary>
    Public Function Q57_Offline_Update_Names_Channel(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        ' This sub updates the channel name variables with the data in memory
        Dim intTemp1, intTemp2, intTemp3 As Integer
        Dim strMemoryData1(0 To 20480) As String
        Dim strTemp1 As String
        Dim itemp1 As Object = Nothing
        Dim Name As Object = Nothing
        Dim cTemp1 As String
        Dim Included_Channel As Short = 1

        With DorlaTo

            ' Copy the memory to this variable
            For intCounter1 = 0 To 20480
                If bolFromFile Then
                    strMemoryData1(intCounter1) = .FileMemory(intProcessorAddress, intCounter1)
                Else
                    strMemoryData1(intCounter1) = .OfflineMemory(intProcessorAddress, intCounter1)
                End If
            Next intCounter1

            ' Update the channel names
            For zones As Short = 1 To 16
                ' The defaults also cover channels beyond each zone's count, so those entries
                ' never keep names from an earlier load.
                For channels As Short = 1 To 96
                    .ControlChannelName(intProcessorAddress, zones, channels) = "Ch " & channels.ToString("D2")
                Next channels
                For channels As Short = 1 To .NumberOfControlChannels(intProcessorAddress, zones)
                    ' For a zone whose first channel is 24, channel 1's record is at 5706 + 360 +
                    ' 15 = 6081.
                    intTemp3 = (5706 + (.FirstChannelNumberOfZone(intProcessorAddress, zones) * 15)) + (channels * 15)
                    itemp1 = ""
                    intTemp1 = Convert.ToInt16(strMemoryData1(intTemp3), 16)
                    For intCounter2 = intTemp3 + 1 To (intTemp3 + intTemp1)
                        strTemp1 = strMemoryData1(intCounter2)
                        intTemp2 = Convert.ToInt16(strTemp1, 16)
                        cTemp1 = Chr(intTemp2)
                        itemp1 = itemp1 + cTemp1
                    Next intCounter2
                    ' A zero length byte replaces the default with an empty name.
                    .ControlChannelName(intProcessorAddress, zones, channels) = CType(itemp1, String)
                    Included_Channel += 1
                Next channels
            Next zones

            'Update the backup arrays
            Array.Copy(.ControlChannelName, .Backup_ControlChannelName, .ControlChannelName.Length)

        End With

        Return True

    End Function

' Light Levels ---------------------------------------------------------------

    Public Function Q57_Offline_Get_LightFade_Light(ByVal intProcessorAddress As Integer) As Boolean
        ' Returns at once when light levels are cached. Otherwise it snapshots ProcessorMemory and
        ' decodes from OfflineMemory.
        If DorlaTo.bolLightFade_Light(intProcessorAddress) = True Then
            Return True     ' We already have the records for this processor
        Else
            ' We do not have the light levels, so we will need to transfer them from the processor

            For cntCounter1 = 0 To &H5000
                DorlaTo.ProcessorMemoryStore(intProcessorAddress, cntCounter1) = DorlaTo.ProcessorMemory(intProcessorAddress, cntCounter1)
            Next cntCounter1

            Dim myString As String = Nothing
            Dim bolCancel As Boolean = False


            ' Set the flag so we read this file again if we need to
            DorlaTo.bolLightFade_Light(intProcessorAddress) = True
            Q57_Offline_Update_LightFade_Light(intProcessorAddress, False)

            Return True
        End If
    End Function

    ''' <summary>
    ''' Encodes LightLevels for 20 scenes into the 96-byte scene blocks from &amp;H2000 and passes
    ''' &amp;H2000 to &amp;H277F to Comms.WriteMemoryBlock. Inside a scene block, channel c of a
    ''' zone is placed at the zone's first channel + c - 1, so two zones only share bytes if their
    ''' channel ranges overlap.
    ''' </summary>
    Public Function Q57_Offline_Write_LightFade_Light(ByVal intProcessorAddress As Int32, ByVal bolToFile As Boolean) As Boolean
        ' This function writes the Light Levels to the Processor
        Dim intTemp1, intTemp3 As Short
        Dim strMemoryData1(0 To 10111) As String
        Dim strTemp1 As String
        Dim bolTemp1 As Boolean
        Dim Temp1, Temp2, Temp3 As Object

        If bolToFile = False Then
            Return True
        End If

        With DorlaTo

            For intCounter1 = &H2000 To &H277F
                strMemoryData1(intCounter1) = .ProcessorMemory(intProcessorAddress, intCounter1)
            Next intCounter1

            ' Scene n's block starts at &H2000 + (n - 1) * &H60. For example, scene 3 starts at
            ' &H2000 + &HC0 = &H20C0.
            For intCounter2 = 1 To 20
                ' Work out the start address of the current scene
                intTemp1 = &H2000 + ((intCounter2 - 1) * &H60)

                With DorlaTo
                    ' Loops over zones 1 up to the used-zone count that Update_BasicConfig set.
                    For intCounter3 = 1 To .NumberOfZonesInProcessor(intProcessorAddress)
                        intTemp3 = intTemp1 + (.FirstChannelNumberOfZone(intProcessorAddress, intCounter3))
                        For intCounter4 = 1 To .NumberOfControlChannels(intProcessorAddress, intCounter3)
                            Temp1 = (strMemoryData1(intTemp3 + intCounter4 - 1))
                            Temp2 = (.SliderLevels(intCounter4))
                            Temp3 = (.LightLevels(intProcessorAddress, intCounter3, intCounter4, intCounter2))
                            ' Levels must lie between 0 and 255 to give the two hex digits that
                            ' Update_LightFade_Light reads back as one byte.
                            strMemoryData1((intTemp3 + intCounter4 - 1)) = (.LightLevels(intProcessorAddress, intCounter3, intCounter4, intCounter2)).ToString("X2")
                        Next
                    Next
                End With
            Next intCounter2

            ' Write the memory block
            bolTemp1 = False
            ' &H277F is the last byte of scene 20: &H2000 + 20 * 96 - 1.
            bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "2000", "277F", "Writing Light Levels to Processor", strMemoryData1, bolToFile)

            If bolToFile = False Then
                ' Write the page to EEPROM and verify it
                strTemp1 = SendString(":00010201FC" & vbCr, "", False)
            Else
                Return True
            End If


            If bolTemp1 = True Then
                ' Store the transfered data in memory
                If strTemp1 = vbCrLf & "->" Then
                    ' Verify that the data was written to the processor memory correctly
                    DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                    For intCounter1 = &H1659 To &H1BF8
                        DorlaTo.ProcessorMemory(intProcessorAddress, intCounter1) = strMemoryData1(intCounter1)
                    Next intCounter1
                    Return True
                Else
                    DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                    Return False
                End If
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If

        End With

    End Function

    ''' <summary>
    ''' Decodes the levels of all 16 zones for scenes 1 to 20 from FileMemory or OfflineMemory into
    ''' LightLevels, using each zone's first channel and channel count from Update_BasicConfig, then
    ''' backs up the whole array.
    ''' </summary>
    Public Function Q57_Offline_Update_LightFade_Light(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        ' This sub updates the light level variables with the data in memory
        Dim strMemoryData1(0 To 20480) As String
        Dim intTemp1, intTemp2, intTemp3 As Short
        Dim strTemp1 As String

        With DorlaTo

            ' Copy the memory to this variable
            For intCounter = 0 To 20480
                If bolFromFile Then
                    strMemoryData1(intCounter) = .FileMemory(intProcessorAddress, intCounter)
                Else
                    strMemoryData1(intCounter) = .OfflineMemory(intProcessorAddress, intCounter)
                End If
            Next intCounter


            ' Update the lighting levels
            For scenes As Short = 1 To 20
                ' &H1FA0 + scene * &H60 equals &H2000 + (scene - 1) * &H60, so scene 1 starts at
                ' &H2000, as in Write_LightFade_Light.
                intTemp1 = &H1FA0 + (scenes * &H60)     ' MODIFIED
                For intCounter3 = 1 To 16
                    intTemp3 = intTemp1 + (.FirstChannelNumberOfZone(intProcessorAddress, intCounter3))
                    For intCounter4 = 1 To .NumberOfControlChannels(intProcessorAddress, intCounter3)
                        ' With the default zone 1 (first channel 0, 24 channels), scene 2 channel
                        ' 5 is read from &H2060 + 4 = &H2064. The defaults set that byte to 99,
                        ' giving level 153.
                        strTemp1 = (strMemoryData1(intTemp3 + intCounter4 - 1))
                        intTemp2 = Convert.ToInt16(strTemp1, 16)
                        .LightLevels(intProcessorAddress, intCounter3, intCounter4, scenes) = (intTemp2)
                    Next intCounter4
                Next intCounter3
            Next scenes

            'Update the backup arrays
            Array.Copy(.LightLevels, .Backup_LightLevels, .LightLevels.Length)

        End With

        Return True

    End Function

' Fade Rates -----------------------------------------------------------------

    Public Function Q57_Offline_Get_LightFade_Fade(ByVal intProcessorAddress As Integer) As Boolean
        ' Returns at once when fade rates are cached. Otherwise it snapshots ProcessorMemory and
        ' decodes from OfflineMemory.
        If DorlaTo.bolLightFade_Fade(intProcessorAddress) = True Then
            Return True     ' We already have the records for this processor
        Else
            ' We do not have the Fade Rates, so we will need to transfer them from the processor

            For cntCounter1 = 0 To &H5000
                DorlaTo.ProcessorMemoryStore(intProcessorAddress, cntCounter1) = DorlaTo.ProcessorMemory(intProcessorAddress, cntCounter1)
            Next cntCounter1

            Dim myString As String = Nothing
            Dim bolCancel As Boolean = False


            ' Set the flag so we read this file again if we need to
            DorlaTo.bolLightFade_Fade(intProcessorAddress) = True
            Q57_Offline_Update_LightFade_Fade(intProcessorAddress, False)

            Return True
        End If
    End Function

    ''' <summary>
    ''' Encodes FadeRates, 19 entries per zone for 16 zones, into two-byte entries from &amp;H2780
    ''' and passes &amp;H2780 to &amp;H29DF to Comms.WriteMemoryBlock.
    ''' </summary>
    Public Function Q57_Offline_Write_LightFade_Fade(ByVal intProcessorAddress As Int32, ByVal bolToFile As Boolean) As Boolean
        ' This function writes the Fade Rates to the Processor
        Dim intCounter1, intTemp1, intCounter2 As Short
        Dim strMemoryData1(0 To 10719) As String
        Dim intCounter3 As Short = 1
        Dim strTemp1 As String
        Dim bolTemp1 As Boolean
        Dim tempObject1 As Object

        If bolToFile = False Then
            Return True
        End If

        With DorlaTo

            For intCounter1 = &H2780 To &H29DF
                strMemoryData1(intCounter1) = .ProcessorMemory(intProcessorAddress, intCounter1)
            Next intCounter1

            For intCounter3 = 1 To 16
                ' Zone n's block starts at &H2780 + (n - 1) * 38. Zone 16 ends at &H2780 + 607 =
                ' &H29DF, which is why the buffer's upper bound is 10719.
                intTemp1 = &H2780 + ((intCounter3 - 1) * &H26)
                For intCounter2 = 1 To 19
                    ' X4 gives four hex digits, and the pair is stored low byte first. A rate of
                    ' 300 is "012C", so "2C" goes to the even address and "01" to the next one,
                    ' the order Update_LightFade_Fade reassembles.
                    strTemp1 = (.FadeRates(intProcessorAddress, intCounter3, intCounter2)).ToString("X4")
                    tempObject1 = intTemp1 + ((intCounter2 - 1) * 2)
                    strMemoryData1((tempObject1 + 1)) = ((strTemp1.Substring(0, 2)))
                    strMemoryData1((tempObject1)) = ((strTemp1.Substring(2, 2)))
                Next intCounter2
            Next intCounter3

            ' Write the memory block
            bolTemp1 = False
            ' The range covers all 16 zone blocks of 38 bytes, 608 bytes in all.
            bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "2780", "29DF", "Writing Fade Rates to Processor", strMemoryData1, bolToFile)

            If bolToFile = False Then
                ' Write the page to EEPROM and verify it
                strTemp1 = SendString(":00010201FC" & vbCr, "", False)
            Else
                Return True
            End If


            If bolTemp1 = True Then
                ' Store the transfered data in memory
                If strTemp1 = vbCrLf & "->" Then
                    ' Verify that the data was written to the processor memory correctly
                    DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                    For intCounter1 = &H1659 To &H1BF8
                        DorlaTo.ProcessorMemory(intProcessorAddress, intCounter1) = strMemoryData1(intCounter1)
                    Next intCounter1
                    Return True
                Else
                    DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                    Return False
                End If
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If

        End With

    End Function

    ''' <summary>
    ''' Rebuilds FadeRates for 16 zones and 19 entries each from FileMemory or OfflineMemory, then
    ''' backs up the whole array.
    ''' </summary>
    Public Function Q57_Offline_Update_LightFade_Fade(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        ' This sub updates the fade rate variables with the data in memory
        Dim intTemp1, intTemp2 As Short
        Dim strMemoryData1(0 To 20480) As String
        Dim strTemp1 As String


        Dim tempObject1 As Object
        Dim tempObject2 As Object
        Dim tempObject3 As Object
        Dim tempObject4 As Object
        Dim tempObject5 As Object
        Dim tempObject6 As Object
        Dim tempObject7 As Object
        Dim tempObject8 As Object

        With DorlaTo

            ' Copy the memory to this variable
            For intCounter1 = 0 To 20480
                If bolFromFile Then
                    strMemoryData1(intCounter1) = .FileMemory(intProcessorAddress, intCounter1)
                Else
                    strMemoryData1(intCounter1) = .OfflineMemory(intProcessorAddress, intCounter1)
                End If
            Next intCounter1

            ' Update the fade rates
            With DorlaTo
                For intCounter2 = 1 To 16
                    ' &H275A + n * &H26 equals &H2780 + (n - 1) * &H26, the zone block start used
                    ' by Write_LightFade_Fade.
                    intTemp1 = &H275A + (intCounter2 * &H26) ' MODIFIED
                    For intCounter3 = 1 To 19
                        strTemp1 = strMemoryData1(intTemp1 + ((intCounter3 - 1) * 2))
                        ' The byte at the odd address is placed in front to rebuild big-endian hex
                        ' text: "2C" then "01" gives "012C" = 300. Convert.ToInt16 reads
                        ' four-digit hex above 7FFF as negative, so "FFFF" yields -1.
                        strTemp1 = strMemoryData1(1 + intTemp1 + ((intCounter3 - 1) * 2)) & strTemp1
                        intTemp2 = Convert.ToInt16(strTemp1, 16)
                        .FadeRates(intProcessorAddress, intCounter2, intCounter3) = intTemp2
                    Next intCounter3
                Next intCounter2

                tempObject1 = .OfflineMemory(intProcessorAddress, &H2780)
                tempObject2 = .OfflineMemory(intProcessorAddress, &H2780 + &H1)
                tempObject3 = .OfflineMemory(intProcessorAddress, &H2780 + &H2)
                tempObject4 = .OfflineMemory(intProcessorAddress, &H2780 + &H3)
                tempObject5 = .OfflineMemory(intProcessorAddress, &H2780 + &H4)
                tempObject6 = .OfflineMemory(intProcessorAddress, &H2780 + &H5)
                tempObject7 = .OfflineMemory(intProcessorAddress, &H2780 + &H6)
                tempObject8 = .OfflineMemory(intProcessorAddress, &H2780 + &H7)
            End With

            'Update the backup arrays
            Array.Copy(.FadeRates, .Backup_FadeRates, .FadeRates.Length)

        End With

        Return True

    End Function

' Scene Link -----------------------------------------------------------------

    Public Function Q57_Offline_Get_LightFade_LinkScene(ByVal intProcessorAddress As Integer) As Boolean
        ' Returns at once when scene links are cached. Otherwise it snapshots ProcessorMemory and
        ' decodes from OfflineMemory.
        If DorlaTo.bolLightFade_Link(intProcessorAddress) = True Then
            Return True     ' We already have the records for this processor
        Else
            ' We do not have the Scene Links, so we will need to transfer them from the processor

            For cntCounter1 = 0 To &H5000
                DorlaTo.ProcessorMemoryStore(intProcessorAddress, cntCounter1) = DorlaTo.ProcessorMemory(intProcessorAddress, cntCounter1)
            Next cntCounter1

            Dim myString As String = Nothing
            Dim bolCancel As Boolean = False


            ' Set the flag so we read this file again if we need to
            DorlaTo.bolLightFade_Link(intProcessorAddress) = True
            Q57_Offline_Update_LightFade_LinkScene(intProcessorAddress, False)

            Return True
        End If
    End Function

    ''' <summary>
    ''' Encodes SceneLinkScene as one byte per scene from &amp;H29E0 (19 bytes per zone) and
    ''' SceneLinkDelay as low-byte-first pairs from &amp;H2B10 (38 bytes per zone). It then passes
    ''' &amp;H29E0 to &amp;H2D6F, which covers both tables, to Comms.WriteMemoryBlock.
    ''' </summary>
    Public Function Q57_Offline_Write_LightFade_LinkScene(ByVal intProcessorAddress As Int32, ByVal bolToFile As Boolean) As Boolean
        ' This function writes the Scene Links to the Processor
        Dim intCounter1, intCounter2 As Short
        Dim strMemoryData1(0 To 11631) As String
        Dim intCounter3 As Short = 1
        Dim strTemp1 As String
        Dim bolTemp1 As Boolean
        Dim intCounter4, intCounter5 As Integer
        Dim strTemp2 As String
        Dim intCounter6 As Short
        Dim tempObject1 As Object
        Dim strTemp3 As String


        If bolToFile = False Then
            Return True
        End If

        With DorlaTo

            For intCounter1 = &H29E0 To &H2D6F
                strMemoryData1(intCounter1) = .ProcessorMemory(intProcessorAddress, intCounter1)
            Next intCounter1

            For intCounter3 = 1 To 16
                ' Zone n's link bytes start at &H29E0 + (n - 1) * 19. Zone 2 scene 1 goes to
                ' &H29F3.
                intCounter4 = &H29E0 + ((intCounter3 - 1) * &H13)
                For intCounter2 = 1 To 19
                    intCounter5 = intCounter4 + (intCounter2 - 1)
                    strTemp2 = (.SceneLinkScene(intProcessorAddress, intCounter3, intCounter2)).ToString("X2")
                    strMemoryData1(intCounter5) = strTemp2
                Next intCounter2
            Next intCounter3

            For intCounter3 = 1 To 16
                ' Zone n's delay pairs start at &H2B10 + (n - 1) * 38. Zone 16 ends at &H2D6F, the
                ' end of the range sent below.
                intCounter6 = &H2B10 + ((intCounter3 - 1) * &H26)
                For intCounter2 = 1 To 19
                    tempObject1 = (((intCounter6 + ((intCounter2 - 1) * 2))))
                    ' This uses the same byte order as fade rates: a delay of 258 is "0102", so
                    ' "02" goes to the even address and "01" after it.
                    strTemp3 = (.SceneLinkDelay(intProcessorAddress, intCounter3, intCounter2)).ToString("X4")
                    strMemoryData1(tempObject1 + 1) = strTemp3.Substring(0, 2)
                    strMemoryData1(tempObject1) = strTemp3.Substring(2, 2)
                Next intCounter2
            Next intCounter3

            ' Write the memory block
            bolTemp1 = False
            bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "29E0", "2D6F", "Writing Scene Links to Processor", strMemoryData1, bolToFile)

            If bolToFile = False Then
                ' Write the page to EEPROM and verify it
                strTemp1 = SendString(":00010201FC" & vbCr, "", False)
            Else
                Return True
            End If


            If bolTemp1 = True Then
                ' Store the transfered data in memory
                If strTemp1 = vbCrLf & "->" Then
                    ' Verify that the data was written to the processor memory correctly
                    DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                    For intCounter1 = &H29E0 To &H2D6F
                        DorlaTo.ProcessorMemory(intProcessorAddress, intCounter1) = strMemoryData1(intCounter1)
                    Next intCounter1
                    Return True
                Else
                    DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                    Return False
                End If
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If

        End With

    End Function

    ''' <summary>
    ''' Decodes scene delays and scene links for 16 zones and 19 scenes from FileMemory or
    ''' OfflineMemory, then backs up both arrays whole.
    ''' </summary>
    Public Function Q57_Offline_Update_LightFade_LinkScene(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        ' This sub updates the scene link variables with the data in memory
        Dim strMemoryData1(0 To 20480) As String
        Dim intTemp4, intTemp5 As Integer
        Dim intTemp6 As Short
        Dim strTemp1 As String
        Dim cTemp1 As String

        With DorlaTo

            ' Copy the memory to this variable
            For intCounter = 0 To 20480
                If bolFromFile Then
                    strMemoryData1(intCounter) = .FileMemory(intProcessorAddress, intCounter)
                Else
                    strMemoryData1(intCounter) = .OfflineMemory(intProcessorAddress, intCounter)
                End If
            Next intCounter

            ' Update the scene links and scene delays
            For zones As Short = 1 To 16
                ' 10986 is &H2B10 - 38 and 10701 is &H29E0 - 19, so zone 1 starts exactly at the
                ' table bases that Write_LightFade_LinkScene uses.
                intTemp4 = (10986 + (zones * &H26))                            ' MODIFIED
                intTemp5 = (10701 + (zones * &H13))                            ' MODIFIED
                For scenes As Short = 1 To 19
                    cTemp1 = strMemoryData1(intTemp4 + ((scenes - 1) * 2))
                    ' The odd-address byte is placed in front, as for fade rates, before the text
                    ' is parsed as four hex digits.
                    cTemp1 = strMemoryData1(1 + intTemp4 + ((scenes - 1) * 2)) & cTemp1
                    intTemp6 = Convert.ToInt16(cTemp1, 16)
                    .SceneLinkDelay(intProcessorAddress, zones, scenes) = (intTemp6)
                    cTemp1 = strMemoryData1(intTemp5 + (scenes - 1))
                    ' The link byte is parsed from hex, so "0A" gives 10, and the number passes
                    ' through a string variable before being stored.
                    strTemp1 = Convert.ToInt16(cTemp1, 16)
                    .SceneLinkScene(intProcessorAddress, zones, scenes) = (strTemp1)
                Next scenes
            Next zones

            'Update the backup arrays
            Array.Copy(.SceneLinkDelay, .Backup_SceneLinkDelay, .SceneLinkDelay.Length)
            Array.Copy(.SceneLinkScene, .Backup_SceneLinkScene, .SceneLinkScene.Length)

        End With

        Return True

    End Function

' Minor Config ---------------------------------------------------------------

    Public Function Q57_Offline_Get_MinorConfig(ByVal intProcessorAddress As Integer) As Boolean
        ' Returns at once when the flag is set. Otherwise it snapshots ProcessorMemory, sets
        ' bolMinorConfig and shows a message with code 102; nothing is decoded into arrays.
        If DorlaTo.bolMinorConfig(intProcessorAddress) = True Then
            Return True     ' We already have the records for this processor
        Else
            ' A loop can be created here to cycle through each byte of the processor memory
            For cntCounter1 = 0 To &H5000
                DorlaTo.ProcessorMemoryStore(intProcessorAddress, cntCounter1) = DorlaTo.ProcessorMemory(intProcessorAddress, cntCounter1)
            Next cntCounter1

            Dim myString As String = Nothing
            Dim bolCancel As Boolean = False

            ' Set the flag so we read this file again if we need to
            DorlaTo.bolMinorConfig(intProcessorAddress) = True
            MessageBox.Show("Warning Error code 102")

            Return True
        End If
    End Function

' Zone Linking ---------------------------------------------------------------

    Public Function Q57_Offline_Get_ZoneLinking(ByVal intProcessorAddress As Integer) As Boolean
        ' Returns at once when bolZoneLink is set. Otherwise it snapshots ProcessorMemory, sets
        ' the flag, shows a message with code 103, and then parses bytes of ProcessorMemory into
        ' local variables.
        If DorlaTo.bolZoneLink(intProcessorAddress) = True Then
            Return True     ' We already have the records for this processor
        Else
            ' A loop can be created here to cycle through each byte of the processor memory
            For cntCounter1 = 0 To &H5000
                DorlaTo.ProcessorMemoryStore(intProcessorAddress, cntCounter1) = DorlaTo.ProcessorMemory(intProcessorAddress, cntCounter1)
            Next cntCounter1

            Dim myString As String = Nothing
            Dim bolCancel As Boolean = False

            ' Set the flag so we read this file again if we need to
            DorlaTo.bolZoneLink(intProcessorAddress) = True
            MessageBox.Show("Warning Error code 103")

            Dim GLOBAL_Quantity, GLOBAL_Level, GLOBAL_Fade, GLOBAL_Link, GLOBAL_Room, GLOBAL_Time, GLOBAL_Input1, GLOBAL_Inhibit As Short
            Dim GLOBAL_Room_A, GLOBAL_Room_B, GLOBAL_Room_C, GLOBAL_Room_D As Short
            Dim INPUT_Quantity, INPUT_Level, INPUT_Fade, INPUT_Link, INPUT_Room, INPUT_Time, INPUT_Input1, INPUT_Inhibit As Short


            ' Four room bytes come from &H2DB4 to &H2DB7. The byte at &H2DB8 is skipped before the
            ' global block starts.
            GLOBAL_Room_A = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DB4), 16)
            GLOBAL_Room_B = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DB5), 16)
            GLOBAL_Room_C = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DB6), 16)
            GLOBAL_Room_D = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DB7), 16)

            ' The global block runs from &H2DB9 to &H2DC0 and the input block from &H2DC1 to
            ' &H2DC8, one byte per value, each parsed as hex.
            GLOBAL_Quantity = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DB9), 16)
            GLOBAL_Level = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DBA), 16)
            GLOBAL_Fade = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DBB), 16)
            GLOBAL_Link = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DBC), 16)
            GLOBAL_Room = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DBD), 16)
            GLOBAL_Time = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DBE), 16)
            GLOBAL_Input1 = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DBF), 16)
            GLOBAL_Inhibit = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DC0), 16)

            INPUT_Quantity = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DC1), 16)
            INPUT_Level = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DC2), 16)
            INPUT_Fade = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DC3), 16)
            INPUT_Link = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DC4), 16)
            INPUT_Room = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DC5), 16)
            INPUT_Time = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DC6), 16)
            INPUT_Input1 = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DC7), 16)
            INPUT_Inhibit = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, &H2DC8), 16)


            Return True
        End If
    End Function

' Current Light Levels -------------------------------------------------------

    Public Function Q57_Offline_Get_CurrentLightLevels(ByVal intProcessorAddress As Short, ByVal intZone As Short) As Boolean
        ' This sub gets the current light levels from the processor
        ' Only call this sub if you have changed the scene for a zone since there is heaps of traffic
        ' generated on the RS-485 when it is running.

        ' We do not have the current light levels, so we will need to transfer them from the processor
        If DorlaTo.bolCurrentLightLevels(intProcessorAddress) = True Then
            ' Returns at once when bolCurrentLightLevels is set for this processor.
            Return True
        Else
            For intCounter1 = 0 To &H5000
                DorlaTo.ProcessorMemoryStore(intProcessorAddress, intCounter1) = DorlaTo.ProcessorMemory(intProcessorAddress, intCounter1)
            Next intCounter1

            Dim myString As String = Nothing
            Dim bolCancel As Boolean = False

            ' Set the flag so we read this file again if we need to
            DorlaTo.bolUpdate_CurrentLightLevels(intProcessorAddress) = True

            Dim intTemp1, intCounter2, intTemp3 As Short
            With DorlaTo
                ' Copies the stored levels of the zone's current scene into CurrentLightLevels for
                ' channels 1 to the zone's channel count. No data is exchanged with the processor
                ' in this function.
                intTemp1 = .CurrentScene(intProcessorAddress, intZone)
                For intCounter2 = 1 To .NumberOfControlChannels(intProcessorAddress, intZone)
                    intTemp3 = .LightLevels(intProcessorAddress, intZone, intCounter2, intTemp1)
                    .CurrentLightLevels(intProcessorAddress, intZone, intCounter2) = intTemp3
                Next intCounter2
            End With

            Return True
        End If

    End Function

    ''' <summary>
    ''' Has no effect and always returns True.
    ''' </summary>
    Public Function Q57_Offline_Write_CurrentLightLevels(ByVal intProcessorAddress As Int32, ByVal intZone As Short) As Boolean
        ' This function writes the Current Light Levels to the Processor
        ' it should only be used where a zone is in external control mode
        ' do not insert code here unless you are absolutely sure
        Return True
    End Function

' Time Cues ------------------------------------------------------------------

    Public Function Q57_Offline_Get_TimeCues(ByVal intProcessorAddress As Integer) As Boolean
        ' Returns at once when time cues are cached. Otherwise it snapshots ProcessorMemory and
        ' decodes from OfflineMemory through Update_TimeCues.
        If DorlaTo.bolTimeCues(intProcessorAddress) = True Then
            Return True     ' We already have the records for this processor
        Else
            ' We do not have the Time Cues, so we will need to transfer them from the processor

            For cntCounter1 = 0 To &H5000
                DorlaTo.ProcessorMemoryStore(intProcessorAddress, cntCounter1) = DorlaTo.ProcessorMemory(intProcessorAddress, cntCounter1)
            Next cntCounter1

            Dim myString As String = Nothing
            Dim bolCancel As Boolean = False

            ' Set the flag so we read this file again if we need to
            DorlaTo.bolTimeCues(intProcessorAddress) = True
            Q57_Offline_Update_TimeCues(intProcessorAddress, False)

            Return True
        End If
    End Function

    ''' <summary>
    ''' Writes the 160 cues to the file as Q57_XX.Q57_Write_TimeCues does, in the records that
    ''' Q57_Offline_Update_TimeCues reads. With bolToFile False nothing is written and True is returned.
    ''' </summary>
    Public Function Q57_Offline_Write_TimeCues(ByVal intProcessorAddress, ByVal bolToFile) As Boolean

        ' This function writes the Time Cues to the processor

        ' Used if working offline and just accessing the file memory
        If bolToFile = False Then
            Return True
        End If

        Return Q57_Write_TimeCues(intProcessorAddress, bolToFile)

    End Function

    ''' <summary>
    ''' Decodes 160 nine-byte time cue records from FileMemory or OfflineMemory into the TimeClock_
    ''' arrays for this processor, then copies each array to its backup. In each record, byte 0
    ''' holds flags, bytes 1 and 2 hold the zone mask with byte 2 as the high half, and bytes 3 to 8
    ''' hold day, date day, month, hour, minute and scene.
    ''' </summary>
    Public Function Q57_Offline_Update_TimeCues(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        ' This sub updates the time cue variables with the data in memory
        Dim intTemp1 As Integer
        Dim strMemoryData1(0 To 20480) As String
        Dim itemp1 As Object = Nothing
        Dim Name As Object = Nothing

        Dim cntCounter1, cntCounter2, cntCounter4 As Short
        Dim strMemoryBlock As String = Nothing
        Dim strTemp1, strTemp2 As String
        With DorlaTo

            ' Copy the memory to this variable
            For cntCounter1 = 0 To &H5000
                If bolFromFile Then
                    strMemoryData1(cntCounter1) = .FileMemory(intProcessorAddress, cntCounter1)
                Else
                    strMemoryData1(cntCounter1) = .OfflineMemory(intProcessorAddress, cntCounter1)
                End If
            Next cntCounter1

            ' Copy the Time_Cue_Struc into a named array. This makes it easier to deal with.
            cntCounter4 = intProcessorAddress
            ' cntCounter4 is the processor address used as the first index of every TimeClock_
            ' array below.
            For cntCounter2 = 1 To 160
                ' Cue n starts at &H4001 + (n - 1) * 9. Cue 1 is at &H4001 and cue 160 at &H4598,
                ' ending at &H45A0.
                intTemp1 = System.Convert.ToInt64("4001", 16) - 9 + (cntCounter2 * 9)

                ' The flags byte becomes binary text, which the loop below pads to eight digits so
                ' that positions 4 to 7 always exist.
                strTemp1 = (Convert.ToString((Convert.ToInt16(strMemoryData1(intTemp1), 16)), 2))
                Do While strTemp1.Length < 8
                    strTemp1 = "0" & strTemp1
                Loop
                ' The rightmost digit is bit 0. Flags "05" become "00000101", which sets Active
                ' and SunSet and clears SunRise and BeforeNotAfter. Bits 4 to 7 are not decoded.
                If strTemp1.Substring(7, 1) = "1" Then .TimeClock_Active(cntCounter4, cntCounter2) = True Else .TimeClock_Active(cntCounter4, cntCounter2) = False
                If strTemp1.Substring(6, 1) = "1" Then .TimeClock_SunRise(cntCounter4, cntCounter2) = True Else .TimeClock_SunRise(cntCounter4, cntCounter2) = False
                If strTemp1.Substring(5, 1) = "1" Then .TimeClock_SunSet(cntCounter4, cntCounter2) = True Else .TimeClock_SunSet(cntCounter4, cntCounter2) = False
                If strTemp1.Substring(4, 1) = "1" Then .TimeClock_BeforeNotAfter(cntCounter4, cntCounter2) = True Else .TimeClock_BeforeNotAfter(cntCounter4, cntCounter2) = False

                ' Byte 2 is placed before byte 1, so the mask is read with byte 2 as its high
                ' half.
                strTemp1 = strMemoryData1(intTemp1 + 2) & strMemoryData1(intTemp1 + 1)

                ' Two missing bytes join to "", so a leading 0 reads them as 0 like any missing byte.
                strTemp2 = (Convert.ToString(Convert.ToInt64("0" & strTemp1, 16), 2))

                ' Padding to 16 digits lets the zone loop index all 16 positions from the right.
                Do While strTemp2.Length < 16
                    strTemp2 = "0" & strTemp2
                Loop
                ' Bit k of the mask, counted from the right, selects zone k + 1. Bytes "03" and
                ' "80" give "8003", which has bits 0, 1 and 15 set, so zones 1, 2 and 16. The
                ' character is compared with the number 1 through VB's implicit conversion.
                For intCounter3 As Short = 0 To 15
                    If (strTemp2.Substring(15 - intCounter3, 1)) = 1 Then
                        .TimeClock_Zone(cntCounter4, cntCounter2, intCounter3 + 1) = True
                    Else
                        .TimeClock_Zone(cntCounter4, cntCounter2, intCounter3 + 1) = False
                    End If
                Next intCounter3

                strTemp1 = strMemoryData1(intTemp1 + 3)
                .TimeClock_Day(cntCounter4, cntCounter2) = Convert.ToInt16(strTemp1, 16)

                strTemp1 = strMemoryData1(intTemp1 + 4)
                ' Each remaining field is one hex byte copied as a number; for example, a minute
                ' byte of "1E" gives 30.
                .TimeClock_Date_Day(cntCounter4, cntCounter2) = CType(Convert.ToInt64(strTemp1, 16), Int16)

                strTemp1 = strMemoryData1(intTemp1 + 5)
                .TimeClock_Date_Month(cntCounter4, cntCounter2) = CType(Convert.ToInt64(strTemp1, 16), Int16)

                strTemp1 = strMemoryData1(intTemp1 + 6)
                .TimeClock_Time_Hour(cntCounter4, cntCounter2) = CType(Convert.ToInt64(strTemp1, 16), Int16)

                strTemp1 = strMemoryData1(intTemp1 + 7)
                .TimeClock_Time_Min(cntCounter4, cntCounter2) = CType(Convert.ToInt64(strTemp1, 16), Int16)

                strTemp1 = strMemoryData1(intTemp1 + 8)
                .TimeClock_Scene(cntCounter4, cntCounter2) = CType(Convert.ToInt64(strTemp1, 16), Int16)

            Next cntCounter2

            'Update the backup arrays
            Array.Copy(.TimeClock_Active, .Backup_TimeClock_Active, .TimeClock_Active.Length)
            ' Like every backup in this module, each copy takes the whole array for all
            ' processors.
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

        Return True

    End Function

' Sunset Times --------------------------------------------------------------

    Public Function Q57_Offline_Get_SunSetSunRise(ByVal intProcessorAddress As Integer) As Boolean
        ' Returns at once when bolSunSetRise is set. Otherwise it snapshots ProcessorMemory, sets
        ' the flag and shows a message with code 105 without decoding anything.
        If DorlaTo.bolSunSetRise(intProcessorAddress) = True Then
            Return True     ' We already have the records for this processor
        Else
            ' We do not have the Sunset Sunrise times, so we will need to transfer them from the processor

            For cntCounter1 = 0 To &H5000
                DorlaTo.ProcessorMemoryStore(intProcessorAddress, cntCounter1) = DorlaTo.ProcessorMemory(intProcessorAddress, cntCounter1)
            Next cntCounter1

            Dim myString As String = Nothing
            Dim bolCancel As Boolean = False


            ' Set the flag so we read this file again if we need to
            DorlaTo.bolSunSetRise(intProcessorAddress) = True
            MessageBox.Show("Warning Error code 105")

            Return True
        End If
    End Function

' Designer and Customer Memory -----------------------------------------------

    Public Function Q57_Offline_Get_UserMemory(ByVal intProcessorAddress As Integer) As Boolean
        Dim New_Name As Integer = 0
        Dim New_Zone As Integer = 0
        Dim New_Channel As Integer = 0

        Dim bolCancel As Boolean

        With DorlaTo
            ' Returns at once when user memory is cached. Otherwise it snapshots OfflineMemory,
            ' sets the flag, decodes with bolFromFile False and sets ProcessorID to sixteen zeros,
            ' as Get_BasicConfig does.
            If .bolUserMemory(intProcessorAddress) = True Then
                Return True     ' We already have the records for this processor
            Else
                ' A loop can be created here to cycle through each byte of the processor memory
                For cntCounter1 = 0 To &H5000
                    .OfflineMemoryStore(intProcessorAddress, cntCounter1) = .OfflineMemory(intProcessorAddress, cntCounter1)
                Next cntCounter1

                Dim myString As String = Nothing
                Dim myString2 As String = Nothing
                bolCancel = False

            End If

            .bolUserMemory(intProcessorAddress) = True
            Q57_Offline_Update_UserMemory(intProcessorAddress, False)

            ' Update the Processor ID as no ID is stored in offline memory
            .ProcessorID(intProcessorAddress) = "0000000000000000"

        End With

        Return True

    End Function

    ''' <summary>
    ''' Encodes the per-zone scene counts into &amp;H3C10 to &amp;H3C1F and the 32-byte text fields
    ''' into the buffer, then sends &amp;H3C10 to &amp;H3C1F and &amp;H3CFF to &amp;H3D7E with two
    ''' Comms.WriteMemoryBlock calls. It returns True whatever those calls return.
    ''' </summary>
    Public Function Q57_Offline_Write_UserMemory(ByVal intProcessorAddress As Int32, ByVal bolToFile As Boolean) As Boolean
        ' This function writes the User System Memory to the Processor
        Dim strMemoryData1(0 To 15871) As String
        Dim strTemp1, strTemp2 As String
        Dim bolTemp1 As Boolean
        Dim intTemp1 As Short
        Dim strTemp3, strTemp4, strTemp5, strTemp6, strTemp7, strTemp8 As String

        If bolToFile = False Then
            Return True
        End If

        With DorlaTo

            ' The buffer is filled from address 0 so that absolute addresses up to &H3D7E can be
            ' used directly as indexes.
            For intCounter1 = 0 To 15871
                strMemoryData1(intCounter1) = .ProcessorMemory(intProcessorAddress, intCounter1)
            Next intCounter1

            For intCounter2 = 1 To 16
                ' Zone n's count goes to &H3C10 + n - 1, the same address Update_UserMemory reads
                ' it from. The count is taken from the .CurrentSystem row of User_NumberOfScenes.
                intTemp1 = (&H3C10 + (intCounter2) - 1)
                strMemoryData1(intTemp1) = .User_NumberOfScenes(.CurrentSystem, intCounter2).ToString("X2")
            Next intCounter2

            ' Padding the system name to 32 characters lets Substring find a character at every
            ' position from 0 to 31. The Try block stores code 32, a space, at any position where
            ' Substring or Asc throws.
            strTemp3 = .User_SystemName(intProcessorAddress)
            Do While strTemp3.Length < 32
                strTemp3 = strTemp3 & " "
            Loop

            For intCounter1 = 0 To 31
                Try
                    intTemp1 = Asc(strTemp3.Substring(intCounter1, 1))
                    strTemp1 = intTemp1.ToString("X2")
                Catch
                    intTemp1 = 32
                    strTemp1 = intTemp1.ToString("X2")
                End Try
                ' The system name occupies &H3CFF to &H3D1E, directly before the designer field at
                ' &H3D1F.
                strMemoryData1(intCounter1 + &H3CFF) = strTemp1
            Next intCounter1

            strTemp4 = .User_DesignerName
            Do While strTemp3.Length < 32
                strTemp4 = strTemp4 & " "
            Loop

            ' Where the designer name is shorter than 32 characters, Substring throws past its end
            ' and the Catch stores code 32 for those positions, so the field is always filled to
            ' 32 bytes.
            For intCounter1 = 0 To 31
                Try
                    intTemp1 = Asc(strTemp4.Substring(intCounter1, 1))
                    strTemp1 = intTemp1.ToString("X2")
                Catch
                    intTemp1 = 32
                    strTemp1 = intTemp1.ToString("X2")
                End Try
                ' The designer field is at &H3D1F, the company field at &H3D3F and the project
                ' field at &H3D5F, each 32 bytes long.
                strMemoryData1(intCounter1 + &H3D1F) = strTemp1
            Next intCounter1

            strTemp5 = .User_CompanyName
            ' The company name is padded to 32 characters in the same way as the system name.
            Do While strTemp5.Length < 32
                strTemp5 = strTemp5 & " "
            Loop

            For intCounter1 = 0 To 31
                Try
                    intTemp1 = Asc(strTemp5.Substring(intCounter1, 1))
                    strTemp1 = intTemp1.ToString("X2")
                Catch
                    intTemp1 = 32
                    strTemp1 = intTemp1.ToString("X2")
                End Try
                strMemoryData1(intCounter1 + &H3D3F) = strTemp1
            Next intCounter1

            strTemp6 = .User_ProjectName
            Do While strTemp6.Length < 32
                strTemp6 = strTemp6 & " "
            Loop

            For intCounter1 = 0 To 31
                Try
                    intTemp1 = Asc(strTemp6.Substring(intCounter1, 1))
                    strTemp1 = intTemp1.ToString("X2")
                Catch
                    intTemp1 = 32
                    strTemp1 = intTemp1.ToString("X2")
                End Try
                strMemoryData1(intCounter1 + &H3D5F) = strTemp1
            Next intCounter1

            strTemp7 = .User_ProcessorSerialNumber(intProcessorAddress)
            Do While strTemp6.Length < 32
                strTemp6 = strTemp6 & " "
            Loop

            For intCounter1 = 0 To 31
                strTemp2 = strTemp6.Substring(intCounter1, 1)
                intTemp1 = Asc(strTemp2)
                strTemp1 = intTemp1.ToString("X2")
                strMemoryData1(intCounter1 + System.Convert.ToInt16("3C20", 16)) = strTemp1
            Next intCounter1

            strTemp8 = .User_DateLastUpdated(intProcessorAddress)
            Do While strTemp6.Length < 32
                strTemp6 = strTemp6 & " "
            Loop

            For intCounter1 = 0 To 31
                strTemp2 = strTemp6.Substring(intCounter1, 1)
                intTemp1 = Asc(strTemp2)
                strTemp1 = intTemp1.ToString("X2")
                strMemoryData1(intCounter1 + System.Convert.ToInt16("3C30", 16)) = strTemp1
            Next intCounter1

            ' Write the memory block
            bolTemp1 = False
            ' &H3D7E is the last byte of the project field, &H3D5F + 31. The second call's result
            ' replaces the first's in bolTemp1.
            bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "3C10", "3C1F", "Writing User Memory to Processor", strMemoryData1, bolToFile)
            bolTemp1 = Comms.WriteMemoryBlock(intProcessorAddress, "3CFF", "3D7E", "Writing User Memory to Processor", strMemoryData1, bolToFile)

            Return True

        End With


    End Function

    ''' <summary>
    ''' Decodes the scene counts and user text fields from FileMemory or OfflineMemory, stores them
    ''' on DorlaTo, and pushes several straight to form controls: a scene-count radio button and the
    ''' system, project, designer and company labels. Unlike the other Update functions, it takes no
    ''' backups.
    ''' </summary>
    Public Function Q57_Offline_Update_UserMemory(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        ' This sub updates the user memory variables with the data in memory
        Dim intTemp1 As Short
        Dim strMemoryData1(0 To 20480) As String
        Dim itemp1 As Object = Nothing
        Dim Name As String = ""
        Dim bolTemp1 As Boolean

        With DorlaTo

            ' Copy the memory to this variable
            For intCounter1 = 0 To 20480
                If bolFromFile Then
                    strMemoryData1(intCounter1) = .FileMemory(intProcessorAddress, intCounter1)
                Else
                    strMemoryData1(intCounter1) = .OfflineMemory(intProcessorAddress, intCounter1)
                End If
            Next intCounter1

            ' Update the number of scenes 
            For intCounter2 = 1 To 16
                ' Counts above 20 are capped at 20, so a byte of FF (255) becomes 20. The count is
                ' stored through a string conversion.
                intTemp1 = System.Convert.ToInt16(strMemoryData1((&H3C10) + intCounter2 - 1), 16)
                If intTemp1 > 20 Then intTemp1 = 20
                .User_NumberOfScenes(intProcessorAddress, intCounter2) = CType(intTemp1, String)
            Next intCounter2

            ' set the scene number select button to be checked , ie update the screen
            bolTemp1 = .bolDontUpdate
            ' bolDontUpdate is held True while the radio buttons change, and the caller's value is
            ' restored afterwards.
            .bolDontUpdate = True

            ' The button choice uses the count stored for .CurrentSystem and .CurrentZone. A count
            ' of 5 or 9 selects the matching button, and any other count selects the 20-scene
            ' button.
            If .User_NumberOfScenes(.CurrentSystem, .CurrentZone) = 5 Then
                .rb_ZI_5Scene.Checked = True
            Else
                If .User_NumberOfScenes(.CurrentSystem, .CurrentZone) = 9 Then
                    .rb_ZI_9Scene.Checked = True
                Else
                    .rb_ZI_20Scene.Checked = True
                End If
            End If

            .bolDontUpdate = bolTemp1

            ' Update the Name
            For intCounter2 = 0 To 31
                intTemp1 = (&H3CFF) + intCounter2
                ' A byte that fails Convert.ToInt16 or Chr falls through to the Catch, which
                ' appends a space so the name keeps one character per byte.
                Try
                    itemp1 = strMemoryData1(intTemp1)
                    Name = Name & Chr(System.Convert.ToInt16(strMemoryData1(intTemp1), 16))
                Catch
                    Name = Name & " "
                End Try
            Next intCounter2
            ' Only the system name has its trailing spaces trimmed; the project, designer and
            ' company names keep them.
            Name = Name.TrimEnd(CType(" ", Char))
            .User_SystemName(intProcessorAddress) = CType(Name, String)
            .lbl_SI_ProcessorName.Text = "System Name : " & .User_SystemName(intProcessorAddress)

            ' Update the Project Name
            Name = ""
            For intCounter2 = 0 To 31
                intTemp1 = (&H3D5F) + intCounter2
                Try
                    Name = Name & Chr(System.Convert.ToInt16(strMemoryData1(intTemp1), 16))
                Catch
                    Name = Name & " "
                End Try
            Next intCounter2
            .User_ProjectName = CType(Name, String)
            .lbl_SI_ProjectName.Text = "Project Name: " & .User_ProjectName

            ' Update the Designer Name
            Name = ""
            For intCounter2 = 0 To 31
                intTemp1 = (&H3D1F) + intCounter2
                Try
                    Name = Name & Chr(System.Convert.ToInt16(strMemoryData1(intTemp1), 16))
                Catch
                    Name = Name & " "
                End Try
            Next intCounter2
            .User_DesignerName = CType(Name, String)
            .lbl_SI_DesignerName.Text = "Designer Name: " & .User_DesignerName

            ' Update the Company Name
            Name = ""
            For intCounter2 = 0 To 31
                intTemp1 = (&H3D3F) + intCounter2
                Try
                    Name = Name & Chr(System.Convert.ToInt16(strMemoryData1(intTemp1), 16))
                Catch
                    Name = Name & " "
                End Try
            Next intCounter2
            .User_CompanyName = CType(Name, String)
            .lbl_SI_CompanyName.Text = "Company Name: " & .User_CompanyName

            ' Update the Serial Number
            Name = ""
            ' The serial number field is read from &H3C20 for 32 bytes.
            For intCounter2 = 0 To 31
                intTemp1 = (&H3C20) + intCounter2
                Try
                    Dim intTemp10 As Object = System.Convert.ToInt16(strMemoryData1(intTemp1), 16)
                    ' Any code above 126 replaces the whole serial number with 32 spaces and stops
                    ' the loop, so a field made of FF bytes reads as blank.
                    If intTemp10 > 126 Then
                        Name = "                                "
                        Exit For
                    End If
                    Name = Name & Chr(System.Convert.ToInt16(strMemoryData1(intTemp1), 16))
                Catch
                    Name = Name & " "
                End Try
            Next intCounter2
            .User_ProcessorSerialNumber(intProcessorAddress) = CType(Name, String)

            ' Update the Date last Modified
            Name = ""
            For intCounter2 = 0 To 31
                intTemp1 = (&H3C30) + intCounter2
                Try
                    Dim intTemp10 As Object = System.Convert.ToInt16(strMemoryData1(intTemp1), 16)
                    ' The same rule applies to the date field at &H3C30, where SetFactoryDefaults
                    ' writes the date and time text.
                    If intTemp10 > 126 Then
                        Name = "                                "
                        Exit For
                    End If
                    Name = Name & Chr(System.Convert.ToInt16(strMemoryData1(intTemp1), 16))
                Catch
                    Name = Name & " "
                End Try
            Next intCounter2
            .User_DateLastUpdated(intProcessorAddress) = CType(Name, String)

        End With

        Return True

    End Function

    ''' <summary>
    ''' Handles a scene button press. Outside save mode, a numbered button only selects and displays
    ''' its scene and returns False. In save mode, or for the "Store To Current Scene" button, it
    ''' copies SliderLevels into LightLevels of the chosen scene for the current system and zone,
    ''' calls Write_LightFade_Light, leaves save mode, re-enables the controls, and selects and
    ''' sends the scene.
    ''' </summary>
    Public Function Q57_Offline_SceneButton(ByVal MyButton As System.Windows.Forms.Button) As Boolean
        Dim intTemp1 As Short

        With DorlaTo

            If MyButton.Text = "Store To Current Scene" Then
                ' Work out which Scene button is pressed and get the scene number
                intTemp1 = .CurrentScene(.CurrentSystem, .CurrentZone)
                ' A current scene of 0 is treated as scene 1.
                If intTemp1 = 0 Then
                    intTemp1 = 1
                End If
            Else
                ' The scene number is the button name from character 13 onward, so the name must
                ' have a 13-character prefix followed only by digits; a name ending in "12"
                ' selects scene 12.
                intTemp1 = CType(MyButton.Name.Substring(13), Int16)

                If .bolSaveScene = False Then

                    .CurrentScene(.CurrentSystem, .CurrentZone) = intTemp1

                    SceneControls.SC_SelectScene((.CurrentSystem), (.CurrentZone), intTemp1)

                    SceneControls.SC_DisplayScene(intTemp1)

                    .cmd_LL_UpdateLevels.Enabled = False

                    ' Exit Function leaves the Boolean result at its default, False.
                    Exit Function
                End If

            End If

            Dim objNewLevel As Object
            Dim objOldLevel As Object

            ' update the levels
            ' Change the levels in the Virtual memory if the level is different
            For intCounter3 = 1 To .NumberOfControlChannels(.CurrentSystem, .CurrentZone)
                ' Only channels 1 to the current zone's NumberOfControlChannels are overwritten,
                ' and the levels are indexed by slider position.
                objNewLevel = .SliderLevels(intCounter3)
                objOldLevel = .LightLevels(.CurrentSystem, .CurrentZone, intCounter3, intTemp1)
                .LightLevels(.CurrentSystem, .CurrentZone, intCounter3, intTemp1) = .SliderLevels(intCounter3)
                objOldLevel = .LightLevels(.CurrentSystem, .CurrentZone, intCounter3, intTemp1)
            Next intCounter3

            ' The stored levels are handed on with False as the second argument before save mode
            ' is cleared and the scene is selected.
            ProcessorVersionSelect.Write_LightFade_Light(.CurrentSystem, False)

            ' No longer in save mode
            .bolSaveScene = False
            .gb_LL_FadeRate.Enabled = True
            .gb_LL_LightLevel.Enabled = True
            .gb_LL_SceneLink.Enabled = True
            .SystemTreeView.Enabled = True

            'Set the current scene for this zone
            .CurrentScene(.CurrentSystem, .CurrentZone) = intTemp1

            ' Update the screen
            SceneControls.SC_SelectScene((.CurrentSystem), (.CurrentZone), intTemp1)

            ' Send the scene change message
            ProcessorVersionSelect.Send_ChangeScene((.CurrentSystem), (.CurrentZone), intTemp1)

            Return True

        End With

    End Function

    ''' <summary>
    ''' Only refreshes the scene buttons and sends nothing. With no Return statement, it returns the
    ''' default False.
    ''' </summary>
    Public Function Q57_Offline_Send_ChangeScene(ByVal intProcessorAddress As Short, ByVal intZone As Short, ByVal intScene As Short) As Boolean
        ' This function sends the remote change aceess string and changes the scene on the processor
        Dim intTemp1 As Short

        intTemp1 = intScene
        ' Qs_lights is set to only work in manual mode, so we need to physically change the scene buttons
        SceneControls.SC_DisplayScene(intTemp1)

        ' do nothing on this processor

    End Function

    ''' <summary>
    ''' Has an empty body, so it does nothing and returns False.
    ''' </summary>
    Public Function Q57_Offline_Get_MemoryLine(ByVal intProcessorAddress As Short, ByVal intStartAddress As Int32) As Boolean
        ' reads a line of data from the processor, stores it in memory, and returns it to the calling function
        ' this function is not used if the specified processor is not communicating via RS-485

    End Function


End Module
