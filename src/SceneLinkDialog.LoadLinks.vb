Partial Public Class SceneLinkDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each Load and fills every control from the main form's scene arrays for the current
    ''' system and zone. It sets the row captions, hides rows past the user scene count, splits each
    ''' stored delay, builds each row's list of link targets and selects each row's stored link. It
    ''' then moves the Off row and sizes the form around it. The order matters: the selections need
    ''' the filled lists, and the size and button positions need the Off row's final place.
    ''' </summary>
    Private Sub SceneLinkDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Save starts disabled on every load, and nothing in this method enables it again.
        cmd_Save.Enabled = False

        ' Both buttons get a transparent background on every load, whatever color the designer
        ' gave them.
        cmd_Save.BackColor = Color.Transparent
        cmd_Exit.BackColor = Color.Transparent

        ' Held True while the controls below are filled and placed, and cleared only at the end of
        ' Load. Any handler that checks it can then tell these programmatic changes apart from
        ' user edits.
        bolDontUpdate = True

        ' All scene data is read from the main form's default instance and indexed by
        ' (CurrentSystem, CurrentZone, scene). Scene index 18 is the Off scene.
        With My.Forms.DorlaTo
            ' Labels are set for all 19 rows, including rows that get hidden below.
            lbl_Scene01.Text = "S01 - " & .SceneName(.CurrentSystem, .CurrentZone, 1) & " Link to"
            ' Each caption is "S", the two-digit row number, " - ", the scene's name from the main
            ' form and " Link to". For example, a row-2 name of "Lobby" gives "S02 - Lobby Link
            ' to".
            lbl_Scene02.Text = "S02 - " & .SceneName(.CurrentSystem, .CurrentZone, 2) & " Link to"
            lbl_Scene03.Text = "S03 - " & .SceneName(.CurrentSystem, .CurrentZone, 3) & " Link to"
            lbl_Scene04.Text = "S04 - " & .SceneName(.CurrentSystem, .CurrentZone, 4) & " Link to"
            lbl_Scene05.Text = "S05 - " & .SceneName(.CurrentSystem, .CurrentZone, 5) & " Link to"
            lbl_Scene06.Text = "S06 - " & .SceneName(.CurrentSystem, .CurrentZone, 6) & " Link to"
            lbl_Scene07.Text = "S07 - " & .SceneName(.CurrentSystem, .CurrentZone, 7) & " Link to"
            lbl_Scene08.Text = "S08 - " & .SceneName(.CurrentSystem, .CurrentZone, 8) & " Link to"
            lbl_Scene09.Text = "S09 - " & .SceneName(.CurrentSystem, .CurrentZone, 9) & " Link to"
            lbl_Scene10.Text = "S10 - " & .SceneName(.CurrentSystem, .CurrentZone, 10) & " Link to"
            lbl_Scene11.Text = "S11 - " & .SceneName(.CurrentSystem, .CurrentZone, 11) & " Link to"
            lbl_Scene12.Text = "S12 - " & .SceneName(.CurrentSystem, .CurrentZone, 12) & " Link to"
            lbl_Scene13.Text = "S13 - " & .SceneName(.CurrentSystem, .CurrentZone, 13) & " Link to"
            lbl_Scene14.Text = "S14 - " & .SceneName(.CurrentSystem, .CurrentZone, 14) & " Link to"
            lbl_Scene15.Text = "S15 - " & .SceneName(.CurrentSystem, .CurrentZone, 15) & " Link to"
            lbl_Scene16.Text = "S16 - " & .SceneName(.CurrentSystem, .CurrentZone, 16) & " Link to"
            lbl_Scene17.Text = "S17 - " & .SceneName(.CurrentSystem, .CurrentZone, 17) & " Link to"
            ' Row 18 reads scene index 18 like the other rows, but its caption starts with "OFF"
            ' instead of "S18".
            lbl_Scene18.Text = "OFF - " & .SceneName(.CurrentSystem, .CurrentZone, 18) & " Link to"
            ' The dialog has no row for scene 20. Scene 20 appears only as a link target in the
            ' lists built below.
            lbl_Scene19.Text = "S19 - " & .SceneName(.CurrentSystem, .CurrentZone, 19) & " Link to"

            ' A count of 0 becomes 20, and this writes 20 back into the main form's array, not
            ' just into this dialog. Every later read of User_NumberOfScenes in this method sees
            ' the 20.
            If .User_NumberOfScenes(.CurrentSystem, .CurrentZone) = 0 Then .User_NumberOfScenes(.CurrentSystem, .CurrentZone) = 20

            ' hide the rows beyond User_NumberOfScenes
            Dim usr_NumScenes As Int16 = .User_NumberOfScenes(.CurrentSystem, .CurrentZone) - 1
            ' usr_NumScenes is the count minus one, so row N is shown only when the count is
            ' greater than N. For example, a count of 5 shows rows 1 to 4 and hides row 5 onward.
            ' Row 1 is never hidden here.
            If usr_NumScenes > 1 Then
                ' Every row is nine controls that are always shown or hidden together: caption,
                ' link list, "after" label, and the hour, minute and second boxes with their
                ' labels. Since the test is usr_NumScenes > 1, row 2 is shown only for counts of 3
                ' or more.
                lbl_Scene02.Visible = True
                cb_Scene02.Visible = True
                lbl_After02.Visible = True
                nud_Hrs02.Visible = True
                lbl_Hrs02.Visible = True
                nud_Min02.Visible = True
                lbl_Min02.Visible = True
                nud_Sec02.Visible = True
                lbl_Sec02.Visible = True
            Else
                ' A hidden row keeps its caption, and below it still gets a filled list and a
                ' selected link. Only its visibility changes, so a bad stored link in a hidden row
                ' fails just as it would in a shown one.
                lbl_Scene02.Visible = False
                cb_Scene02.Visible = False
                lbl_After02.Visible = False
                nud_Hrs02.Visible = False
                lbl_Hrs02.Visible = False
                nud_Min02.Visible = False
                lbl_Min02.Visible = False
                nud_Sec02.Visible = False
                lbl_Sec02.Visible = False
            End If

            ' Row 3 is shown for counts of 4 or more, so a count of 3 ends the visible numbered
            ' rows at row 2.
            If usr_NumScenes > 2 Then
                lbl_Scene03.Visible = True
                cb_Scene03.Visible = True
                lbl_After03.Visible = True
                nud_Hrs03.Visible = True
                lbl_Hrs03.Visible = True
                nud_Min03.Visible = True
                lbl_Min03.Visible = True
                nud_Sec03.Visible = True
                lbl_Sec03.Visible = True
            Else
                lbl_Scene03.Visible = False
                cb_Scene03.Visible = False
                lbl_After03.Visible = False
                nud_Hrs03.Visible = False
                lbl_Hrs03.Visible = False
                nud_Min03.Visible = False
                lbl_Min03.Visible = False
                nud_Sec03.Visible = False
                lbl_Sec03.Visible = False
            End If

            If usr_NumScenes > 3 Then
                lbl_Scene04.Visible = True
                cb_Scene04.Visible = True
                lbl_After04.Visible = True
                nud_Hrs04.Visible = True
                lbl_Hrs04.Visible = True
                nud_Min04.Visible = True
                lbl_Min04.Visible = True
                nud_Sec04.Visible = True
                lbl_Sec04.Visible = True
            Else
                lbl_Scene04.Visible = False
                cb_Scene04.Visible = False
                lbl_After04.Visible = False
                nud_Hrs04.Visible = False
                lbl_Hrs04.Visible = False
                nud_Min04.Visible = False
                lbl_Min04.Visible = False
                nud_Sec04.Visible = False
                lbl_Sec04.Visible = False
            End If

            ' Row 5 needs usr_NumScenes above 4, which means a count of 6 or more.
            If usr_NumScenes > 4 Then
                lbl_Scene05.Visible = True
                cb_Scene05.Visible = True
                lbl_After05.Visible = True
                nud_Hrs05.Visible = True
                lbl_Hrs05.Visible = True
                nud_Min05.Visible = True
                lbl_Min05.Visible = True
                nud_Sec05.Visible = True
                lbl_Sec05.Visible = True
            Else
                lbl_Scene05.Visible = False
                cb_Scene05.Visible = False
                lbl_After05.Visible = False
                nud_Hrs05.Visible = False
                lbl_Hrs05.Visible = False
                nud_Min05.Visible = False
                lbl_Min05.Visible = False
                nud_Sec05.Visible = False
                lbl_Sec05.Visible = False
            End If

            If usr_NumScenes > 5 Then
                lbl_Scene06.Visible = True
                cb_Scene06.Visible = True
                lbl_After06.Visible = True
                nud_Hrs06.Visible = True
                lbl_Hrs06.Visible = True
                nud_Min06.Visible = True
                lbl_Min06.Visible = True
                nud_Sec06.Visible = True
                lbl_Sec06.Visible = True
            Else
                lbl_Scene06.Visible = False
                cb_Scene06.Visible = False
                lbl_After06.Visible = False
                nud_Hrs06.Visible = False
                lbl_Hrs06.Visible = False
                nud_Min06.Visible = False
                lbl_Min06.Visible = False
                nud_Sec06.Visible = False
                lbl_Sec06.Visible = False
            End If

            ' Row 7 is shown only for counts of 8 or more.
            If usr_NumScenes > 6 Then
                lbl_Scene07.Visible = True
                cb_Scene07.Visible = True
                lbl_After07.Visible = True
                nud_Hrs07.Visible = True
                lbl_Hrs07.Visible = True
                nud_Min07.Visible = True
                lbl_Min07.Visible = True
                nud_Sec07.Visible = True
                lbl_Sec07.Visible = True
            Else
                lbl_Scene07.Visible = False
                cb_Scene07.Visible = False
                lbl_After07.Visible = False
                nud_Hrs07.Visible = False
                lbl_Hrs07.Visible = False
                nud_Min07.Visible = False
                lbl_Min07.Visible = False
                nud_Sec07.Visible = False
                lbl_Sec07.Visible = False
            End If

            If usr_NumScenes > 7 Then
                lbl_Scene08.Visible = True
                cb_Scene08.Visible = True
                lbl_After08.Visible = True
                nud_Hrs08.Visible = True
                lbl_Hrs08.Visible = True
                nud_Min08.Visible = True
                lbl_Min08.Visible = True
                nud_Sec08.Visible = True
                lbl_Sec08.Visible = True
            Else
                lbl_Scene08.Visible = False
                cb_Scene08.Visible = False
                lbl_After08.Visible = False
                nud_Hrs08.Visible = False
                lbl_Hrs08.Visible = False
                nud_Min08.Visible = False
                lbl_Min08.Visible = False
                nud_Sec08.Visible = False
                lbl_Sec08.Visible = False
            End If

            ' Row 9 is shown only for counts of 10 or more.
            If usr_NumScenes > 8 Then
                lbl_Scene09.Visible = True
                cb_Scene09.Visible = True
                lbl_After09.Visible = True
                nud_Hrs09.Visible = True
                lbl_Hrs09.Visible = True
                nud_Min09.Visible = True
                lbl_Min09.Visible = True
                nud_Sec09.Visible = True
                lbl_Sec09.Visible = True
            Else
                lbl_Scene09.Visible = False
                cb_Scene09.Visible = False
                lbl_After09.Visible = False
                nud_Hrs09.Visible = False
                lbl_Hrs09.Visible = False
                nud_Min09.Visible = False
                lbl_Min09.Visible = False
                nud_Sec09.Visible = False
                lbl_Sec09.Visible = False
            End If

            If usr_NumScenes > 9 Then
                lbl_Scene10.Visible = True
                cb_Scene10.Visible = True
                lbl_After10.Visible = True
                nud_Hrs10.Visible = True
                lbl_Hrs10.Visible = True
                nud_Min10.Visible = True
                lbl_Min10.Visible = True
                nud_Sec10.Visible = True
                lbl_Sec10.Visible = True
            Else
                lbl_Scene10.Visible = False
                cb_Scene10.Visible = False
                lbl_After10.Visible = False
                nud_Hrs10.Visible = False
                lbl_Hrs10.Visible = False
                nud_Min10.Visible = False
                lbl_Min10.Visible = False
                nud_Sec10.Visible = False
                lbl_Sec10.Visible = False
            End If

            ' Row 11 is shown only for counts of 12 or more.
            If usr_NumScenes > 10 Then
                lbl_Scene11.Visible = True
                cb_Scene11.Visible = True
                lbl_After11.Visible = True
                nud_Hrs11.Visible = True
                lbl_Hrs11.Visible = True
                nud_Min11.Visible = True
                lbl_Min11.Visible = True
                nud_Sec11.Visible = True
                lbl_Sec11.Visible = True
            Else
                lbl_Scene11.Visible = False
                cb_Scene11.Visible = False
                lbl_After11.Visible = False
                nud_Hrs11.Visible = False
                lbl_Hrs11.Visible = False
                nud_Min11.Visible = False
                lbl_Min11.Visible = False
                nud_Sec11.Visible = False
                lbl_Sec11.Visible = False
            End If

            If usr_NumScenes > 11 Then
                lbl_Scene12.Visible = True
                cb_Scene12.Visible = True
                lbl_After12.Visible = True
                nud_Hrs12.Visible = True
                lbl_Hrs12.Visible = True
                nud_Min12.Visible = True
                lbl_Min12.Visible = True
                nud_Sec12.Visible = True
                lbl_Sec12.Visible = True
            Else
                lbl_Scene12.Visible = False
                cb_Scene12.Visible = False
                lbl_After12.Visible = False
                nud_Hrs12.Visible = False
                lbl_Hrs12.Visible = False
                nud_Min12.Visible = False
                lbl_Min12.Visible = False
                nud_Sec12.Visible = False
                lbl_Sec12.Visible = False
            End If

            ' Row 13 is shown only for counts of 14 or more.
            If usr_NumScenes > 12 Then
                lbl_Scene13.Visible = True
                cb_Scene13.Visible = True
                lbl_After13.Visible = True
                nud_Hrs13.Visible = True
                lbl_Hrs13.Visible = True
                nud_Min13.Visible = True
                lbl_Min13.Visible = True
                nud_Sec13.Visible = True
                lbl_Sec13.Visible = True
            Else
                lbl_Scene13.Visible = False
                cb_Scene13.Visible = False
                lbl_After13.Visible = False
                nud_Hrs13.Visible = False
                lbl_Hrs13.Visible = False
                nud_Min13.Visible = False
                lbl_Min13.Visible = False
                nud_Sec13.Visible = False
                lbl_Sec13.Visible = False
            End If

            If usr_NumScenes > 13 Then
                lbl_Scene14.Visible = True
                cb_Scene14.Visible = True
                lbl_After14.Visible = True
                nud_Hrs14.Visible = True
                lbl_Hrs14.Visible = True
                nud_Min14.Visible = True
                lbl_Min14.Visible = True
                nud_Sec14.Visible = True
                lbl_Sec14.Visible = True
            Else
                lbl_Scene14.Visible = False
                cb_Scene14.Visible = False
                lbl_After14.Visible = False
                nud_Hrs14.Visible = False
                lbl_Hrs14.Visible = False
                nud_Min14.Visible = False
                lbl_Min14.Visible = False
                nud_Sec14.Visible = False
                lbl_Sec14.Visible = False
            End If

            ' Row 15 is shown only for counts of 16 or more.
            If usr_NumScenes > 14 Then
                lbl_Scene15.Visible = True
                cb_Scene15.Visible = True
                lbl_After15.Visible = True
                nud_Hrs15.Visible = True
                lbl_Hrs15.Visible = True
                nud_Min15.Visible = True
                lbl_Min15.Visible = True
                nud_Sec15.Visible = True
                lbl_Sec15.Visible = True
            Else
                lbl_Scene15.Visible = False
                cb_Scene15.Visible = False
                lbl_After15.Visible = False
                nud_Hrs15.Visible = False
                lbl_Hrs15.Visible = False
                nud_Min15.Visible = False
                lbl_Min15.Visible = False
                nud_Sec15.Visible = False
                lbl_Sec15.Visible = False
            End If

            ' Row 16 is shown only for counts of 17 or more. A count of 17 is also the first that
            ' sends the Off row to its fixed position below.
            If usr_NumScenes > 15 Then
                lbl_Scene16.Visible = True
                cb_Scene16.Visible = True
                lbl_After16.Visible = True
                nud_Hrs16.Visible = True
                lbl_Hrs16.Visible = True
                nud_Min16.Visible = True
                lbl_Min16.Visible = True
                nud_Sec16.Visible = True
                lbl_Sec16.Visible = True
            Else
                lbl_Scene16.Visible = False
                cb_Scene16.Visible = False
                lbl_After16.Visible = False
                nud_Hrs16.Visible = False
                lbl_Hrs16.Visible = False
                nud_Min16.Visible = False
                lbl_Min16.Visible = False
                nud_Sec16.Visible = False
                lbl_Sec16.Visible = False
            End If

            ' Row 17 needs usr_NumScenes above 16, so it is shown only for counts of 18 or more.
            ' Scene 17 is already added to the link lists from a count of 17.
            If usr_NumScenes > 16 Then
                lbl_Scene17.Visible = True
                cb_Scene17.Visible = True
                lbl_After17.Visible = True
                nud_Hrs17.Visible = True
                lbl_Hrs17.Visible = True
                nud_Min17.Visible = True
                lbl_Min17.Visible = True
                nud_Sec17.Visible = True
                lbl_Sec17.Visible = True
            Else
                lbl_Scene17.Visible = False
                cb_Scene17.Visible = False
                lbl_After17.Visible = False
                nud_Hrs17.Visible = False
                lbl_Hrs17.Visible = False
                nud_Min17.Visible = False
                lbl_Min17.Visible = False
                nud_Sec17.Visible = False
                lbl_Sec17.Visible = False
            End If

            ' Row 18 (Off) has no show/hide block, so it is always visible and is moved further
            ' down instead. Row 19 is shown only when the count is 20.
            If usr_NumScenes > 18 Then
                ' A count of 19 shows rows 1 to 17 and the Off row but hides row 19. Only a count
                ' of 20 shows all nineteen rows.
                lbl_Scene19.Visible = True
                cb_Scene19.Visible = True
                lbl_After19.Visible = True
                nud_Hrs19.Visible = True
                lbl_Hrs19.Visible = True
                nud_Min19.Visible = True
                lbl_Min19.Visible = True
                nud_Sec19.Visible = True
                lbl_Sec19.Visible = True
            Else
                lbl_Scene19.Visible = False
                cb_Scene19.Visible = False
                lbl_After19.Visible = False
                nud_Hrs19.Visible = False
                lbl_Hrs19.Visible = False
                nud_Min19.Visible = False
                lbl_Min19.Visible = False
                nud_Sec19.Visible = False
                lbl_Sec19.Visible = False
            End If

            ' Rows 1 to 19 of LinkTime match the dialog rows. Columns 0, 1 and 2 receive the
            ' hours, minutes and seconds of that row's delay.
            Dim LinkTime(19, 2) As Object
            ' LinkStage holds one slot per target scene, 1 to 20, for each dialog row. As an
            ' Object array, every slot starts as Nothing, and that is how the fill loop later
            ' tells unset slots from built entries.
            Dim LinkStage(19, 20) As Object
            Dim TempTime As Integer
            Dim TempHrs, TempMin, TempSec As Int16
            ' SceneCtr02 is reused after its loop ends. Each later block assigns it 17, 19 or 20
            ' explicitly before comparing it with the row number.
            Dim SceneCtr01, SceneCtr02 As Int16

            ' This is called once for the current system before any read of SceneLinkDelay,
            ' SceneLinkScene or SceneName below. So whatever it loads into the main form is in
            ' place for every one of those reads.
            ProcessorVersionSelect.Get_LightFade_LinkScene(.CurrentSystem)

            ' For each of the 19 rows, this splits the stored delay and builds that row's list of
            ' link targets.
            For SceneCtr01 = 1 To 19
                ' The delay is read by row index, so row 18 takes the Off scene's delay. The value
                ' is treated as whole seconds.
                TempTime = .SceneLinkDelay(.CurrentSystem, .CurrentZone, SceneCtr01)

                ' Integer division splits a delay in seconds into hours, minutes and seconds. For
                ' example, 3725 gives 1 h, 2 min and 5 s. The hour part must fit in Int16, or the
                ' assignment throws OverflowException.
                TempHrs = TempTime \ 3600 ' hours
                TempTime = TempTime - TempHrs * 3600
                TempMin = TempTime \ 60 ' minutes
                TempTime = TempTime - TempMin * 60
                ' VB's integer division truncates toward zero, so a negative delay gives negative
                ' parts. For example, -3725 gives -1 h, -2 min and -5 s. Any delay of zero or more
                ' gives minutes and seconds from 0 to 59.
                TempSec = TempTime ' seconds

                LinkTime(SceneCtr01, 0) = TempHrs
                LinkTime(SceneCtr01, 1) = TempMin
                LinkTime(SceneCtr01, 2) = TempSec

                ' The count is capped at 17, so this loop lists scenes 1 to min(count,17)-1. Scene
                ' 17 is added separately below. For example, a count of 10 lists scenes 1 to 9.
                Dim usr_NumScenes01 As Int16 = .User_NumberOfScenes(.CurrentSystem, .CurrentZone)
                If usr_NumScenes01 > 17 Then usr_NumScenes01 = 17
                ' With a count of 1 this loop runs zero times, so a row's list ends up holding
                ' only "No Link" and the Off entry. The cap keeps the loop at scene 16 or below,
                ' so slot 18 is never written here.
                For SceneCtr02 = 1 To usr_NumScenes01 - 1
                    ' A row never offers its own scene as a target. That slot stays Nothing and is
                    ' dropped when the lists are filled, which shifts the indexes of later scenes
                    ' down by one.
                    If SceneCtr02 <> SceneCtr01 Then
                        ' The leading "" makes the concatenation string-based. The number has no
                        ' leading zero, so scene 7 reads "7 - " followed by its name.
                        LinkStage(SceneCtr01, SceneCtr02) = "" & SceneCtr02 & " - " & .SceneName(.CurrentSystem, .CurrentZone, SceneCtr02)
                    End If
                Next

                ' Scene 17 is offered only when the count is at least 17.
                If .User_NumberOfScenes(.CurrentSystem, .CurrentZone) > 16 Then
                    ' SceneCtr02 is set to 17 so that the self-check below can drop scene 17 from
                    ' row 17's own list.
                    SceneCtr02 = 17
                    If SceneCtr02 <> SceneCtr01 Then
                        ' Scene 17 is written after the loop entries, so each list stays in
                        ' ascending scene order with 17 just before Off.
                        LinkStage(SceneCtr01, SceneCtr02) = "" & SceneCtr02 & " - " & .SceneName(.CurrentSystem, .CurrentZone, SceneCtr02)
                    End If
                End If

                ' The Off entry is added for every row except the Off row itself, whatever the count.
                If SceneCtr01 <> 18 Then LinkStage(SceneCtr01, 18) = "Off - " & .SceneName(.CurrentSystem, .CurrentZone, 18)

                ' Scene 19 is offered only when the count is at least 19, and scene 20 (below)
                ' only when it is 20.
                If .User_NumberOfScenes(.CurrentSystem, .CurrentZone) > 18 Then
                    ' In row 19 the own-scene check drops scene 19, so at a count of 20 that row's
                    ' list goes straight from Off to scene 20.
                    SceneCtr02 = 19
                    If SceneCtr02 <> SceneCtr01 Then
                        ' Scene 19 follows the Off slot, so in every list it comes after the Off
                        ' entry.
                        LinkStage(SceneCtr01, SceneCtr02) = "" & SceneCtr02 & " - " & .SceneName(.CurrentSystem, .CurrentZone, SceneCtr02)
                    End If
                End If

                ' Dialog rows stop at 19, so SceneCtr01 never equals 20. Once the count reaches
                ' 20, every row gets the scene 20 entry.
                If .User_NumberOfScenes(.CurrentSystem, .CurrentZone) > 19 Then
                    SceneCtr02 = 20
                    If SceneCtr02 <> SceneCtr01 Then
                        LinkStage(SceneCtr01, SceneCtr02) = "" & SceneCtr02 & " - " & .SceneName(.CurrentSystem, .CurrentZone, SceneCtr02)
                    End If
                End If

            Next

            ' The lists are cleared so that each holds exactly "No Link" followed by the built
            ' entries. The index mapping further down relies on that layout.
            cb_Scene01.Items.Clear()
            cb_Scene02.Items.Clear()
            cb_Scene03.Items.Clear()
            cb_Scene04.Items.Clear()
            cb_Scene05.Items.Clear()
            cb_Scene06.Items.Clear()
            cb_Scene07.Items.Clear()
            cb_Scene08.Items.Clear()
            cb_Scene09.Items.Clear()
            cb_Scene10.Items.Clear()
            cb_Scene11.Items.Clear()
            cb_Scene12.Items.Clear()
            cb_Scene13.Items.Clear()
            cb_Scene14.Items.Clear()
            cb_Scene15.Items.Clear()
            cb_Scene16.Items.Clear()
            cb_Scene17.Items.Clear()
            cb_Scene18.Items.Clear()
            cb_Scene19.Items.Clear()

            ' "No Link" must stay at index 0. A stored link of 0 maps straight to SelectedIndex 0.
            cb_Scene01.Items.Add("No Link")
            cb_Scene02.Items.Add("No Link")
            cb_Scene03.Items.Add("No Link")
            cb_Scene04.Items.Add("No Link")
            cb_Scene05.Items.Add("No Link")
            cb_Scene06.Items.Add("No Link")
            cb_Scene07.Items.Add("No Link")
            cb_Scene08.Items.Add("No Link")
            cb_Scene09.Items.Add("No Link")
            cb_Scene10.Items.Add("No Link")
            cb_Scene11.Items.Add("No Link")
            cb_Scene12.Items.Add("No Link")
            cb_Scene13.Items.Add("No Link")
            cb_Scene14.Items.Add("No Link")
            cb_Scene15.Items.Add("No Link")
            cb_Scene16.Items.Add("No Link")
            cb_Scene17.Items.Add("No Link")
            cb_Scene18.Items.Add("No Link")
            ' Row 18 gets "No Link" too, so index 0 means no link in every list, the Off row's
            ' included.
            cb_Scene19.Items.Add("No Link")
            ' The entries are added in ascending scene order, skipping unset slots. So each list
            ' is compact, with no gaps for the row's own scene or for scenes beyond the count.
            For SceneCtr02 = 1 To 20
                ' Slots never assigned are still Nothing and are skipped here. Every assigned
                ' entry contains " - ", so it is never empty.
                If LinkStage(1, SceneCtr02) <> Nothing Then cb_Scene01.Items.Add(LinkStage(1, SceneCtr02))
                ' At a count of 20, row 2's list holds No Link, scene 1, scenes 3 to 17, Off, 19
                ' and 20: twenty items in all.
                If LinkStage(2, SceneCtr02) <> Nothing Then cb_Scene02.Items.Add(LinkStage(2, SceneCtr02))
                If LinkStage(3, SceneCtr02) <> Nothing Then cb_Scene03.Items.Add(LinkStage(3, SceneCtr02))
                If LinkStage(4, SceneCtr02) <> Nothing Then cb_Scene04.Items.Add(LinkStage(4, SceneCtr02))
                If LinkStage(5, SceneCtr02) <> Nothing Then cb_Scene05.Items.Add(LinkStage(5, SceneCtr02))
                If LinkStage(6, SceneCtr02) <> Nothing Then cb_Scene06.Items.Add(LinkStage(6, SceneCtr02))
                If LinkStage(7, SceneCtr02) <> Nothing Then cb_Scene07.Items.Add(LinkStage(7, SceneCtr02))
                If LinkStage(8, SceneCtr02) <> Nothing Then cb_Scene08.Items.Add(LinkStage(8, SceneCtr02))
                If LinkStage(9, SceneCtr02) <> Nothing Then cb_Scene09.Items.Add(LinkStage(9, SceneCtr02))
                If LinkStage(10, SceneCtr02) <> Nothing Then cb_Scene10.Items.Add(LinkStage(10, SceneCtr02))
                If LinkStage(11, SceneCtr02) <> Nothing Then cb_Scene11.Items.Add(LinkStage(11, SceneCtr02))
                If LinkStage(12, SceneCtr02) <> Nothing Then cb_Scene12.Items.Add(LinkStage(12, SceneCtr02))
                If LinkStage(13, SceneCtr02) <> Nothing Then cb_Scene13.Items.Add(LinkStage(13, SceneCtr02))
                If LinkStage(14, SceneCtr02) <> Nothing Then cb_Scene14.Items.Add(LinkStage(14, SceneCtr02))
                If LinkStage(15, SceneCtr02) <> Nothing Then cb_Scene15.Items.Add(LinkStage(15, SceneCtr02))
                If LinkStage(16, SceneCtr02) <> Nothing Then cb_Scene16.Items.Add(LinkStage(16, SceneCtr02))
                If LinkStage(17, SceneCtr02) <> Nothing Then cb_Scene17.Items.Add(LinkStage(17, SceneCtr02))
                ' Row 18 never has its Off slot set, so its list is "No Link" followed by numbered
                ' scenes only.
                If LinkStage(18, SceneCtr02) <> Nothing Then cb_Scene18.Items.Add(LinkStage(18, SceneCtr02))
                If LinkStage(19, SceneCtr02) <> Nothing Then cb_Scene19.Items.Add(LinkStage(19, SceneCtr02))
            Next

            ' TempStage is Int16, so each IndexOf result is narrowed with CShort before it is
            ' stored.
            Dim TempStage As Int16

            ' This maps a stored target scene to a list index. Item 0 is "No Link", and scenes
            ' below the row number keep their own number as the index. Scenes above the row number
            ' drop by one, because the row's own scene is not listed. For example, row 5 linked to
            ' scene 7 selects index 6. If the mapped index is past the end of the list, setting
            ' SelectedIndex throws ArgumentOutOfRangeException. A link to the Off scene is looked
            ' up by its entry instead, since shorter lists place it earlier.
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 1) : If TempStage >= 1 Then TempStage -= 1
            ' Row 1 has no lower scenes, so every stored link from 1 upward drops by one. For
            ' example, a link to scene 3 selects index 2, which is the "3 - " entry, and a stored
            ' 0 stays 0 and selects "No Link". The Off entry is found by comparing its text; it
            ' starts with "Off - " while every other entry starts with a digit, so the lookup
            ' cannot match a different entry.
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 1) = 18 Then TempStage = CShort(cb_Scene01.Items.IndexOf(LinkStage(1, 18)))
            ' Setting SelectedIndex raises the list's SelectedIndexChanged event immediately,
            ' while bolDontUpdate is still True.
            cb_Scene01.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 2) : If TempStage >= 2 Then TempStage -= 1
            ' At a count of 5, row 2's list is No Link, 1, 3, 4, Off. A link to Off therefore
            ' selects index 4, not the 17 that the plain one-down rule would give.
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 2) = 18 Then TempStage = CShort(cb_Scene02.Items.IndexOf(LinkStage(2, 18)))
            cb_Scene02.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 3) : If TempStage >= 3 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 3) = 18 Then TempStage = CShort(cb_Scene03.Items.IndexOf(LinkStage(3, 18)))
            cb_Scene03.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 4) : If TempStage >= 4 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 4) = 18 Then TempStage = CShort(cb_Scene04.Items.IndexOf(LinkStage(4, 18)))
            cb_Scene04.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 5) : If TempStage >= 5 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 5) = 18 Then TempStage = CShort(cb_Scene05.Items.IndexOf(LinkStage(5, 18)))
            cb_Scene05.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 6) : If TempStage >= 6 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 6) = 18 Then TempStage = CShort(cb_Scene06.Items.IndexOf(LinkStage(6, 18)))
            cb_Scene06.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 7) : If TempStage >= 7 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 7) = 18 Then TempStage = CShort(cb_Scene07.Items.IndexOf(LinkStage(7, 18)))
            cb_Scene07.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 8) : If TempStage >= 8 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 8) = 18 Then TempStage = CShort(cb_Scene08.Items.IndexOf(LinkStage(8, 18)))
            cb_Scene08.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 9) : If TempStage >= 9 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 9) = 18 Then TempStage = CShort(cb_Scene09.Items.IndexOf(LinkStage(9, 18)))
            cb_Scene09.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 10) : If TempStage >= 10 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 10) = 18 Then TempStage = CShort(cb_Scene10.Items.IndexOf(LinkStage(10, 18)))
            cb_Scene10.SelectedIndex = TempStage

            ' Row 11 linked to its own scene 11 drops to index 10, which is the "10 - " entry,
            ' since scene 11 is not in its list.
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 11) : If TempStage >= 11 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 11) = 18 Then TempStage = CShort(cb_Scene11.Items.IndexOf(LinkStage(11, 18)))
            cb_Scene11.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 12) : If TempStage >= 12 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 12) = 18 Then TempStage = CShort(cb_Scene12.Items.IndexOf(LinkStage(12, 18)))
            cb_Scene12.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 13) : If TempStage >= 13 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 13) = 18 Then TempStage = CShort(cb_Scene13.Items.IndexOf(LinkStage(13, 18)))
            cb_Scene13.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 14) : If TempStage >= 14 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 14) = 18 Then TempStage = CShort(cb_Scene14.Items.IndexOf(LinkStage(14, 18)))
            cb_Scene14.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 15) : If TempStage >= 15 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 15) = 18 Then TempStage = CShort(cb_Scene15.Items.IndexOf(LinkStage(15, 18)))
            cb_Scene15.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 16) : If TempStage >= 16 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 16) = 18 Then TempStage = CShort(cb_Scene16.Items.IndexOf(LinkStage(16, 18)))
            cb_Scene16.SelectedIndex = TempStage
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 17) : If TempStage >= 17 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 17) = 18 Then TempStage = CShort(cb_Scene17.Items.IndexOf(LinkStage(17, 18)))
            cb_Scene17.SelectedIndex = TempStage
            ' Row 18 has no Off entry to look up. A link to scene 19 becomes index 18, which at a
            ' count of 20 is the "19 - " entry right after scenes 1 to 17.
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 18) : If TempStage >= 18 Then TempStage -= 1
            cb_Scene18.SelectedIndex = TempStage
            ' At a count of 20, row 19's list is No Link, 1 to 17, Off, then 20. A link to scene
            ' 20 therefore becomes index 19, the last item.
            TempStage = .SceneLinkScene(.CurrentSystem, .CurrentZone, 19) : If TempStage >= 19 Then TempStage -= 1
            If .SceneLinkScene(.CurrentSystem, .CurrentZone, 19) = 18 Then TempStage = CShort(cb_Scene19.Items.IndexOf(LinkStage(19, 18)))
            cb_Scene19.SelectedIndex = TempStage

            ' The count is clamped to at least 1, so the Off row is never placed on top of row 1.
            Dim usr_NumScenes02 As Int16 = .User_NumberOfScenes(.CurrentSystem, .CurrentZone)
            If usr_NumScenes02 < 1 Then usr_NumScenes02 = 1
            ' Below 17 scenes, every Off-row control keeps its row-1 X position and is moved down
            ' count × 20 pixels. For example, a count of 5 puts it 100 px below row 1.
            If usr_NumScenes02 < 17 Then
                ' Each control copies the Location of its row-1 counterpart, so the Off row stays
                ' column-aligned with the other rows if the designer layout changes.
                Dim temppt As Point
                temppt = lbl_Scene01.Location
                ' With a count of 16, the Off row sits 320 px below row 1. That is the largest
                ' offset this branch applies.
                temppt.Y += usr_NumScenes02 * 20
                lbl_Scene18.Location = temppt
                temppt = cb_Scene01.Location
                temppt.Y += usr_NumScenes02 * 20
                cb_Scene18.Location = temppt
                temppt = lbl_After01.Location
                temppt.Y += usr_NumScenes02 * 20
                lbl_After18.Location = temppt
                temppt = nud_Hrs01.Location
                temppt.Y += usr_NumScenes02 * 20
                nud_Hrs18.Location = temppt
                temppt = lbl_Hrs01.Location
                temppt.Y += usr_NumScenes02 * 20
                lbl_Hrs18.Location = temppt
                temppt = nud_Min01.Location
                temppt.Y += usr_NumScenes02 * 20
                nud_Min18.Location = temppt
                temppt = lbl_Min01.Location
                temppt.Y += usr_NumScenes02 * 20
                lbl_Min18.Location = temppt
                temppt = nud_Sec01.Location
                temppt.Y += usr_NumScenes02 * 20
                nud_Sec18.Location = temppt
                temppt = lbl_Sec01.Location
                temppt.Y += usr_NumScenes02 * 20
                ' All nine Off-row controls move by the same amount, so their vertical spacing
                ' relative to each other is the same as row 1's.
                lbl_Sec18.Location = temppt
            Else
                ' From 17 scenes up, the Off row goes to fixed coordinates, independent of the
                ' row-1 layout.
                Dim temppt As Point
                temppt.X = 8
                temppt.Y = 389
                ' Only this label's Y of 389 feeds the height and button steps below. The other
                ' eight coordinates place only their own controls.
                lbl_Scene18.Location = temppt
                temppt.X = 155
                temppt.Y = 386
                ' The list and the numeric boxes sit at Y 386, and the small labels at 390, so the
                ' row lines up around the caption's Y of 389.
                cb_Scene18.Location = temppt
                temppt.X = 282
                temppt.Y = 390
                lbl_After18.Location = temppt
                temppt.X = 316
                temppt.Y = 386
                nud_Hrs18.Location = temppt
                temppt.X = 354
                temppt.Y = 390
                lbl_Hrs18.Location = temppt
                temppt.X = 385
                temppt.Y = 386
                nud_Min18.Location = temppt
                temppt.X = 423
                temppt.Y = 390
                lbl_Min18.Location = temppt
                temppt.X = 460
                temppt.Y = 386
                nud_Sec18.Location = temppt
                temppt.X = 489
                temppt.Y = 390
                lbl_Sec18.Location = temppt
            End If

            ' This must run after the Off row is placed, because the form height and the button
            ' positions are both taken from lbl_Scene18's Y. For example, with the label at Y 389
            ' the form becomes 514 high.
            Dim temppt1 As Size = Me.Size
            ' The height is the Off label's Y plus 125. So under 17 scenes the form grows by 20 px
            ' for each extra scene, e.g. going from 4 to 5 scenes adds 20 to the height.
            temppt1.Height = lbl_Scene18.Location.Y + 125
            ' Size is a structure, so it is copied, changed and assigned back as a whole, and the
            ' width keeps its current value. A form MinimumSize or MaximumSize, if set, limits the
            ' height that results.
            Me.Size = temppt1

            ' The buttons sit 58 px below the Off label. For example, a label at Y 389 puts them
            ' at Y 447. Only Y changes, so their designer X positions are kept.
            Dim temppt2 As Point = cmd_Save.Location
            ' Height and button Y are both measured from the same label. So the button tops always
            ' sit 67 px (125 minus 58) above the form's bottom edge, whatever the scene count.
            temppt2.Y = lbl_Scene18.Location.Y + 58
            cmd_Save.Location = temppt2

            temppt2 = cmd_Exit.Location
            ' Exit gets the same Y as Save, so both buttons stay on one line.
            temppt2.Y = lbl_Scene18.Location.Y + 58
            cmd_Exit.Location = temppt2

        End With

        ' Cleared only after every list, selection and position above has been set.
        bolDontUpdate = False

    End Sub

End Class
