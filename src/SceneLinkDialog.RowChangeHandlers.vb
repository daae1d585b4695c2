Imports System.Math

Partial Public Class SceneLinkDialog
    Inherits System.Windows.Forms.Form

#Region " Changed "
    ''' <summary>
    ''' Shows or hides one row's delay fields when its follow-on scene changes, and fills them from
    ''' the stored delay. One handler serves all 19 rows. A new row needs its box added to Handles,
    ''' a Case below and a name of the form "cb_SceneNN".
    ''' </summary>
    Private Sub cb_Scene_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb_Scene01.SelectedIndexChanged, cb_Scene02.SelectedIndexChanged, cb_Scene03.SelectedIndexChanged, cb_Scene04.SelectedIndexChanged, cb_Scene05.SelectedIndexChanged, cb_Scene06.SelectedIndexChanged, cb_Scene07.SelectedIndexChanged, cb_Scene08.SelectedIndexChanged, cb_Scene09.SelectedIndexChanged, cb_Scene10.SelectedIndexChanged, cb_Scene11.SelectedIndexChanged, cb_Scene12.SelectedIndexChanged, cb_Scene13.SelectedIndexChanged, cb_Scene14.SelectedIndexChanged, cb_Scene15.SelectedIndexChanged, cb_Scene16.SelectedIndexChanged, cb_Scene17.SelectedIndexChanged, cb_Scene18.SelectedIndexChanged, cb_Scene19.SelectedIndexChanged
        ' Scene number of the row whose combo changed, parsed from the control name. For the
        ' nineteen handled boxes it runs from 1 to 19 and is the last argument given to
        ' SceneLinkDelay.
        Dim intSceneNum As Short
        ' The combo that raised the event. Its SelectedIndex, not its text, decides whether the
        ' row is hidden or shown.
        Dim box As ComboBox
        ' The sender's Name is used twice: once to parse the scene number, and once, through
        ' lname, to pick the Case that owns the row's controls.
        Dim strBox As String
        ' Starts as the stored delay in seconds and is then reused as the running remainder of the
        ' split. After the minutes step it holds only the leftover seconds.
        Dim intFadeTime As Integer

        ' The Short parts widen implicitly to Decimal when assigned to a NumericUpDown Value.
        ' CShort raises OverflowException if a quotient exceeds 32767, which for hours means a
        ' delay above 117,964,799 seconds.
        Dim nHrs As Short
        Dim nMin As Short
        ' The split only truncates and never rounds, so the three parts always add back to the
        ' delay that was read.
        Dim nSec As Short

        ' Used only as the Select Case key. It is matched against the literal names below, so a
        ' renamed control reaches no Case.
        Dim lname As String

        ' This handler is shared by cb_Scene01 to cb_Scene19. Any sender that is not a ComboBox
        ' makes CType throw InvalidCastException.
        box = CType(sender, ComboBox)
        ' Name is the control's design-time name, not its displayed text, so changing the combo's
        ' items or Text does not affect which row is updated.
        strBox = box.Name
        ' The scene number comes from the control name. In "cb_Scene05", characters 8 and 9 are
        ' "05", which gives 5. Every handled box must keep this exact name pattern, or CShort
        ' throws and the delay is read for the wrong scene.
        intSceneNum = CShort(strBox.Substring(8, 2))

        ' Inside this block, members with a leading dot (the colours, CurrentSystem, CurrentZone
        ' and SceneLinkDelay) are read from DorlaTo. The row controls, the buttons, bolDontUpdate
        ' and Get_LightFade_LinkScene are reached without it.
        With DorlaTo
            ' When bolDontUpdate is set, Save and Exit are left alone. The lines below still run,
            ' so the fields are shown, hidden and refilled either way.
            If bolDontUpdate = False Then
                ' The form is marked changed on any selection change, including a switch to index
                ' 0 that only hides the row, and this happens before the new delay is known.
                cmd_Save.Enabled = True
                ' Both colours come from DorlaTo, so this handler and nud_Delay_ValueChanged show
                ' the same marking as long as they read the same fields.
                cmd_Save.BackColor = .colPaleGreen
                ' Exit's Enabled state is not touched here; only its colour signals pending
                ' changes.
                cmd_Exit.BackColor = .colPaleRed
            End If

            ' Runs on every selection change, even while bolDontUpdate is set, and always before
            ' SceneLinkDelay is read below.
            Get_LightFade_LinkScene(CShort(.CurrentSystem))

            ' Always reads the stored delay, not the current spinners. Choosing a different
            ' follow-on scene therefore refills the row and drops any unsaved time edits in it.
            intFadeTime = .SceneLinkDelay(.CurrentSystem, .CurrentZone, intSceneNum)
            ' A stored 0 is shown as the 4-second default, so stored values 0 and 4 look the same
            ' once a scene is chosen.
            If intFadeTime = 0 Then intFadeTime = 4

            ' The Short parts widen implicitly to Decimal when they are later assigned to the
            ' spinners' Value. Each part is assigned again by the split below before any spinner
            ' reads it.
            nHrs = 0
            nMin = 0
            nSec = 0
            ' Splits the delay in seconds into hours, minutes and seconds using integer division.
            ' For example, 3725 gives 1 h and leaves 125, which gives 2 min and leaves 5 s. The
            ' default of 4 gives 0 h 0 m 4 s.
            nHrs = CShort(intFadeTime \ 3600)
            ' Removes the whole hours. For 7384 seconds, nHrs is 2 and the remainder becomes 7384
            ' - 7200 = 184. The product is worked out as Integer, because the Short widens to
            ' match the literal 3600.
            intFadeTime = intFadeTime - (nHrs * 3600)
            ' From 184 this gives 3 minutes. The \ operator truncates toward zero, so a stored
            ' delay of -90 would give 0 h, then -1 min and -30 s.
            nMin = CShort(intFadeTime \ 60)
            ' Leaves 184 - 180 = 4 seconds, so 7384 is shown as 2 h 3 m 4 s.
            intFadeTime = intFadeTime - (nMin * 60)
            ' For a non-negative delay, nSec and nMin each fall between 0 and 59. nHrs has no
            ' upper bound here.
            nSec = CShort(intFadeTime)

            ' The key comes from the same name that gave intSceneNum, so the Case chosen and the
            ' delay read belong to the same row.
            lname = strBox
            ' The Cases are identical except for the two-digit suffix on the controls. A name with
            ' no matching Case changes no fields, although the Save marking above has already
            ' happened.
            Select Case lname
                ' Each Case touches seven controls with its suffix: the After label, plus the
                ' hour, minute and second spinners with their labels. The nineteen Cases share no
                ' code, so a change to one row's behaviour must be copied into all of them.
                Case "cb_Scene01"
                    ' Index 0 is the no-follow-on entry. The hidden row is left holding a zero
                    ' delay. These assignments also raise ValueChanged wherever the old value was
                    ' not zero.
                    If box.SelectedIndex = 0 Then
                        ' Each spinner is hidden before its Value is reset. nud_Delay_ValueChanged
                        ' does not look at Visible, so a reset on a hidden spinner still marks the
                        ' form unless bolDontUpdate is set.
                        lbl_After01.Visible = False
                        nud_Hrs01.Visible = False
                        ' Only the spinner is reset; nothing here writes to SceneLinkDelay. A
                        ' later choice of a scene in this row therefore reads the stored value
                        ' again rather than these zeros.
                        nud_Hrs01.Value = 0
                        lbl_Hrs01.Visible = False
                        nud_Min01.Visible = False
                        nud_Min01.Value = 0
                        lbl_Min01.Visible = False
                        nud_Sec01.Visible = False
                        nud_Sec01.Value = 0
                        lbl_Sec01.Visible = False
                    Else
                        ' Reached for any index other than 0, including -1 when the box has no
                        ' selection. A cleared box therefore shows the row with the stored or
                        ' default delay.
                        lbl_After01.Visible = True
                        nud_Hrs01.Visible = True
                        ' Each part must lie within the control's Minimum and Maximum, or
                        ' NumericUpDown throws ArgumentOutOfRangeException. Hours are not capped
                        ' before this assignment. Assigning Value raises ValueChanged when the
                        ' value differs, so nud_Delay_ValueChanged runs and marks the form changed
                        ' unless bolDontUpdate is set.
                        nud_Hrs01.Value = nHrs
                        lbl_Hrs01.Visible = True
                        nud_Min01.Visible = True
                        ' Hours are set before minutes and seconds, and each assignment can raise
                        ' ValueChanged on its own. Filling a row can therefore run
                        ' nud_Delay_ValueChanged up to three times.
                        nud_Min01.Value = nMin
                        lbl_Min01.Visible = True
                        nud_Sec01.Visible = True
                        nud_Sec01.Value = nSec
                        ' After this the row shows the stored delay, or 4 s when the store holds
                        ' 0. Nothing in this handler writes the shown time back to SceneLinkDelay.
                        lbl_Sec01.Visible = True
                    End If

                ' Row 02 has the same shape as row 01. Here intSceneNum is 2, so the values come
                ' from SceneLinkDelay for scene 2 of the current system and zone.
                Case "cb_Scene02"
                    ' Index 0 again hides the row and zeroes its three spinners, whatever delay is
                    ' stored for scene 2.
                    If box.SelectedIndex = 0 Then
                        lbl_After02.Visible = False
                        nud_Hrs02.Visible = False
                        nud_Hrs02.Value = 0
                        lbl_Hrs02.Visible = False
                        nud_Min02.Visible = False
                        nud_Min02.Value = 0
                        lbl_Min02.Visible = False
                        nud_Sec02.Visible = False
                        nud_Sec02.Value = 0
                        lbl_Sec02.Visible = False
                    Else
                        lbl_After02.Visible = True
                        nud_Hrs02.Visible = True
                        nud_Hrs02.Value = nHrs
                        lbl_Hrs02.Visible = True
                        nud_Min02.Visible = True
                        nud_Min02.Value = nMin
                        lbl_Min02.Visible = True
                        nud_Sec02.Visible = True
                        nud_Sec02.Value = nSec
                        lbl_Sec02.Visible = True
                    End If

                ' Row 03 mirrors row 01. The controls named with 03 must exist on the form, or
                ' this Case does not compile.
                Case "cb_Scene03"
                    If box.SelectedIndex = 0 Then
                        lbl_After03.Visible = False
                        nud_Hrs03.Visible = False
                        nud_Hrs03.Value = 0
                        lbl_Hrs03.Visible = False
                        nud_Min03.Visible = False
                        nud_Min03.Value = 0
                        lbl_Min03.Visible = False
                        nud_Sec03.Visible = False
                        nud_Sec03.Value = 0
                        lbl_Sec03.Visible = False
                    Else
                        lbl_After03.Visible = True
                        nud_Hrs03.Visible = True
                        nud_Hrs03.Value = nHrs
                        lbl_Hrs03.Visible = True
                        nud_Min03.Visible = True
                        nud_Min03.Value = nMin
                        lbl_Min03.Visible = True
                        nud_Sec03.Visible = True
                        nud_Sec03.Value = nSec
                        lbl_Sec03.Visible = True
                    End If

                ' Row 04: "cb_Scene04" parses to 4, so only scene 4's stored delay can reach these
                ' spinners.
                Case "cb_Scene04"
                    If box.SelectedIndex = 0 Then
                        lbl_After04.Visible = False
                        nud_Hrs04.Visible = False
                        nud_Hrs04.Value = 0
                        lbl_Hrs04.Visible = False
                        nud_Min04.Visible = False
                        nud_Min04.Value = 0
                        lbl_Min04.Visible = False
                        nud_Sec04.Visible = False
                        nud_Sec04.Value = 0
                        lbl_Sec04.Visible = False
                    Else
                        lbl_After04.Visible = True
                        nud_Hrs04.Visible = True
                        nud_Hrs04.Value = nHrs
                        lbl_Hrs04.Visible = True
                        nud_Min04.Visible = True
                        nud_Min04.Value = nMin
                        lbl_Min04.Visible = True
                        nud_Sec04.Visible = True
                        nud_Sec04.Value = nSec
                        lbl_Sec04.Visible = True
                    End If

                ' Row 05: a stored delay of 65 seconds shows 0 h, 1 min and 5 s here.
                Case "cb_Scene05"
                    If box.SelectedIndex = 0 Then
                        lbl_After05.Visible = False
                        nud_Hrs05.Visible = False
                        nud_Hrs05.Value = 0
                        lbl_Hrs05.Visible = False
                        nud_Min05.Visible = False
                        nud_Min05.Value = 0
                        lbl_Min05.Visible = False
                        nud_Sec05.Visible = False
                        nud_Sec05.Value = 0
                        lbl_Sec05.Visible = False
                    Else
                        lbl_After05.Visible = True
                        nud_Hrs05.Visible = True
                        nud_Hrs05.Value = nHrs
                        lbl_Hrs05.Visible = True
                        nud_Min05.Visible = True
                        nud_Min05.Value = nMin
                        lbl_Min05.Visible = True
                        nud_Sec05.Visible = True
                        nud_Sec05.Value = nSec
                        lbl_Sec05.Visible = True
                    End If

                ' Row 06: a stored delay of 3600 shows 1 h, 0 min and 0 s.
                Case "cb_Scene06"
                    If box.SelectedIndex = 0 Then
                        lbl_After06.Visible = False
                        nud_Hrs06.Visible = False
                        nud_Hrs06.Value = 0
                        lbl_Hrs06.Visible = False
                        nud_Min06.Visible = False
                        nud_Min06.Value = 0
                        lbl_Min06.Visible = False
                        nud_Sec06.Visible = False
                        nud_Sec06.Value = 0
                        lbl_Sec06.Visible = False
                    Else
                        lbl_After06.Visible = True
                        nud_Hrs06.Visible = True
                        nud_Hrs06.Value = nHrs
                        lbl_Hrs06.Visible = True
                        nud_Min06.Visible = True
                        nud_Min06.Value = nMin
                        lbl_Min06.Visible = True
                        nud_Sec06.Visible = True
                        nud_Sec06.Value = nSec
                        lbl_Sec06.Visible = True
                    End If

                ' Row 07: a stored delay of 59 shows 0 h, 0 min and 59 s, the largest delay that
                ' leaves minutes at 0.
                Case "cb_Scene07"
                    If box.SelectedIndex = 0 Then
                        lbl_After07.Visible = False
                        nud_Hrs07.Visible = False
                        nud_Hrs07.Value = 0
                        lbl_Hrs07.Visible = False
                        nud_Min07.Visible = False
                        nud_Min07.Value = 0
                        lbl_Min07.Visible = False
                        nud_Sec07.Visible = False
                        nud_Sec07.Value = 0
                        lbl_Sec07.Visible = False
                    Else
                        lbl_After07.Visible = True
                        nud_Hrs07.Visible = True
                        nud_Hrs07.Value = nHrs
                        lbl_Hrs07.Visible = True
                        nud_Min07.Visible = True
                        nud_Min07.Value = nMin
                        lbl_Min07.Visible = True
                        nud_Sec07.Visible = True
                        nud_Sec07.Value = nSec
                        lbl_Sec07.Visible = True
                    End If

                ' Row 08: a stored delay of 86399 gives 23 h with 3599 left, then 59 min and 59 s.
                Case "cb_Scene08"
                    If box.SelectedIndex = 0 Then
                        lbl_After08.Visible = False
                        nud_Hrs08.Visible = False
                        nud_Hrs08.Value = 0
                        lbl_Hrs08.Visible = False
                        nud_Min08.Visible = False
                        nud_Min08.Value = 0
                        lbl_Min08.Visible = False
                        nud_Sec08.Visible = False
                        nud_Sec08.Value = 0
                        lbl_Sec08.Visible = False
                    Else
                        lbl_After08.Visible = True
                        nud_Hrs08.Visible = True
                        nud_Hrs08.Value = nHrs
                        lbl_Hrs08.Visible = True
                        nud_Min08.Visible = True
                        nud_Min08.Value = nMin
                        lbl_Min08.Visible = True
                        nud_Sec08.Visible = True
                        nud_Sec08.Value = nSec
                        lbl_Sec08.Visible = True
                    End If

                ' Row 09: the characters "09" parse to 9; CShort drops the leading zero.
                Case "cb_Scene09"
                    If box.SelectedIndex = 0 Then
                        lbl_After09.Visible = False
                        nud_Hrs09.Visible = False
                        nud_Hrs09.Value = 0
                        lbl_Hrs09.Visible = False
                        nud_Min09.Visible = False
                        nud_Min09.Value = 0
                        lbl_Min09.Visible = False
                        nud_Sec09.Visible = False
                        nud_Sec09.Value = 0
                        lbl_Sec09.Visible = False
                    Else
                        lbl_After09.Visible = True
                        nud_Hrs09.Visible = True
                        nud_Hrs09.Value = nHrs
                        lbl_Hrs09.Visible = True
                        nud_Min09.Visible = True
                        nud_Min09.Value = nMin
                        lbl_Min09.Visible = True
                        nud_Sec09.Visible = True
                        nud_Sec09.Value = nSec
                        lbl_Sec09.Visible = True
                    End If

                ' Row 10 is the first row whose suffix has no leading zero; "10" parses to 10.
                Case "cb_Scene10"
                    If box.SelectedIndex = 0 Then
                        lbl_After10.Visible = False
                        nud_Hrs10.Visible = False
                        nud_Hrs10.Value = 0
                        lbl_Hrs10.Visible = False
                        nud_Min10.Visible = False
                        nud_Min10.Value = 0
                        lbl_Min10.Visible = False
                        nud_Sec10.Visible = False
                        nud_Sec10.Value = 0
                        lbl_Sec10.Visible = False
                    Else
                        lbl_After10.Visible = True
                        nud_Hrs10.Visible = True
                        nud_Hrs10.Value = nHrs
                        lbl_Hrs10.Visible = True
                        nud_Min10.Visible = True
                        nud_Min10.Value = nMin
                        lbl_Min10.Visible = True
                        nud_Sec10.Visible = True
                        nud_Sec10.Value = nSec
                        lbl_Sec10.Visible = True
                    End If

                ' Row 11: a stored delay of 120 shows 0 h, 2 min and 0 s.
                Case "cb_Scene11"
                    If box.SelectedIndex = 0 Then
                        lbl_After11.Visible = False
                        nud_Hrs11.Visible = False
                        nud_Hrs11.Value = 0
                        lbl_Hrs11.Visible = False
                        nud_Min11.Visible = False
                        nud_Min11.Value = 0
                        lbl_Min11.Visible = False
                        nud_Sec11.Visible = False
                        nud_Sec11.Value = 0
                        lbl_Sec11.Visible = False
                    Else
                        lbl_After11.Visible = True
                        nud_Hrs11.Visible = True
                        nud_Hrs11.Value = nHrs
                        lbl_Hrs11.Visible = True
                        nud_Min11.Visible = True
                        nud_Min11.Value = nMin
                        lbl_Min11.Visible = True
                        nud_Sec11.Visible = True
                        nud_Sec11.Value = nSec
                        lbl_Sec11.Visible = True
                    End If

                ' Row 12: choosing index 0 and then a scene again refills this row from storage,
                ' because the hide branch wrote zeros only to the spinners.
                Case "cb_Scene12"
                    If box.SelectedIndex = 0 Then
                        lbl_After12.Visible = False
                        nud_Hrs12.Visible = False
                        nud_Hrs12.Value = 0
                        lbl_Hrs12.Visible = False
                        nud_Min12.Visible = False
                        nud_Min12.Value = 0
                        lbl_Min12.Visible = False
                        nud_Sec12.Visible = False
                        nud_Sec12.Value = 0
                        lbl_Sec12.Visible = False
                    Else
                        lbl_After12.Visible = True
                        nud_Hrs12.Visible = True
                        nud_Hrs12.Value = nHrs
                        lbl_Hrs12.Visible = True
                        nud_Min12.Visible = True
                        nud_Min12.Value = nMin
                        lbl_Min12.Visible = True
                        nud_Sec12.Visible = True
                        nud_Sec12.Value = nSec
                        lbl_Sec12.Visible = True
                    End If

                ' Row 13: a stored delay of 3661 shows 1 h, 1 min and 1 s.
                Case "cb_Scene13"
                    If box.SelectedIndex = 0 Then
                        lbl_After13.Visible = False
                        nud_Hrs13.Visible = False
                        nud_Hrs13.Value = 0
                        lbl_Hrs13.Visible = False
                        nud_Min13.Visible = False
                        nud_Min13.Value = 0
                        lbl_Min13.Visible = False
                        nud_Sec13.Visible = False
                        nud_Sec13.Value = 0
                        lbl_Sec13.Visible = False
                    Else
                        lbl_After13.Visible = True
                        nud_Hrs13.Visible = True
                        nud_Hrs13.Value = nHrs
                        lbl_Hrs13.Visible = True
                        nud_Min13.Visible = True
                        nud_Min13.Value = nMin
                        lbl_Min13.Visible = True
                        nud_Sec13.Visible = True
                        nud_Sec13.Value = nSec
                        lbl_Sec13.Visible = True
                    End If

                ' Row 14: a stored delay of 5400 gives 1 h with 1800 left, so it shows 1 h, 30 min
                ' and 0 s.
                Case "cb_Scene14"
                    If box.SelectedIndex = 0 Then
                        lbl_After14.Visible = False
                        nud_Hrs14.Visible = False
                        nud_Hrs14.Value = 0
                        lbl_Hrs14.Visible = False
                        nud_Min14.Visible = False
                        nud_Min14.Value = 0
                        lbl_Min14.Visible = False
                        nud_Sec14.Visible = False
                        nud_Sec14.Value = 0
                        lbl_Sec14.Visible = False
                    Else
                        lbl_After14.Visible = True
                        nud_Hrs14.Visible = True
                        nud_Hrs14.Value = nHrs
                        lbl_Hrs14.Visible = True
                        nud_Min14.Visible = True
                        nud_Min14.Value = nMin
                        lbl_Min14.Visible = True
                        nud_Sec14.Visible = True
                        nud_Sec14.Value = nSec
                        lbl_Sec14.Visible = True
                    End If

                ' Row 15: a stored delay of 1 shows 0 h, 0 min and 1 s, while a stored 0 shows the
                ' 4 s default instead.
                Case "cb_Scene15"
                    If box.SelectedIndex = 0 Then
                        lbl_After15.Visible = False
                        nud_Hrs15.Visible = False
                        nud_Hrs15.Value = 0
                        lbl_Hrs15.Visible = False
                        nud_Min15.Visible = False
                        nud_Min15.Value = 0
                        lbl_Min15.Visible = False
                        nud_Sec15.Visible = False
                        nud_Sec15.Value = 0
                        lbl_Sec15.Visible = False
                    Else
                        lbl_After15.Visible = True
                        nud_Hrs15.Visible = True
                        nud_Hrs15.Value = nHrs
                        lbl_Hrs15.Visible = True
                        nud_Min15.Visible = True
                        nud_Min15.Value = nMin
                        lbl_Min15.Visible = True
                        nud_Sec15.Visible = True
                        nud_Sec15.Value = nSec
                        lbl_Sec15.Visible = True
                    End If

                ' Row 16: a stored delay of 7200 shows 2 h, 0 min and 0 s.
                Case "cb_Scene16"
                    If box.SelectedIndex = 0 Then
                        lbl_After16.Visible = False
                        nud_Hrs16.Visible = False
                        nud_Hrs16.Value = 0
                        lbl_Hrs16.Visible = False
                        nud_Min16.Visible = False
                        nud_Min16.Value = 0
                        lbl_Min16.Visible = False
                        nud_Sec16.Visible = False
                        nud_Sec16.Value = 0
                        lbl_Sec16.Visible = False
                    Else
                        lbl_After16.Visible = True
                        nud_Hrs16.Visible = True
                        nud_Hrs16.Value = nHrs
                        lbl_Hrs16.Visible = True
                        nud_Min16.Visible = True
                        nud_Min16.Value = nMin
                        lbl_Min16.Visible = True
                        nud_Sec16.Visible = True
                        nud_Sec16.Value = nSec
                        lbl_Sec16.Visible = True
                    End If

                ' Row 17: a stored delay of 600 shows 0 h, 10 min and 0 s.
                Case "cb_Scene17"
                    If box.SelectedIndex = 0 Then
                        lbl_After17.Visible = False
                        nud_Hrs17.Visible = False
                        nud_Hrs17.Value = 0
                        lbl_Hrs17.Visible = False
                        nud_Min17.Visible = False
                        nud_Min17.Value = 0
                        lbl_Min17.Visible = False
                        nud_Sec17.Visible = False
                        nud_Sec17.Value = 0
                        lbl_Sec17.Visible = False
                    Else
                        lbl_After17.Visible = True
                        nud_Hrs17.Visible = True
                        nud_Hrs17.Value = nHrs
                        lbl_Hrs17.Visible = True
                        nud_Min17.Visible = True
                        nud_Min17.Value = nMin
                        lbl_Min17.Visible = True
                        nud_Sec17.Visible = True
                        nud_Sec17.Value = nSec
                        lbl_Sec17.Visible = True
                    End If

                ' Row 18: a stored delay of 4000 gives 1 h with 400 left, then 6 min with 40 s.
                Case "cb_Scene18"
                    If box.SelectedIndex = 0 Then
                        lbl_After18.Visible = False
                        nud_Hrs18.Visible = False
                        nud_Hrs18.Value = 0
                        lbl_Hrs18.Visible = False
                        nud_Min18.Visible = False
                        nud_Min18.Value = 0
                        lbl_Min18.Visible = False
                        nud_Sec18.Visible = False
                        nud_Sec18.Value = 0
                        lbl_Sec18.Visible = False
                    Else
                        lbl_After18.Visible = True
                        nud_Hrs18.Visible = True
                        nud_Hrs18.Value = nHrs
                        lbl_Hrs18.Visible = True
                        nud_Min18.Visible = True
                        nud_Min18.Value = nMin
                        lbl_Min18.Visible = True
                        nud_Sec18.Visible = True
                        nud_Sec18.Value = nSec
                        lbl_Sec18.Visible = True
                    End If

                ' Row 19: a stored delay of 45296 gives 12 h with 2096 left, then 34 min and 56 s.
                Case "cb_Scene19"
                    If box.SelectedIndex = 0 Then
                        lbl_After19.Visible = False
                        nud_Hrs19.Visible = False
                        nud_Hrs19.Value = 0
                        lbl_Hrs19.Visible = False
                        nud_Min19.Visible = False
                        nud_Min19.Value = 0
                        lbl_Min19.Visible = False
                        nud_Sec19.Visible = False
                        nud_Sec19.Value = 0
                        lbl_Sec19.Visible = False
                    Else
                        lbl_After19.Visible = True
                        nud_Hrs19.Visible = True
                        nud_Hrs19.Value = nHrs
                        lbl_Hrs19.Visible = True
                        nud_Min19.Visible = True
                        nud_Min19.Value = nMin
                        lbl_Min19.Visible = True
                        nud_Sec19.Visible = True
                        nud_Sec19.Value = nSec
                        lbl_Sec19.Visible = True
                    End If
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Marks the form changed when any of the 57 hour, minute or second spinners changes value. It
    ''' neither checks the values nor works out a total. A new spinner must be added to Handles to
    ''' mark the form changed.
    ''' </summary>
    Private Sub nud_Delay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud_Min01.ValueChanged, nud_Min09.ValueChanged, nud_Min08.ValueChanged, nud_Min07.ValueChanged, nud_Min06.ValueChanged, nud_Min05.ValueChanged, nud_Min03.ValueChanged, nud_Min04.ValueChanged, nud_Min02.ValueChanged, nud_Hrs19.ValueChanged, nud_Hrs18.ValueChanged, nud_Hrs17.ValueChanged, nud_Hrs16.ValueChanged, nud_Hrs15.ValueChanged, nud_Hrs14.ValueChanged, nud_Hrs13.ValueChanged, nud_Hrs12.ValueChanged, nud_Hrs11.ValueChanged, nud_Hrs10.ValueChanged, nud_Min19.ValueChanged, nud_Sec19.ValueChanged, nud_Min18.ValueChanged, nud_Sec18.ValueChanged, nud_Min17.ValueChanged, nud_Sec17.ValueChanged, nud_Min16.ValueChanged, nud_Sec16.ValueChanged, nud_Min15.ValueChanged, nud_Sec15.ValueChanged, nud_Min14.ValueChanged, nud_Sec14.ValueChanged, nud_Min13.ValueChanged, nud_Sec13.ValueChanged, nud_Min12.ValueChanged, nud_Sec12.ValueChanged, nud_Min11.ValueChanged, nud_Sec11.ValueChanged, nud_Min10.ValueChanged, nud_Sec10.ValueChanged, nud_Sec09.ValueChanged, nud_Sec08.ValueChanged, nud_Sec07.ValueChanged, nud_Sec06.ValueChanged, nud_Sec05.ValueChanged, nud_Sec04.ValueChanged, nud_Sec03.ValueChanged, nud_Sec02.ValueChanged, nud_Hrs09.ValueChanged, nud_Hrs01.ValueChanged, nud_Hrs08.ValueChanged, nud_Hrs07.ValueChanged, nud_Hrs06.ValueChanged, nud_Hrs05.ValueChanged, nud_Hrs04.ValueChanged, nud_Hrs03.ValueChanged, nud_Hrs02.ValueChanged, nud_Sec01.ValueChanged
        ' When set, value changes leave Save and Exit untouched, including those made by the combo
        ' handler.
        If bolDontUpdate Then Exit Sub
        ' Matches the marking in the combo handler: Save is enabled and coloured pale green, and
        ' Exit is coloured pale red. Nothing here sets them back.
        cmd_Save.Enabled = True
        ' DorlaTo is named in full here because this handler has no With block. These are the same
        ' two fields the combo handler reads as .colPaleGreen and .colPaleRed.
        cmd_Save.BackColor = DorlaTo.colPaleGreen
        ' Runs once per changed spinner, so filling one row can repeat these three assignments up
        ' to three times with the same result.
        cmd_Exit.BackColor = DorlaTo.colPaleRed

    End Sub

#End Region

End Class
