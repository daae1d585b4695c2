''' <summary>
''' A form for editing the zone-mastering table of the current system, a 16 by 16 grid of Boolean
''' values held in DorlaTo.ZoneMasteringPatch. Each radio button picks a master zone, and each
''' checkbox sets whether that master controls a given zone. Selecting a master zone loads its row
''' into the checkboxes. Ticking a checkbox writes the row back and compares the whole table with
''' Backup_ZoneMasteringPatch. The visibility of the save button then acts as the unsaved-changes
''' flag that Save and FormClosed both read.
''' </summary>
Public Class ZoneMaster
    ''' <summary>
    ''' Makes sure the dynamic controls are created only on the first Load; a later Load would
    ''' otherwise add a second set of 16 of each.
    ''' </summary>
    Dim bolBuild As Boolean = False
    ''' <summary>
    ''' While True, chk_ControlledZone_CheckedChanged returns at once, so checkbox changes made by
    ''' code are not written into the table.
    ''' </summary>
    Dim bolDontUpdate As Boolean = False
    ''' <summary>
    ''' Row of ZoneMasteringPatch that checkbox edits are written to; set whenever a master-zone
    ''' radio button becomes checked.
    ''' </summary>
    Dim CurrentMasterZone As Short = 1

    Private Sub ZoneMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Add in the Master Zone and Controlled Zone groupbox options
        If bolBuild = False Then
            bolBuild = True
            Add_MasterZone_RadioButtons()
            Add_ControlledZone_CheckBoxes()
        End If

        'Clear all boxes..
        Dim ctl As Control
        Dim chk As CheckBox
        Dim rad As RadioButton
        ' Raised before clearing, or each cleared box would write False into the row of the last
        ' selected master zone.
        bolDontUpdate = True
        For Each ctl In gb_MZ_ControlledZone.Controls
            If TypeOf ctl Is CheckBox Then
                chk = ctl
                chk.Checked = False
            End If
        Next
        ' No guard is needed for the radios, because their handler ignores a button becoming
        ' unchecked.
        bolDontUpdate = False
        For Each ctl In gb_ZM_MasterZone.Controls
            If TypeOf ctl Is RadioButton Then
                rad = ctl
                rad.Checked = False
            End If
        Next

        ' Kept disabled until a master zone is chosen, because CurrentMasterZone may still point
        ' at an old row.
        gb_MZ_ControlledZone.Enabled = False

        ProcessorVersionSelect.Get_ZoneMastering(DorlaTo.CurrentSystem)
    End Sub

    Private Sub Add_MasterZone_RadioButtons()
        'Add in the radio buttons from 1 to 16
        Dim V As Short = 0
        Dim H As Short = 0
        For i As Short = 1 To 16
            Dim rad As New RadioButton
            rad.Text = CStr(i)
            rad.AutoSize = True
            ' Where AutoSize is not honoured (Mono) the default width would cover the next column.
            rad.Size = New System.Drawing.Size(40, 20)
            Dim pt As New Point
            ' Eight buttons per column, 20 px apart, with columns 50 px apart; for example, i = 9
            ' gives V = 0 and H = 1, placing it at (70, 20), and i = 16 sits at (70, 160).
            pt.X = 20 + (H * 50)
            pt.Y = 20 + (V * 20)
            rad.Location = pt
            rad.Name = "rb_MasterZone_" & CStr(i)
            gb_ZM_MasterZone.Controls.Add(rad)

            'Add event handler for the radio button
            AddHandler rad.CheckedChanged, AddressOf rb_MasterZone_CheckedChanged

            V += 1
            If V >= 8 Then
                V = 0
                H += 1
            End If
        Next
    End Sub

    Private Sub rb_MasterZone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rad As RadioButton = CType(sender, RadioButton)

        ' CheckedChanged fires for both the button losing selection and the one gaining it; only
        ' the newly checked one acts.
        If rad.Checked = False Then Exit Sub

        gb_MZ_ControlledZone.Enabled = True

        Dim thisname As String = rad.Name
        Dim CurrentProc As Short = DorlaTo.CurrentSystem
        Dim CurrentZone As Short = CShort(rad.Text)
        CurrentMasterZone = CurrentZone

        ' Stops the checkbox handler from writing this row back and re-running the change check
        ' while the boxes are being filled.
        bolDontUpdate = True

        'Update the boxes to reflect the zones mastered against it
        Dim ctl As Control
        Dim chk As CheckBox
        Dim ChkVal As Short
        For Each ctl In gb_MZ_ControlledZone.Controls
            If TypeOf ctl Is CheckBox Then 'Zone Mastering
                chk = ctl
                ' The checkbox text is its zone number 1 to 16, used directly as the third table
                ' index.
                ChkVal = CShort(chk.Text)
                chk.Checked = DorlaTo.ZoneMasteringPatch(CurrentProc, CurrentZone, ChkVal)
            End If
        Next

        bolDontUpdate = False
    End Sub

    Private Sub Add_ControlledZone_CheckBoxes()
        'Add in the Controlled Zone checkboxes
        Dim V As Short = 0
        Dim H As Short = 0
        For i As Short = 1 To 16
            Dim chk As New CheckBox
            chk.Text = CStr(i)
            chk.AutoSize = True
            Dim pt As New Point
            pt.X = 20 + (H * 50)
            pt.Y = 20 + (V * 20)
            chk.Location = pt
            chk.Name = "chk_ControlledZone_" & CStr(i)
            gb_MZ_ControlledZone.Controls.Add(chk)

            'Add a handler
            AddHandler chk.CheckedChanged, AddressOf chk_ControlledZone_CheckedChanged

            V += 1
            If V >= 8 Then
                V = 0
                H += 1
            End If
        Next
    End Sub

    Private Sub chk_ControlledZone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If bolDontUpdate = True Then Exit Sub

        Dim ctl As Control
        Dim chk As CheckBox
        Dim ChkVal As Short
        Dim CurrentProc As Short = DorlaTo.CurrentSystem
        ' The whole row is rewritten from all sixteen boxes, not only the one that changed.
        For Each ctl In gb_MZ_ControlledZone.Controls
            If TypeOf ctl Is CheckBox Then 'Zone Mastering
                chk = ctl
                ChkVal = CShort(chk.Text)
                DorlaTo.ZoneMasteringPatch(CurrentProc, CurrentMasterZone, ChkVal) = chk.Checked
            End If
        Next

        'Check if different to the backup, if so show save box
        Dim bolSame As Boolean = True
        ' Scans the full table for the current system and stops at the first difference, so
        ' putting a box back to its saved value hides the save button again.
        For X As Short = 1 To 16
            For Y As Short = 1 To 16
                If DorlaTo.ZoneMasteringPatch(CurrentProc, X, Y) <> DorlaTo.Backup_ZoneMasteringPatch(CurrentProc, X, Y) Then bolSame = False
                If bolSame = False Then Exit For
            Next
            If bolSame = False Then Exit For
        Next

        If bolSame = False Then
            cmd_ZM_SaveAndExit.Visible = True
        Else
            cmd_ZM_SaveAndExit.Visible = False
        End If
    End Sub

    Private Sub cmd_ZM_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ZM_Exit.Click
        Me.Close()
    End Sub

    Private Sub cmd_ZM_SaveAndExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ZM_SaveAndExit.Click
        ProcessorVersionSelect.Write_ZoneMastering(DorlaTo.CurrentSystem, False)
        cmd_ZM_SaveAndExit.Visible = False
        ' Resets the baseline so later comparisons are made against what was just written; the
        ' length given copies the whole array.
        Array.Copy(DorlaTo.ZoneMasteringPatch, DorlaTo.Backup_ZoneMasteringPatch, DorlaTo.ZoneMasteringPatch.Length)
        Me.Close()
    End Sub


    Private Sub ZoneMaster_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The visible save button means the table differs from the backup.
        If cmd_ZM_SaveAndExit.Visible = True Then
            Dim strHeader As String = "Example Lighting Co."
            If MessageBox.Show("Changes have been made, would you like to save them?", strHeader, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ProcessorVersionSelect.Write_ZoneMastering(DorlaTo.CurrentSystem, False)
            End If
            cmd_ZM_SaveAndExit.Visible = False
            ' The backup is overwritten even when the user answers No, so declined edits stay in
            ' ZoneMasteringPatch as the new baseline.
            Array.Copy(DorlaTo.ZoneMasteringPatch, DorlaTo.Backup_ZoneMasteringPatch, DorlaTo.ZoneMasteringPatch.Length)
        End If
    End Sub
End Class
