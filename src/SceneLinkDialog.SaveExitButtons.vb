Partial Public Class SceneLinkDialog
    Inherits System.Windows.Forms.Form

    Private Sub cmd_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Exit.Click
        Dim reply As DialogResult
        Dim msg As String

        ' if the scene linking has changed give the user the chance to save the changes
        If cmd_Save.Enabled Then
            ' Only an enabled Save button signals unsaved linking changes; when it is disabled the
            ' dialog closes without asking.
            msg = "Changes to Scene Linking have been made.                    " & vbNewLine
            msg &= vbNewLine
            msg &= "To save them press        Yes                        " & vbNewLine
            msg &= "To discard them press     No" & vbNewLine
            reply = MessageBox.Show(msg, _
                        "Fabrikam Lighting Co.", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If reply = DialogResult.Yes Then
                cmd_Save_Click(sender, e)
                Exit Sub
            End If
        End If

        ' Cancel is returned when no changes were saved.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub cmd_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Save.Click
        SaveSceneLinkToProcessor()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        ' Refresh light levels after saving.
        SU_LightLevels()
    End Sub
End Class
