' Edits the fade time of each scene in DorlaTo's current system and zone, shown as one row of
' hour, minute and second NumericUpDown boxes per scene. On load the form labels each row with its
' scene name. It splits each stored total-seconds value for scenes 1 to 19 into the three boxes
' while bolDontUpdate is raised. It then shows or hides each row to match the matching
' cmd_LL_Scene button on DorlaTo. Afterwards, any edit runs one shared handler that may call
' ForceToMatchScene01 and then enables cmd_Save, whose Enabled state serves as the unsaved-changes
' flag read on Exit and shown by the button colours.
Partial Public Class FadeRatesDialog
    Inherits Form

    ''' <summary>
    ''' Runs when the form first loads. It must end with cmd_Save disabled and bolDontUpdate False,
    ''' so that only edits made after loading count as changes.
    ''' </summary>
    Private Sub FadeRatesDialog_Load(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                 Handles MyBase.Load
        ' Scratch table indexed by (scene, part), where part 0 is hours, 1 is minutes and 2 is
        ' seconds. Row 0 is never filled because scene numbers start at 1.
        Dim aryFadeTemp(,) As Short

        Dim iScene As Short
        Dim iHour As Short
        Dim iMins As Short
        Dim iSecs As Short
        ' Holds the seconds still left to split as hours, then minutes, then seconds are taken off
        ' in turn.
        Dim lngTemp As Integer

        ' Starts with no pending change and the force-same option off, so the user must opt in
        ' again each time the dialog opens.
        cmd_Save.Enabled = False
        chk_ForceSame.Checked = False

        ' Every lookup below uses DorlaTo's CurrentSystem and CurrentZone, so these must already
        ' point at the zone being edited before the dialog is shown.
        With DorlaTo
            ' Each row label is the two-digit scene number, a dash, then the scene's name, for
            ' example S01 - followed by the name of scene 1.
            lbl_Scene01.Text = "S01 - " & .SceneName(.CurrentSystem, .CurrentZone, 1)
            lbl_Scene02.Text = "S02 - " & .SceneName(.CurrentSystem, .CurrentZone, 2)
            lbl_Scene03.Text = "S03 - " & .SceneName(.CurrentSystem, .CurrentZone, 3)
            lbl_Scene04.Text = "S04 - " & .SceneName(.CurrentSystem, .CurrentZone, 4)
            lbl_Scene05.Text = "S05 - " & .SceneName(.CurrentSystem, .CurrentZone, 5)
            lbl_Scene06.Text = "S06 - " & .SceneName(.CurrentSystem, .CurrentZone, 6)
            lbl_Scene07.Text = "S07 - " & .SceneName(.CurrentSystem, .CurrentZone, 7)
            lbl_Scene08.Text = "S08 - " & .SceneName(.CurrentSystem, .CurrentZone, 8)
            lbl_Scene09.Text = "S09 - " & .SceneName(.CurrentSystem, .CurrentZone, 9)
            lbl_Scene10.Text = "S10 - " & .SceneName(.CurrentSystem, .CurrentZone, 10)
            lbl_Scene11.Text = "S11 - " & .SceneName(.CurrentSystem, .CurrentZone, 11)
            lbl_Scene12.Text = "S12 - " & .SceneName(.CurrentSystem, .CurrentZone, 12)
            lbl_Scene13.Text = "S13 - " & .SceneName(.CurrentSystem, .CurrentZone, 13)
            lbl_Scene14.Text = "S14 - " & .SceneName(.CurrentSystem, .CurrentZone, 14)
            lbl_Scene15.Text = "S15 - " & .SceneName(.CurrentSystem, .CurrentZone, 15)
            lbl_Scene16.Text = "S16 - " & .SceneName(.CurrentSystem, .CurrentZone, 16)
            lbl_Scene17.Text = "S17 - " & .SceneName(.CurrentSystem, .CurrentZone, 17)
            ' Scene 18 is prefixed OFF rather than S18; only its label text differs, and its boxes
            ' are filled and shown like every other row.
            lbl_Scene18.Text = "OFF - " & .SceneName(.CurrentSystem, .CurrentZone, 18)
            lbl_Scene19.Text = "S19 - " & .SceneName(.CurrentSystem, .CurrentZone, 19)
            lbl_Scene20.Text = "S20 - " & .SceneName(.CurrentSystem, .CurrentZone, 20)

            ' Sized 0 to 19 in the scene dimension and 0 to 2 in the part dimension, which matches
            ' the 1 to 19 loop below.
            ReDim aryFadeTemp(19, 2)
            ' Each pass converts one stored fade rate, a count of seconds, into its three display
            ' parts.
            For iScene = 1 To 19
                'Read in the data from QSE array
                lngTemp = .FadeRates(.CurrentSystem, .CurrentZone, iScene)
                'Split into hours / mins / secs
                iHour = CShort(lngTemp \ 3600)
                ' Integer division gives the whole hours, and this subtracts them out. For a
                ' stored 3725, 3725 \ 3600 = 1 hour, leaving 125. CShort throws OverflowException
                ' if the hour count exceeds 32767.
                lngTemp = lngTemp - (iHour * 3600)
                ' Continuing the example, 125 \ 60 = 2 minutes, and the next subtraction leaves 5.
                iMins = CShort(lngTemp \ 60)
                lngTemp = lngTemp - (iMins * 60)
                ' Whatever is left becomes the seconds, 0 to 59 for a non-negative total. A
                ' negative total gives negative parts, because \ truncates toward zero: -65 gives
                ' 0, -1 and -5.
                iSecs = CShort(lngTemp)
                'Then store locally in an array not an NUD
                aryFadeTemp(iScene, 0) = iHour
                aryFadeTemp(iScene, 1) = iMins
                aryFadeTemp(iScene, 2) = iSecs
            Next
            ' The guard goes up before any box is touched. Each Value assignment that changes a
            ' box fires ValueChanged, and without the flag the shared handler would enable
            ' cmd_Save, and run ForceToMatchScene01 if the option were ticked, as though the user
            ' had made an edit.
            bolDontUpdate = True
            ' Assigning a Value outside a box's Minimum to Maximum range throws
            ' ArgumentOutOfRangeException, so each box's range must cover the parts produced
            ' above. The Short values widen to Decimal implicitly.
            Me.nud_Hrs01.Value = aryFadeTemp(1, 0)
            Me.nud_Min01.Value = aryFadeTemp(1, 1)
            Me.nud_Secs01.Value = aryFadeTemp(1, 2)
            ' Every later row follows the same pattern: Hrs gets part 0, Min gets part 1 and Secs
            ' gets part 2 of the same scene row.
            Me.nud_Hrs02.Value = aryFadeTemp(2, 0)
            Me.nud_Min02.Value = aryFadeTemp(2, 1)
            Me.nud_Secs02.Value = aryFadeTemp(2, 2)
            Me.nud_Hrs03.Value = aryFadeTemp(3, 0)
            Me.nud_Min03.Value = aryFadeTemp(3, 1)
            Me.nud_Secs03.Value = aryFadeTemp(3, 2)
            Me.nud_Hrs04.Value = aryFadeTemp(4, 0)
            Me.nud_Min04.Value = aryFadeTemp(4, 1)
            Me.nud_Secs04.Value = aryFadeTemp(4, 2)
            Me.nud_Hrs05.Value = aryFadeTemp(5, 0)
            Me.nud_Min05.Value = aryFadeTemp(5, 1)
            Me.nud_Secs05.Value = aryFadeTemp(5, 2)
            Me.nud_Hrs06.Value = aryFadeTemp(6, 0)
            Me.nud_Min06.Value = aryFadeTemp(6, 1)
            Me.nud_Secs06.Value = aryFadeTemp(6, 2)
            Me.nud_Hrs07.Value = aryFadeTemp(7, 0)
            Me.nud_Min07.Value = aryFadeTemp(7, 1)
            Me.nud_Secs07.Value = aryFadeTemp(7, 2)
            Me.nud_Hrs08.Value = aryFadeTemp(8, 0)
            Me.nud_Min08.Value = aryFadeTemp(8, 1)
            Me.nud_Secs08.Value = aryFadeTemp(8, 2)
            Me.nud_Hrs09.Value = aryFadeTemp(9, 0)
            Me.nud_Min09.Value = aryFadeTemp(9, 1)
            Me.nud_Secs09.Value = aryFadeTemp(9, 2)
            Me.nud_Hrs10.Value = aryFadeTemp(10, 0)
            Me.nud_Min10.Value = aryFadeTemp(10, 1)
            Me.nud_Secs10.Value = aryFadeTemp(10, 2)
            Me.nud_Hrs11.Value = aryFadeTemp(11, 0)
            Me.nud_Min11.Value = aryFadeTemp(11, 1)
            Me.nud_Secs11.Value = aryFadeTemp(11, 2)
            Me.nud_Hrs12.Value = aryFadeTemp(12, 0)
            Me.nud_Min12.Value = aryFadeTemp(12, 1)
            Me.nud_Secs12.Value = aryFadeTemp(12, 2)
            Me.nud_Hrs13.Value = aryFadeTemp(13, 0)
            Me.nud_Min13.Value = aryFadeTemp(13, 1)
            Me.nud_Secs13.Value = aryFadeTemp(13, 2)
            Me.nud_Hrs14.Value = aryFadeTemp(14, 0)
            Me.nud_Min14.Value = aryFadeTemp(14, 1)
            Me.nud_Secs14.Value = aryFadeTemp(14, 2)
            Me.nud_Hrs15.Value = aryFadeTemp(15, 0)
            Me.nud_Min15.Value = aryFadeTemp(15, 1)
            Me.nud_Secs15.Value = aryFadeTemp(15, 2)
            Me.nud_Hrs16.Value = aryFadeTemp(16, 0)
            Me.nud_Min16.Value = aryFadeTemp(16, 1)
            Me.nud_Secs16.Value = aryFadeTemp(16, 2)
            Me.nud_Hrs17.Value = aryFadeTemp(17, 0)
            Me.nud_Min17.Value = aryFadeTemp(17, 1)
            Me.nud_Secs17.Value = aryFadeTemp(17, 2)
            Me.nud_Hrs18.Value = aryFadeTemp(18, 0)
            Me.nud_Min18.Value = aryFadeTemp(18, 1)
            Me.nud_Secs18.Value = aryFadeTemp(18, 2)
            Me.nud_Hrs19.Value = aryFadeTemp(19, 0)
            Me.nud_Min19.Value = aryFadeTemp(19, 1)
            Me.nud_Secs19.Value = aryFadeTemp(19, 2)
            ' The guard drops only after the last assignment, so from here on every ValueChanged
            ' comes from the user and marks the dialog as changed.
            bolDontUpdate = False

            ' Each block shows or hides a whole row together, meaning the scene label, the three
            ' boxes and their three unit labels, according to whether the matching cmd_LL_Scene
            ' button on DorlaTo is visible. Control.Visible reads True only when that button and
            ' all its parents are displayed.
            If .cmd_LL_Scene_01.Visible Then
                lbl_Scene01.Visible = True
                Me.nud_Hrs01.Visible = True
                Me.lbl_Hrs01.Visible = True
                Me.nud_Min01.Visible = True
                Me.lbl_Mins01.Visible = True
                Me.nud_Secs01.Visible = True
                Me.lbl_Secs01.Visible = True
            Else
                Me.lbl_Scene01.Visible = False
                Me.nud_Hrs01.Visible = False
                Me.lbl_Hrs01.Visible = False
                Me.nud_Min01.Visible = False
                Me.lbl_Mins01.Visible = False
                Me.nud_Secs01.Visible = False
                Me.lbl_Secs01.Visible = False
            End If
            ' Scene 2 repeats the pattern. Any row added later must toggle all seven of its
            ' controls so that a label is never left showing without its boxes.
            If .cmd_LL_Scene_02.Visible Then
                Me.lbl_Scene02.Visible = True
                Me.nud_Hrs02.Visible = True
                Me.lbl_Hrs02.Visible = True
                Me.nud_Min02.Visible = True
                Me.lbl_Mins02.Visible = True
                Me.nud_Secs02.Visible = True
                Me.lbl_Secs02.Visible = True
            Else
                Me.lbl_Scene02.Visible = False
                Me.nud_Hrs02.Visible = False
                Me.lbl_Hrs02.Visible = False
                Me.nud_Min02.Visible = False
                Me.lbl_Mins02.Visible = False
                Me.nud_Secs02.Visible = False
                Me.lbl_Secs02.Visible = False
            End If
            If .cmd_LL_Scene_03.Visible Then
                Me.lbl_Scene03.Visible = True
                Me.nud_Hrs03.Visible = True
                Me.lbl_Hrs03.Visible = True
                Me.nud_Min03.Visible = True
                Me.lbl_Mins03.Visible = True
                Me.nud_Secs03.Visible = True
                Me.lbl_Secs03.Visible = True
            Else
                Me.lbl_Scene03.Visible = False
                Me.nud_Hrs03.Visible = False
                Me.lbl_Hrs03.Visible = False
                Me.nud_Min03.Visible = False
                Me.lbl_Mins03.Visible = False
                Me.nud_Secs03.Visible = False
                Me.lbl_Secs03.Visible = False
            End If
            If .cmd_LL_Scene_04.Visible Then
                Me.lbl_Scene04.Visible = True
                Me.nud_Hrs04.Visible = True
                Me.lbl_Hrs04.Visible = True
                Me.nud_Min04.Visible = True
                Me.lbl_Mins04.Visible = True
                Me.nud_Secs04.Visible = True
                Me.lbl_Secs04.Visible = True
            Else
                Me.lbl_Scene04.Visible = False
                Me.nud_Hrs04.Visible = False
                Me.lbl_Hrs04.Visible = False
                Me.nud_Min04.Visible = False
                Me.lbl_Mins04.Visible = False
                Me.nud_Secs04.Visible = False
                Me.lbl_Secs04.Visible = False
            End If
            If .cmd_LL_Scene_05.Visible Then
                Me.lbl_Scene05.Visible = True
                Me.nud_Hrs05.Visible = True
                Me.lbl_Hrs05.Visible = True
                Me.nud_Min05.Visible = True
                Me.lbl_Mins05.Visible = True
                Me.nud_Secs05.Visible = True
                Me.lbl_Secs05.Visible = True
            Else
                Me.lbl_Scene05.Visible = False
                Me.nud_Hrs05.Visible = False
                Me.lbl_Hrs05.Visible = False
                Me.nud_Min05.Visible = False
                Me.lbl_Mins05.Visible = False
                Me.nud_Secs05.Visible = False
                Me.lbl_Secs05.Visible = False
            End If
            If .cmd_LL_Scene_06.Visible Then
                Me.lbl_Scene06.Visible = True
                Me.nud_Hrs06.Visible = True
                Me.lbl_Hrs06.Visible = True
                Me.nud_Min06.Visible = True
                Me.lbl_Mins06.Visible = True
                Me.nud_Secs06.Visible = True
                Me.lbl_Secs06.Visible = True
            Else
                Me.lbl_Scene06.Visible = False
                Me.nud_Hrs06.Visible = False
                Me.lbl_Hrs06.Visible = False
                Me.nud_Min06.Visible = False
                Me.lbl_Mins06.Visible = False
                Me.nud_Secs06.Visible = False
                Me.lbl_Secs06.Visible = False
            End If
            If .cmd_LL_Scene_07.Visible Then
                Me.lbl_Scene07.Visible = True
                Me.nud_Hrs07.Visible = True
                Me.lbl_Hrs07.Visible = True
                Me.nud_Min07.Visible = True
                Me.lbl_Mins07.Visible = True
                Me.nud_Secs07.Visible = True
                Me.lbl_Secs07.Visible = True
            Else
                Me.lbl_Scene07.Visible = False
                Me.nud_Hrs07.Visible = False
                Me.lbl_Hrs07.Visible = False
                Me.nud_Min07.Visible = False
                Me.lbl_Mins07.Visible = False
                Me.nud_Secs07.Visible = False
                Me.lbl_Secs07.Visible = False
            End If
            If .cmd_LL_Scene_08.Visible Then
                Me.lbl_Scene08.Visible = True
                Me.nud_Hrs08.Visible = True
                Me.lbl_Hrs08.Visible = True
                Me.nud_Min08.Visible = True
                Me.lbl_Mins08.Visible = True
                Me.nud_Secs08.Visible = True
                Me.lbl_Secs08.Visible = True
            Else
                Me.lbl_Scene08.Visible = False
                Me.nud_Hrs08.Visible = False
                Me.lbl_Hrs08.Visible = False
                Me.nud_Min08.Visible = False
                Me.lbl_Mins08.Visible = False
                Me.nud_Secs08.Visible = False
                Me.lbl_Secs08.Visible = False
            End If
            If .cmd_LL_Scene_09.Visible Then
                Me.lbl_Scene09.Visible = True
                Me.nud_Hrs09.Visible = True
                Me.lbl_Hrs09.Visible = True
                Me.nud_Min09.Visible = True
                Me.lbl_Mins09.Visible = True
                Me.nud_Secs09.Visible = True
                Me.lbl_Secs09.Visible = True
            Else
                Me.lbl_Scene09.Visible = False
                Me.nud_Hrs09.Visible = False
                Me.lbl_Hrs09.Visible = False
                Me.nud_Min09.Visible = False
                Me.lbl_Mins09.Visible = False
                Me.nud_Secs09.Visible = False
                Me.lbl_Secs09.Visible = False
            End If
            If .cmd_LL_Scene_10.Visible Then
                Me.lbl_Scene10.Visible = True
                Me.nud_Hrs10.Visible = True
                Me.lbl_Hrs10.Visible = True
                Me.nud_Min10.Visible = True
                Me.lbl_Mins10.Visible = True
                Me.nud_Secs10.Visible = True
                Me.lbl_Secs10.Visible = True
            Else
                Me.lbl_Scene10.Visible = False
                Me.nud_Hrs10.Visible = False
                Me.lbl_Hrs10.Visible = False
                Me.nud_Min10.Visible = False
                Me.lbl_Mins10.Visible = False
                Me.nud_Secs10.Visible = False
                Me.lbl_Secs10.Visible = False
            End If
            If .cmd_LL_Scene_11.Visible Then
                Me.lbl_Scene11.Visible = True
                Me.nud_Hrs11.Visible = True
                Me.lbl_Hrs11.Visible = True
                Me.nud_Min11.Visible = True
                Me.lbl_Mins11.Visible = True
                Me.nud_Secs11.Visible = True
                Me.lbl_Secs11.Visible = True
            Else
                Me.lbl_Scene11.Visible = False
                Me.nud_Hrs11.Visible = False
                Me.lbl_Hrs11.Visible = False
                Me.nud_Min11.Visible = False
                Me.lbl_Mins11.Visible = False
                Me.nud_Secs11.Visible = False
                Me.lbl_Secs11.Visible = False
            End If
            If .cmd_LL_Scene_12.Visible Then
                Me.lbl_Scene12.Visible = True
                Me.nud_Hrs12.Visible = True
                Me.lbl_Hrs12.Visible = True
                Me.nud_Min12.Visible = True
                Me.lbl_Mins12.Visible = True
                Me.nud_Secs12.Visible = True
                Me.lbl_Secs12.Visible = True
            Else
                Me.lbl_Scene12.Visible = False
                Me.nud_Hrs12.Visible = False
                Me.lbl_Hrs12.Visible = False
                Me.nud_Min12.Visible = False
                Me.lbl_Mins12.Visible = False
                Me.nud_Secs12.Visible = False
                Me.lbl_Secs12.Visible = False
            End If
            If .cmd_LL_Scene_13.Visible Then
                Me.lbl_Scene13.Visible = True
                Me.nud_Hrs13.Visible = True
                Me.lbl_Hrs13.Visible = True
                Me.nud_Min13.Visible = True
                Me.lbl_Mins13.Visible = True
                Me.nud_Secs13.Visible = True
                Me.lbl_Secs13.Visible = True
            Else
                Me.lbl_Scene13.Visible = False
                Me.nud_Hrs13.Visible = False
                Me.lbl_Hrs13.Visible = False
                Me.nud_Min13.Visible = False
                Me.lbl_Mins13.Visible = False
                Me.nud_Secs13.Visible = False
                Me.lbl_Secs13.Visible = False
            End If
            If .cmd_LL_Scene_14.Visible Then
                Me.lbl_Scene14.Visible = True
                Me.nud_Hrs14.Visible = True
                Me.lbl_Hrs14.Visible = True
                Me.nud_Min14.Visible = True
                Me.lbl_Mins14.Visible = True
                Me.nud_Secs14.Visible = True
                Me.lbl_Secs14.Visible = True
            Else
                Me.lbl_Scene14.Visible = False
                Me.nud_Hrs14.Visible = False
                Me.lbl_Hrs14.Visible = False
                Me.nud_Min14.Visible = False
                Me.lbl_Mins14.Visible = False
                Me.nud_Secs14.Visible = False
                Me.lbl_Secs14.Visible = False
            End If
            If .cmd_LL_Scene_15.Visible Then
                Me.lbl_Scene15.Visible = True
                Me.nud_Hrs15.Visible = True
                Me.lbl_Hrs15.Visible = True
                Me.nud_Min15.Visible = True
                Me.lbl_Mins15.Visible = True
                Me.nud_Secs15.Visible = True
                Me.lbl_Secs15.Visible = True
            Else
                Me.lbl_Scene15.Visible = False
                Me.nud_Hrs15.Visible = False
                Me.lbl_Hrs15.Visible = False
                Me.nud_Min15.Visible = False
                Me.lbl_Mins15.Visible = False
                Me.nud_Secs15.Visible = False
                Me.lbl_Secs15.Visible = False
            End If
            If .cmd_LL_Scene_16.Visible Then
                Me.lbl_Scene16.Visible = True
                Me.nud_Hrs16.Visible = True
                Me.lbl_Hrs16.Visible = True
                Me.nud_Min16.Visible = True
                Me.lbl_Mins16.Visible = True
                Me.nud_Secs16.Visible = True
                Me.lbl_Secs16.Visible = True
            Else
                Me.lbl_Scene16.Visible = False
                Me.nud_Hrs16.Visible = False
                Me.lbl_Hrs16.Visible = False
                Me.nud_Min16.Visible = False
                Me.lbl_Mins16.Visible = False
                Me.nud_Secs16.Visible = False
                Me.lbl_Secs16.Visible = False
            End If
            If .cmd_LL_Scene_17.Visible Then
                Me.lbl_Scene17.Visible = True
                Me.nud_Hrs17.Visible = True
                Me.lbl_Hrs17.Visible = True
                Me.nud_Min17.Visible = True
                Me.lbl_Mins17.Visible = True
                Me.nud_Secs17.Visible = True
                Me.lbl_Secs17.Visible = True
            Else
                Me.lbl_Scene17.Visible = False
                Me.nud_Hrs17.Visible = False
                Me.lbl_Hrs17.Visible = False
                Me.nud_Min17.Visible = False
                Me.lbl_Mins17.Visible = False
                Me.nud_Secs17.Visible = False
                Me.lbl_Secs17.Visible = False
            End If
            ' The OFF scene follows the same visibility rule as the numbered scenes.
            If .cmd_LL_Scene_18.Visible Then
                Me.lbl_Scene18.Visible = True
                Me.nud_Hrs18.Visible = True
                Me.lbl_Hrs18.Visible = True
                Me.nud_Min18.Visible = True
                Me.lbl_Mins18.Visible = True
                Me.nud_Secs18.Visible = True
                Me.lbl_Secs18.Visible = True
            Else
                Me.lbl_Scene18.Visible = False
                Me.nud_Hrs18.Visible = False
                Me.lbl_Hrs18.Visible = False
                Me.nud_Min18.Visible = False
                Me.lbl_Mins18.Visible = False
                Me.nud_Secs18.Visible = False
                Me.lbl_Secs18.Visible = False
            End If
            If .cmd_LL_Scene_19.Visible Then
                Me.lbl_Scene19.Visible = True
                Me.nud_Hrs19.Visible = True
                Me.lbl_Hrs19.Visible = True
                Me.nud_Min19.Visible = True
                Me.lbl_Mins19.Visible = True
                Me.nud_Secs19.Visible = True
                Me.lbl_Secs19.Visible = True
            Else
                Me.lbl_Scene19.Visible = False
                Me.nud_Hrs19.Visible = False
                Me.lbl_Hrs19.Visible = False
                Me.nud_Min19.Visible = False
                Me.lbl_Mins19.Visible = False
                Me.nud_Secs19.Visible = False
                Me.lbl_Secs19.Visible = False
            End If
            ' Row 20 is shown or hidden like the others, driven by cmd_LL_Scene_20 on DorlaTo.
            If .cmd_LL_Scene_20.Visible Then
                Me.lbl_Scene20.Visible = True
                Me.nud_Hrs20.Visible = True
                Me.lbl_Hrs20.Visible = True
                Me.nud_Min20.Visible = True
                Me.lbl_Mins20.Visible = True
                Me.nud_Secs20.Visible = True
                Me.lbl_Secs20.Visible = True
            Else
                Me.lbl_Scene20.Visible = False
                Me.nud_Hrs20.Visible = False
                Me.lbl_Hrs20.Visible = False
                Me.nud_Min20.Visible = False
                Me.lbl_Mins20.Visible = False
                Me.nud_Secs20.Visible = False
                Me.lbl_Secs20.Visible = False
            End If
        End With 'DorlaTo
    End Sub

    ''' <summary>
    ''' One handler serves all sixty boxes, three per scene for twenty scenes, and it does not
    ''' inspect sender. A change to any box therefore counts as a change to the whole dialog.
    ''' </summary>
    Private Sub nud_FadeRateChange_ValueChanged(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
            Handles nud_Min20.ValueChanged, nud_Hrs20.ValueChanged, nud_Secs20.ValueChanged, _
                    nud_Min19.ValueChanged, nud_Hrs19.ValueChanged, nud_Secs19.ValueChanged, _
                    nud_Min18.ValueChanged, nud_Hrs18.ValueChanged, nud_Secs18.ValueChanged, _
                    nud_Min17.ValueChanged, nud_Hrs17.ValueChanged, nud_Secs17.ValueChanged, _
                    nud_Min16.ValueChanged, nud_Hrs16.ValueChanged, nud_Secs16.ValueChanged, _
                    nud_Min15.ValueChanged, nud_Hrs15.ValueChanged, nud_Secs15.ValueChanged, _
                    nud_Min14.ValueChanged, nud_Hrs14.ValueChanged, nud_Secs14.ValueChanged, _
                    nud_Min13.ValueChanged, nud_Hrs13.ValueChanged, nud_Secs13.ValueChanged, _
                    nud_Min12.ValueChanged, nud_Hrs12.ValueChanged, nud_Secs12.ValueChanged, _
                    nud_Min11.ValueChanged, nud_Hrs11.ValueChanged, nud_Secs11.ValueChanged, _
                    nud_Min10.ValueChanged, nud_Hrs10.ValueChanged, nud_Secs10.ValueChanged, _
                    nud_Min09.ValueChanged, nud_Hrs09.ValueChanged, nud_Secs09.ValueChanged, _
                    nud_Min08.ValueChanged, nud_Hrs08.ValueChanged, nud_Secs08.ValueChanged, _
                    nud_Min07.ValueChanged, nud_Hrs07.ValueChanged, nud_Secs07.ValueChanged, _
                    nud_Min06.ValueChanged, nud_Hrs06.ValueChanged, nud_Secs06.ValueChanged, _
                    nud_Min05.ValueChanged, nud_Hrs05.ValueChanged, nud_Secs05.ValueChanged, _
                    nud_Min04.ValueChanged, nud_Hrs04.ValueChanged, nud_Secs04.ValueChanged, _
                    nud_Min03.ValueChanged, nud_Hrs03.ValueChanged, nud_Secs03.ValueChanged, _
                    nud_Min02.ValueChanged, nud_Hrs02.ValueChanged, nud_Secs02.ValueChanged, _
                    nud_Min01.ValueChanged, nud_Hrs01.ValueChanged, nud_Secs01.ValueChanged

        ' Ignores the events fired while Load fills the boxes.
        If bolDontUpdate Then Exit Sub
        ' When the force-same option is ticked, ForceToMatchScene01 runs after every user edit,
        ' before the dialog is marked as changed.
        If chk_ForceSame.Checked Then ForceToMatchScene01()
        ' cmd_Save.Enabled is the unsaved-changes flag. cmd_Exit_Click reads it, and switching it
        ' on fires cmd_Save_EnabledChanged, which recolours both buttons.
        cmd_Save.Enabled = True
    End Sub

    ''' <summary>
    ''' Saving can only happen after an edit, because Load disables this button and the shared
    ''' ValueChanged handler enables it.
    ''' </summary>
    Private Sub cmd_Save_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                           Handles cmd_Save.Click
        'Save all modified fadetimes
        SaveFadeRatesToProcessor()
        'Close the form
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' OK is set before Close so that a caller using ShowDialog can tell the rates were saved.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaves the dialog, first offering to save when cmd_Save shows pending changes. The result is
    ''' Cancel on every path, including when the user answered Yes and the rates were saved.
    ''' </summary>
    Private Sub cmd_Exit_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                           Handles cmd_Exit.Click
        Dim strMessage As String
        Dim drSaveChanges As DialogResult
        'Check if changes made but not saved
        If cmd_Save.Enabled Then
            'Warn the user then act on their decision
            strMessage = "Changes to Fade Rates have been made.                    " & vbNewLine
            strMessage = strMessage & vbNewLine
            strMessage = strMessage & "To save them press        Yes                        " & vbNewLine
            strMessage = strMessage & "To discard them press     No" & vbNewLine
            ' Yes and No are the only buttons, so the box cannot be dismissed without a choice,
            ' and either answer leads on to closing the dialog.
            drSaveChanges = MessageBox.Show(strMessage, "Zendarex Systems Ltd.", _
                                             MessageBoxButtons.YesNo, _
                                             MessageBoxIcon.Exclamation)
            ' Answering No skips the save, so the values edited in the boxes are dropped when the
            ' form closes.
            If drSaveChanges = Windows.Forms.DialogResult.Yes Then SaveFadeRatesToProcessor()
        End If
        ' Set before Close so that a caller using ShowDialog receives Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps the button colours in step with the unsaved-changes flag: Save turns pale green and
    ''' Exit pale red while there is something to save.
    ''' </summary>
    Private Sub cmd_Save_EnabledChanged(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                    Handles cmd_Save.EnabledChanged
        ' EnabledChanged fires only when the value actually changes, so setting Enabled to True
        ' again on every edit does not repeat this work.
        If cmd_Save.Enabled Then
            cmd_Save.BackColor = DorlaTo.colPaleGreen
            cmd_Exit.BackColor = DorlaTo.colPaleRed
        Else
            ' Transparent restores the plain look once nothing is pending, for example when Load
            ' disables a Save button that was enabled.
            cmd_Save.BackColor = Drawing.Color.Transparent
            cmd_Exit.BackColor = Drawing.Color.Transparent
        End If
    End Sub
End Class 'FadeRatesDialog
