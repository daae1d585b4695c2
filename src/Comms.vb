Imports System.Threading
Imports System.IO.Ports.SerialPort

Module Comms

    '***************************************************
    'Open com port function before Comm's transfer
    '***************************************************

    Public Function OpenCom() As Boolean

        ' 100 open attempts 20 ms apart, about two seconds, before the user is asked. Answering
        ' Yes grants another 100.
        Dim intCount As Integer = 100
        Dim availableCount As Integer = 5

        While True

            ' A port that is already open skips straight to the prompt check.
            If DorlaTo.ComPort.IsOpen = True Then
                GoTo Connected
            End If

            Try
                DorlaTo.ComPort.Open()
            Catch ex As Exception
                GoTo OpenFailed
            End Try

            GoTo Connected

OpenFailed:
            Thread.Sleep(20)

            intCount -= 1
            If intCount <> 0 Then
                Continue While
            End If

            Dim result As String

            result = MessageBox.Show("Com port could not be opened, try again?", "Zendarex Systems Ltd.", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)  'Ask if try again needed

            If result = vbYes Then
                intCount = 100
            Else
                Exit While
            End If

        End While

        ' Reached only when the user declines another try.
        DorlaTo.ComPort.Close()
        Return False


Connected:

        While True

            DorlaTo.ComPort.DiscardInBuffer()
            DorlaTo.ComPort.Write(Chr(27) & vbCr & vbCr)
            Thread.Sleep(300)
            Dim strProcessorResponse As String = ReadComPort()
            ' A reply containing "*->" counts as not ready and is retried. Any other reply, even
            ' an empty one, counts as connected.
            If strProcessorResponse.Contains("*->") = False Then
                Exit While
            End If

            availableCount -= 1
            ' Five "*->" replies in a row end with a message and False, and the port stays open on
            ' this path.
            If availableCount < 1 Then
                MessageBox.Show("Connection failed", "Zendarex Systems Ltd.", MessageBoxButtons.OK)
                Return False
            End If

        End While

        Return True

    End Function

    ''' <summary>
    ''' What the port holds, "" when nothing has arrived. Mono's ReadExisting waits for a byte when none
    ''' is waiting (the port has no read timeout), where the callers here expect an empty string.
    ''' </summary>
    Private Function ReadComPort() As String
        If DorlaTo.ComPort.BytesToRead = 0 Then Return ""
        Return DorlaTo.ComPort.ReadExisting()
    End Function

    '***************************************************
    'Send a string to the Com port and return a reply
    '***************************************************

    Public Function SendString(ByVal strSendString As String, ByVal strInfoText As String, ByVal bolProcessorReset As Boolean) As String

        Dim lngBytes As Long = 0
        Dim intIteration As Short = 0

        Dim strReadLine As String

        Cursor.Current = Cursors.WaitCursor

        If strInfoText <> "" Then
            DorlaTo.CommsInfoText.Text = strInfoText
        End If

        DorlaTo.StatusStrip1.Refresh()

        DorlaTo.ComPort.DiscardInBuffer()
        DorlaTo.ComPort.Write(vbCr)
        Thread.Sleep(50)

        strReadLine = ReadComPort()

        ' One leading CRLF is removed, and the rest must be exactly the "->" prompt. Otherwise
        ' nothing is sent and "Error" is returned.
        If strReadLine.StartsWith(vbCrLf) Then
            strReadLine = strReadLine.Remove(0, 2)
        End If

        If strReadLine <> "->" Then
            DorlaTo.CommsInfoText.Text = "Failed"
            DorlaTo.ProgressBar1.Value = 0
            Return "Error"
        End If

        DorlaTo.ComPort.Write(strSendString)

        Do
            ' After a reset the poll interval is 200 ms instead of 100 ms.
            If bolProcessorReset = True Then
                Thread.Sleep(200)
            Else
                Thread.Sleep(100)
            End If
            Try
                ' Setting Value past Maximum throws, so the bar wraps to 0 and the transfer
                ' carries on.
                DorlaTo.ProgressBar1.Value += 1
            Catch ex As Exception
                DorlaTo.ProgressBar1.Value = 0
            End Try

            intIteration += 1

            ' The wait ends on the first poll that finds no more bytes than the poll before, so a
            ' reply counts as complete once the line has gone quiet for one interval. If nothing
            ' has arrived by the first poll, the loop ends at once and the read below returns an
            ' empty string.
            If DorlaTo.ComPort.BytesToRead > lngBytes Then
                lngBytes = DorlaTo.ComPort.BytesToRead
            Else
                Exit Do
            End If

        Loop

        Dim strProcessorResponse As String = ReadComPort()

        ' A reset reply must end with "*" and any other reply with "->". The string "Error" is the
        ' failure signal callers compare against.
        If bolProcessorReset = True Then
            If strProcessorResponse.EndsWith("*") = False Then
                DorlaTo.CommsInfoText.Text = "Failed"
                DorlaTo.ProgressBar1.Value = 0
                Return "Error"
            End If
        Else
            If strProcessorResponse.EndsWith("->") = False Then
                DorlaTo.CommsInfoText.Text = "Failed"
                DorlaTo.ProgressBar1.Value = 0
                Return "Error"
            End If
        End If


        If strInfoText <> "" Then
            DorlaTo.CommsInfoText.Text = "Data Transfer successful"
            DorlaTo.CommsInfoText_Timer.Interval = 3000
            DorlaTo.CommsInfoText_Timer.Enabled = True
        End If

        DorlaTo.StatusStrip1.Refresh()

        Return strProcessorResponse

    End Function


    '**************************************************************************
    'Send a string to the Com port with a set delay and return a reply
    '**************************************************************************

    Public Function SendString2(ByVal strSendString As String, ByVal strInfoText As String, ByVal bolShowSuccessMessage As Boolean, ByVal intDelayInMs As Short) As String

        Dim lngBytes As Long = 0
        Dim intIteration As Short = 0

        Cursor.Current = Cursors.WaitCursor

        If strInfoText <> "" Then
            DorlaTo.CommsInfoText.Text = strInfoText
        End If

        DorlaTo.StatusStrip1.Refresh()

        ' Unlike SendString, no prompt check is made here, and the raw reply is returned
        ' unchecked.
        DorlaTo.ComPort.DiscardInBuffer()

        DorlaTo.ComPort.Write(strSendString)
        Do
            Thread.Sleep(intDelayInMs)
            Try
                DorlaTo.ProgressBar1.Value += 1
            Catch ex As Exception
                DorlaTo.ProgressBar1.Value = 0
            End Try

            intIteration += 1

            ' Same quiet-line rule as SendString, with the caller's delay as the interval. A slow
            ' first byte gives an empty reply, which the "->" check in GetMemoryBlock rejects.
            If DorlaTo.ComPort.BytesToRead > lngBytes Then
                lngBytes = DorlaTo.ComPort.BytesToRead
            Else
                Exit Do
            End If

        Loop

        Dim strProcessorResponse As String = ReadComPort()

        If bolShowSuccessMessage = True Then
            If strInfoText <> "" Then
                DorlaTo.CommsInfoText.Text = "Data Transfer successful"
                DorlaTo.CommsInfoText_Timer.Interval = 3000
                DorlaTo.CommsInfoText_Timer.Enabled = True
            End If
        End If

        DorlaTo.StatusStrip1.Refresh()

        Return strProcessorResponse

    End Function

    '*******************************************************
    'Upload the lights info from the processors to the 
    'progam
    '*******************************************************

    Public Function GetMemoryBlock(ByVal intProcessorAddress As Short, ByVal strStartAddressHex As String, ByVal strEndAddressHex As String, ByVal strStatusMessage As String) As String

        'Find out if the memory block required is over 320

        Dim intStartAdd As Integer = Convert.ToInt64(strStartAddressHex, 16)
        Dim intEndAdd As Integer = Convert.ToInt64(strEndAddressHex, 16)
        Dim intNumberBytes As Integer = intEndAdd - intStartAdd + 1
        Dim strProcessorResponse As String = Nothing
        Dim strCheckSum As String = Nothing
        Dim strHexDump As String = Nothing
        Dim bolLastDump As Boolean = False
        Dim intRetryCount As Short = 5

        ' If the end address is below the start, no command is sent and Nothing is returned.
        While (intNumberBytes > 0)
            If intNumberBytes > 320 Then
                ' The address and length go out in decimal, not hex. For start "0000" and end
                ' "01FF" (512 bytes) the commands are "D0-320" then "D320-192".
                strHexDump = "D" & intStartAdd & "-" & "320" & vbCr
                ' A non-zero processor address is prefixed as two digits, so address 3 gives
                ' "#03D0-320". Address 0 sends the command with no prefix.
                If intProcessorAddress > 0 Then
                    strHexDump = "#" & intProcessorAddress.ToString("D2") & strHexDump
                End If
                intStartAdd = intStartAdd + 320
                intNumberBytes = intNumberBytes - 320
            Else
                strHexDump = "D" & intStartAdd & "-" & intNumberBytes & vbCr
                If intProcessorAddress > 0 Then
                    strHexDump = "#" & intProcessorAddress.ToString("D2") & strHexDump
                End If
                intNumberBytes = 0
                ' Only the last chunk asks SendString2 for the success text, so it shows once per
                ' block.
                bolLastDump = True
            End If

            While True
                strCheckSum = SendString2(strHexDump, strStatusMessage, bolLastDump, 300)
                If strCheckSum.EndsWith("->") = False Then
                    ' The retry count is set once for the whole call, so five bad replies in total
                    ' across all chunks end the read with "Failed".
                    intRetryCount -= 1
                    If intRetryCount < 1 Then
                        Return "Failed"
                    End If
                    Continue While
                End If
                If strCheckSum.Contains("?") = True Then
                    intRetryCount -= 1
                    If intRetryCount < 1 Then
                        Return "Failed"
                    End If
                    Continue While
                End If
                Exit While
            End While

            ' Keeps the text from the first ":" up to, but not including, the last ":". A reply
            ' with no ":" makes IndexOf return -1 and Remove throw.
            strCheckSum = strCheckSum.Remove(0, strCheckSum.IndexOf(":"))
            strCheckSum = strCheckSum.Substring(0, strCheckSum.LastIndexOf(":"))
            strProcessorResponse &= strCheckSum
        End While

        Cursor.Current = Cursors.Arrow
        Return strProcessorResponse

    End Function

    '*******************************************************************
    'Upload the lights settings from the application to the processors
    '*******************************************************************

    Public Function WriteMemoryBlock(ByVal intProcessorAddress As Short, ByVal strStartAddressHex As String, ByVal strEndAddressHex As String, _
                                        ByVal strStatusMessage As String, ByVal strUploadMemory() As String, ByVal bolToFile As Boolean) As Boolean

        'We build up to 16 bytes of data to send to burners
        'A line ends when we find data that doesn't change. Unchanged bytes are not
        'uploaded because the burner will have them already.

        Dim intStartAdd As Integer = Convert.ToInt64(strStartAddressHex, 16)       'strings are used by the rest of the program, I call them hex but use Visual Basic numerical expressions
        Dim intEndAdd As Integer = Convert.ToInt64(strEndAddressHex, 16)
        Dim intNumberBytes As Integer = intEndAdd - intStartAdd + 1
        Dim strProcessorResponse As String                              'Reply from processor
        Dim strHexDump(30) As String                                    'Hex dump data we send to SIM
        Dim strHexLines(32) As String                                   'Object holding hex dump before it's sent
        Dim strHexDump2 As String                                       'One line of hex
        Dim strHexCount As String                                       'Number of bytes in one line
        Dim intByteCount As Short = 0
        Dim intRetryCount As Short
        Dim bolLastDump As Boolean = False
        Dim idxUp As Short
        Dim strCurrentMemory As String                                  'Memory data from A

        With DorlaTo

            ' idxUp is a Short, so an address above 32767 overflows on this assignment.
            idxUp = intStartAdd                                                     'Start at address passed in (in hex, as a string)

            While idxUp <= intEndAdd                                                'Go from start to end
                strCurrentMemory = .ProcessorMemory(intProcessorAddress, idxUp)                             'Get A data from array

                If bolToFile = True Then

                Else
                    ' Unchanged bytes are skipped only when writing to the processor. A file gets
                    ' every byte from start to end.
                    If strUploadMemory(idxUp) = .ProcessorMemory(intProcessorAddress, idxUp) Then           'if the data we want to send = what's already there,
                        idxUp += 1                                                                          'go to next iteration
                        Continue While
                    End If

                End If

                ' Address 416 gives "01A0", split into "01" and "A0". Slot 4 "00" is the Intel hex
                ' data record type.
                strHexCount = idxUp.ToString("X4")                                                          'Convert address to hex
                strHexDump(2) = strHexCount.Substring(0, 2)
                strHexDump(3) = strHexCount.Substring(2, 2)
                strHexDump(4) = "00"

                strHexDump(5) = strUploadMemory(idxUp)                                             'First byte to send to Processor
                ' A missing first byte is written as "00" in both modes.
                If strHexDump(5) = Nothing Then
                    strHexDump(5) = "00"
                End If

                intByteCount = 0

                While True                                                                          'Start joining data together. 

                    idxUp = idxUp + 1
                    intByteCount += 1

                    ' A line holds at most 16 bytes: the first byte plus 15 more. idxUp already
                    ' points at the 17th, so the next line starts there.
                    If intByteCount = 16 Then
                        GoTo LineComplete
                    End If

                    If bolToFile = True Then
                        If idxUp > intEndAdd Then
                            GoTo LineComplete
                        End If
                        strHexDump(intByteCount + 5) = strUploadMemory(idxUp)
                        ' In file mode every missing byte becomes "00", so a file line is filled
                        ' up to 16 bytes or up to the end address.
                        If strHexDump(intByteCount + 5) = Nothing Then
                            strHexDump(intByteCount + 5) = "00"
                        End If
                    Else

                        If idxUp > intEndAdd Then
                            GoTo LineComplete
                        End If

                        ' When writing to the processor, a line stops at the first unchanged byte,
                        ' so each line carries one contiguous run of changed bytes.
                        If strUploadMemory(idxUp) = .ProcessorMemory(intProcessorAddress, idxUp) Then              'if this one hasn't changed, then the last one must be final
                            GoTo LineComplete
                        End If

                        strHexDump(intByteCount + 5) = strUploadMemory(idxUp)
                    End If


                End While

LineComplete:
                ' Slot 0 is the byte count plus 4 and slot 1 the byte count, both as two hex
                ' digits. Three bytes give "07" and "03".
                strHexDump(0) = (intByteCount + 4).ToString("X2")                   'add number of bytes in packet
                strHexDump(1) = intByteCount.ToString("X2")
                strHexDump2 = IntelHex.BuildHexLine(strHexDump) & vbCr

                If bolToFile = False Then
                    intRetryCount = 5                                                   'Number of tries if fails
                    If intProcessorAddress > 0 Then
                        strHexDump2 = "#" & intProcessorAddress.ToString("D2") & strHexDump2
                    End If
                    While intRetryCount > 0

                        strProcessorResponse = SendString2(strHexDump2, strStatusMessage, bolLastDump, 100)
                        ' Only an exact CRLF followed by "->" counts as accepted. Any other reply,
                        ' including an empty one, uses up one of the five tries.
                        If strProcessorResponse = vbCrLf & "->" Then                                'Check processor response for a good upload. 
                            Exit While
                        End If
                        intRetryCount -= 1                                              'Not eceived correct data, retry

                    End While

                    ' The counter reaches 0 only when all five tries failed. One bad line stops
                    ' the whole write and returns False, and lines sent before it stay sent.
                    If intRetryCount = 0 Then                                           'If  fails after retires, kick out.
                        MessageBox.Show("Data upload to Processor has failed.", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                Else
                    Dim test As Object = strHexDump2                                        'Save to variable because next Command was crashing - reason unknown
                    .SaveToFileMemory(intProcessorAddress) += test
                End If

            End While

        End With

        Return True

    End Function

    '*******************************************
    'Get the system info of connected system
    '*******************************************

    Public Function GetSystemInfo() As Boolean

        Dim bolCom As Boolean = False

        ' Nothing is sent while offline.
        If DorlaTo.bolOnline = False Then
            Return False
        End If

        bolCom = OpenCom()

        If bolCom = False Then
            DorlaTo.MainTabs.SelectTab(0)
            Return False
        End If

        Dim strProcessorResponse As String = Nothing
        Dim strTrim As String = Nothing
        Dim strLine2(16) As String
        Dim strData As Array
        Dim bolResponse As Object
        ' The reply to this command is not checked.
        strProcessorResponse = SendString2(Chr(27) & "{", "", False, 100)

        ' Three retries follow the first query, so up to four queries are sent before giving up.
        Dim intRetry As Short = 3                              'Number of times to retry

        While True                                              'Try 3 times to get response from burner
            strProcessorResponse = SendString2(Chr(27) & "?", "", False, 100)
            ' Replies must match exactly, so any extra character, such as a trailing prompt, falls
            ' to Case Else. Plus-sign replies select the multi-gateway format and star replies the
            ' single-processor format.
            Select Case strProcessorResponse
                Case "+USB_02+", "+USB_2a+", "+RS232_S10+"
                    bolResponse = SendString2(Chr(27) & "}", "", False, 100)
                    Exit While                                                          'New format back
                Case "*USB_02*", "*USB_2a*", "*RS232_S10*"
                    GoTo Old_Format
                Case Else
                    If intRetry > 0 Then
                        intRetry -= 1
                        Continue While
                    Else
                        GoTo Not_Burner
                    End If
            End Select
        End While


        '***************************************
        'NEW SIM VERSION - WITH MUTIPLE GATEWAYS
        '***************************************

        Dim bolGateways(15) As Boolean
        Dim intGateway As Short

        ' Gateway addresses run 1 to 15. Slot 0 of bolGateways is never set on this path and stays
        ' False.
        For intGateway = 1 To 15
            strTrim = intGateway.ToString("D2")
            strTrim = "#?" & strTrim & vbCr
            strProcessorResponse = SendString2(strTrim, "", False, 100)                          'Query level of each gateway 

            Try
                ' A reply shorter than seven characters, or shorter than nine in the message
                ' below, throws into the Catch, which marks the gateway absent without a message.
                Dim strGateway As String = strProcessorResponse.Substring(0, 7)                 'Get SYS232_xx if there
                If strGateway = "SYS232_" Then
                    bolGateways(intGateway) = True
                Else
                    bolGateways(intGateway) = False
                    Dim strMessage As String = "Gateway at address " & strProcessorResponse.Substring(7, 2) & " needs updating to work with BRAVEBEX Lights2." & " Current version is - " & strProcessorResponse.Substring(0, 9)      'Produce message if gateway wrong version
                    MessageBox.Show(strMessage, "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If

                If bolGateways(intGateway) Then                                                 'If currect version

                    strTrim = "#" & intGateway.ToString("D2") & "y?"
                    strProcessorResponse = SendString2(strTrim, "", False, 200)

                    ' Every CR is removed so that only LF separates lines before the split.
                    While strProcessorResponse.Contains(vbCr)                                    '(SendString2 seems to mix : and CR in response)
                        strProcessorResponse = strProcessorResponse.Remove(strProcessorResponse.IndexOf(CChar(vbCr)), 1)
                    End While

                    strData = strProcessorResponse.Split(vbLf)                                  'Get systems info from returned string


                    Dim strLine As String = strData(0)                                                             'Read version info
                    strLine = strLine.Substring(1)                                              'Trim off extra character at front of string
                    DorlaTo.ProcessorVersion(intGateway) = strLine

                    strLine = strData(1)                                                                     'Get program name
                    strLine = strLine.Substring(2)
                    DorlaTo.SystemName(intGateway) = strLine

                    Dim strZoneText As String
                    Dim intZoneNumber As Short

                    For intIteration As Short = 2 To strData.Length - 2

                        strLine = strData(intIteration)
                        strZoneText = strLine.Substring(1, strLine.IndexOf(" ") - 1)
                        intZoneNumber = Convert.ToInt16(strZoneText)

                        strLine = strLine.Substring(strLine.IndexOf(" ") + 1) 'Trim leading text til zone name
                        DorlaTo.ZoneName(intGateway, intZoneNumber) = strLine
                    Next

                    ' The count leaves out the version line, the name line and the last element,
                    ' so 7 elements give 4 zones. Names are stored by the number in the text, so
                    ' the count need not match the highest zone index.
                    DorlaTo.NumberOfZonesInProcessor(intGateway) = strData.Length - 3    'Number of lights detected

                End If
            Catch
                ' A failure part way through keeps any version, name or zones already stored for
                ' this gateway.
                bolGateways(intGateway) = False
            End Try
        Next

        Dim bolGatewayFound As Boolean = False
        Dim Index As Short

        For Index = 0 To 15                                 'Look to see if any gateway has a connection
            If bolGateways(Index) = True Then               'If it has, continue and set up the treeview on the info panel
                bolGatewayFound = True
            End If
        Next

        If bolGatewayFound = False Then GoTo Not_Burner

        GoTo End_It

        '****************************************
        'END OF NEW SIM VERSION - WITH MUTIPLE GATEWAYS 
        '****************************************

        '*****************************************
        'ORIGINAL SIM VERSION - EACTH LINE READ FROM THE SIM
        '*****************************************

Old_Format:
        ' Old-format data is always stored at index 0. SendString checks for the "->" prompt first
        ' and returns "Error" on any failure.
        strProcessorResponse = SendString("Y?", "", False)          'Get all info

        If strProcessorResponse = "Error" Then                      'Exit if failure
            GoTo Not_Burner
        End If

        ' CRs are dropped so the Split below works on LF alone, as in the gateway path.
        While strProcessorResponse.Contains(vbCr)                   'Get rid of Returns between data
            strProcessorResponse = strProcessorResponse.Remove(strProcessorResponse.IndexOf(CChar(vbCr)), 1)
        End While

        'The data from the burners after the "Y?" is made up of lines of text. 
        'Each line ends with a Line Feed (ASCII &H0A)
        'A line that starts with a "=" contains the version number of the software in the processor
        'A line that starts with a "&" contains the name of the burners (each burner can have different name)
        'A line that starts with a "%" contains the name of a zone in processor
        '               notes:  each line has a number immedately after the % character that indentifies what
        '               zone is being named as well as the name of the zone.
        'Each line is delimted by a set of line feeds (ASCII &H0A)
        '
        '  The strData is an array (set of lines). The line feed is what delimits each
        '  line in the array. The system will "Split" the string into a array of strings when it sees a
        '  line feed delimit (ASCII &h0A).
        '
        '

        strData = strProcessorResponse.Split(vbLf)                      'Get systems info from returned string

        Dim strData1 As String = strData(0)                             'Read version info
        strData1 = strData1.Substring(1)                                'Trim off extra character at front of string
        DorlaTo.ProcessorVersion(0) = strData1

        strData1 = strData(1)                                           'Get program name
        strData1 = strData1.Substring(2)
        DorlaTo.SystemName(0) = strData1

        Dim ZoneText As String
        Dim ZoneNumber As Short

        For intIteration2 As Short = 2 To strData.Length - 2

            strData1 = strData(intIteration2)
            ZoneText = strData1.Substring(1, strData1.IndexOf(" ") - 1)
            ZoneNumber = Convert.ToInt16(ZoneText)

            strData1 = strData1.Substring(strData1.IndexOf(" ") + 1) 'Trim leading text til zone name
            DorlaTo.ZoneName(0, ZoneNumber) = strData1
        Next

        DorlaTo.NumberOfZonesInProcessor(0) = strData.Length - 3    'Number of lights detected

        GoTo End_It


Not_Burner:
        Return False

End_It:
        ' The treeview is rebuilt only after a successful read of either format.
        TreeView.SetupTreeView()                                        'Call sub to set up lights treeview on main screen
        Return True

    End Function

    ''' <summary>
    ''' Same exchange as SendString, but it also records the time the command finished leaving the
    ''' output buffer.
    ''' </summary>
    Public Function SendStringTest(ByVal strSendString As String, ByVal strInfoText As String, ByVal bolProcessorReset As Boolean) As String

        Dim lngBytes As Long = 0
        Dim intIteration As Short = 0

        Cursor.Current = Cursors.WaitCursor

        If strInfoText <> "" Then
            DorlaTo.CommsInfoText.Text = strInfoText
        End If

        DorlaTo.StatusStrip1.Refresh()

        DorlaTo.ComPort.DiscardInBuffer()
        DorlaTo.ComPort.Write(vbCr)
        Thread.Sleep(50)

        Dim strReadLine As String = ReadComPort()

        If strReadLine.StartsWith(vbCrLf) Then
            strReadLine = strReadLine.Remove(0, 2)
        End If

        If strReadLine <> "->" Then
            DorlaTo.CommsInfoText.Text = "Failed"
            DorlaTo.ProgressBar1.Value = 0
            Return "Error"
        End If

        DorlaTo.ComPort.Write(strSendString)

        Thread.Sleep(5)

        ' Spins until the output buffer is empty, so the time below is taken after the whole
        ' command has left it.
        While DorlaTo.ComPort.BytesToWrite > 0
        End While

        ' Milliseconds since midnight: 01:02:03.004 gives 3723004.
        Dim dtmSent As DateTime = Now
        DorlaTo.RL_TimeRL_Sent = (dtmSent.Second * 1000) + dtmSent.Millisecond + (dtmSent.Minute * 60 * 1000) + (dtmSent.Hour * 60 * 60 * 1000)

        Do
            If bolProcessorReset = True Then
                Thread.Sleep(200)
            Else
                Thread.Sleep(100)
            End If
            Try
                DorlaTo.ProgressBar1.Value += 1
            Catch ex As Exception
                DorlaTo.ProgressBar1.Value = 0
            End Try

            intIteration += 1

            If DorlaTo.ComPort.BytesToRead > lngBytes Then
                lngBytes = DorlaTo.ComPort.BytesToRead
            Else
                Exit Do
            End If

        Loop

        Dim strProcessorResponse As String = ReadComPort()

        If bolProcessorReset = True Then
            If strProcessorResponse.EndsWith("*") = False Then
                DorlaTo.CommsInfoText.Text = "Failed"
                DorlaTo.ProgressBar1.Value = 0
                Return "Error"
            End If
        Else
            If strProcessorResponse.EndsWith("->") = False Then
                DorlaTo.CommsInfoText.Text = "Failed"
                DorlaTo.ProgressBar1.Value = 0
                Return "Error"
            End If
        End If


        If strInfoText <> "" Then
            DorlaTo.CommsInfoText.Text = "Data Transfer successful"
            DorlaTo.CommsInfoText_Timer.Interval = 3000
            DorlaTo.CommsInfoText_Timer.Enabled = True
        End If

        DorlaTo.StatusStrip1.Refresh()

        Return strProcessorResponse

    End Function


End Module
