''' <summary>
''' ProcessorMemory and FileMemory hold one two-digit hex string per byte, indexed by processor
''' address and byte 0 to 20480. Get_ functions download a block into ProcessorMemory. Update_
''' functions turn memory into the editing arrays. Write_ functions pack the arrays back into hex
''' strings and send them.
''' </summary>
Module Q57_XX
#Region "SUBS FOR ACTIVATION"

    ''' <summary>
    ''' Rebuilds every editing array from memory already held, using FileMemory when bolFromFile is
    ''' True and ProcessorMemory otherwise. Nothing is fetched over the link here.
    ''' Q57_Update_BasicConfig must run first, because the scene-name loop, the channel names and
    ''' the light levels use the zone count, starts and sizes it sets.
    ''' </summary>
    Function Q57_Update_All(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean)
        Dim tempSuccess As Boolean
        Dim Success As Boolean = True

        'Get the memory from the processor
        tempSuccess = Q57_Update_BasicConfig(intProcessorAddress, bolFromFile)
        ' A failed step does not stop the later ones; Success only records that some step failed.
        If tempSuccess = False Then Success = False

        tempSuccess = Q57_Update_RelaySwitch(intProcessorAddress, bolFromFile)
        If tempSuccess = False Then Success = False

        tempSuccess = Q57_Update_ZoneMastering(intProcessorAddress, bolFromFile)
        If tempSuccess = False Then Success = False

        tempSuccess = Q57_Update_Names_Zone(intProcessorAddress, bolFromFile)
        If tempSuccess = False Then Success = False

        For i As Short = 1 To DorlaTo.NumberOfZonesInProcessor(intProcessorAddress)
            tempSuccess = Q57_Update_Names_Scene(intProcessorAddress, i, bolFromFile)
            If tempSuccess = False Then Success = False
        Next

        tempSuccess = Q57_Update_Names_Channel(intProcessorAddress, bolFromFile)
        If tempSuccess = False Then Success = False

        tempSuccess = Q57_Update_LightFade_Light(intProcessorAddress, bolFromFile)
        If tempSuccess = False Then Success = False

        tempSuccess = Q57_Update_LightFade_Fade(intProcessorAddress, bolFromFile)
        If tempSuccess = False Then Success = False

        tempSuccess = Q57_Update_LightFade_LinkScene(intProcessorAddress, bolFromFile)
        If tempSuccess = False Then Success = False

        tempSuccess = Q57_Update_TimeCues(intProcessorAddress, bolFromFile)
        If tempSuccess = False Then Success = False

        tempSuccess = Q57_Update_UserMemory(intProcessorAddress, bolFromFile)
        If tempSuccess = False Then Success = False

        ' All load flags are set or cleared together. After any failure every block counts as not
        ' loaded, and its Get_ function will download it again.
        With DorlaTo
            If Success = True Then
                'Everything has downloaded then set updated done
                .bolBasicConfig(intProcessorAddress) = True
                .bolNames_ZoneNames(intProcessorAddress) = True
                ' Scene-name flags are set only for zones 1 to NumberOfZonesInProcessor.
                For i As Short = 1 To .NumberOfZonesInProcessor(intProcessorAddress)
                    .bolNames_SceneNames(intProcessorAddress, i) = True
                Next
                .bolNames_ChannelNames(intProcessorAddress) = True
                .bolLightFade_Light(intProcessorAddress) = True
                .bolLightFade_Fade(intProcessorAddress) = True
                .bolLightFade_Link(intProcessorAddress) = True
                .bolUserMemory(intProcessorAddress) = True
            Else
                'Nope, It didn't work so set it back to false
                .bolBasicConfig(intProcessorAddress) = False
                .bolNames_ZoneNames(intProcessorAddress) = False
                For i As Short = 1 To .NumberOfZonesInProcessor(intProcessorAddress)
                    .bolNames_SceneNames(intProcessorAddress, i) = False
                Next 'Scene
                .bolNames_ChannelNames(intProcessorAddress) = False
                .bolLightFade_Light(intProcessorAddress) = False
                .bolLightFade_Fade(intProcessorAddress) = False
                .bolLightFade_Link(intProcessorAddress) = False
                .bolUserMemory(intProcessorAddress) = False
            End If
        End With

        Return Success
    End Function

    ''' <summary>
    ''' Downloads the basic config and the 16-digit processor ID, then rebuilds the basic settings.
    ''' If the stored ID fails the digit or checksum test, a new ID is written and the whole
    ''' download repeats.
    ''' </summary>
    Function Q57_Get_BasicConfig(ByVal intProcessorAddress As Integer) As Boolean

        Dim CheckSum As Object
        Dim Sum As Integer
        Dim bytError As Integer

        Dim Data1 As String()
        Dim Data2 As String
        Dim Data3 As String
        Dim RowData As String

        Dim NewRowChecksum As String
' Each return here starts a fresh pass: counters are reset and a new backup is taken.
Start:
        Sum = 0
        bytError = 0
        Dim DataLength As Integer = 0

        ' A block already marked as loaded is not fetched again. Clear bolBasicConfig to force a
        ' new download.
        If DorlaTo.bolBasicConfig(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            ' The whole 0 to 20480 range is saved because ReadHexLine writes into ProcessorMemory
            ' while it parses. On any failure the Failed label copies it all back, so a half-read
            ' block never stays in memory.
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim DataPiece As String = Nothing
        Dim success As Boolean = False

        'The first piece of memory needs to start from $0000
        tempString = GetMemoryBlock(intProcessorAddress, "0000", "0111", "Downloading Basic Config from Processor (" + intProcessorAddress.ToString("D2") + ")")
        ' "Failed" is the text GetMemoryBlock returns when a download fails. Any other reply is
        ' parsed as hex lines.
        If tempString = "Failed" Then
            GoTo Failed
        End If

        ' Together with $0000-$0111 (bytes 0 to 273), this single byte at $01E1 (481) and the ID
        ' at $3C00-$3C0F (15360 to 15375) make up the basic config. The three replies are joined
        ' and parsed as one text.
        DataPiece = GetMemoryBlock(intProcessorAddress, "01E1", "01E1", "Downloading Basic Config from Processor (" + intProcessorAddress.ToString("D2") + ")")
        If DataPiece = "Failed" Then
            GoTo Failed
        End If
        tempString = tempString + DataPiece

        DataPiece = GetMemoryBlock(intProcessorAddress, "3C00", "3C0F", "")
        If DataPiece = "Failed" Then
            GoTo Failed
        End If
        tempString = tempString + DataPiece


        ' Each pass strips leading CR and LF characters, drops the next character (the line's ':')
        ' and takes the text up to the following CR as one line. That CR is left for the next pass
        ' to strip. Every line must end in CR: otherwise IndexOf returns -1 and Substring throws.
        ' Text after the last ':' is never parsed.
        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        ' The flag is set before the ID test. InvalidData clears it again before the retry.
        DorlaTo.bolBasicConfig(intProcessorAddress) = True

        'dont make the check it is just not verified
        Q57_Update_BasicConfig(intProcessorAddress, False)

        'Create heading for the hex part to be saved to
        Dim temphex(15) As String

        'Check the data is the correct format
        For i = 0 To 15
            ' Each cell is two hex digits; Chr of its value gives the stored character.
            temphex(i) = Chr(Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 15360 + i), 16))
            ' All 16 bytes at 15360 ($3C00) must be ASCII digits. Any other character, including a
            ' cell that reads as 0, goes to InvalidData, which writes a fresh ID.
            If temphex(i) < "0" OrElse temphex(i) > "9" Then GoTo InvalidData
        Next

        'Check the data is correct by comparing the checksum

        CheckSum = 0

        For i = 0 To 13
            CheckSum = CheckSum + Convert.ToInt16(temphex(i))
        Next

        ' CheckSum is the sum of the first 14 digits as a number. temphex(14) + temphex(15) joins
        ' the last two digits as text, and late binding compares that text as a number. Example:
        ' in the ID 1234567890123455 the first 14 digits sum to 55, which matches the closing
        ' "55".
        If CheckSum <> (temphex(14) + temphex(15)) Then GoTo InvalidData

        Dim ProcessorID As String = Nothing

        For i = 0 To 15
            ProcessorID = ProcessorID + temphex(i)
        Next

        ' ProcessorID keeps all 16 characters, the two checksum digits included.
        DorlaTo.ProcessorID(intProcessorAddress) = ProcessorID

        Return True


' This point is reached only when the stored ID failed a test; the download itself succeeded.
InvalidData:

        '*****************************************************************************************
        'Write to the processor

        Dim datestring(5) As String
        Dim dtmNow As DateTime = Now
        datestring(0) = dtmNow.Day.ToString("D2")
        datestring(1) = dtmNow.Month.ToString("D2")
        datestring(2) = dtmNow.Year.ToString("D4")
        datestring(3) = dtmNow.Hour.ToString("D2")
        datestring(4) = dtmNow.Minute.ToString("D2")
        datestring(5) = dtmNow.Second.ToString("D2")

        ' The new ID is 14 decimal digits from the clock: two-digit day and month, four-digit
        ' year, then hour, minute and second. The two checksum digits built below complete it.
        NewRowChecksum = String.Concat(datestring)

        ReDim Data1(30)
        ' The layout of this array matches the one Write_CurrentLightLevels builds. Element 0 is
        ' the data count plus 4 and element 1 is the data count: "14" is 20 = 16 + 4 and "10" is
        ' 16 bytes. Elements 2 and 3 give address $3C00 and element 4 is "00". The 16 data bytes
        ' follow in elements 5 to 20.
        Data1(0) = "14"
        Data1(1) = "10"
        Data1(2) = "3C"
        Data1(3) = "00"
        Data1(4) = "00"
        ' Each digit is sent as its character code, so the processor holds the same text that the
        ' check above reads back as digits.
        Data1(5) = Asc(NewRowChecksum.Substring(0, 1)).ToString("X2")
        Data1(6) = Asc(NewRowChecksum.Substring(1, 1)).ToString("X2")
        Data1(7) = Asc(NewRowChecksum.Substring(2, 1)).ToString("X2")
        Data1(8) = Asc(NewRowChecksum.Substring(3, 1)).ToString("X2")
        Data1(9) = Asc(NewRowChecksum.Substring(4, 1)).ToString("X2")
        Data1(10) = Asc(NewRowChecksum.Substring(5, 1)).ToString("X2")
        Data1(11) = Asc(NewRowChecksum.Substring(6, 1)).ToString("X2")
        Data1(12) = Asc(NewRowChecksum.Substring(7, 1)).ToString("X2")
        Data1(13) = Asc(NewRowChecksum.Substring(8, 1)).ToString("X2")
        Data1(14) = Asc(NewRowChecksum.Substring(9, 1)).ToString("X2")
        Data1(15) = Asc(NewRowChecksum.Substring(10, 1)).ToString("X2")
        Data1(16) = Asc(NewRowChecksum.Substring(11, 1)).ToString("X2")
        Data1(17) = Asc(NewRowChecksum.Substring(12, 1)).ToString("X2")
        Data1(18) = Asc(NewRowChecksum.Substring(13, 1)).ToString("X2")

        CheckSum = 0

        ' The checksum follows the same rule as the test above: the sum of the 14 digits, with the
        ' first two characters of its decimal text as the last two ID digits.
        For i = 0 To 13
            CheckSum = CheckSum + Convert.ToInt16(NewRowChecksum.Substring(i, 1))
        Next
        RowData = CheckSum.ToString
        Data1(19) = Asc(RowData.Substring(0, 1)).ToString("X2")
        Data1(20) = Asc(RowData.Substring(1, 1)).ToString("X2")

        Data2 = IntelHex.BuildHexLine(Data1) + ControlChars.Cr
        ' No prefix is added for processor address 0. Any other address is put in front as "#" and
        ' two digits, e.g. "#03" for address 3.
        If intProcessorAddress > 0 Then Data2 = "#" + intProcessorAddress.ToString("D2") + Data2
        Data3 = SendString2(Data2, "", False, 200)
        ' A processor that does not take the new ID would fail the test on every pass.
        If Data3 <> ControlChars.CrLf + "->" Then GoTo Failed

        DorlaTo.bolBasicConfig(intProcessorAddress) = False

        ' Clearing the flag and jumping back to Start downloads everything again. The new ID then
        ' passes the same digit and checksum tests before it is stored in ProcessorID. Start also
        ' takes a fresh memory backup, so a later failure restores the state of this pass.
        GoTo Start
' Reached on any download or parse failure; memory goes back to the copy taken at Start.
Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolBasicConfig(intProcessorAddress) = False
        Return False

    End Function

    ''' <summary>
    ''' Packs switch-mode patches, output patches, zone starts and the 144-channel byte into bytes 0
    ''' to 273 and 481, then sends them. Cells not set here keep the values last held in
    ''' ProcessorMemory.
    ''' </summary>
    Function Q57_Write_BasicConfig(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean

        Dim Data As String()
        ReDim Data(482)

        Dim Temp1 As Short
        Dim Temp2 As String

        With DorlaTo

            'First Copy the processor data that we currently have onto the new processor data
            For i As Short = 0 To 482
                Data(i) = .ProcessorMemory(intProcessorAddress, i)
            Next i

            'Go through and get rid of the empty data and replace with 00
            'Write over the whole thing, cant be bothered trying to mimic old data

            'SWITCH MODE PATCH
            For i As Short = 1 To 96
                ' Bytes 0 to 95 hold one byte per channel: "FF" when switch mode is set, "00" when
                ' not. Q57_Update_BasicConfig treats only 255 as set.
                If .SwitchModePatch(intProcessorAddress, i) = True Then Temp2 = "FF" Else Temp2 = "00"
                Data(i - 1) = Temp2
            Next i

            'OUTPUT CHANNEL PATCH
            For i As Short = 1 To 144
                ' Output patches are stored zero-based in bytes 96 to 239, and
                ' Q57_Update_BasicConfig adds the 1 back. Example: a channel patched to output 5
                ' is stored as 4.
                Temp1 = .OutputChannelPatch(intProcessorAddress, i) - 1
                Temp2 = Format_IntToString(Temp1, 2)
                Data(i + 95) = Temp2
            Next i

            'FILL THE GAP BETWEEN WHERE THE OUTPUT PATCH DATA ENDS AND WHERE THE SCENES START
            For i As Short = 1 To 16
                ' Bytes 240 to 255 are always written as zero.
                Data(i + 239) = "00"
            Next i

            'FADE RATES

            Data(256) = "00"

            For i As Short = 1 To 16
                ' Only each zone's first channel is stored, in bytes 257 to 272. Zone sizes are
                ' not written. Q57_Update_BasicConfig derives each size as the next zone's start
                ' minus this one's, so changing a zone's size means moving the starts of the zones
                ' after it. Example: zone 1 at 0 and zone 2 at 12 read back as a 12-channel zone
                ' 1.
                Temp1 = .FirstChannelNumberOfZone(intProcessorAddress, i)
                Temp2 = Format_IntToString(Temp1, 2)
                Data(i + 256) = Temp2
            Next i

            ' Byte 273 is the end value from which Q57_Update_BasicConfig subtracts zone 16's
            ' start: zone 16's start plus its size.
            Data(273) = Format_IntToString(.FirstChannelNumberOfZone(intProcessorAddress, 16) + .NumberOfControlChannels(intProcessorAddress, 16), 2)

            'OUTPUT 144 CHANNELS
            'CHECK IF THERE IS CHANNEL OVER 97 -- IF SO CHANGE IT TO 144 CHANNELS
            Data(481) = "00"

            ' Byte 481 becomes "01" as soon as any of outputs 97 to 144 holds a patch other than
            ' 97, and stays "00" only if all of them hold 97. Q57_Update_BasicConfig sets
            ' Output144Chan from whether this byte is zero.
            For i As Short = 97 To 144
                Temp1 = .OutputChannelPatch(intProcessorAddress, i)
                If Temp1 <> 97 Then
                    Data(481) = "01"
                    Exit For
                End If
            Next i

            Dim Success As Boolean = False

            'Send the data to the processor
            Success = WriteMemoryBlock(intProcessorAddress, "0000", "0111", "Writing Basic Config to Processor", Data, bolToFile)
            'The last line needs to be re-written, this includes the control bytes of where the new data starts
            Success = WriteMemoryBlock(intProcessorAddress, "01E1", "01E2", "Writing Basic Config to Processor", Data, bolToFile) AndAlso Success

            Dim TempStr As String

            ' When writing to a file, True is returned here without looking at Success and without
            ' waiting for a reply. Over the link, the write counts only if Success is True and the
            ' reply to ":000181017D" is exactly "*".
            If bolToFile = False Then
                TempStr = SendString2(":000181017D" + ControlChars.Cr, "", False, 750)
            Else 'if doing it from a file 
                Return True

            End If


            If Success = True Then
                'Now make the check
                If TempStr = "*" Then
                    DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                    'make a copy of what we change, if they don't go and re-download it.
                    For i As Short = 0 To 482
                        ' Once accepted, the sent bytes replace ProcessorMemory, so later edits
                        ' start from what the processor now holds without a re-download.
                        .ProcessorMemory(intProcessorAddress, i) = Data(i)
                    Next i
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
    ''' Rebuilds switch-mode, zone, output-patch and 144-channel settings from memory already held.
    ''' It sends nothing and always returns True.
    ''' </summary>
    Function Q57_Update_BasicConfig(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        'Program STarts   A000        A0D9        A200        A560        AC03      B000 
        Dim ZoneSize As Short
        Dim Size As Short = 0
        Dim RowData As Short
        Dim RowCheckSum As Short
        Dim CompleteData(20480) As String

        'Copy the memory into the variable SI

        With DorlaTo
            For i As Short = 0 To 20480
                If bolFromFile = True Then
                    CompleteData(i) = .FileMemory(intProcessorAddress, i)
                Else

                    CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                End If
            Next

            'Get the Patched output channels that switch modes
            For CurrentChannel As Short = 1 To 96
                RowData = Convert.ToInt16(CompleteData(CurrentChannel - 1), 16)
                ' A channel counts as switch mode only when its byte is exactly FF (255); any
                ' other value clears it.
                If RowData = "255" Then
                    .SwitchModePatch(intProcessorAddress, CurrentChannel) = True
                Else
                    .SwitchModePatch(intProcessorAddress, CurrentChannel) = False
                End If
            Next


            For CurrentZone As Short = 1 To 16
                'Get the starting channels / finishing channels for zones

                RowData = Convert.ToInt16(CompleteData(256 + CurrentZone), 16)
                ' Zone n starts at byte 256 + n, and the next byte is the start of zone n + 1, so
                ' byte 273 closes zone 16. A zero or negative difference is stored as the size,
                ' but the zone is not counted as active.
                RowCheckSum = Convert.ToInt16(CompleteData(257 + CurrentZone), 16)
                ZoneSize = RowCheckSum - RowData

                .NumberOfControlChannels(intProcessorAddress, CurrentZone) = ZoneSize
                .FirstChannelNumberOfZone(intProcessorAddress, CurrentZone) = RowData
                ' Size counts zones with at least one channel, not the highest zone in use. Loops
                ' that run over zones 1 to this count therefore assume the used zones come first.
                If ZoneSize > 0 Then Size += 1
            Next

            For CurrentChannel As Short = 1 To 144
                'get the channel patching data
                RowData = Convert.ToInt16(CompleteData(95 + CurrentChannel), 16)
                ' Stored zero-based, held one-based: a byte of 00 becomes output 1.
                .OutputChannelPatch(intProcessorAddress, CurrentChannel) = RowData + 1
            Next

            ' Any nonzero value here selects 144-channel output.
            RowData = Convert.ToInt16(CompleteData(481), 16)
            If RowData = 0 Then
                'if we have standard 96 channels
                .Output144Chan(intProcessorAddress) = False
            Else
                'if we have 144 Channels
                .Output144Chan(intProcessorAddress) = True
            End If

            'Size holds the number of active zones
            .NumberOfZonesInProcessor(intProcessorAddress) = Size

            'copy for make changes back to the orginal if user does not like it
            Array.Copy(.NumberOfControlChannels, .Backup_NumberOfControlChannels, .NumberOfControlChannels.Length)
            ' Each Array.Copy here takes the whole array, every processor address rather than only
            ' this one, into the Backup_ arrays used to undo edits.
            Array.Copy(.FirstChannelNumberOfZone, .Backup_FirstChannelNumberOfZone, .FirstChannelNumberOfZone.Length)
            Array.Copy(.NumberOfZonesInProcessor, .Backup_NumberOfZonesInProcessor, .NumberOfZonesInProcessor.Length)
            Array.Copy(.OutputChannelPatch, .Backup_OutputChannelPatch, .OutputChannelPatch.Length)
            Array.Copy(.Output144Chan, .Backup_Output144Chan, .Output144Chan.Length)
            Array.Copy(.SwitchModePatch, .Backup_SwitchModePatch, .SwitchModePatch.Length)

        End With

        Return True
    End Function

    ''' <summary>
    ''' Fetches $0124-$01A3 (bytes 292 to 419) and parses it. The flag, backup and restore rules are
    ''' the same as in Q57_Get_BasicConfig.
    ''' </summary>
    Function Q57_Get_RelaySwitch(ByVal intProcessorAddress As Integer) As Boolean
        Dim Sum As Integer = 0
        Dim bytError As Integer = 0
        Dim DataLength As Integer = 0

        If DorlaTo.bolRelaySwitch(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim DataPiece As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "0124", "01A3", "Downloading Relay Switch Data from Processor (" + intProcessorAddress.ToString("D2") + ")")
        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolRelaySwitch(intProcessorAddress) = True

        'dont make the check it is just not verified
        Q57_Update_RelaySwitch(intProcessorAddress, False)

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolRelaySwitch(intProcessorAddress) = False
        Return False

    End Function

    ''' <summary>
    ''' Writes the dawn and dusk patch to bytes 292 to 355 and the functions to bytes 356 to 419,
    ''' one byte per relay 1 to 64. The arrays are read at .CurrentSystem while memory is read at
    ''' intProcessorAddress, so call this with the current system's address.
    ''' </summary>
    Function Q57_Write_RelaySwitch(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean

        Dim Data As String()
        ReDim Data(481)

        Dim Temp1 As Short
        Dim Temp2 As String

        With DorlaTo

            'First Copy the processor data that we currently have onto the new processor data
            For i As Short = 0 To 481
                Data(i) = .ProcessorMemory(intProcessorAddress, i)
            Next i

            'Go through and get rid of the empty data and replace with 00
            'Write over the whole thing, cant be bothered trying to mimic old data

            For i As Short = 1 To 64
                'DAWN AND DUSK PATCH
                Temp1 = .RelaySwitchPatch(.CurrentSystem, i)
                ' X2 gives two digits only for values 0 to 255; a larger value would put more than
                ' one byte's text in the cell.
                Temp2 = Temp1.ToString("X2")
                Data(291 + i) = Temp2

                'FUNCTIONS
                Temp1 = .RelaySwitchFunctions(.CurrentSystem, i)
                Temp2 = Temp1.ToString("X2")
                Data(355 + i) = Temp2
            Next i

            Dim Success As Boolean = False

            'Send the data to the processor
            Success = WriteMemoryBlock(intProcessorAddress, "0124", "01A3", "Writing Relay Switch date to Processor", Data, bolToFile)

            'Send the data to the processor
            Dim TempStr As String
            If bolToFile = False Then
                ' Over the link, the write counts only if the reply to this line is exactly "*".
                TempStr = SendString2(":000181017D" + ControlChars.Cr, "", False, 750)
            Else 'if doing it from a file 
                Return True
            End If


            If Success = True Then
                'Now make the check
                If TempStr = "*" Then
                    DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                    'make a copy of what we change, if they don't go and re-download it.
                    For i As Short = 0 To 481
                        .ProcessorMemory(intProcessorAddress, i) = Data(i)
                    Next i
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
    ''' Reads the relay data back into the entries at .CurrentSystem, whatever intProcessorAddress
    ''' is, so call it for the current system. Always returns True.
    ''' </summary>
    Function Q57_Update_RelaySwitch(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean


        'Get Dawn and Dusk patch
        '		IF THE RELAY AND ITS SPARE ARE FITTED IT IS STILL ONLY ONE DAWN AND DUSK PATCH
        Dim Size As Short = 0
        Dim RowData As String
        Dim RowDatad As Short
        Dim CompleteData(20480) As String


        'Get the Dawn and Dusk Patch START IN *$0124 and finish in *$01A3

        With DorlaTo
            For i As Short = 0 To 20480
                If bolFromFile = True Then
                    CompleteData(i) = .FileMemory(intProcessorAddress, i)
                Else

                    CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                End If
            Next

            'FUNCTIONS		*$0163 relay ON, OFF input spare the same patch u?8 JOIN CLOSE ENABIL RELAY EXECUTER
            For i As Short = 1 To 64
                ' Functions for relay i come from byte 355 + i and patches from byte 291 + i, the
                ' same places Q57_Write_RelaySwitch fills.
                RowData = CompleteData(355 + i)
                RowDatad = Convert.ToInt16(RowData, 16)
                .RelaySwitchFunctions(.CurrentSystem, i) = RowDatad
            Next i

            'DUSK AND DAWN PATCH7   *$0123	RLY LIGTHS+SPARE, RLY Dawn and Dusk patch, all outputs
            For i As Short = 1 To 64
                RowData = CompleteData(291 + i)
                RowDatad = Convert.ToInt16(RowData, 16)
                .RelaySwitchPatch(.CurrentSystem, i) = RowDatad
            Next i

            'copy for make changes back to the orginal if user does not like it
            Array.Copy(.RelaySwitchFunctions, .Backup_RelaySwitchFunctions, .RelaySwitchFunctions.Length)
            Array.Copy(.RelaySwitchPatch, .Backup_RelaySwitchPatch, .RelaySwitchPatch.Length)

        End With

        Return True
    End Function

    ''' <summary>
    ''' Fetches $01A5-$01C4 (bytes 421 to 452): two bytes of mastering bits for each of the 16
    ''' zones.
    ''' </summary>
    Function Q57_Get_ZoneMastering(ByVal intProcessorAddress As Integer) As Boolean
        Dim Sum As Integer = 0
        Dim bytError As Integer = 0
        Dim DataLength As Integer = 0

        If DorlaTo.bolZoneMastering(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim DataPiece As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "01A5", "01C4", "Downloading Zone Mastering Data from Processor (" + intProcessorAddress.ToString("D2") + ")")
        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolZoneMastering(intProcessorAddress) = True

        'dont make the check it is just not verified
        Q57_Update_ZoneMastering(intProcessorAddress, False)

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolZoneMastering(intProcessorAddress) = False
        Return False

    End Function

    ''' <summary>
    ''' Packs each zone's 16 mastering flags into two bytes and sends bytes 421 to 452.
    ''' </summary>
    Function Q57_Write_ZoneMastering(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean

        Dim Data As String()
        ReDim Data(481)

        Dim Temp1 As Short
        Dim Temp2 As String

        'First Copy the processor data that we currently have onto the new processor data
        For i As Short = 0 To 481
            Data(i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next i

        'Go through and get rid of the empty data and replace with 00
        'Write over the whole thing, cant be bothered trying to mimic old data

        Dim Temp1a As String
        Dim Temp1b As String

        With DorlaTo

            ' Zone j keeps mastered zones 1 to 8 in byte 419 + 2j and zones 9 to 16 in byte 420 +
            ' 2j. Zone 1 therefore uses 421 and 422, and zone 16 uses 451 and 452. Each new bit is
            ' added on the left, so the lowest mastered zone ends up in bit 0. Example: mastering
            ' zones 1 and 3 gives "00000101", written as "05".
            For j As Short = 1 To 16
                Temp1a = ""
                Temp1b = ""
                For i As Short = 1 To 8
                    If .ZoneMasteringPatch(intProcessorAddress, j, i) = True Then Temp1a = "1" & Temp1a Else Temp1a = "0" & Temp1a
                    If .ZoneMasteringPatch(intProcessorAddress, j, (i + 8)) = True Then Temp1b = "1" & Temp1b Else Temp1b = "0" & Temp1b
                Next i
                Temp1 = Convert.ToInt16(Temp1a, 2)
                Temp2 = Temp1.ToString("X2")
                Data(419 + (j * 2)) = Temp2

                Temp1 = Convert.ToInt16(Temp1b, 2)
                Temp2 = Temp1.ToString("X2")
                Data(420 + (j * 2)) = Temp2
            Next j
        End With

        Dim Success As Boolean = False

        'Send the data to the processor
        Success = WriteMemoryBlock(intProcessorAddress, "01A5", "01C4", "Writing Zone Mastering data to Processor", Data, bolToFile)

        'Send the data to the processor
        Dim TempStr As String
        If bolToFile = False Then
            TempStr = SendString2(":000181017D" + ControlChars.Cr, "", False, 750)
        Else 'if doing it from a file 
            Return True
        End If


        If Success = True Then
            'Now make the check
            If TempStr = "*" Then
                DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                'make a copy of what we change, if they don't go and re-download it.
                For i As Short = 0 To 481
                    DorlaTo.ProcessorMemory(intProcessorAddress, i) = Data(i)
                Next i
                Return True
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If
        Else
            DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
            Return False
        End If

    End Function

    ''' <summary>
    ''' Turns each zone's two mastering bytes back into 16 flags. Always returns True.
    ''' </summary>
    Function Q57_Update_ZoneMastering(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        Dim RowData As Short
        Dim CompleteData(20480) As String
        Dim TempData As String
        Dim TempData2 As String

        With DorlaTo
            For i As Short = 0 To 20480
                If bolFromFile = True Then
                    CompleteData(i) = .FileMemory(intProcessorAddress, i)
                Else

                    CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                End If
            Next
            'ZONE 1 MASTERING
            For Zonemaster As Short = 1 To 16
                TempData = CompleteData(419 + (Zonemaster * 2))
                RowData = Convert.ToInt16(TempData, 16)
                ' Padding to 8 characters puts bit 0 at index 7. Substring(7) is therefore
                ' mastered zone 1 and Substring(0) is zone 8, the same order
                ' Q57_Write_ZoneMastering packs.
                TempData = Convert.ToString(RowData, 2).PadLeft(8, "0"c)

                TempData2 = CompleteData(420 + (Zonemaster * 2))
                RowData = Convert.ToInt16(TempData2, 16)
                TempData2 = Convert.ToString(RowData, 2).PadLeft(8, "0"c)

                If TempData.Substring(7, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 1) = True
                If TempData.Substring(7, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 1) = False
                If TempData.Substring(6, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 2) = True
                If TempData.Substring(6, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 2) = False
                If TempData.Substring(5, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 3) = True
                If TempData.Substring(5, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 3) = False
                If TempData.Substring(4, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 4) = True
                If TempData.Substring(4, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 4) = False
                If TempData.Substring(3, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 5) = True
                If TempData.Substring(3, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 5) = False
                If TempData.Substring(2, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 6) = True
                If TempData.Substring(2, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 6) = False
                If TempData.Substring(1, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 7) = True
                If TempData.Substring(1, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 7) = False
                If TempData.Substring(0, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 8) = True
                If TempData.Substring(0, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 8) = False

                ' The second byte holds mastered zones 9 to 16 in the same bit order.
                If TempData2.Substring(7, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 9) = True
                If TempData2.Substring(7, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 9) = False
                If TempData2.Substring(6, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 10) = True
                If TempData2.Substring(6, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 10) = False
                If TempData2.Substring(5, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 11) = True
                If TempData2.Substring(5, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 11) = False
                If TempData2.Substring(4, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 12) = True
                If TempData2.Substring(4, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 12) = False
                If TempData2.Substring(3, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 13) = True
                If TempData2.Substring(3, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 13) = False
                If TempData2.Substring(2, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 14) = True
                If TempData2.Substring(2, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 14) = False
                If TempData2.Substring(1, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 15) = True
                If TempData2.Substring(1, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 15) = False
                If TempData2.Substring(0, 1) = "1" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 16) = True
                If TempData2.Substring(0, 1) = "0" Then .ZoneMasteringPatch(intProcessorAddress, Zonemaster, 16) = False
            Next

            'copy for make changes back to the orginal if user does not like it
            Array.Copy(.ZoneMasteringPatch, .Backup_ZoneMasteringPatch, .ZoneMasteringPatch.Length)

        End With

        Return True

    End Function

    ''' <summary>
    ''' Fetches $029A-$0398 (bytes 666 to 920): the system name and the 16 zone names.
    ''' </summary>
    Function Q57_Get_Names_Zone(ByVal intProcessorAddress As Short) As Boolean
        'Reads Hex file and puts information into Hex_File

        If DorlaTo.bolNames_ZoneNames(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "029A", "0398", "Downloading Zone Names from Processor")
        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolNames_ZoneNames(intProcessorAddress) = True

        'dont make the check it is just not verified
        Q57_Update_Names_Zone(intProcessorAddress, False)

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolNames_ZoneNames(intProcessorAddress) = False
        Return False
    End Function

    ''' <summary>
    ''' The block holds 17 records of 15 bytes each: a length byte, then up to 14 characters. The
    ''' system name record is at 666 and zone n's at 681 + (n - 1) * 15. A name longer than 14
    ''' characters runs into the next record.
    ''' </summary>
    Function Q57_Write_Names_Zone(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean

        'Data to be transfered is (Packets - 146):
        ' ZONE NAMES -- $029A to $0398

        'First need to copy over the current memory information
        Dim Data As String()
        ReDim Data(920)

        Dim LetterChr As Char
        Dim LetterNum As String

        Dim TempStrLength As Short
        Dim TempStrLetter As Short

        'Copy the processor data that we currently have onto the new processor data
        For i As Short = 666 To 920
            ' Only indices 666 to 920 are filled, the range WriteMemoryBlock sends below.
            Data(i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next i

        With DorlaTo

            'Get system name, first the length, then the name
            TempStrLength = .SystemName(intProcessorAddress).Length
            LetterNum = Format_IntToString(TempStrLength, 2)
            Data(666) = LetterNum

            ' Characters past the new length keep their old values. Readers stop at the length
            ' byte, so those characters are never read as part of the name.
            For CharPosition As Short = 1 To TempStrLength
                LetterChr = .SystemName(intProcessorAddress).Substring(CharPosition - 1, 1)
                TempStrLetter = Asc(LetterChr)
                LetterNum = Format_IntToString(TempStrLetter, 2)
                Data(666 + CharPosition) = LetterNum
            Next CharPosition

            'Get zone names, again the length is first then the name
            For Zone As Short = 1 To 16
                TempStrLength = .ZoneName(intProcessorAddress, Zone).Length
                LetterNum = Format_IntToString(TempStrLength, 2)
                ' 666 + (Zone - 1) * 15 + 15 equals 681 + (Zone - 1) * 15. Zone 16's length is at
                ' 906 and its characters end at 920.
                Data(666 + ((Zone - 1) * 15) + 15) = LetterNum

                For CharPosition As Short = 1 To TempStrLength
                    LetterChr = .ZoneName(intProcessorAddress, Zone).Substring(CharPosition - 1, 1)
                    TempStrLetter = Asc(LetterChr)
                    LetterNum = Format_IntToString(TempStrLetter, 2)
                    Data(666 + ((Zone - 1) * 15) + 15 + CharPosition) = LetterNum
                Next CharPosition
            Next
        End With

        Dim Success As Boolean = False

        'Send the data to the processor
        Success = WriteMemoryBlock(intProcessorAddress, "029A", "0398", "Writing Zone Names to Processor", Data, bolToFile)

        'Send the data to the processor
        Dim TempStr As String
        If bolToFile = False Then
            ' Name blocks end with a different line from the basic config. Success here needs the
            ' reply to be exactly CR LF followed by "->".
            TempStr = SendString(":00010801F6" + ControlChars.Cr, "", False)
        Else 'if doing it from a file 
            Return True
        End If


        If Success = True Then
            'Now make the check
            If TempStr = (ControlChars.CrLf + "->") Then
                DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                'make a copy of what we change, if they don't go and re-download it.
                For i As Short = 666 To 920
                    DorlaTo.ProcessorMemory(intProcessorAddress, i) = Data(i)
                Next i
                Return True
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If
        Else
            DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
            Return False
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the system name and zone names from the length-prefixed records. Always returns
    ''' True.
    ''' </summary>
    Function Q57_Update_Names_Zone(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        Dim CompleteData(20480) As String
        Dim NameRow As Short
        Dim NameRowLength As Short
        Dim TempSystemName As String
        Dim TempZoneName As String
        Dim TempData As String
        Dim TempName As Object = ""

        With DorlaTo
            For i As Short = 0 To 20480
                If bolFromFile = True Then
                    CompleteData(i) = .FileMemory(intProcessorAddress, i)
                Else
                    CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                End If
            Next

            ' With a length of 0 the name is an empty string.
            NameRowLength = Convert.ToInt16(CompleteData(666), 16)
            For CharPosition As Short = 1 To NameRowLength
                TempData = CompleteData(CharPosition + 666)
                NameRow = Convert.ToInt16(TempData, 16)
                TempSystemName = Chr(NameRow)
                TempName = TempName + TempSystemName
            Next

            .SystemName(intProcessorAddress) = TempName

            For Zone As Short = 0 To 15
                'First byte at the beginning of the row is the Zones name length
                NameRowLength = Convert.ToInt16(CompleteData(681 + (Zone * 15)), 16)
                ' Zone index runs from 0 here, so the length byte of zone Zone + 1 is at 681 +
                ' Zone * 15.
                TempName = ""
                For CharPosition As Integer = (681 + (Zone * 15) + 1) To ((681 + (Zone * 15)) + NameRowLength)
                    TempData = CompleteData(CharPosition)
                    NameRow = Convert.ToInt16(TempData, 16)
                    TempZoneName = Chr(NameRow)
                    TempName = TempName + TempZoneName
                Next
                .ZoneName(intProcessorAddress, Zone + 1) = TempName
            Next

            'copy for make changes back to the orginal if user does not like it
            Array.Copy(.SystemName, .Backup_SystemName, .SystemName.Length)
            Array.Copy(.ZoneName, .Backup_ZoneName, .ZoneName.Length)

        End With

        Return True

    End Function

#End Region

#Region "SUBS FOR SCENES"

    ''' <summary>
    ''' Fetches one zone's 300 bytes of scene names. The load flag is kept per zone. Zones outside 1
    ''' to 16 fail without contacting the processor.
    ''' </summary>
    Function Q57_Get_Names_Scene(ByVal intProcessorAddress As Integer, ByVal intZone As Integer) As Boolean
        'Reads Hex file and puts information into Hex_File

        If DorlaTo.bolNames_SceneNames(intProcessorAddress, intZone) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim success As Boolean = False

        ' Each zone's block is 20 records of 15 bytes. Zone 1 starts at 921 ($0399), and each
        ' later zone starts 300 ($12C) bytes further on.
        Select Case intZone
            Case 1
                tempString = GetMemoryBlock(intProcessorAddress, "0399", "04C4", "Downloading Scene Names from Processor for Z01")
            Case 2
                tempString = GetMemoryBlock(intProcessorAddress, "04C5", "05F0", "Downloading Scene Names from Processor for Z02")
            Case 3
                tempString = GetMemoryBlock(intProcessorAddress, "05F1", "071C", "Downloading Scene Names from Processor for Z03")
            Case 4
                tempString = GetMemoryBlock(intProcessorAddress, "071D", "0848", "Downloading Scene Names from Processor for Z04")
            Case 5
                tempString = GetMemoryBlock(intProcessorAddress, "0849", "0974", "Downloading Scene Names from Processor for Z05")
            Case 6
                tempString = GetMemoryBlock(intProcessorAddress, "0975", "0AA0", "Downloading Scene Names from Processor for Z06")
            Case 7
                tempString = GetMemoryBlock(intProcessorAddress, "0AA1", "0BCC", "Downloading Scene Names from Processor for Z07")
            Case 8
                tempString = GetMemoryBlock(intProcessorAddress, "0BCD", "0CF8", "Downloading Scene Names from Processor for Z08")
            Case 9
                tempString = GetMemoryBlock(intProcessorAddress, "0CF9", "0E24", "Downloading Scene Names from Processor for Z09")
            Case 10
                tempString = GetMemoryBlock(intProcessorAddress, "0E25", "0F50", "Downloading Scene Names from Processor for Z10")
            Case 11
                tempString = GetMemoryBlock(intProcessorAddress, "0F51", "107C", "Downloading Scene Names from Processor for Z11")
            Case 12
                tempString = GetMemoryBlock(intProcessorAddress, "107D", "11A8", "Downloading Scene Names from Processor for Z12")
            Case 13
                tempString = GetMemoryBlock(intProcessorAddress, "11A9", "12D4", "Downloading Scene Names from Processor for Z13")
            Case 14
                tempString = GetMemoryBlock(intProcessorAddress, "12D5", "1400", "Downloading Scene Names from Processor for Z14")
            Case 15
                tempString = GetMemoryBlock(intProcessorAddress, "1401", "152C", "Downloading Scene Names from Processor for Z15")
            Case 16
                tempString = GetMemoryBlock(intProcessorAddress, "152D", "1658", "Downloading Scene Names from Processor for Z16")
            Case Else
                GoTo Failed
        End Select

        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolNames_SceneNames(intProcessorAddress, intZone) = True

        'dont make the check it is just not verified
        Q57_Update_Names_Scene(intProcessorAddress, intZone, False)

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolNames_SceneNames(intProcessorAddress, intZone) = False

        Return False

    End Function

    ''' <summary>
    ''' Writes the 20 scene names of one zone as length-prefixed 15-byte records and sends only that
    ''' zone's 300 bytes.
    ''' </summary>
    Function Q57_Write_Names_Scene(ByVal intProcessorAddress As Integer, ByVal intZone As Short, ByVal bolToFile As Boolean) As Boolean

        'Data to be transfered is (Packets - 146):
        ' Z01 SCENE NAMES -- $0399 to $04C4
        ' Z02 SCENE NAMES -- $04C5 to $05F0
        ' Z03 SCENE NAMES -- $05F1 to $071C
        ' Z04 SCENE NAMES -- $071D to $0848
        ' Z05 SCENE NAMES -- $0849 to $0974
        ' Z06 SCENE NAMES -- $0975 to $0AA0
        ' Z07 SCENE NAMES -- $0AA1 to $0BCC
        ' Z08 SCENE NAMES -- $0BCD to $0CF8
        ' Z09 SCENE NAMES -- $0CF9 to $0E24
        ' Z10 SCENE NAMES -- $0E25 to $0F50
        ' Z11 SCENE NAMES -- $0F51 to $107C
        ' Z12 SCENE NAMES -- $107D to $11A8
        ' Z13 SCENE NAMES -- $11A9 to $12D4
        ' Z14 SCENE NAMES -- $12D5 to $1400
        ' Z15 SCENE NAMES -- $1401 to $152C
        ' Z16 SCENE NAMES -- $152D to $1658

        'First need to copy over the current memory information
        Dim Data As String()
        ReDim Data(5720)

        Dim LetterChr As Char
        Dim LetterNum As String

        Dim TempStrLength As Short 'Length of string
        Dim TempStrLetter As Short 'Place in string write now

        'Copy the processor data that we currently have onto the new processor data
        For i As Short = 921 To 5720
            Data(i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next i

        'Get Scene names
        With DorlaTo

            For Scene As Short = 1 To 20
                ' An empty name is replaced by "S-" and the scene number, and that default is also
                ' saved into SceneName.
                If .SceneName(intProcessorAddress, intZone, Scene) = Nothing Then .SceneName(intProcessorAddress, intZone, Scene) = "S-" & Scene
                'Get system name, first the length, then the name
                TempStrLength = .SceneName(intProcessorAddress, intZone, Scene).Length
                ' Zone z, scene s has its length byte at 606 + 300z + 15s. Zone 1, scene 1 is at
                ' 921 ($0399); zone 1, scene 20 is at 1206, and its characters end at 1220
                ' ($04C4).
                LetterNum = Format_IntToString(TempStrLength, 2)
                'Zone is given first then scene name next 0-15 then name
                Data(606 + (intZone * 300) + (Scene * 15)) = LetterNum

                For CharPosition As Short = 1 To TempStrLength
                    LetterChr = .SceneName(intProcessorAddress, intZone, Scene).Substring(CharPosition - 1, 1)
                    TempStrLetter = Asc(LetterChr)
                    LetterNum = Format_IntToString(TempStrLetter, 2)
                    Data(606 + (intZone * 300) + (Scene * 15) + CharPosition) = LetterNum

                Next CharPosition
            Next Scene
        End With

        Dim Success As Boolean = False

        'Send the data to the processor
        Select Case intZone
            Case 1
                Success = WriteMemoryBlock(intProcessorAddress, "0399", "04C4", "Writing Scene Names to Processor (Z01)", Data, bolToFile)
            Case 2
                Success = WriteMemoryBlock(intProcessorAddress, "04C5", "05F0", "Writing Scene Names to Processor (Z02)", Data, bolToFile)
            Case 3
                Success = WriteMemoryBlock(intProcessorAddress, "05F1", "071C", "Writing Scene Names to Processor (Z03)", Data, bolToFile)
            Case 4
                Success = WriteMemoryBlock(intProcessorAddress, "071D", "0848", "Writing Scene Names to Processor (Z04)", Data, bolToFile)
            Case 5
                Success = WriteMemoryBlock(intProcessorAddress, "0849", "0974", "Writing Scene Names to Processor (Z05)", Data, bolToFile)
            Case 6
                Success = WriteMemoryBlock(intProcessorAddress, "0975", "0AA0", "Writing Scene Names to Processor (Z06)", Data, bolToFile)
            Case 7
                Success = WriteMemoryBlock(intProcessorAddress, "0AA1", "0BCC", "Writing Scene Names to Processor (Z07)", Data, bolToFile)
            Case 8
                Success = WriteMemoryBlock(intProcessorAddress, "0BCD", "0CF8", "Writing Scene Names to Processor (Z08)", Data, bolToFile)
            Case 9
                Success = WriteMemoryBlock(intProcessorAddress, "0CF9", "0E24", "Writing Scene Names to Processor (Z09)", Data, bolToFile)
            Case 10
                Success = WriteMemoryBlock(intProcessorAddress, "0E25", "0F50", "Writing Scene Names to Processor (Z10)", Data, bolToFile)
            Case 11
                Success = WriteMemoryBlock(intProcessorAddress, "0F51", "107C", "Writing Scene Names to Processor (Z11)", Data, bolToFile)
            Case 12
                Success = WriteMemoryBlock(intProcessorAddress, "107D", "11A8", "Writing Scene Names to Processor (Z12)", Data, bolToFile)
            Case 13
                Success = WriteMemoryBlock(intProcessorAddress, "11A9", "12D4", "Writing Scene Names to Processor (Z13)", Data, bolToFile)
            Case 14
                Success = WriteMemoryBlock(intProcessorAddress, "12D5", "1400", "Writing Scene Names to Processor (Z14)", Data, bolToFile)
            Case 15
                Success = WriteMemoryBlock(intProcessorAddress, "1401", "152C", "Writing Scene Names to Processor (Z15)", Data, bolToFile)
            Case 16
                Success = WriteMemoryBlock(intProcessorAddress, "152D", "1658", "Writing Scene Names to Processor (Z16)", Data, bolToFile)
            Case Else
                ' Zones outside 1 to 16 return False before anything is sent.
                Return False
        End Select

        'Send the data to the processor
        Dim TempStr As String
        If bolToFile = False Then
            TempStr = SendString(":00010801F6" + ControlChars.Cr, "", False)
        Else
            Return True
        End If

        If Success = True Then
            'Now make the check
            If TempStr = (ControlChars.CrLf + "->") Then
                DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                'make a copy of what we change, if they don't go and re-download it.
                For i As Short = 921 To 5720
                    DorlaTo.ProcessorMemory(intProcessorAddress, i) = Data(i)
                Next i
                Return True
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If
        Else
            DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
            Return False
        End If
    End Function

    ''' <summary>
    ''' Rebuilds one zone's 20 scene names. Always returns True.
    ''' </summary>
    Function Q57_Update_Names_Scene(ByVal intProcessorAddress As Short, ByVal intZone As Short, ByVal bolFromFile As Boolean) As Boolean
        Dim CompleteData(20480) As String
        Dim FirstRow As Integer
        Dim RowLength As Short
        Dim TempName As Object
        Dim CharCode As Short
        Dim TempData As String

        With DorlaTo
            'Put all of the memory into a string array
            For i As Short = 0 To 20480
                If bolFromFile = True Then
                    CompleteData(i) = .FileMemory(intProcessorAddress, i)
                Else

                    CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                End If
            Next

            'Update the Scene Names
            For i As Short = 0 To 19
                'The first byte at the beginnging of the row is the Scene Name length
                FirstRow = 621 + (intZone * 300) + (i * 15)
                ' 621 + 300z + 15i, with i counted from 0, is the same address as the writer's 606
                ' + 300z + 15s with s = i + 1.
                TempName = Nothing
                RowLength = Convert.ToInt16(CompleteData(FirstRow), 16)
                For ScenePosition As Integer = (FirstRow + 1) To (FirstRow + RowLength)
                    Dim TempSceneName As String
                    TempData = CompleteData(ScenePosition)
                    CharCode = Convert.ToInt16(TempData, 16)
                    TempSceneName = Chr(CharCode)
                    TempName = TempName + TempSceneName
                Next

                ' An empty stored name is shown as "Scene - 01" style text, not the "S-1" default
                ' Q57_Write_Names_Scene writes.
                If TempName = Nothing Then TempName = "Scene - " & (i + 1).ToString("D2")

                .SceneName(intProcessorAddress, intZone, i + 1) = TempName
            Next

            'copy for make changes back to the orginal if user does not like it
            Array.Copy(.SceneName, .Backup_SceneName, .SceneName.Length)

        End With

        Return True

    End Function

#End Region

#Region "SUBS FOR CHANNELS"

    ''' <summary>
    ''' Fetches $1659-$1BF8 (bytes 5721 to 7160): 96 channel-name records of 15 bytes.
    ''' </summary>
    Function Q57_Get_Names_Channel(ByVal intProcessorAddress As Integer) As Boolean
        'Reads Hex file and puts information into Hex_File

        If DorlaTo.bolNames_ChannelNames(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "1659", "1BF8", "Downloading Control Channel Names from Processor")
        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolNames_ChannelNames(intProcessorAddress) = True

        'dont make the check it is just not verified
        Q57_Update_Names_Channel(intProcessorAddress, False)

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolNames_ChannelNames(intProcessorAddress) = False

        Return False

    End Function

    ''' <summary>
    ''' Writes the names of every configured channel, zone by zone, then sends bytes 5721 to 7160.
    ''' </summary>
    Function Q57_Write_Names_Channel(ByVal intProcessorAddress As Integer, ByVal bolToFile As Boolean) As Boolean

        'Data to be transfered is (Packets - 146):
        ' CONTROL CHANNEL NAMES -- $1659 to $1BF8

        'First need to copy over the current memory information
        Dim Data(7161) As String

        Dim TempChannel As Short = 1 'variable so that the name is not always ch - 01

        Dim LetterChr As Char
        Dim LetterNum As String

        Dim TempStrLength As Short 'Length of string
        Dim TempStrLetter As Short 'Place in string write now

        Dim Zone As Object

        'Copy the processor data that we currently have onto the new processor data
        For i As Short = 5721 To 7160
            Data(i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        'Get the channel names
        With DorlaTo

            ' TempChannel counts channels across all zones in zone order, so name records are
            ' packed with no gaps: overall channel k has its length byte at 5706 + 15k, from 5721
            ' for k = 1 to 7146 for k = 96. Q57_Update_Names_Channel locates a channel from its
            ' zone's first channel instead. The two agree only while each zone starts right after
            ' the channels of the zone before it. Example: zone 1 has 10 channels and zone 2
            ' starts at 10, so zone 2 channel 1 is record 11 in both, at 5871.
            For Zone = 1 To 16
                For Channel As Short = 1 To .NumberOfControlChannels(intProcessorAddress, Zone)

                    ' An empty name is given "Ch " and the unpadded number, and that default is
                    ' kept in ControlChannelName.
                    If .ControlChannelName(intProcessorAddress, Zone, Channel) = Nothing Then .ControlChannelName(intProcessorAddress, Zone, Channel) = "Ch " & Channel

                    'Get system name, first the length, then the name
                    TempStrLength = .ControlChannelName(intProcessorAddress, Zone, Channel).Length
                    LetterNum = Format_IntToString(TempStrLength, 2)
                    Data(15 + 5691 + (TempChannel * 15)) = LetterNum

                    For CharPosition As Short = 1 To TempStrLength
                        LetterChr = .ControlChannelName(intProcessorAddress, Zone, Channel).Substring(CharPosition - 1, 1)
                        TempStrLetter = Asc(LetterChr)
                        LetterNum = Format_IntToString(TempStrLetter, 2)
                        Data(15 + 5691 + (TempChannel * 15) + CharPosition) = LetterNum
                    Next CharPosition

                    TempChannel = (TempChannel + 1)
                Next Channel
            Next Zone
        End With

        Dim Success As Boolean = False

        'Send the data to the processor
        Success = WriteMemoryBlock(intProcessorAddress, "1659", "1BF8", "Writing Control Channel Names to Processor", Data, bolToFile)

        'Send the data to the processor
        Dim TempStr As String
        If bolToFile = False Then
            TempStr = SendString(":00010801F6" + ControlChars.Cr, "", False)
        Else 'if doing it from a file or to a file then check that success is true, dont look for an actual reply
            Return True
        End If

        If Success = True Then
            'Now make the check
            If TempStr = (ControlChars.CrLf + "->") Then
                DorlaTo.CommsInfoText.Text = "Data Transfer Successful"

                'make a copy of what we change, if they don't go and re-download it.
                For i As Short = 5721 To 7160
                    DorlaTo.ProcessorMemory(intProcessorAddress, i) = Data(i)
                Next i

                Return True
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If
        Else
            DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
            Return False
        End If
    End Function

    ''' <summary>
    ''' Rebuilds channel names using each zone's first channel and size, so Q57_Update_BasicConfig
    ''' must have run first. Always returns True.
    ''' </summary>
    Function Q57_Update_Names_Channel(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean

        Dim CurrentChannel As Short = 1 'Used to assign the names to the specific channels without repeating numbers i.e., second zone first channel is 17
        'Get Zone channel names and assign them to the correct channel
        'Put all of the memory into a string array

        Dim CompleteData(20480) As String
        Dim NameRow As Short
        Dim NameRowLength As Short
        Dim TempData As Object
        Dim TempName As Object
        Dim TempCharData As String
        Dim CharCode As Short

        With DorlaTo
            'Put all of the memory into a string array
            For i As Short = 0 To 20480
                If bolFromFile = True Then
                    CompleteData(i) = .FileMemory(intProcessorAddress, i)
                Else
                    CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                End If
            Next

            'Update the Channel Names

            For Zone As Short = 1 To 16
                ' All 96 slots in each zone first get "Ch 01" to "Ch 96". Only the configured
                ' channels are then replaced from memory.
                For Channel As Short = 1 To 96
                    TempData = "Ch " + Channel.ToString("D2")
                    .ControlChannelName(intProcessorAddress, Zone, Channel) = "Ch " + Channel.ToString("D2")
                Next
                For Channel As Short = 1 To .NumberOfControlChannels(intProcessorAddress, Zone)

                    ' The record is at 5706 + 15 * (first channel + channel). With first channel
                    ' 0, channel 1 is at 5721.
                    NameRow = 5706 + (.FirstChannelNumberOfZone(intProcessorAddress, Zone) * 15) + (Channel * 15)

                    'The first byte at the beginnging of the row is the Channel name length
                    TempName = ""
                    NameRowLength = Convert.ToInt16(CompleteData(NameRow), 16)

                    For ZonePosition As Integer = (NameRow + 1) To ((NameRow + NameRowLength))
                        Dim TempZoneName As String
                        TempCharData = CompleteData(ZonePosition)
                        CharCode = Convert.ToInt16(TempCharData, 16)
                        TempZoneName = Chr(CharCode)
                        TempName = TempName + TempZoneName
                    Next
                    .ControlChannelName(intProcessorAddress, Zone, Channel) = TempName

                    CurrentChannel = CurrentChannel + 1
                Next

            Next

            'copy for make changes back to the orginal if user does not like it
            Array.Copy(.ControlChannelName, .Backup_ControlChannelName, .ControlChannelName.Length)
        End With

        Return True

    End Function

#End Region

#Region "SUBS FOR LIGHT LEVELS"

    ''' <summary>
    ''' Fetches $2000-$277F (bytes 8192 to 10111): 20 scenes of 96 one-byte levels.
    ''' </summary>
    Function Q57_Get_LightFade_Light(ByVal intProcessorAddress As Integer) As Boolean
        'Reads Hex file and puts information into Hex_File

        If DorlaTo.bolLightFade_Light(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "2000", "277F", "Downloading Light Levels from Processor")
        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolLightFade_Light(intProcessorAddress) = True

        'dont make the check it is just not verified
        Q57_Update_LightFade_Light(intProcessorAddress, False)

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolLightFade_Light(intProcessorAddress) = False
        Return False
    End Function

    ''' <summary>
    ''' Packs the levels of every scene and active zone into bytes 8192 to 10111 and sends them.
    ''' </summary>
    Function Q57_Write_LightFade_Light(ByVal intProcessorAddress As Integer, ByVal bolToFile As Boolean) As Boolean

        Dim tempFirstChannel As Short
        Dim tempZoneFirstChannel As Short
        Dim tempCtrlChannel As Short
        Dim tempSceneNum As Short
        Dim tempZC As Short
        Dim tempString As Object
        Dim tempString2 As Object
        Dim tempLightLevel As Object

        'Data to be transfered is (Packets - 157):
        ' LIGHT FADE RATES -- $2000 to $2780 SCENES + CTRL CHANNEL INFO

        'First need to copy over the current memory information
        Dim Data(10111) As String

        'Copy the processor data that we currently have onto the new processor data

        For i As Short = 8192 To 10111
            Data(i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next i

        'Next need to update the data for a change in the scene numbers or light fade rates
        For tempSceneNum = 1 To 20
            ' Scene s starts at 8192 + (s - 1) * 96. Channel c of a zone sits at that start + the
            ' zone's first channel + c - 1. Example: scene 3, zone starting at 12, channel 2 is
            ' 8192 + 192 + 12 + 1 = 8397.
            tempFirstChannel = ((tempSceneNum - 1) * (16 * 6)) + 8192
            With DorlaTo
                ' Only zones 1 to NumberOfZonesInProcessor are written. Bytes of any other zone
                ' keep the values copied from ProcessorMemory.
                For tempZC = 1 To .NumberOfZonesInProcessor(intProcessorAddress)
                    tempZoneFirstChannel = tempFirstChannel + .FirstChannelNumberOfZone(intProcessorAddress, tempZC)
                    For tempCtrlChannel = 1 To .NumberOfControlChannels(intProcessorAddress, tempZC)
                        tempString = Data((tempZoneFirstChannel + tempCtrlChannel) - 1)
                        tempString2 = .SliderLevels(tempCtrlChannel)
                        tempLightLevel = .LightLevels(intProcessorAddress, tempZC, tempCtrlChannel, tempSceneNum)
                        ' Levels must be 0 to 255 to fit in two hex digits.
                        Data((tempZoneFirstChannel + tempCtrlChannel) - 1) = .LightLevels(intProcessorAddress, tempZC, tempCtrlChannel, tempSceneNum).ToString("X2")
                    Next tempCtrlChannel
                Next tempZC
            End With
        Next tempSceneNum

        Dim Success As Boolean = False

        'Send the data to the processor
        'light levels
        Success = WriteMemoryBlock(intProcessorAddress, "2000", "277F", "Writing Light Levels to Processor", Data, bolToFile)

        'Send the data to the processor
        Dim TempStr As String
        If bolToFile = False Then
            ' Level, fade and link blocks end with ":00010201FC"; the reply must be exactly CR LF
            ' "->".
            TempStr = SendString(":00010201FC" + ControlChars.Cr, "", False)
        Else 'if doing it from a file or to a file then check that success is true, dont look for an actual reply
            Return True
        End If

        If Success = True Then
            'Now make the check
            If TempStr = (ControlChars.CrLf + "->") Then
                DorlaTo.CommsInfoText.Text = "Data Transfer Successful"

                'make a copy of what we change, if they don't go and re-download it.
                For i As Short = 8192 To 10111
                    DorlaTo.ProcessorMemory(intProcessorAddress, i) = Data(i)
                Next i

                Return True
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If
        Else
            DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
            Return False
        End If

    End Function

    ''' <summary>
    ''' Rebuilds LightLevels for all 16 zones, whatever the zone count.
    ''' </summary>
    Function Q57_Update_LightFade_Light(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean

        Dim CompleteData(20480) As String
        Dim NameRow As Short
        Dim NameRowLength As Short
        Dim TempData As String
        Dim RowData As Short

        With DorlaTo
            'Put all of the memory into a string array
            For i As Short = 0 To 20480
                If bolFromFile = True Then
                    CompleteData(i) = .FileMemory(intProcessorAddress, i)
                Else
                    CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                End If
            Next

            For Row As Short = 1 To 20

                For Zone As Short = 1 To 16
                    ' 8096 + Row * 96 equals 8192 + (Row - 1) * 96, the scene start the writer
                    ' uses.
                    NameRow = 8096 + (Row * 96)

                    NameRowLength = .FirstChannelNumberOfZone(intProcessorAddress, Zone)

                    NameRow = NameRow + NameRowLength

                    For Channel As Short = 1 To .NumberOfControlChannels(intProcessorAddress, Zone)
                        TempData = CompleteData(NameRow + Channel - 1)
                        RowData = Convert.ToInt16(TempData, 16)
                        .LightLevels(intProcessorAddress, Zone, Channel, Row) = RowData
                    Next

                    ' Channels past the zone's size are not stored. They get a fixed level chosen
                    ' by scene number; scenes 1 to 20 are all listed, so Case Else is never
                    ' reached here.
                    Select Case (Row)
                        Case 1, 5, 9, 13, 17, 19, 20
                            NameRowLength = 255
                        Case 2, 6, 10, 14
                            NameRowLength = 153
                        Case 3, 7, 11, 15
                            NameRowLength = 51
                        Case 4, 8, 12, 16, 18
                            NameRowLength = 0
                        Case Else
                            NameRowLength = 0
                    End Select

                    ' For a zone with 96 channels this runs from 97 to 96 and does nothing.
                    For Channel As Short = .NumberOfControlChannels(intProcessorAddress, Zone) + 1 To 96
                        .LightLevels(intProcessorAddress, Zone, Channel, Row) = NameRowLength
                    Next
                Next
            Next

            'copy for make changes back to the orginal if user does not like it
            Array.Copy(.LightLevels, .Backup_LightLevels, .LightLevels.Length)
        End With

        Return True

    End Function

    ''' <summary>
    ''' Sends one zone's levels for one scene, taken from LightLevels. It always goes over the link,
    ''' never to a file.
    ''' </summary>
    Function Q57_Write_LightFade_Scene(ByVal intProcessorAddress As Short, ByVal intZone As Short, ByVal intScene As Short) As Boolean
        Dim tempFirstChannel As Short
        Dim tempCtrlChannel As Short
        Dim tempString As Object
        Dim tempString2 As Object
        Dim tempLightLevel As Object
        Dim Temp As Integer
        Dim intStart As String
        Dim intEnd As String

        Dim Data(10111) As String

        'Copy the processor data that we currently have onto the new processor data

        For i As Short = 8192 To 10111
            Data(i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next i

        tempFirstChannel = ((intScene - 1) * (16 * 6)) + 8192
        With DorlaTo
            tempFirstChannel = tempFirstChannel + .FirstChannelNumberOfZone(intProcessorAddress, intZone)
            For tempCtrlChannel = 1 To .NumberOfControlChannels(intProcessorAddress, intZone)
                tempString = Data((tempFirstChannel + tempCtrlChannel) - 1)
                tempString2 = .SliderLevels(tempCtrlChannel)
                tempLightLevel = .LightLevels(intProcessorAddress, intZone, tempCtrlChannel, intScene)
                Data((tempFirstChannel + tempCtrlChannel) - 1) = .LightLevels(intProcessorAddress, intZone, tempCtrlChannel, intScene).ToString("X2")
            Next tempCtrlChannel
        End With

        ' The range covers only this zone's channels in this scene. Example: scene 2, zone
        ' starting at 12 with 8 channels, gives 8192 + 96 + 12 = 8300 ($206C) to 8307 ($2073). A
        ' zone with no channels gives an end one below the start.
        intStart = tempFirstChannel.ToString("X4")
        Temp = tempFirstChannel + DorlaTo.NumberOfControlChannels(intProcessorAddress, intZone) - 1
        intEnd = Temp.ToString("X4")

        Dim Success As Boolean = False


        'Send the data to the processor
        'light levels
        Success = WriteMemoryBlock(intProcessorAddress, intStart, intEnd, "Writing Light Levels to Processor", Data, False)

        'Send the data to the processor
        Dim TempStr As String
        TempStr = SendString(":00010201FC" + ControlChars.Cr, "", False)

        If Success = True Then
            'Now make the check
            If TempStr = (ControlChars.CrLf + "->") Then
                DorlaTo.CommsInfoText.Text = "Data Transfer Successful"

                'make a copy of what we change, if they don't go and re-download it.
                For i As Short = 8192 To 10111
                    ' The whole block is copied back although only this range changed. Cells
                    ' outside the range hold the values read from ProcessorMemory above, so they
                    ' stay the same.
                    DorlaTo.ProcessorMemory(intProcessorAddress, i) = Data(i)
                Next i
                Return True
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If
        Else
            DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
            Return False
        End If

    End Function

    ''' <summary>
    ''' Fetches $2780-$29DF (bytes 10112 to 10719): 16 rows of 19 two-byte fade rates.
    ''' </summary>
    Function Q57_Get_LightFade_Fade(ByVal intProcessorAddress As Integer) As Boolean
        'Reads Hex file and puts information into Hex_File

        If DorlaTo.bolLightFade_Fade(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "2780", "29DF", "Downloading Fade Rates from Processor")
        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolLightFade_Fade(intProcessorAddress) = True

        'dont make the check it is just not verified
        Q57_Update_LightFade_Fade(intProcessorAddress, False)

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolLightFade_Fade(intProcessorAddress) = False
        Return False
    End Function

    ''' <summary>
    ''' Packs the 16 by 19 fade rates into bytes 10112 to 10719 and sends them.
    ''' </summary>
    Function Q57_Write_LightFade_Fade(ByVal intProcessorAddress As Integer, ByVal bolToFile As Boolean) As Boolean

        Dim temp1 As Short = 1
        Dim tempPointer As Short
        Dim tempSceneNum As Short
        Dim tempFirstScene As Short
        Dim Temp2
        Dim Temp3 As String

        Dim Data As String() = New String(10719) {} '293 rows in Q57 but only first 20 used
        'Data to be transfered is (Packets - 293):
        ' light FADE RATES -- $2780 to $29DF ' 16 rows by 19 columns, but need to store 2 bytes in each column

        'First need to copy over the current memory information

        'Copy the processor data that we currently have onto the new processor data
        For i As Short = 10112 To 10719
            Data(i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next i


        'Next need to update the data for a change in the scene numbers or light fade rates
        For tempSceneNum = 1 To 16
            ' Each row is 19 values of 2 bytes, 38 bytes in all; row r starts at 10112 + (r - 1) *
            ' 38.
            tempFirstScene = (((tempSceneNum - 1) * 19) * 2) + 10112
            With DorlaTo
                For tempPointer = 1 To 19
                    ' X4 gives exactly four digits for values 0 to 65535 and for any Short.
                    Temp3 = .FadeRates(intProcessorAddress, tempSceneNum, tempPointer).ToString("X4")
                    Temp2 = tempFirstScene + ((tempPointer - 1) * 2)
                    ' The low byte goes to the lower address. A rate of 300 ($012C) is stored as
                    ' "2C" followed by "01".
                    Data(Temp2 + 1) = Temp3.Substring(0, 2)
                    Data(Temp2) = Temp3.Substring(2, 2)
                Next
            End With
        Next

        Dim Success As Boolean = False

        'fade rates
        Success = WriteMemoryBlock(intProcessorAddress, "2780", "29DF", "Writing Fade Rates to Processor", Data, bolToFile)

        'Send the data to the processor
        Dim TempStr As String
        If bolToFile = False Then
            TempStr = SendString(":00010201FC" + ControlChars.Cr, "", False)
        Else 'if doing it from a file 
            Return True
        End If

        If Success = True Then
            'Now make the check
            If TempStr = (ControlChars.CrLf + "->") Then
                DorlaTo.CommsInfoText.Text = "Data Transfer Successful"

                'make a copy of what we change, if they don't go and re-download it.
                For i As Short = 10112 To 10719
                    DorlaTo.ProcessorMemory(intProcessorAddress, i) = Data(i)
                Next i

                Return True
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If
        Else
            DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
            Return False
        End If


    End Function

    Function Q57_Update_LightFade_Fade(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        Dim CompleteData(20480) As String
        Dim RowScene As Short
        Dim RowData As Short
        Dim TempData As String

        With DorlaTo
            'Put all of the memory into a string array
            For i As Short = 0 To 20480
                If bolFromFile = True Then
                    CompleteData(i) = .FileMemory(intProcessorAddress, i)
                Else
                    CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                End If
            Next

            For Row As Short = 1 To 16
                ' 10074 + Row * 38 equals 10112 + (Row - 1) * 38, the row start
                ' Q57_Write_LightFade_Fade uses. The high byte is put in front of the low byte so
                ' the text reads as one hex number. Convert.ToInt16 returns values of $8000 and
                ' above as negative numbers.
                RowScene = 10074 + (Row * 38)
                For Scene As Short = 1 To 19
                    TempData = CompleteData(RowScene + ((Scene - 1) * 2))
                    TempData = CompleteData(1 + RowScene + ((Scene - 1) * 2)) & TempData
                    RowData = Convert.ToInt16(TempData, 16)
                    .FadeRates(intProcessorAddress, Row, Scene) = RowData
                Next
            Next

            'copy for make changes back to the orginal if user does not like it
            Array.Copy(.FadeRates, .Backup_FadeRates, .FadeRates.Length)

        End With

        Return True
    End Function

    ''' <summary>
    ''' Fetches $29E0-$2D6F (bytes 10720 to 11631): linked scene numbers followed by link delays.
    ''' </summary>
    Function Q57_Get_LightFade_LinkScene(ByVal intProcessorAddress As Integer) As Boolean
        'Reads Hex file and puts information into Hex_File

        If DorlaTo.bolLightFade_Link(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "29E0", "2D6F", "Downloading Linked Scene Data from Processor")
        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolLightFade_Link(intProcessorAddress) = True

        'dont make the check it is just not verified
        Q57_Update_LightFade_LinkScene(intProcessorAddress, False)

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolLightFade_Link(intProcessorAddress) = False
        Return False
    End Function

    ''' <summary>
    ''' Packs the linked scenes into bytes 10720 to 11023 and the delays into 11024 to 11631, then
    ''' sends the whole range.
    ''' </summary>
    Function Q57_Write_LightFade_LinkScene(ByVal intProcessorAddress As Integer, ByVal bolToFile As Boolean) As Boolean

        Dim Temp3 As Short = 1
        Dim tempPointer As Short
        Dim tempSceneNum As Short
        Dim tempFirstScene As Integer
        Dim tempRowNum As Integer
        Dim Temp2 As String
        Dim tempFirstScene2 As Short
        Dim tempRowNum2 As Object
        Dim Temp5 As String

        Dim Data(11631) As String '60 rows in Q57 but only first 20 used first five can be used, first 20 used for sc
        'Data to be transfered is (Packets - 157):
        ' SCENE LINKS -- $29E0 to $2D6F ' 16 rows by 60 columns

        'First need to copy over the current memory information

        'Copy the processor data that we currently have onto the new processor data
        For i As Short = 10720 To 11631
            Data(i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next i

        'Next need to update the data for a change in the scene numbers or light fade rates
        For tempSceneNum = 1 To 16

            ' Linked scene numbers take one byte each. Row r starts at 10720 + (r - 1) * 19, and
            ' rows 1 to 16 end at 11023.
            tempFirstScene = (((tempSceneNum - 1) * 19) + 10720)

            For tempPointer = 1 To 19
                tempRowNum = tempFirstScene + (tempPointer - 1)
                ' Linked scene numbers must be 0 to 255 to fit one byte.
                Temp2 = DorlaTo.SceneLinkScene(intProcessorAddress, tempSceneNum, tempPointer).ToString("X2")

                Data(tempRowNum) = Temp2
            Next
        Next

        For tempSceneNum = 1 To 16

            ' Delays follow from 11024 ($2B10) as two bytes each, low byte first. Row r starts at
            ' 11024 + (r - 1) * 38, and the last row ends at 11631.
            tempFirstScene2 = (((tempSceneNum - 1) * 38) + 11024)

            For tempPointer = 1 To 19
                tempRowNum2 = (tempFirstScene2 + ((tempPointer - 1) * 2))
                Temp5 = DorlaTo.SceneLinkDelay(intProcessorAddress, tempSceneNum, tempPointer).ToString("X4")

                Data(tempRowNum2 + 1) = Temp5.Substring(0, 2)
                Data(tempRowNum2) = Temp5.Substring(2, 2)
            Next
        Next

        Dim Success As Boolean = False

        'scene links
        Success = WriteMemoryBlock(intProcessorAddress, "29E0", "2D6F", "Writing Scene Links to Processor", Data, bolToFile)

        'Send the data to the processor
        Dim TempStr As String
        If bolToFile = False Then
            TempStr = SendString(":00010201FC" + ControlChars.Cr, "", False)
        Else 'if doing it from a file 
            Return True
        End If

        If Success = True Then
            'Now make the check
            If TempStr = (ControlChars.CrLf + "->") Then
                DorlaTo.CommsInfoText.Text = "Data Transfer Successful"

                'make a copy of what we change, if they don't go and re-download it.
                For i As Short = 10720 To 11631
                    DorlaTo.ProcessorMemory(intProcessorAddress, i) = Data(i)
                Next i
                Return True
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If
        Else
            DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
            Return False
        End If

    End Function

    Function Q57_Update_LightFade_LinkScene(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        Dim CompleteData(20480) As String
        Dim RowSceneDelay As Short
        Dim RowSceneScene As Short
        Dim RowData As Object = Nothing
        Dim TempData As String

        With DorlaTo
            'Put all of the memory into a string array
            For i As Short = 0 To 20480
                If bolFromFile = True Then
                    CompleteData(i) = .FileMemory(intProcessorAddress, i)
                Else
                    CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                End If
            Next

            For Row As Short = 1 To 16

                ' These match the writer's addresses: 10986 + 38r = 11024 + 38(r - 1) and 10701 +
                ' 19r = 10720 + 19(r - 1).
                RowSceneDelay = 10986 + (Row * 38)
                RowSceneScene = 10701 + (Row * 19)

                For Scene As Short = 1 To 19
                    'First lets get the row for the scene delay
                    TempData = CompleteData(RowSceneDelay + ((Scene - 1) * 2))
                    TempData = CompleteData(1 + RowSceneDelay + ((Scene - 1) * 2)) & TempData
                    RowData = Convert.ToInt16(TempData, 16)
                    .SceneLinkDelay(intProcessorAddress, Row, Scene) = RowData
                    'Now lets get the numbers for what scenes it is linked to, if any
                    TempData = CompleteData(RowSceneScene + Scene - 1)
                    RowData = Convert.ToInt16(TempData, 16)
                    .SceneLinkScene(intProcessorAddress, Row, Scene) = RowData
                Next
            Next

            'copy for make changes back to the orginal if user does not like it
            Array.Copy(.SceneLinkDelay, .Backup_SceneLinkDelay, .SceneLinkDelay.Length)
            Array.Copy(.SceneLinkScene, .Backup_SceneLinkScene, .SceneLinkScene.Length)

        End With

        Return True

    End Function

#End Region

#Region "SUBS FOR MINOR CONFIGS"

    ''' <summary>
    ''' Downloads $2D73-$2DB0 and marks it loaded but does not turn it into settings; on success a
    ''' message box is shown.
    ''' </summary>
    Function Q57_Get_MinorConfig(ByVal intProcessorAddress As Integer) As Boolean
        'Reads Hex file and puts information into Hex_File

        If DorlaTo.bolMinorConfig(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "2D73", "2DB0", "Downloading Minor Config from Processor")
        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolMinorConfig(intProcessorAddress) = True

        'dont make the check it is just not verified
        MessageBox.Show("Warning Error code 102")

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolMinorConfig(intProcessorAddress) = False
        Return False
    End Function

    ''' <summary>
    ''' Downloads $2DB4-$2DC9 and marks it loaded; on success a message box is shown.
    ''' </summary>
    Function Q57_Get_ZoneLinking(ByVal intProcessorAddress As Integer) As Boolean
        'Reads Hex file and puts information into Hex_File

        If DorlaTo.bolZoneLink(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "2DB4", "2DC9", "Downloading Zone Linking Data from Processor")
        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolZoneLink(intProcessorAddress) = True

        'dont make the check it is just not verified
        MessageBox.Show("Warning Error code 103")

        Dim Zone1 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11700), 16)
        Dim Zone2 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11701), 16)
        Dim Zone3 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11702), 16)
        Dim Zone4 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11703), 16)
        Dim Zone5 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11705), 16)
        Dim Zone6 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11706), 16)
        Dim Zone7 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11707), 16)
        Dim Zone8 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11708), 16)
        Dim Zone9 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11709), 16)
        Dim Zone10 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11710), 16)
        Dim Zone11 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11711), 16)
        Dim Zone12 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11712), 16)
        Dim Zone13 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11713), 16)
        Dim Zone14 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11714), 16)
        Dim Zone15 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11715), 16)
        Dim Zone16 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11716), 16)
        Dim Group1 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11717), 16)
        Dim Group2 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11718), 16)
        Dim Group3 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11719), 16)
        Dim Group4 As Short = Convert.ToInt16(DorlaTo.ProcessorMemory(intProcessorAddress, 11720), 16)

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolZoneLink(intProcessorAddress) = False
        Return False

    End Function

    ''' <summary>
    ''' Reads the live levels of one zone, one byte per channel from 11867 + the zone's first
    ''' channel, into CurrentLightLevels.
    ''' </summary>
    Function Q57_Get_CurrentLightLevels(ByVal intProcessorAddress As Short, ByVal intZone As Short) As Boolean

        If DorlaTo.bolCurrentLightLevels(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim success As Boolean = False

        Dim Start As Short
        Dim Stop1 As Short
        Dim Start1 As String
        Dim Stop2 As String

        With DorlaTo
            ' Example: a zone starting at 12 with 8 channels reads 11879 ($2E67) to 11886 ($2E6E).
            Start = .FirstChannelNumberOfZone(intProcessorAddress, intZone) + 11867
            Start1 = Start.ToString("X4")

            Stop1 = Start + .NumberOfControlChannels(intProcessorAddress, intZone) - 1
            Stop2 = Stop1.ToString("X4")
        End With

        tempString = GetMemoryBlock(intProcessorAddress, Start1, Stop2, "Downloading Actual Light Levels from Processor")
        If tempString = "Failed" Then GoTo Failed

        Dim datapart As String = Nothing

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            datapart = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then GoTo Failed

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolUpdate_CurrentLightLevels(intProcessorAddress) = True

        Dim RowCheckSum As Object
        Dim RowChecksumint As Short

        With DorlaTo

            ' 11866 + first channel + c gives the same address for channel c, counted from 1.
            RowCheckSum = 11866 + .FirstChannelNumberOfZone(intProcessorAddress, intZone)

            For CurrentChannel As Short = 1 To .NumberOfControlChannels(intProcessorAddress, intZone)
                RowChecksumint = Convert.ToInt16(.ProcessorMemory(intProcessorAddress, (RowCheckSum + CurrentChannel)), 16)
                .CurrentLightLevels(intProcessorAddress, intZone, CurrentChannel) = RowChecksumint
            Next

        End With
        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolUpdate_CurrentLightLevels(intProcessorAddress) = False

        Return False
    End Function

    ''' <summary>
    ''' Sends the slider levels of the current zone as hand-built hex lines, then records them as
    ''' CurrentLightLevels. The count comes from intProcessorAddress and intZone while the addresses
    ''' use .CurrentSystem and .CurrentZone, so call this for the current zone.
    ''' </summary>
    Function Q57_Write_CurrentLightLevels(ByVal intProcessorAddress As Integer, ByVal intZone As Short) As Boolean
        Dim tempZC As Short
        Dim ZoneCount As Integer = 0
        Dim ChannelCount As Short
        Dim ChannelsLeft As Short
        Dim temp1 As Short = 1
        Dim Data(11962) As String
        Dim TempAddress As String
        Dim LineofData(30) As String
        Dim temp3 As String
        Dim Temp2 As String
        Dim LevelLine As String
        Dim StartLine As String

        With DorlaTo

            'Then need to put the memory values into pages of 16 and update the processor 2 at a time.
            'First part is the light level then need to know what channels are turned on to get the slider levels so start at 1.
            ChannelsLeft = .NumberOfControlChannels(intProcessorAddress, intZone)

            Do While ChannelsLeft > 0

                ' Levels go out at most 16 channels per line. Example: 20 channels give a line of
                ' 16 and then a line of 4. temp1 runs 1 then 17, and ZoneCount runs 0 then 1, so
                ' the second line carries sliders 17 to 20.
                If ChannelsLeft > 16 Then
                    ChannelCount = 16
                Else
                    ChannelCount = ChannelsLeft
                End If

                ChannelsLeft -= ChannelCount

                ' The first line goes to 11866 + first channel + temp1, the same area
                ' Q57_Get_CurrentLightLevels reads.
                tempZC = 11866 + .FirstChannelNumberOfZone(.CurrentSystem, .CurrentZone) + temp1
                TempAddress = tempZC.ToString("X4")

                ' Element 1 is the data count, elements 2 and 3 the address high and low bytes,
                ' and element 4 "00"; the levels follow. Element 0 is set below to count + 4.
                LineofData(1) = ChannelCount.ToString("X2")
                LineofData(2) = TempAddress.Substring(0, 2)
                LineofData(3) = TempAddress.Substring(2, 2)
                LineofData(4) = "00"
                'Get new levels to be send to the processor
                For i As Short = 1 To ChannelCount
                    ' SliderLevels is 1-based and holds the zone's channels in order. ZoneCount *
                    ' 16 skips the sliders already sent.
                    LineofData(4 + i) = .SliderLevels(i + (ZoneCount * 16)).ToString("X2")
                Next

                ZoneCount += 1
                LineofData(0) = (ChannelCount + 4).ToString("X2")

                LevelLine = IntelHex.BuildHexLine(LineofData) + ControlChars.Cr

                ' The same levels are then sent to a second area 122 bytes lower (11744 instead of
                ' 11866). The filled line is reused with only its address changed.
                tempZC = 11744 + .FirstChannelNumberOfZone(.CurrentSystem, .CurrentZone) + temp1
                TempAddress = tempZC.ToString("X4")
                LineofData(2) = TempAddress.Substring(0, 2)
                LineofData(3) = TempAddress.Substring(2, 2)

                StartLine = IntelHex.BuildHexLine(LineofData) + ControlChars.Cr
                ' Both lines are sent without checking the replies.
                temp3 = SendString2(LevelLine, "", False, 100)
                Temp2 = SendString2(StartLine, "", False, 100)
                temp1 += ChannelCount

            Loop

            For i As Short = 1 To .NumberOfControlChannels(intProcessorAddress, intZone)
                .CurrentLightLevels(intProcessorAddress, intZone, i) = .SliderLevels(i)
            Next

        End With

    End Function

#End Region

#Region "SUBS FOR TIME CUES"

    ''' <summary>
    ''' Fetches $4001-$45A0 (bytes 16385 to 17824): 160 time cues of 9 bytes.
    ''' </summary>
    Function Q57_Get_TimeCues(ByVal intProcessorAddress As Integer) As Boolean

        If DorlaTo.bolTimeCues(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "4001", "45A0", "Downloading Time Cues from Processor")
        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolTimeCues(intProcessorAddress) = True

        'dont make the check it is just not verified
        Q57_Update_TimeCues(intProcessorAddress, False)

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolTimeCues(intProcessorAddress) = False
        Return False
    End Function

    ''' <summary>
    ''' Packs all 160 cues, then writes only those that changed. Over the link the block ends with
    ''' ":00011001EE" and needs the reply CR LF "-&gt;".
    ''' </summary>
    Function Q57_Write_TimeCues(ByVal intProcessorAddress As Integer, ByVal bolToFile As Boolean) As Boolean

        Dim CompleteData(19000) As String
        Dim MemLocationData(19000) As String
        Dim proc As Integer = intProcessorAddress


        Dim Success As Boolean = True
        Dim Temp2 As String
        Dim Temp3 As Integer
        Dim Que As Integer
        Dim TempC As Short
        Dim StartZeros As String
        Dim TempMemStr As String
        Dim TempString As String
        Dim StartAddress As String
        Dim FinishAddress As String


        With DorlaTo

            ' CompleteData gets the new values and MemLocationData keeps the values as last held,
            ' for the comparison below.
            For i As Short = 0 To 18432
                CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                MemLocationData(i) = .ProcessorMemory(intProcessorAddress, i)
            Next

            ' Each cue is 9 bytes starting at 16385 + (q - 1) * 9. In order they are: flags, zone
            ' bits low byte, zone bits high byte, day, date day, date month, hour, minute, scene.
            ' Cue 160 ends at 17824 ($45A0).
            For Que = 1 To 160
                'Go through here and get all of the options and put it into a string for one row of data
                StartZeros = "0000"
                ' Four zero bits come first, then the flags most significant first. This puts
                ' Active in bit 0, SunRise in bit 1, SunSet in bit 2 and BeforeNotAfter in bit 3.
                ' Example: Active and SunSet set gives "00000101", written as "05".
                If .TimeClock_BeforeNotAfter(proc, Que) = True Then StartZeros = StartZeros + "1" Else StartZeros = StartZeros + "0"
                If .TimeClock_SunSet(proc, Que) = True Then StartZeros = StartZeros + "1" Else StartZeros = StartZeros + "0"
                If .TimeClock_SunRise(proc, Que) = True Then StartZeros = StartZeros + "1" Else StartZeros = StartZeros + "0"
                If .TimeClock_Active(proc, Que) = True Then StartZeros = StartZeros + "1" Else StartZeros = StartZeros + "0"

                Temp3 = Convert.ToInt16(StartZeros, 2)

                TempString = Temp3.ToString("X2")
                TempC = Convert.ToInt16("4001", 16) + ((Que - 1) * 9)


                CompleteData(TempC) = TempString

                StartZeros = ""
                ' Each zone is added on the left, so zone 1 ends in the lowest bit. The 16 bits
                ' are stored low byte first: zones 1 and 16 alone give $8001, stored as "01" then
                ' "80".
                For i As Short = 1 To 16
                    If .TimeClock_Zone(proc, Que, i) = True Then StartZeros = "1" + StartZeros Else StartZeros = "0" + StartZeros
                Next

                Temp3 = Convert.ToInt32(StartZeros, 2)

                TempString = Temp3.ToString("X4")

                TempC = (Convert.ToInt16("4001", 16) + ((Que - 1) * 9)) + 1

                CompleteData(TempC) = TempString.Substring(2, 2)

                TempC = (Convert.ToInt16("4001", 16) + ((Que - 1) * 9)) + 2

                CompleteData(TempC) = TempString.Substring(0, 2)


                ' Day, date, time and scene values must be 0 to 255 to fit in two hex digits.
                TempString = .TimeClock_Day(proc, Que).ToString("X2")

                TempC = (Convert.ToInt16("4001", 16) + ((Que - 1) * 9)) + 3
                CompleteData(TempC) = TempString.Substring(0, 2)

                TempString = .TimeClock_Date_Day(proc, Que).ToString("X2")


                TempC = (Convert.ToInt16("4001", 16) + ((Que - 1) * 9)) + 4
                CompleteData(TempC) = TempString

                TempString = .TimeClock_Date_Month(proc, Que).ToString("X2")

                TempC = (Convert.ToInt16("4001", 16) + ((Que - 1) * 9)) + 5
                CompleteData(TempC) = TempString

                TempString = .TimeClock_Time_Hour(proc, Que).ToString("X2")

                TempC = (Convert.ToInt16("4001", 16) + ((Que - 1) * 9)) + 6
                CompleteData(TempC) = TempString

                TempString = .TimeClock_Time_Min(proc, Que).ToString("X2")

                TempC = (Convert.ToInt16("4001", 16) + ((Que - 1) * 9)) + 7
                CompleteData(TempC) = TempString

                TempString = .TimeClock_Scene(proc, Que).ToString("X2")

                TempC = (Convert.ToInt16("4001", 16) + ((Que - 1) * 9)) + 8
                CompleteData(TempC) = TempString
            Next
            For Que = 1 To 160

                'Get the information needed to write to the memory
                Temp2 = ""
                TempMemStr = ""
                TempString = "Writing Que " & Que & " to Processor"

                Temp3 = Convert.ToInt16("4001", 16) + ((Que - 1) * 9)
                StartAddress = Temp3.ToString("X4")
                Temp3 = ((Convert.ToInt16("4001", 16) + ((Que - 1) * 9)) + 8)
                FinishAddress = Temp3.ToString("X4")
                'First makes sure that this row of information is different to what the processor currently has
                If bolToFile = True Then
                    'don't require tests we are writing this que to file
                    Success = WriteMemoryBlock(intProcessorAddress, StartAddress, FinishAddress, TempString, CompleteData, bolToFile)

                Else
                    ' Over the link, a cue is sent only when its 9 cells differ from what
                    ' ProcessorMemory holds. When writing to a file, every cue is written.
                    For CharSept As Short = 1 To 9
                        TempC = (Convert.ToInt16("4001", 16) + ((Que - 1) * 9)) + CharSept - 1
                        Temp2 = Temp2 + CompleteData(TempC)
                        TempMemStr = TempMemStr + MemLocationData(TempC)
                    Next
                    If Temp2 <> TempMemStr Then
                        Success = WriteMemoryBlock(intProcessorAddress, StartAddress, FinishAddress, TempString, CompleteData, bolToFile) AndAlso Success
                    End If
                End If
            Next

        End With

        Dim TempStr As String

        If bolToFile = False Then
            TempStr = SendString2(":00011001EE" + ControlChars.Cr, "", False, 750)
        Else 'if doing it from a file 
            Return True

        End If


        If Success = True Then
            'Now make the check
            If TempStr = (ControlChars.CrLf + "->") Then
                DorlaTo.CommsInfoText.Text = "Data Transfer Successful"
                'make a copy of what we change, if they don't go and re-download it.
                With DorlaTo
                    ' Only cells 16385 to 17824 are copied back, so the next write compares
                    ' against what was just sent.
                    For i As Short = 16385 To 17824
                        .ProcessorMemory(intProcessorAddress, i) = CompleteData(i)
                    Next i
                End With
                Return True
            Else
                DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
                Return False
            End If
        Else
            DorlaTo.CommsInfoText.Text = "Data Transfer Failed, Data in processor may be corrupted"
            Return False
        End If

    End Function

    ''' <summary>
    ''' Rebuilds all 160 cues from their 9-byte records. Always returns True.
    ''' </summary>
    Function Q57_Update_TimeCues(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean

        Dim CompleteData(20480) As String
        Dim tempb As Long
        Dim Que As Short
        Dim TZC As Short
        Dim Temp2 As String
        Dim Temp3 As String

        With DorlaTo

            'Put all of the memory into a string array
            For i As Short = 0 To 20480
                If bolFromFile = True Then
                    CompleteData(i) = .FileMemory(intProcessorAddress, i)
                Else
                    CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                End If
            Next

            TZC = intProcessorAddress
            For Que = 1 To 160
                ' Que * 9 - 9 + 16385 is the same cue start as the writer's 16385 + (Que - 1) * 9.
                tempb = (Convert.ToInt64("4001", 16) - 9) + (Que * 9)

                Temp2 = Convert.ToString(Convert.ToInt16(CompleteData(tempb), 16), 2)

                ' Padding to 8 puts bit 0 at index 7. Active is read there, then SunRise, SunSet
                ' and BeforeNotAfter towards the left.
                Do While Temp2.Length < 8
                    Temp2 = "0" & Temp2
                Loop

                If Temp2.Substring(7, 1) = "1" Then .TimeClock_Active(TZC, Que) = True Else .TimeClock_Active(TZC, Que) = False
                If Temp2.Substring(6, 1) = "1" Then .TimeClock_SunRise(TZC, Que) = True Else .TimeClock_SunRise(TZC, Que) = False
                If Temp2.Substring(5, 1) = "1" Then .TimeClock_SunSet(TZC, Que) = True Else .TimeClock_SunSet(TZC, Que) = False
                If Temp2.Substring(4, 1) = "1" Then .TimeClock_BeforeNotAfter(TZC, Que) = True Else .TimeClock_BeforeNotAfter(TZC, Que) = False

                ' The high byte goes in front of the low byte so the text is the 16-bit value.
                ' After padding, zone n's bit is at index 16 - n.
                Temp2 = CompleteData(tempb + 2) & CompleteData(tempb + 1)

                Temp3 = Convert.ToString(Convert.ToInt64(Temp2, 16), 2)

                Do While Temp3.Length < 16
                    Temp3 = "0" & Temp3
                Loop

                For ColPoint As Short = 0 To 15
                    If Temp3.Substring(15 - ColPoint, 1) = 1 Then .TimeClock_Zone(TZC, Que, ColPoint + 1) = True Else .TimeClock_Zone(TZC, Que, ColPoint + 1) = False
                Next

                Temp2 = CompleteData(tempb + 3)

                .TimeClock_Day(TZC, Que) = Convert.ToInt16(Temp2, 16)

                Temp2 = CompleteData(tempb + 4)

                .TimeClock_Date_Day(TZC, Que) = Convert.ToInt64(Temp2, 16)

                Temp2 = CompleteData(tempb + 5)

                .TimeClock_Date_Month(TZC, Que) = Convert.ToInt64(Temp2, 16)

                Temp2 = CompleteData(tempb + 6)

                .TimeClock_Time_Hour(TZC, Que) = Convert.ToInt64(Temp2, 16)

                Temp2 = CompleteData(tempb + 7)

                .TimeClock_Time_Min(TZC, Que) = Convert.ToInt64(Temp2, 16)

                Temp2 = CompleteData(tempb + 8)

                .TimeClock_Scene(TZC, Que) = Convert.ToInt64(Temp2, 16)
            Next

            'copy for make changes back to the orginal if user does not like it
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

        Return True

    End Function

    ''' <summary>
    ''' Downloads $4800-$491F and marks it loaded but does not turn it into settings; on success a
    ''' message box is shown.
    ''' </summary>
    Function Q57_Get_SunSetSunRise(ByVal intProcessorAddress As Integer) As Boolean

        If DorlaTo.bolSunSetRise(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "4800", "491F", "Downloading Time Clock Data from Processor")
        If tempString = "Failed" Then
            GoTo Failed
        End If

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then
                GoTo Failed
            End If

            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolSunSetRise(intProcessorAddress) = True

        'don't make the check it is just not verified
        MessageBox.Show("Warning Error code 105")

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolSunSetRise(intProcessorAddress) = False
        Return False

    End Function

#End Region

#Region "SUBS FOR USER MEMORY"

    ''' <summary>
    ''' Fetches $3CFF-$3D7E (15615 to 15742, four 32-byte text fields) and three 16-byte ranges at
    ''' $3C10, $3C20 and $3C30. The four replies are joined and parsed as one text.
    ''' </summary>
    Function Q57_Get_UserMemory(ByVal intProcessorAddress As Integer) As Boolean
        Dim Sum As Integer = 0
        Dim bytError As Integer = 0
        Dim DataLength As Integer = 0

        If DorlaTo.bolUserMemory(intProcessorAddress) = True Then Return True

        'Create a memory array to store the original data in, in case of an error
        For i = 0 To 20480
            DorlaTo.ProcessorMemoryStore(intProcessorAddress, i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next

        Dim tempString As String = Nothing
        Dim DataPiece As String = Nothing
        Dim success As Boolean = False

        tempString = GetMemoryBlock(intProcessorAddress, "3CFF", "3D7E", "Downloading User Memory from Processor")
        If tempString = "Failed" Then GoTo Failed
        DataPiece = GetMemoryBlock(intProcessorAddress, "3C10", "3C1F", "Downloading User Memory from Processor")
        If DataPiece = "Failed" Then GoTo Failed

        tempString = tempString + DataPiece

        DataPiece = GetMemoryBlock(intProcessorAddress, "3C20", "3C2F", "Downloading User Memory from Processor")
        If DataPiece = "Failed" Then GoTo Failed

        tempString = tempString + DataPiece

        DataPiece = GetMemoryBlock(intProcessorAddress, "3C30", "3C3F", "Downloading User Memory from Processor")
        If DataPiece = "Failed" Then GoTo Failed

        tempString = tempString + DataPiece

        Do While tempString.Contains(":") = True

            'Objects created to check the data
            tempString = tempString.TrimStart(ControlChars.Cr)
            tempString = tempString.TrimStart(ControlChars.Lf)
            tempString = tempString.Substring(1)
            Dim datapart As String = tempString.Substring(0, tempString.IndexOf(ControlChars.Cr))

            success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If success = False Then GoTo Failed


            tempString = tempString.Substring(tempString.IndexOf(ControlChars.Cr))
        Loop

        DorlaTo.bolUserMemory(intProcessorAddress) = True

        'dont make the check it is just not verified
        Q57_Update_UserMemory(intProcessorAddress, False)

        Return True

Failed:

        'Set everything back to what it was before we did a download
        For i = 0 To 20480
            DorlaTo.ProcessorMemory(intProcessorAddress, i) = DorlaTo.ProcessorMemoryStore(intProcessorAddress, i)
        Next

        DorlaTo.bolUserMemory(intProcessorAddress) = False
        Return False
    End Function

    ''' <summary>
    ''' Writes the per-zone scene counts and six text fields, sending $3C10-$3C3F and $3CFF-$3D7E.
    ''' It returns True without checking any reply.
    ''' </summary>
    Function Q57_Write_UserMemory(ByVal intProcessorAddress As Integer, ByVal bolToFile As Boolean) As Boolean

        'Next need to copy over the current memory information
        Dim Data(15871) As String

        Dim LetterChr As String
        Dim LetterNum As String

        Dim TempStrLetter As Short 'Place in string write now

        Dim temp3 As Short

        'Copy the processor data that we currently have onto the new processor data
        For i As Short = 0 To 15871
            Data(i) = DorlaTo.ProcessorMemory(intProcessorAddress, i)
        Next i

        'Prepare the 16 byte number of scenes
        With DorlaTo
            For temp1 As Short = 1 To 16
                ' Zone n's scene count goes to $3C10 + n - 1 (15376 to 15391), taken from
                ' .CurrentSystem.
                temp3 = (Convert.ToInt16("3C10", 16) + temp1) - 1
                Data(temp3) = .User_NumberOfScenes(.CurrentSystem, temp1).ToString("X2")
            Next
        End With

        Dim BigSystemName As String = Nothing
        Dim BigDesignerName As String = Nothing
        Dim BigCompanyName As String = Nothing
        Dim BigProjectName As String = Nothing
        Dim BigProcessorSerialNumber As String = Nothing
        Dim BigDateLastUpdated As String = Nothing

        With DorlaTo

            'SYSTEM NAME
            BigSystemName = .User_SystemName(intProcessorAddress)
            ' Each field is padded with spaces to 32 characters, and only the first 32 characters
            ' are written, so longer text is cut.
            Do While BigSystemName.Length < 32
                BigSystemName = BigSystemName + " "
            Loop

            For CharPosition As Short = 0 To 31
                LetterChr = BigSystemName.Substring(CharPosition, 1)
                TempStrLetter = Asc(LetterChr)
                LetterNum = TempStrLetter.ToString("X2")
                Data(CharPosition + 15615) = LetterNum
            Next

            'DESIGNER NAME
            BigDesignerName = .User_DesignerName
            Do While BigDesignerName.Length < 32
                BigDesignerName = BigDesignerName + " "
            Loop

            For CharPosition As Short = 0 To 31
                LetterChr = BigDesignerName.Substring(CharPosition, 1)
                TempStrLetter = Asc(LetterChr)
                LetterNum = TempStrLetter.ToString("X2")
                Data(CharPosition + 15647) = LetterNum
            Next

            'COMPANY NAME
            BigCompanyName = .User_CompanyName
            Do While BigCompanyName.Length < 32
                BigCompanyName = BigCompanyName + " "
            Loop

            For CharPosition As Short = 0 To 31
                LetterChr = BigCompanyName.Substring(CharPosition, 1)
                TempStrLetter = Asc(LetterChr)
                LetterNum = TempStrLetter.ToString("X2")
                Data(CharPosition + 15679) = LetterNum
            Next

            'PROJECT NAME
            BigProjectName = .User_ProjectName
            Do While BigProjectName.Length < 32
                BigProjectName = BigProjectName + " "
            Loop

            For CharPosition As Short = 0 To 31
                LetterChr = BigProjectName.Substring(CharPosition, 1)
                TempStrLetter = Asc(LetterChr)
                LetterNum = TempStrLetter.ToString("X2")
                Data(CharPosition + 15711) = LetterNum
            Next

            'SERIAL NUMBER
            BigProcessorSerialNumber = .User_ProcessorSerialNumber(intProcessorAddress)
            Do While BigProcessorSerialNumber.Length < 32
                BigProcessorSerialNumber = BigProcessorSerialNumber + " "
            Loop

            For CharPosition As Short = 0 To 31
                LetterChr = BigProcessorSerialNumber.Substring(CharPosition, 1)
                TempStrLetter = Asc(LetterChr)
                LetterNum = TempStrLetter.ToString("X2")
                ' The serial's 32 padded bytes run from $3C20 on into $3C30. The date loop below
                ' runs afterwards and writes over $3C30-$3C3F, so only the first 16 serial
                ' characters remain. Keep the date after the serial, or the serial's padding
                ' replaces the date. The date's own bytes past $3C3F lie outside both ranges sent
                ' below.
                Data(CharPosition + Convert.ToInt16("3C20", 16)) = LetterNum
            Next

            'DATE LAST UPDATED
            BigDateLastUpdated = .User_DateLastUpdated(intProcessorAddress)
            Do While BigDateLastUpdated.Length < 32
                BigDateLastUpdated = BigDateLastUpdated + " "
            Loop

            For CharPosition As Short = 0 To 31
                LetterChr = BigDateLastUpdated.Substring(CharPosition, 1)
                TempStrLetter = Asc(LetterChr)
                LetterNum = TempStrLetter.ToString("X2")
                Data(CharPosition + Convert.ToInt16("3C30", 16)) = LetterNum
            Next
        End With

        Dim Success As Boolean = False

        'Send the data to the processor
        Success = WriteMemoryBlock(intProcessorAddress, "3C10", "3C3F", "Writing User Memory to Processor", Data, bolToFile)

        'Send the data to the processor
        Success = WriteMemoryBlock(intProcessorAddress, "3CFF", "3D7E", "Writing User Memory to Processor", Data, bolToFile)

        'dont make the check it is just not verified
        Return True

    End Function

    ''' <summary>
    ''' Reads scene counts and user text from memory into the user fields, the form labels and the
    ''' scene-count buttons.
    ''' </summary>
    Function Q57_Update_UserMemory(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean
        Dim CompleteData(20480) As String
        Dim RowSceneChannels As String
        Dim RowData As Short
        Dim TempData As Object
        Dim bytHoldFrmLoad As Boolean

        With DorlaTo
            'Put all of the memory into a string array
            For i As Short = 0 To 20480
                If bolFromFile = True Then
                    CompleteData(i) = .FileMemory(intProcessorAddress, i)
                Else

                    CompleteData(i) = .ProcessorMemory(intProcessorAddress, i)
                End If
            Next

            RowSceneChannels = ""

            For Zones As Short = 1 To 16
                RowData = Convert.ToInt16(CompleteData((Convert.ToInt16("3C10", 16) + Zones) - 1), 16)
                ' Counts above 20 are capped at 20.
                If RowData > 20 Then RowData = 20
                .User_NumberOfScenes(intProcessorAddress, Zones) = RowData
            Next

            'put last pressed buttons back correctly saved
            bytHoldFrmLoad = .bolDontUpdate
            ' bolDontUpdate is raised while the button is set and afterwards put back to its saved
            ' value, not to False, so an outer caller that had it set keeps it.
            .bolDontUpdate = True

            ' A count of 5 or 9 picks that button. Every other count, including 0, selects the
            ' 20-scene button. The current system and zone decide which count is used.
            If .User_NumberOfScenes(.CurrentSystem, .CurrentZone) = 5 Then
                .rb_ZI_5Scene.Checked = True
            ElseIf .User_NumberOfScenes(.CurrentSystem, .CurrentZone) = 9 Then
                .rb_ZI_9Scene.Checked = True
            Else
                .rb_ZI_20Scene.Checked = True
            End If

            .bolDontUpdate = bytHoldFrmLoad

            For PointerAC As Short = 0 To 31
                ' A cell that is not valid hex becomes a space instead of failing the whole
                ' update.
                Try
                    TempData = CompleteData(Convert.ToInt16("3CFF", 16) + PointerAC)
                    RowSceneChannels = RowSceneChannels + Chr(Convert.ToInt16(CompleteData(Convert.ToInt16("3CFF", 16) + PointerAC), 16))

                Catch ex As Exception
                    RowSceneChannels = RowSceneChannels + " "
                End Try
            Next
            ' Only the system name loses its trailing spaces; the other 32-byte fields keep their
            ' padding.
            RowSceneChannels = RowSceneChannels.TrimEnd(" "c)
            .User_SystemName(intProcessorAddress) = RowSceneChannels
            .lbl_SI_ProcessorName.Text = "System Name : " & .User_SystemName(intProcessorAddress)

            RowSceneChannels = ""

            For PointerAC As Short = 0 To 31
                Try
                    RowSceneChannels = RowSceneChannels + Chr(Convert.ToInt16(CompleteData(Convert.ToInt16("3D5F", 16) + PointerAC), 16))
                Catch ex As Exception
                    RowSceneChannels = RowSceneChannels + " "
                End Try
            Next
            .User_ProjectName = RowSceneChannels
            .lbl_SI_ProjectName.Text = "Project Name: " & .User_ProjectName

            RowSceneChannels = ""

            For PointerAC As Short = 0 To 31
                Try
                    RowSceneChannels = RowSceneChannels + Chr(Convert.ToInt16(CompleteData(Convert.ToInt16("3D1F", 16) + PointerAC), 16))
                Catch ex As Exception
                    RowSceneChannels = RowSceneChannels + " "
                End Try
            Next
            .User_DesignerName = RowSceneChannels
            .lbl_SI_DesignerName.Text = "Designer Name: " & .User_DesignerName

            RowSceneChannels = ""

            For PointerAC As Short = 0 To 31
                Try
                    RowSceneChannels = RowSceneChannels + Chr(Convert.ToInt16(CompleteData(Convert.ToInt16("3D3F", 16) + PointerAC), 16))
                Catch ex As Exception
                    RowSceneChannels = RowSceneChannels + " "
                End Try
            Next
            .User_CompanyName = RowSceneChannels
            .lbl_SI_CompanyName.Text = "Company Name: " & .User_CompanyName

            RowSceneChannels = ""

            ' Only 16 bytes are read for the serial number and the date.
            For PointerAC As Short = 0 To 15
                Try
                    TempData = Convert.ToInt16(CompleteData(Convert.ToInt16("3C20", 16) + PointerAC), 16)
                    ' Any code above 126 makes the whole field 16 spaces and stops reading it.
                    If TempData > 126 Then
                        RowSceneChannels = "                "
                        Exit For
                    End If
                    RowSceneChannels = RowSceneChannels + Chr(Convert.ToInt16(CompleteData(Convert.ToInt16("3C20", 16) + PointerAC), 16))
                Catch ex As Exception
                    RowSceneChannels = RowSceneChannels + " "
                End Try
            Next
            .User_ProcessorSerialNumber(intProcessorAddress) = RowSceneChannels


            RowSceneChannels = ""

            For PointerAC As Short = 0 To 15
                Try
                    TempData = Convert.ToInt16(CompleteData(Convert.ToInt16("3C30", 16) + PointerAC), 16)
                    If TempData > 126 Then
                        RowSceneChannels = "                "
                        Exit For
                    End If
                    RowSceneChannels = RowSceneChannels + Chr(Convert.ToInt16(CompleteData(Convert.ToInt16("3C30", 16) + PointerAC), 16))
                Catch ex As Exception
                    RowSceneChannels = RowSceneChannels + " "
                End Try
            Next
            .User_DateLastUpdated(intProcessorAddress) = RowSceneChannels

        End With

        Return True
    End Function

#End Region

#Region "SUBS FOR ACTIVATION ONLY ON INITIAL CONNECT"

    ''' <summary>
    ''' Fetches basic config, channel names and light levels in that order. Basic config comes first
    ''' because the other two use its zone starts and sizes.
    ''' </summary>
    Function Q57_Send_SystemSettings(ByVal intProcessorAddress As Short) As Boolean

        Dim Success As Boolean

        ' One attempt budget is shared by all three stages. Each failed call lowers it, and the
        ' sequence gives up when it reaches 1, so four failures in total end it. A stage that is
        ' already loaded returns True at once because its flag is set.
        Dim Attempt As Integer = 5

        'Send for the memory and make the check that the information is correct


        'Get the memory from the processor
        Do Until Success = True
            Success = Q57_Get_BasicConfig(intProcessorAddress)
            If Success = False Then
                Attempt = (Attempt - 1)
            End If
            If Attempt <= 1 Then GoTo Exit_And_NoGo
        Loop
        Success = False


        Do Until Success = True
            Success = Q57_Get_Names_Channel(intProcessorAddress)
            If Success = False Then
                Attempt = (Attempt - 1)
            End If
            If Attempt <= 1 Then GoTo Exit_And_NoGo
        Loop
        Success = False

        Do Until Success = True
            Success = Q57_Get_LightFade_Light(intProcessorAddress)
            If Success = False Then
                Attempt = (Attempt - 1)
            End If
            If Attempt <= 1 Then GoTo Exit_And_NoGo
        Loop

Exit_And_NoGo:

        Return Success
    End Function

#End Region

#Region "SUBS FOR SCENES"

    ''' <summary>
    ''' In save mode, or for "Store To Current Scene", copies the sliders into the scene, writes it
    ''' and selects it. Outside save mode a scene button only selects its scene. Returns True only
    ''' after a store.
    ''' </summary>
    Function Q57_SceneButton(ByVal MyButton As System.Windows.Forms.Button) As Boolean

        Dim bytScene As Short
        Dim bytscroll As Short
        Dim TempData As Object
        Dim TempData2 As Object
        Dim TempData3 As Object

        With DorlaTo

            If MyButton.Text = "Store To Current Scene" Then
                bytScene = .CurrentScene(.CurrentSystem, .CurrentZone)
                ' Scene 0 means none has been chosen yet, so it is stored to scene 1.
                If bytScene = 0 Then bytScene = 1
            Else
                ' Everything in the button name after its first 13 characters must be the scene
                ' number.
                bytScene = CShort(MyButton.Name.Substring(13))
                'check that we are in sc mode  first
                If .bolSaveScene = False Then
                    .CurrentScene(.CurrentSystem, .CurrentZone) = bytScene
                    SceneControls.SC_SelectScene(.CurrentSystem, .CurrentZone, bytScene)
                    ProcessorVersionSelect.Send_ChangeScene(.CurrentSystem, .CurrentZone, bytScene)
                    .cmd_LL_UpdateLevels.Enabled = False
                    GoTo Exit_And_GoSolo
                End If
            End If

            ' Only the zone's configured channels are copied.
            For bytscroll = 1 To .NumberOfControlChannels(.CurrentSystem, .CurrentZone)
                TempData = .SliderLevels(bytscroll)
                TempData2 = .LightLevels(.CurrentSystem, .CurrentZone, bytscroll, bytScene)
                .LightLevels(.CurrentSystem, .CurrentZone, bytscroll, bytScene) = .SliderLevels(bytscroll)
                TempData3 = .LightLevels(.CurrentSystem, .CurrentZone, bytscroll, bytScene)
            Next

            ProcessorVersionSelect.Write_LightFade_Scene(.CurrentSystem, .CurrentZone, bytScene)
            .bolSaveScene = False
            .gb_LL_FadeRate.Enabled = True
            .gb_LL_LightLevel.Enabled = True
            .gb_LL_SceneLink.Enabled = True

            .SystemTreeView.Enabled = True

            .CurrentScene(.CurrentSystem, .CurrentZone) = bytScene
            SceneControls.SC_SelectScene(.CurrentSystem, .CurrentZone, bytScene)
            ProcessorVersionSelect.Send_ChangeScene(.CurrentSystem, .CurrentZone, bytScene)

        End With

        Q57_SceneButton = True

Exit_And_GoSolo:

    End Function

    Function Q57_Send_ChangeScene(ByVal intProcessorAddress As Short, ByVal intZone As Short, ByVal intScene As Short) As Boolean
        Dim SceneNum As String
        Dim bytScene As Short

        ' The command is the zone, "S", the scene and CR; e.g. zone 3, scene 12 sends "3S12" and
        ' CR.
        Dim tempstring As String = CStr(intZone) + "S" + CStr(intScene) + ControlChars.Cr

        Try
            SceneNum = Comms.SendString(tempstring, "Changing scene", False)
            ' If the reply cannot be cut this way or the piece is not a number, scene 0 is shown.
            bytScene = SceneNum.Substring((SceneNum.IndexOf("S") + 1), (SceneNum.Length - 6))
        Catch ex As Exception
            bytScene = 0
        End Try

        SceneControls.SC_DisplayScene(bytScene)

    End Function

    ''' <summary>
    ''' Reads 16 bytes from intStartAddress into ProcessorMemory. It takes no backup and sets no
    ''' load flag.
    ''' </summary>
    Function Q57_Get_MemoryLine(ByVal intProcessorAddress As Short, ByVal intStartAddress As Integer) As Boolean

        Dim Success As Boolean

        Dim EndAddress As Integer = intStartAddress + 15
        Dim sngStart As String
        Dim sngEnd As String
        Dim DataPiece As String

        ' Addresses use "X" with no padding; a start of 15360 gives "3C00" to "3C0F".
        sngStart = intStartAddress.ToString("X")
        sngEnd = EndAddress.ToString("X")

        DataPiece = GetMemoryBlock(intProcessorAddress, sngStart, sngEnd, "")
        If DataPiece = "Failed" Then Return False

        Do While DataPiece.Contains(":") = True

            'Objects created to check the data
            DataPiece = DataPiece.TrimStart(ControlChars.Cr)
            DataPiece = DataPiece.TrimStart(ControlChars.Lf)
            DataPiece = DataPiece.Substring(1)
            Dim datapart As String = DataPiece.Substring(0, DataPiece.IndexOf(ControlChars.Cr))

            Success = IntelHex.ReadHexLine(datapart, intProcessorAddress, False)
            If Success = False Then Return False

            DataPiece = DataPiece.Substring(DataPiece.IndexOf(ControlChars.Cr))
        Loop

        Return True

    End Function

#End Region

End Module
