''' <summary>
''' A dialog that offers the same scene buttons as the DorlaTo form so the user can pick any scene
''' slot to save to. On load it copies the text and visibility of each of the twenty buttons from
''' DorlaTo, and shows each label only when the matching DorlaTo button is visible. It then sizes
''' the form and moves button 18 according to the scene count of the current system and zone.
''' Clicking any scene button raises DorlaTo's save flags, passes the clicked button to
''' ProcessorVersionSelect.Send_SceneClick, lowers the flags and closes the dialog.
''' </summary>
Public Class SaveToAnyScene

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' A caller that opened this dialog with ShowDialog gets Cancel as the result.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SaveToAnyScene_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        With DorlaTo
            ' The count is read once, and only 5 and 9 get their own layouts; any other value,
            ' such as 20 or 0, takes the Case Else layout.
            Dim NumberOfScenes As Short = .User_NumberOfScenes(.CurrentSystem, .CurrentZone)

            ' Buttons pair by number with DorlaTo's, so each slot here shows the same caption as
            ' on the main form.
            cmd_LL_Scene_01.Text = .cmd_LL_Scene_01.Text
            cmd_LL_Scene_02.Text = .cmd_LL_Scene_02.Text
            cmd_LL_Scene_03.Text = .cmd_LL_Scene_03.Text
            cmd_LL_Scene_04.Text = .cmd_LL_Scene_04.Text
            cmd_LL_Scene_05.Text = .cmd_LL_Scene_05.Text
            cmd_LL_Scene_06.Text = .cmd_LL_Scene_06.Text
            cmd_LL_Scene_07.Text = .cmd_LL_Scene_07.Text
            cmd_LL_Scene_08.Text = .cmd_LL_Scene_08.Text
            cmd_LL_Scene_09.Text = .cmd_LL_Scene_09.Text
            cmd_LL_Scene_10.Text = .cmd_LL_Scene_10.Text
            cmd_LL_Scene_11.Text = .cmd_LL_Scene_11.Text
            cmd_LL_Scene_12.Text = .cmd_LL_Scene_12.Text
            cmd_LL_Scene_13.Text = .cmd_LL_Scene_13.Text
            cmd_LL_Scene_14.Text = .cmd_LL_Scene_14.Text
            cmd_LL_Scene_15.Text = .cmd_LL_Scene_15.Text
            cmd_LL_Scene_16.Text = .cmd_LL_Scene_16.Text
            cmd_LL_Scene_17.Text = .cmd_LL_Scene_17.Text
            cmd_LL_Scene_18.Text = .cmd_LL_Scene_18.Text
            cmd_LL_Scene_19.Text = .cmd_LL_Scene_19.Text
            cmd_LL_Scene_20.Text = .cmd_LL_Scene_20.Text

            cmd_LL_Scene_01.Visible = .cmd_LL_Scene_01.Visible
            cmd_LL_Scene_02.Visible = .cmd_LL_Scene_02.Visible
            cmd_LL_Scene_03.Visible = .cmd_LL_Scene_03.Visible
            cmd_LL_Scene_04.Visible = .cmd_LL_Scene_04.Visible
            cmd_LL_Scene_05.Visible = .cmd_LL_Scene_05.Visible
            cmd_LL_Scene_06.Visible = .cmd_LL_Scene_06.Visible
            cmd_LL_Scene_07.Visible = .cmd_LL_Scene_07.Visible
            cmd_LL_Scene_08.Visible = .cmd_LL_Scene_08.Visible
            cmd_LL_Scene_09.Visible = .cmd_LL_Scene_09.Visible
            cmd_LL_Scene_10.Visible = .cmd_LL_Scene_10.Visible
            cmd_LL_Scene_11.Visible = .cmd_LL_Scene_11.Visible
            cmd_LL_Scene_12.Visible = .cmd_LL_Scene_12.Visible
            cmd_LL_Scene_13.Visible = .cmd_LL_Scene_13.Visible
            cmd_LL_Scene_14.Visible = .cmd_LL_Scene_14.Visible
            cmd_LL_Scene_15.Visible = .cmd_LL_Scene_15.Visible
            cmd_LL_Scene_16.Visible = .cmd_LL_Scene_16.Visible
            cmd_LL_Scene_17.Visible = .cmd_LL_Scene_17.Visible
            cmd_LL_Scene_18.Visible = .cmd_LL_Scene_18.Visible
            cmd_LL_Scene_19.Visible = .cmd_LL_Scene_19.Visible
            cmd_LL_Scene_20.Visible = .cmd_LL_Scene_20.Visible

            ' Each label copies the visibility of DorlaTo's button, which the lines above have
            ' just given to this form's button, so a label shows exactly when its button does.
            lbl_Scene_01.Visible = .cmd_LL_Scene_01.Visible
            lbl_Scene_02.Visible = .cmd_LL_Scene_02.Visible
            lbl_Scene_03.Visible = .cmd_LL_Scene_03.Visible
            lbl_Scene_04.Visible = .cmd_LL_Scene_04.Visible
            lbl_Scene_05.Visible = .cmd_LL_Scene_05.Visible
            lbl_Scene_06.Visible = .cmd_LL_Scene_06.Visible
            lbl_Scene_07.Visible = .cmd_LL_Scene_07.Visible
            lbl_Scene_08.Visible = .cmd_LL_Scene_08.Visible
            lbl_Scene_09.Visible = .cmd_LL_Scene_09.Visible
            lbl_Scene_10.Visible = .cmd_LL_Scene_10.Visible
            lbl_Scene_11.Visible = .cmd_LL_Scene_11.Visible
            lbl_Scene_12.Visible = .cmd_LL_Scene_12.Visible
            lbl_Scene_13.Visible = .cmd_LL_Scene_13.Visible
            lbl_Scene_14.Visible = .cmd_LL_Scene_14.Visible
            lbl_Scene_15.Visible = .cmd_LL_Scene_15.Visible
            lbl_Scene_16.Visible = .cmd_LL_Scene_16.Visible
            lbl_Scene_17.Visible = .cmd_LL_Scene_17.Visible
            lbl_Scene_18.Visible = .cmd_LL_Scene_18.Visible
            lbl_Scene_19.Visible = .cmd_LL_Scene_19.Visible
            lbl_Scene_20.Visible = .cmd_LL_Scene_20.Visible

            ' The width stays at 488 in every case, and only the height changes with the scene
            ' count.
            Dim NewSize As New Size(488, 0)

            Select Case NumberOfScenes
                Case 5
                    ' With 5 scenes, button 18 and its label take the places of button 8 and its
                    ' label, and the form becomes 488 by 156.
                    cmd_LL_Scene_18.Location = cmd_LL_Scene_08.Location
                    lbl_Scene_18.Location = lbl_Scene_08.Location
                    NewSize.Height = 156
                    Me.Size = NewSize
                Case 9
                    ' With 9 scenes, button 18 and its label take the places of button 15 and its
                    ' label, and the height becomes 185.
                    cmd_LL_Scene_18.Location = cmd_LL_Scene_15.Location
                    lbl_Scene_18.Location = lbl_Scene_15.Location
                    NewSize.Height = 185
                    Me.Size = NewSize
                Case Else
                    ' For any other count, button 18 goes to the fixed point (192, 186), its label
                    ' to (154, 191), and the form becomes 488 by 303.
                    Dim tmpPoint As New Point(192, 186)
                    cmd_LL_Scene_18.Location = tmpPoint
                    tmpPoint.X = 154
                    tmpPoint.Y = 191
                    lbl_Scene_18.Location = tmpPoint
                    NewSize.Height = 303
                    Me.Size = NewSize
            End Select
        End With

    End Sub

    Private Sub cmd_Scene_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_LL_Scene_01.Click, cmd_LL_Scene_02.Click, cmd_LL_Scene_03.Click, cmd_LL_Scene_04.Click, cmd_LL_Scene_05.Click, cmd_LL_Scene_06.Click, cmd_LL_Scene_07.Click, cmd_LL_Scene_08.Click, cmd_LL_Scene_09.Click, cmd_LL_Scene_10.Click, cmd_LL_Scene_11.Click, cmd_LL_Scene_12.Click, cmd_LL_Scene_13.Click, cmd_LL_Scene_14.Click, cmd_LL_Scene_15.Click, cmd_LL_Scene_16.Click, cmd_LL_Scene_17.Click, cmd_LL_Scene_18.Click, cmd_LL_Scene_19.Click, cmd_LL_Scene_20.Click
        With DorlaTo
            ' Both DorlaTo flags stay raised only while the click is sent and are lowered right
            ' after, so other DorlaTo code sees them set only during that call.
            .bolIgnorSliderCheckBoxes = True
            .bolSaveScene = True

            ' The sender passed on is this dialog's button, not the matching DorlaTo button.
            ProcessorVersionSelect.Send_SceneClick(.CurrentSystem, sender)
            .bolSaveScene = False
            .bolIgnorSliderCheckBoxes = False
            ' After the save, both store buttons on DorlaTo get a transparent background again.
            .cmd_LL_StoreToScene.BackColor = Color.Transparent
            .cmd_LL_StoreToAnyScene.BackColor = Color.Transparent
        End With

        ' No DialogResult is set here, so a caller cannot tell a save from Cancel by the result
        ' alone.
        Me.Close()
    End Sub
End Class
