''' <summary>
''' Drives the time clock tab of the DorlaTo form from per-system, per-cue arrays held on that form.
''' SU_TimeClock probes the processor with "T?", loads configuration, zone names and cues, calls
''' TC_DisplayQues to render 100 cues as a checked list, and fills the zone list. TC_Setup_QueX then
''' copies one cue into the editing controls and ticks its zones by parsing that zone list, so
''' SU_TimeClock must run first. TimeClock_CheckForChanges compares the cue arrays with their
''' Backup_ copies to show the update button. GetTimeClockTime reads the processor clock into
''' TimeClock_TimeandDate for ShowTimeClockTime to format, and SetTimeClockTime sends the PC clock
''' to the processor.
''' </summary>
Module TimeClock_Functions
    '********************************
    'TimeClock Functions - Display All TimeClock Ques
    '*****
    Public Sub TC_DisplayQues(ByVal intSystem As Short)

        Dim shtCheckQue As Short
        Dim shtQueX As Short
        Dim objScene As Object
        Dim strDisplayString As String
        Dim strQueDetails As String
        Dim strTemp As String
        Dim strTime As String
        Dim shtTemp As Short
        Dim strHours As Object
        Dim strMins As Object

        With DorlaTo

            '*** Exit if Reset is in Progress
            If .lbl_TC_SelectSystem.Visible Then
                Exit Sub
            End If

            ' The groups are shown before the list is rebuilt, so they become visible even if the
            ' cue data that follows is unchanged.
            .gb_TC_Settings.Visible = True
            .gb_TC_Cues.Visible = True
            .gb_TC_CurrentTime.Visible = True

            '******
            'Current Selection - Save
            shtCheckQue = .clb_TC_Ques.SelectedIndex

            '******
            'Get Details ALL
            ProcessorVersionSelect.Get_BasicConfig(intSystem)
            ' Cue data for intSystem is fetched before the list is cleared and rebuilt from it.
            ProcessorVersionSelect.Get_TimeCues(intSystem)

            '******
            'Clear List Box
            .clb_TC_Ques.Items.Clear()

            '******
            'Get All 100 Ques & Create Text
            For shtQueX = 1 To 100

                '**** Get Base Details for Que ****
                '* QueX - (Day of Week - date)
                strQueDetails = "Que " & shtQueX.ToString("D2") & " - "

                ' A cue with both month and day of month at zero is a weekday cue; any other cue
                ' is a calendar date, the same test TC_Setup_QueX uses to pick its radio button.
                If .TimeClock_Date_Month(intSystem, shtQueX) = 0 And .TimeClock_Date_Day(intSystem, shtQueX) = 0 Then
                    Select Case .TimeClock_Day(intSystem, shtQueX)
                        Case 0
                            strDisplayString = "Every Day "
                        Case 1
                            strDisplayString = "Monday "
                        Case 2
                            strDisplayString = "Tuesday "
                        Case 3
                            strDisplayString = "Wednesday "
                        Case 4
                            strDisplayString = "Thursday "
                        Case 5
                            strDisplayString = "Friday "
                        Case 6
                            strDisplayString = "Saturday "
                        Case 7
                            strDisplayString = "Sunday "
                        Case 8
                            strDisplayString = "Monday to Friday "
                        Case 9
                            strDisplayString = "Saturday to Wednesday "
                        Case Else
                            strDisplayString = "Every Day"
                    End Select
                Else
                    ' Months are stored 1-based, so subtracting 1 makes 1 select January;
                    ' out-of-range values fall back to January.
                    Select Case .TimeClock_Date_Month(intSystem, shtQueX) - 1
                        Case 0 'January
                            strDisplayString = " January "
                        Case 1 'Febuary
                            strDisplayString = " Febuary "
                        Case 2
                            strDisplayString = " March "
                        Case 3
                            strDisplayString = " April "
                        Case 4
                            strDisplayString = " May "
                        Case 5
                            strDisplayString = " June "
                        Case 6
                            strDisplayString = " July "
                        Case 7
                            strDisplayString = " August "
                        Case 8
                            strDisplayString = " September "
                        Case 9
                            strDisplayString = " October "
                        Case 10
                            strDisplayString = " November "
                        Case 11
                            strDisplayString = " December "
                        Case Else
                            strDisplayString = "January"
                    End Select
                    shtTemp = .TimeClock_Date_Day(intSystem, shtQueX)
                    ' The day is padded to two digits and given an ordinal suffix: day 22 gives
                    ' "22nd May ", day 5 gives "05th May " and day 11 gives "11th May ".
                    If shtTemp = 1 Or shtTemp = 21 Or shtTemp = 31 Then
                        strDisplayString = shtTemp.ToString("D2") & "st" & strDisplayString
                    ElseIf shtTemp = 2 Or shtTemp = 22 Then
                        strDisplayString = shtTemp.ToString("D2") & "nd" & strDisplayString
                    ElseIf shtTemp = 3 Or shtTemp = 23 Then
                        strDisplayString = shtTemp.ToString("D2") & "rd" & strDisplayString
                    Else
                        strDisplayString = shtTemp.ToString("D2") & "th" & strDisplayString
                    End If
                End If

                strQueDetails = strQueDetails & strDisplayString
                ' Padding to 33 characters lines up the time column in the list; "Que 07 - Monday
                ' " is 16 characters, so 17 spaces are added. Longer text is not trimmed.
                Do While strQueDetails.Length < 33
                    strQueDetails = strQueDetails & " "
                Loop

                '* QueX - Time (Before/noBefore - noSunRise/SunRise/SunSet - Hours.Minuts)
                If .TimeClock_SunRise(intSystem, shtQueX) Then
                    'i.e. =1
                    strTime = .TimeClock_Time_Hour(intSystem, shtQueX) & "Hrs " & .TimeClock_Time_Min(intSystem, shtQueX) & "Mins "
                    ' For sunrise or sunset cues the hour and minute are an offset from that event
                    ' and are not zero-padded, e.g. "1Hrs 30Mins Before Sun Rise ".
                    If .TimeClock_BeforeNotAfter(intSystem, shtQueX) Then strTime = strTime & "Before Sun Rise " Else strTime = strTime & "After Sun Rise "
                Else
                    ' Sunrise is tested first, so a cue flagged for both is shown as a sunrise
                    ' cue.
                    If .TimeClock_SunSet(intSystem, shtQueX) Then
                        'i.e. =1
                        strTime = .TimeClock_Time_Hour(intSystem, shtQueX) & "Hrs " & .TimeClock_Time_Min(intSystem, shtQueX) & "Mins "
                        If .TimeClock_BeforeNotAfter(intSystem, shtQueX) Then strTime = strTime & "Before Sun Set " Else strTime = strTime & "After Sun Set "
                    Else
                        ' A fixed-time cue is shown as a two-digit clock time, e.g. hour 7 and
                        ' minute 5 give "At 07:05 ".
                        strHours = .TimeClock_Time_Hour(intSystem, shtQueX).ToString("D2")
                        strMins = .TimeClock_Time_Min(intSystem, shtQueX).ToString("D2")
                        strTime = "At " & strHours & ":" & strMins & " "
                    End If
                End If

                strQueDetails = strQueDetails & strTime
                ' Padding to 63 characters lines up the scene column the same way.
                Do While strQueDetails.Length < 63
                    strQueDetails = strQueDetails & " "
                Loop

                '* QueX - Scene (ZoneX(etc), Scene)
                strTemp = "Scene "
                ' Scenes are stored zero-based and shown one-based, so stored 0 shows "Scene 1"
                ' and stored 17 becomes 18, which is shown as "Scene OFF".
                objScene = .TimeClock_Scene(intSystem, shtQueX) + 1
                If objScene = 18 Then
                    strTemp = "Scene OFF"
                Else
                    strTemp &= objScene
                End If

                strQueDetails = strQueDetails & strTemp

                .clb_TC_Ques.Items.Add(strQueDetails)
                ' The list was cleared and filled in cue order, so item shtQueX - 1 is this cue;
                ' its tick mirrors TimeClock_Active.
                If .TimeClock_Active(intSystem, shtQueX) Then
                    .clb_TC_Ques.SetItemChecked(shtQueX - 1, True)
                Else
                    .clb_TC_Ques.SetItemChecked(shtQueX - 1, False)
                End If
            Next

            '******
            'Return to original Selection
            .clb_TC_Ques.SelectedIndex = shtCheckQue

        End With

    End Sub

    '********************************
    'Get and Display TX Details
    '*****
    Public Sub TC_Setup_QueX(ByVal intQue As Short)

        Dim bolActive As Boolean
        Dim bolBeforeNotAfter As Boolean
        Dim shtDayOfMonth As Short
        Dim shtMonth As Short
        Dim shtDayOfWeek As Short
        Dim shtSystemX As Short
        Dim shtZoneX As Short
        Dim shtScene As Short
        Dim bolSunRise As Boolean
        Dim bolSunSet As Boolean
        Dim shtHours As Short
        Dim shtMins As Short
        Dim bolZone As Boolean
        Dim shtTemp As Short
        Dim shtTemp2 As Short
        Dim shtTemp3 As Short

        With DorlaTo

            ' The cue is read from the current system; intQue is the 1-based cue number used by
            ' TC_DisplayQues.
            shtSystemX = .CurrentSystem

            bolActive = .TimeClock_Active(shtSystemX, intQue)
            bolBeforeNotAfter = .TimeClock_BeforeNotAfter(shtSystemX, intQue)
            shtDayOfMonth = .TimeClock_Date_Day(shtSystemX, intQue)
            shtMonth = .TimeClock_Date_Month(shtSystemX, intQue)
            shtDayOfWeek = .TimeClock_Day(shtSystemX, intQue)
            shtScene = .TimeClock_Scene(shtSystemX, intQue)
            bolSunRise = .TimeClock_SunRise(shtSystemX, intQue)
            bolSunSet = .TimeClock_SunSet(shtSystemX, intQue)
            shtHours = .TimeClock_Time_Hour(shtSystemX, intQue)
            shtMins = .TimeClock_Time_Min(shtSystemX, intQue)

            '**** Day/Date Settings ****
            If shtDayOfMonth = 0 And shtMonth = 0 Then
                .rb_TC_Day.Checked = True
                ' The weekday list index is the stored day code itself, so code 0 selects the
                ' first entry.
                .lb_TC_DayOfWeek.SelectedIndex = shtDayOfWeek
            Else
                .rb_TC_Date.Checked = True
                ' The 1-based month becomes a list index; a date cue with day 0 is shown as day 1.
                .lb_TC_Month.SelectedIndex = shtMonth - 1
                If shtDayOfMonth = 0 Then shtDayOfMonth = 1
                .nud_TC_DayOfMonth.Value = shtDayOfMonth
            End If

            'SunRise/Set
            If bolSunRise = True Then
                ' Sunrise wins over sunset, and a cue with neither flag is a normal fixed-time
                ' cue.
                .rb_TC_Sunrise.Checked = True
            ElseIf bolSunSet = True Then
                .rb_TC_Sunset.Checked = True
            Else
                .rb_TC_Normal.Checked = True
            End If

            'Before/After
            If bolBeforeNotAfter = True Then
                .rb_TC_Before.Checked = True
            Else
                .rb_TC_After.Checked = True
            End If

            '**** Time Settings ****
            .nud_TC_Hours.Value = shtHours
            ' NumericUpDown.Value throws if set outside the control's Minimum to Maximum range, so
            ' stored hours and minutes must fall within it.
            .nud_TC_Mins.Value = shtMins

            '**** Scene Settings ****
            .lb_TC_SceneSelection.SelectedIndex = shtScene

            '**** Zone Selection - Cycle through all 16 & get system/zone ref ****
            For shtZoneX = 1 To 16
                ' Each of the 16 zone flags is applied to the list item whose text carries the
                ' current system and this zone.
                bolZone = .TimeClock_Zone(shtSystemX, intQue, shtZoneX)
                For shtTemp = 1 To .clb_TC_ZoneSelection.Items.Count
                    ' The numbers are read by position from the "(SXX,ZYY) - name" text built in
                    ' SU_TimeClock: "(S03,Z12) - Hall" gives 3 from characters 2-3 and 12 from
                    ' characters 6-7. Convert.ToInt16 throws if the text does not follow that
                    ' layout.
                    shtTemp2 = Convert.ToInt16(.clb_TC_ZoneSelection.Items.Item(shtTemp - 1).ToString.Substring(2, 2))
                    shtTemp3 = Convert.ToInt16(.clb_TC_ZoneSelection.Items.Item(shtTemp - 1).ToString.Substring(6, 2))
                    If shtTemp2 = .CurrentSystem Then
                        If shtTemp3 = shtZoneX Then
                            .clb_TC_ZoneSelection.SetItemChecked(shtTemp - 1, bolZone)
                        End If
                    End If
                Next
            Next

            ' Editing is enabled only after every field has been loaded.
            .gb_TC_Settings.Enabled = True

        End With

    End Sub

    '********************************
    'Subroutine to Program Upto 100 Time Q's
    'Changes Method 22/05/2006 -----------------*****************
    Public Sub SU_TimeClock()

        Dim intControl As Object
        Dim intSystem As Object
        Dim intZone As Object

        Dim strDataBack As String
        Dim shtZone As Short
        Dim intTemp As Integer
        Dim strText As String
        Dim shtSystem As Short

        With DorlaTo

            ' These locals are Object, so their uses below are late-bound.
            intSystem = .CurrentSystem
            intZone = .CurrentZone
            intControl = .CurrentControl

            '*** Check for Time Clock only if this processor hasnt been checked before
            strDataBack = ""
            ' A system is probed only once and only while online; up to three "T?" requests are
            ' sent, and a reply still containing "?" means the processor has no time clock.
            ' Offline, the probe is skipped and loading continues.
            If .bolCheckForTimeClock(intSystem) = False Then
                If .bolOnline = True Then
                    intTemp = 3
                    Do While intTemp > 0
                        strDataBack = Comms.SendString("T?", "", False)
                        If strDataBack.Contains("?") = False Then Exit Do
                        intTemp -= 1
                    Loop
                    '***** ? isnt an option - Time Clock isnt available
                    If strDataBack.Contains("?") Then
                        .gb_TC_Cues.Visible = False
                        .gb_TC_Settings.Visible = False
                        .gb_TC_CurrentTime.Visible = False
                        Exit Sub
                    Else
                        ' The probe succeeded; bolTimeClockAvailable is set further down.
                        .bolCheckForTimeClock(intSystem) = True
                    End If
                End If
            ' A system already probed is checked through its stored availability flag instead of
            ' being asked again.
            ElseIf .bolTimeClockAvailable(intSystem) = False Then
                .gb_TC_Cues.Visible = False
                .gb_TC_Settings.Visible = False
                .gb_TC_CurrentTime.Visible = False
                Exit Sub
            End If
            '***** Time Clock is available

            '*** Get Names ***
            ProcessorVersionSelect.Get_BasicConfig(.CurrentSystem)
            ' Zone names are loaded so the zone list built below can show them.
            ProcessorVersionSelect.Get_Names_Zone(.CurrentSystem)
            ProcessorVersionSelect.Get_TimeCues(.CurrentSystem)

            .gb_TC_Cues.Visible = True
            .gb_TC_Settings.Visible = True
            .gb_TC_CurrentTime.Visible = True

            .bolTimeClockAvailable(intSystem) = True
            ' Settings stay disabled until a cue is chosen and TC_Setup_QueX enables them.
            .gb_TC_Settings.Enabled = False

            'Refresh Time Cues for that system & Display
            .gb_TC_Cues.Enabled = False
            ' The cues group is disabled while the cues are fetched.
            ProcessorVersionSelect.Get_TimeCues(intSystem)
            .gb_TC_Cues.Enabled = True
            TC_DisplayQues(intSystem)
            ' TC_DisplayQues restores the earlier selection, so it is cleared here to start with
            ' no cue selected.
            .clb_TC_Ques.SelectedIndex = -1

            .gb_TC_Settings.Enabled = False

            '******
            'Create SXX,ZYY formatted list of zones
            .clb_TC_ZoneSelection.Items.Clear()
            ' Only zones with at least one control channel are listed, as "(SXX,ZYY) - name" or,
            ' when unnamed, e.g. system 2 zone 5 as "(S02,Z05) - Zone 05". TC_Setup_QueX parses
            ' this text by character position, so the layout must not change.
            For shtZone = 1 To 16
                shtSystem = intSystem
                If .NumberOfControlChannels(intSystem, shtZone) > 0 Then
                    strText = "(S" & shtSystem.ToString("D2") & ",Z" & shtZone.ToString("D2") & ") - "
                    If .ZoneName(intSystem, shtZone) <> "" Then
                        strText = strText & .ZoneName(intSystem, shtZone)
                    Else
                        strText = strText & "Zone " & shtZone.ToString("D2")
                    End If
                    .clb_TC_ZoneSelection.Items.Add(strText)
                End If
            Next

        End With

    End Sub

    '********************************
    'Set And Get TimeClock Time And Date
    'Amended to Include Storage of T? from Processor.
    Public Sub TimeClock_CheckForChanges(ByVal intSystem As Integer)

        Dim intQue As Integer
        Dim intZone As Integer

        Dim X, Y As Object

        With DorlaTo

            ' Cues 1 to 160 and 16 zones each are compared field by field with their Backup_
            ' copies, and the first difference jumps to Changes.
            For intQue = 1 To 160
                X = .TimeClock_Active(intSystem, intQue)
                Y = .Backup_TimeClock_Active(intSystem, intQue)
                If .TimeClock_Active(intSystem, intQue) <> .Backup_TimeClock_Active(intSystem, intQue) Then GoTo Changes
                If .TimeClock_BeforeNotAfter(intSystem, intQue) <> .Backup_TimeClock_BeforeNotAfter(intSystem, intQue) Then GoTo Changes
                If .TimeClock_Date_Day(intSystem, intQue) <> .Backup_TimeClock_Date_Day(intSystem, intQue) Then GoTo Changes
                If .TimeClock_Date_Month(intSystem, intQue) <> .Backup_TimeClock_Date_Month(intSystem, intQue) Then GoTo Changes
                If .TimeClock_Day(intSystem, intQue) <> .Backup_TimeClock_Day(intSystem, intQue) Then GoTo Changes
                If .TimeClock_Scene(intSystem, intQue) <> .Backup_TimeClock_Scene(intSystem, intQue) Then GoTo Changes
                If .TimeClock_SunRise(intSystem, intQue) <> .Backup_TimeClock_SunRise(intSystem, intQue) Then GoTo Changes
                If .TimeClock_SunSet(intSystem, intQue) <> .Backup_TimeClock_SunSet(intSystem, intQue) Then GoTo Changes
                If .TimeClock_Time_Hour(intSystem, intQue) <> .Backup_TimeClock_Time_Hour(intSystem, intQue) Then GoTo Changes
                If .TimeClock_Time_Min(intSystem, intQue) <> .Backup_TimeClock_Time_Min(intSystem, intQue) Then GoTo Changes
                For intZone = 1 To 16
                    If .TimeClock_Zone(intSystem, intQue, intZone) <> .Backup_TimeClock_Zone(intSystem, intQue, intZone) Then GoTo Changes
                Next
            Next

            ' No field differs, so the update button is hidden and the flag cleared; Exit Sub
            ' keeps the Changes block from running.
            .cmdUpdateProcessor.Visible = False
            .bolUpdate_TimeCues(intSystem) = False

            Exit Sub

Changes:
            ' Any difference shows the update button and marks this system's cues for sending.
            .cmdUpdateProcessor.Visible = True
            .bolUpdate_TimeCues(intSystem) = True

        End With

    End Sub

    '********************************
    'GET & DISPLAY PROCESSOR SERIAL PORT TIME & DATE
    '*****
    Public Function GetTimeClockTime(ByVal intSystem As Integer) As Boolean

        Dim TempDate As Date
        Dim DateSections As Array
        Dim Control As Object
        Dim Row As Integer
        Dim Zone As Object

        Dim strText As String

        With DorlaTo

            Zone = .CurrentZone
            Control = .CurrentControl

            strText = ""

            If .bolOnline = False Then
                ' Offline, the PC clock stands in for the processor clock.
                TempDate = Now
            Else
                ' Up to three "T?" requests are sent; a reply without "?" ends the retries.
                Row = 3
                Do While Row > 0
                    strText = Comms.SendString("T?", "", False)
                    If strText.Contains("?") = False Then Exit Do
                    Row -= 1
                Loop
                ' The function returns False if the reply still holds "?" or has no "-" after its
                ' first character.
                If strText.Contains("?") Then Exit Function
                If strText.IndexOf("-") < 1 Then Exit Function
                ' Slashes become spaces, the first character is dropped and the text before "-" is
                ' split on spaces; fields 0, 1, 2, 5, 6 and 7 are then used as day, month,
                ' two-digit year, hour, minute and second.
                strText = strText.Replace("/", " ")
                strText = strText.Substring(1, strText.IndexOf("-") - 1)
                DateSections = strText.Split(" "c)
                Try
                    ' TempDate starts at year 1, month 1, day 1, so each part is added minus one;
                    ' a year field of 9 adds 2008 years, giving year 2009.
                    TempDate = TempDate.AddYears((DateSections(2) + 2000) - 1)
                    TempDate = TempDate.AddMonths(DateSections(1) - 1)
                    TempDate = TempDate.AddDays(DateSections(0) - 1)
                    TempDate = TempDate.AddHours(DateSections(5))
                    TempDate = TempDate.AddMinutes(DateSections(6))
                    TempDate = TempDate.AddSeconds(DateSections(7))
                Catch ex As Exception
                    ' A missing or non-numeric field makes the function return False without
                    ' storing a time.
                    Exit Function
                End Try
            End If

            ' The time is stored before ShowTimeClockTime reads it back for display; only this
            ' path returns True.
            .TimeClock_TimeandDate(intSystem) = TempDate

            ShowTimeClockTime(intSystem)

        End With

        Return True

    End Function

    '********************************
    'FUNCTION TO SET PROCESSOR SERIAL PORT TIME & DATE
    '*****
    Public Function SetTimeClockTime(ByVal intSystem As Short) As Boolean

        Dim TempDate As Date = Now
        Dim Result As String
        Dim Command As String

        ' The command is "T" followed by two-digit year, month, day, day of week (Sunday is 0),
        ' hour and minute, space separated and not zero-padded, ending in a carriage return.
        Command = "T"
        ' Substring(2) keeps the last two digits of a four-digit year.
        Command = Command & TempDate.Year.ToString.Substring(2) & " "
        Command = Command & TempDate.Month & " "
        Command = Command & TempDate.Day & " "
        Command = Command & CInt(TempDate.DayOfWeek) & " "
        Command = Command & TempDate.Hour & " "
        Command = Command & TempDate.Minute & Chr(13)
        Result = Comms.SendString(Command, "", False)
        ' Any reply other than "Error" that holds no "?" counts as success.
        Return Result <> "Error" AndAlso Not Result.Contains("?")

    End Function

    '********************************
    'GET & DISPLAY PROCESSOR SERIAL PORT TIME & DATE
    '*****
    Public Sub ShowTimeClockTime(ByVal intSystem As Short)

        Dim strDateTime As String

        With DorlaTo

            'Date
            strDateTime = "Date: " & .TimeClock_TimeandDate(intSystem).Day.ToString("D2") & "/" & .TimeClock_TimeandDate(intSystem).Month.ToString("D2")
            ' The label reads "Date: dd/MM/yyyy - Time: HH:mm:ss", with every part zero-padded.
            strDateTime = strDateTime & "/" & .TimeClock_TimeandDate(intSystem).Year.ToString("D4") & " - Time: "
            'Time
            strDateTime = strDateTime & .TimeClock_TimeandDate(intSystem).Hour.ToString("D2") & ":"
            strDateTime = strDateTime & .TimeClock_TimeandDate(intSystem).Minute.ToString("D2") & ":"
            strDateTime = strDateTime & .TimeClock_TimeandDate(intSystem).Second.ToString("D2")

            .lbl_TC_DateTime.Text = strDateTime

        End With

    End Sub

End Module
