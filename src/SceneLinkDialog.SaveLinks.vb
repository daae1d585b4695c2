Partial Public Class SceneLinkDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the nineteen follow-on links for the current system and zone, then sends them on.
    ''' Each slot n gets a target scene number, or 0 for none, and a delay in whole seconds. Both
    ''' values are written in every branch, so a slot never keeps a delay or target from an earlier
    ''' save.
    ''' </summary>
    Public Sub SaveSceneLinkToProcessor()
        With DorlaTo
            ' Both temporaries are reassigned in every slot before they are read, so no value
            ' carries over from one scene to the next.
            Dim temp_delay As Long
            Dim temp_scene As Int16

            ' In every slot, list index 0 means none. The other indexes are translated so that the
            ' slot's own number is skipped. Slot 1 has no lower scenes, so any index from 1 up is
            ' simply index + 1: index 1 is scene 2, and index 18 is scene 19.
            If (cb_Scene01.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                ' The hour, minute and second spinners are ignored here; a slot with no target
                ' always gets a delay of 0.
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 1) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 1) = 0
            Else
                ' The delay is s + 60*m + 3600*h. For example, 1 h 2 min 3 s gives 3 + 120 + 3600
                ' = 3723 seconds. Every slot below uses the same formula with its own three
                ' spinners.
                temp_delay = CLng(nud_Sec01.Value + (nud_Min01.Value * 60) + ((nud_Hrs01.Value * 60) * 60))
                ' The delay is stored before the scene number in each slot, but neither value is
                ' read back in this method, so the order between the two does not matter.
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 1) = CInt(temp_delay)
                'add 1 because the list starts at 0: but 0 is none...
                temp_scene = CShort(cb_Scene01.SelectedIndex + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 1) = temp_scene
            End If
            If (cb_Scene02.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 2) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 2) = 0
            Else
                temp_delay = CLng(nud_Sec02.Value + (nud_Min02.Value * 60) + ((nud_Hrs02.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 2) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene02.SelectedIndex)
                ' For slot n, an index below n maps straight to scene index, and an index of n or
                ' more maps to index + 1. Scene n therefore never links to itself. For slot 2:
                ' index 1 is scene 1, index 2 is scene 3, and index 18 is scene 19.
                If (temp_scene >= 2) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 2) = temp_scene
            End If
            If (cb_Scene03.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 3) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 3) = 0
            Else
                temp_delay = CLng(nud_Sec03.Value + (nud_Min03.Value * 60) + ((nud_Hrs03.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 3) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene03.SelectedIndex)
                ' For slot 3, index 2 stays scene 2 and index 3 becomes scene 4.
                If (temp_scene >= 3) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 3) = temp_scene
            End If
            If (cb_Scene04.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 4) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 4) = 0
            Else
                temp_delay = CLng(nud_Sec04.Value + (nud_Min04.Value * 60) + ((nud_Hrs04.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 4) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene04.SelectedIndex)
                ' For slot 4, index 3 stays scene 3 and index 4 becomes scene 5.
                If (temp_scene >= 4) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 4) = temp_scene
            End If
            If (cb_Scene05.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 5) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 5) = 0
            Else
                temp_delay = CLng(nud_Sec05.Value + (nud_Min05.Value * 60) + ((nud_Hrs05.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 5) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene05.SelectedIndex)
                ' For slot 5, index 4 stays scene 4 and index 5 becomes scene 6.
                If (temp_scene >= 5) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 5) = temp_scene
            End If
            If (cb_Scene06.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 6) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 6) = 0
            Else
                temp_delay = CLng(nud_Sec06.Value + (nud_Min06.Value * 60) + ((nud_Hrs06.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 6) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene06.SelectedIndex)
                ' For slot 6, index 5 stays scene 5 and index 6 becomes scene 7.
                If (temp_scene >= 6) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 6) = temp_scene
            End If
            If (cb_Scene07.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 7) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 7) = 0
            Else
                temp_delay = CLng(nud_Sec07.Value + (nud_Min07.Value * 60) + ((nud_Hrs07.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 7) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene07.SelectedIndex)
                ' For slot 7, index 6 stays scene 6 and index 7 becomes scene 8.
                If (temp_scene >= 7) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 7) = temp_scene
            End If
            If (cb_Scene08.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 8) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 8) = 0
            Else
                temp_delay = CLng(nud_Sec08.Value + (nud_Min08.Value * 60) + ((nud_Hrs08.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 8) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene08.SelectedIndex)
                ' For slot 8, index 7 stays scene 7 and index 8 becomes scene 9.
                If (temp_scene >= 8) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 8) = temp_scene
            End If
            If (cb_Scene09.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 9) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 9) = 0
            Else
                temp_delay = CLng(nud_Sec09.Value + (nud_Min09.Value * 60) + ((nud_Hrs09.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 9) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene09.SelectedIndex)
                ' For slot 9, index 8 stays scene 8 and index 9 becomes scene 10.
                If (temp_scene >= 9) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 9) = temp_scene
            End If
            If (cb_Scene10.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 10) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 10) = 0
            Else
                temp_delay = CLng(nud_Sec10.Value + (nud_Min10.Value * 60) + ((nud_Hrs10.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 10) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene10.SelectedIndex)
                ' For slot 10, index 9 stays scene 9 and index 10 becomes scene 11.
                If (temp_scene >= 10) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 10) = temp_scene
            End If
            If (cb_Scene11.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 11) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 11) = 0
            Else
                temp_delay = CLng(nud_Sec11.Value + (nud_Min11.Value * 60) + ((nud_Hrs11.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 11) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene11.SelectedIndex)
                ' For slot 11, index 10 stays scene 10 and index 11 becomes scene 12.
                If (temp_scene >= 11) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 11) = temp_scene
            End If
            If (cb_Scene12.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 12) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 12) = 0
            Else
                temp_delay = CLng(nud_Sec12.Value + (nud_Min12.Value * 60) + ((nud_Hrs12.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 12) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene12.SelectedIndex)
                ' For slot 12, index 11 stays scene 11 and index 12 becomes scene 13.
                If (temp_scene >= 12) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 12) = temp_scene
            End If
            If (cb_Scene13.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 13) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 13) = 0
            Else
                temp_delay = CLng(nud_Sec13.Value + (nud_Min13.Value * 60) + ((nud_Hrs13.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 13) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene13.SelectedIndex)
                ' For slot 13, index 12 stays scene 12 and index 13 becomes scene 14.
                If (temp_scene >= 13) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 13) = temp_scene
            End If
            If (cb_Scene14.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 14) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 14) = 0
            Else
                temp_delay = CLng(nud_Sec14.Value + (nud_Min14.Value * 60) + ((nud_Hrs14.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 14) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene14.SelectedIndex)
                ' For slot 14, index 13 stays scene 13 and index 14 becomes scene 15.
                If (temp_scene >= 14) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 14) = temp_scene
            End If
            If (cb_Scene15.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 15) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 15) = 0
            Else
                temp_delay = CLng(nud_Sec15.Value + (nud_Min15.Value * 60) + ((nud_Hrs15.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 15) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene15.SelectedIndex)
                ' For slot 15, index 14 stays scene 14 and index 15 becomes scene 16.
                If (temp_scene >= 15) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 15) = temp_scene
            End If
            If (cb_Scene16.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 16) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 16) = 0
            Else
                temp_delay = CLng(nud_Sec16.Value + (nud_Min16.Value * 60) + ((nud_Hrs16.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 16) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene16.SelectedIndex)
                ' For slot 16, index 15 stays scene 15 and index 16 becomes scene 17.
                If (temp_scene >= 16) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 16) = temp_scene
            End If
            If (cb_Scene17.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 17) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 17) = 0
            Else
                temp_delay = CLng(nud_Sec17.Value + (nud_Min17.Value * 60) + ((nud_Hrs17.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 17) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene17.SelectedIndex)
                ' For slot 17, index 16 stays scene 16 and index 17 becomes scene 18.
                If (temp_scene >= 17) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 17) = temp_scene
            End If
            If (cb_Scene18.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 18) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 18) = 0
            Else
                temp_delay = CLng(nud_Sec18.Value + (nud_Min18.Value * 60) + ((nud_Hrs18.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 18) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene18.SelectedIndex)
                ' For slot 18, index 17 stays scene 17 and index 18 becomes scene 19.
                If (temp_scene >= 18) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 18) = temp_scene
            End If
            ' Slot 19 is the last one, so an index of 19 or more would be needed to shift. With
            ' eighteen other scenes the highest index is 18, so the translated number is the index
            ' itself.
            If (cb_Scene19.SelectedIndex = 0) Then                                  'If the scene is set to none, then set the linking to 0 / none
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 19) = 0
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 19) = 0
            Else
                temp_delay = CLng(nud_Sec19.Value + (nud_Min19.Value * 60) + ((nud_Hrs19.Value * 60) * 60))
                .SceneLinkDelay(.CurrentSystem, .CurrentZone, 19) = CInt(temp_delay)
                'Because we want to 'step over' OFF in the list, add one to the translation
                temp_scene = CShort(cb_Scene19.SelectedIndex)
                ' This branch only changes the value for an index of 19 or more; index 18 stays
                ' scene 18.
                If (temp_scene >= 19) Then temp_scene = CShort(temp_scene + 1)
                'Set the link
                .SceneLinkScene(.CurrentSystem, .CurrentZone, 19) = temp_scene
            End If
            ' A zone with fewer than 17 scenes lists Off before index 17, so a slot set to Off is
            ' stored as scene 18 by its entry.
            For SceneCtr As Short = 1 To 19
                If Convert.ToString(CType(Me.Controls.Find("cb_Scene" & SceneCtr.ToString("00"), True)(0), ComboBox).SelectedItem).StartsWith("Off - ") Then .SceneLinkScene(.CurrentSystem, .CurrentZone, SceneCtr) = 18
            Next
            ' Runs once, after all nineteen slots have been stored for the current zone. Only the
            ' system number is passed, converted to Int16, together with False.
            Call ProcessorVersionSelect.Write_LightFade_LinkScene(CShort(.CurrentSystem), False)
        End With
    End Sub
End Class
