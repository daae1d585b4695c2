''' <summary>
''' Builds the relay panel's controls at run time and keeps them in step with the form's per-system
''' relay arrays. IntialRelayScreenSetup has to run before the panel is used, because every handler
''' here finds its controls by looping over the group boxes it fills. Checking a switch loads that
''' switch's stored patch and function into the patch buttons and the function combo while
''' bolDontUpdate is set. Choosing a patch or a function stores it in RelaySwitchPatch or
''' RelaySwitchFunctions for the checked switch, flags the system for a processor update and shows
''' the update button. A zone (1 to 16) and an address (1 to 4) select switch (zone − 1) × 4 +
''' address, covering 1 to 64.
''' </summary>
Module Relay_Code

#Region "*Relay Code*"
#Region "Control Setup and Code *Relay*"
    'Relay_Setup
    Public Sub IntialRelayScreenSetup()
        ' The switch-select group is built first because the patch group is placed to its right
        ' using the width computed there.
        AddRadioButtons_RelaySwitchSelect()
        AddRadioButtons_RelayPatchSelect()
        Add_SwitchAddressControls()
    End Sub

    ''' <summary>
    ''' Lays out 64 switch buttons in columns of ten, 40 px apart across and 20 px apart down;
    ''' switch 1 sits at (11, 25), switch 10 at (11, 205) and switch 11 starts the next column at
    ''' (51, 25).
    ''' </summary>
    Private Sub AddRadioButtons_RelaySwitchSelect()
        Dim MaxX As Short = 0
        Dim MaxY As Short = 1
        Dim MaxHt As Short = 0
        Dim MaxWidth As Short = 0
        Dim ThisHt As Short
        For intX As Short = 1 To 64
            Dim thing As New System.Windows.Forms.RadioButton
            thing.Name = "rb_RelaySwitch_" & intX.ToString
            thing.Text = intX.ToString
            thing.Location = New System.Drawing.Point((MaxX * 40) + 11, (MaxY * 20) + 5)
            thing.AutoSize = True
            ' Where AutoSize is not honoured (Mono) the default width would cover the next columns.
            thing.Size = New System.Drawing.Size(40, 20)
            ' Every switch button shares rb_Rly_RelaySwitch, which reads the switch number back
            ' from the button text.
            AddHandler thing.CheckedChanged, AddressOf rb_Rly_RelaySwitch
            DorlaTo.gb_Rly_RelaySwitchSelect.Controls.Add(thing)
            MaxY += 1
            ' After the tenth row the next button goes to the top of a new column, so 64 buttons
            ' fill six columns and put four in a seventh.
            If MaxY > 10 Then
                MaxY = 1
                MaxX += 1
            End If

            ' The lowest bottom edge and the furthest right edge seen so far decide the group box
            ' size set after the loop.
            ThisHt = thing.Location.Y + thing.Size.Height
            If ThisHt > MaxHt Then MaxHt = ThisHt

            ThisHt = thing.Location.X + thing.Size.Width
            If ThisHt > MaxWidth Then MaxWidth = ThisHt

        Next
        DorlaTo.gb_Rly_RelaySwitchSelect.Size = New System.Drawing.Point(MaxWidth + 5, MaxHt + 5)
    End Sub

    ''' <summary>
    ''' Same grid as the switch buttons, but 24 numbered patch buttons, which fill two columns and
    ''' put four in a third.
    ''' </summary>
    Private Sub AddRadioButtons_RelayPatchSelect()
        Dim MaxX As Short = 0
        Dim MaxY As Short = 1
        Dim MaxHt As Short = 0
        Dim MaxWidth As Short = 0
        Dim ThisHt As Short
        For intX As Short = 1 To 24
            Dim thing As New System.Windows.Forms.RadioButton
            thing.Name = "rb_RelayPatch_" & intX.ToString
            thing.Text = intX.ToString
            thing.Location = New System.Drawing.Point((MaxX * 40) + 11, (MaxY * 20) + 5)
            thing.AutoSize = True
            thing.Size = New System.Drawing.Size(40, 20)
            AddHandler thing.CheckedChanged, AddressOf rb_Rly_RelayPatch
            DorlaTo.gb_Rly_RelayPatch.Controls.Add(thing)
            MaxY += 1
            If MaxY > 10 Then
                MaxY = 1
                MaxX += 1
            End If

            ThisHt = thing.Location.Y + thing.Size.Height
            If ThisHt > MaxHt Then MaxHt = ThisHt

            ThisHt = thing.Location.X + thing.Size.Width
            If ThisHt > MaxWidth Then MaxWidth = ThisHt

        Next
        ' After button 24 the grid position is row 5 of the third column, so None lands at (91,
        ' 105). It has no fixed size, so its AutoSize width decides the right edge.
        Dim thisthing As New System.Windows.Forms.RadioButton
        thisthing.Name = "rb_RelayPatch_None"
        thisthing.Text = "None"
        thisthing.Location = New System.Drawing.Point((MaxX * 40) + 11, (MaxY * 20) + 5)
        thisthing.AutoSize = True
        AddHandler thisthing.CheckedChanged, AddressOf rb_Rly_RelayPatch
        DorlaTo.gb_Rly_RelayPatch.Controls.Add(thisthing)

        ThisHt = thisthing.Location.Y + thisthing.Size.Height
        If ThisHt > MaxHt Then MaxHt = ThisHt

        ThisHt = thisthing.Location.X + thisthing.Size.Width
        If ThisHt > MaxWidth Then MaxWidth = ThisHt

        DorlaTo.gb_Rly_RelayPatch.Size = New System.Drawing.Point(MaxWidth + 5, MaxHt + 5)
        ' The patch group is aligned with the top of the switch group and placed 10 px to the
        ' right of its right edge.
        Dim StartPt As New System.Drawing.Point(DorlaTo.gb_Rly_RelaySwitchSelect.Location)
        StartPt.X += DorlaTo.gb_Rly_RelaySwitchSelect.Size.Width + 10
        DorlaTo.gb_Rly_RelayPatch.Location = StartPt
    End Sub
    ''' <summary>
    ''' Adds the zone spin box, its label and four address buttons, all handled by
    ''' Rly_SwitchAddress.
    ''' </summary>
    Private Sub Add_SwitchAddressControls()
        Dim thing As New NumericUpDown
        thing.Name = "nud_RlySwitchAddress_Zone"
        thing.AutoSize = False
        thing.Size = New System.Drawing.Point(50, 20)
        thing.Value = 0
        ' Minimum is set after Value, and raising Minimum above the current Value lifts Value to
        ' 1.
        thing.Minimum = 1
        thing.Maximum = 16
        thing.Location = New System.Drawing.Point(25, 30)
        AddHandler thing.ValueChanged, AddressOf Rly_SwitchAddress
        DorlaTo.gb_Rly_SwitchAddress.Controls.Add(thing)

        Dim lbl As New Windows.Forms.Label
        lbl.Name = "lbl_Rly_SwitchAddress"
        lbl.AutoSize = True
        lbl.Text = "Zone Number"
        lbl.Location = New System.Drawing.Point(82, 35)
        DorlaTo.gb_Rly_SwitchAddress.Controls.Add(lbl)

        For intX As Short = 1 To 4
            Dim addr_rb As New RadioButton
            addr_rb.Name = "rb_Rly_SwitchAddress_" & intX.ToString
            addr_rb.Text = intX.ToString
            addr_rb.AutoSize = True
            addr_rb.Size = New System.Drawing.Size(38, 20)
            ' Buttons 1 to 4 are placed at x = 7, 45, 83 and 121.
            addr_rb.Location = New System.Drawing.Point((intX * 38) - 31, 60)
            addr_rb.Checked = False
            AddHandler addr_rb.CheckedChanged, AddressOf Rly_SwitchAddress
            DorlaTo.gb_Rly_SwitchAddress.Controls.Add(addr_rb)
        Next
    End Sub
#End Region

#Region "relay - Relay Section Radio Button Changes"
    ''' <summary>
    ''' Runs when a switch is checked: it checks the patch button for that switch's stored patch and
    ''' selects its stored function in the combo.
    ''' </summary>
    Private Sub rb_Rly_RelaySwitch(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim thing As RadioButton = sender
        Dim Relay As Short = CInt(thing.Text.ToString)
        Dim RelayFunction As Short
        Dim tmp As System.Windows.Forms.Control
        If thing.Checked = False Then Exit Sub
        ' While this flag is set, rb_Rly_RelayPatch and the combo handler return at once, so the
        ' check and selection changes below are not saved back.
        DorlaTo.bolDontUpdate = True
        RelayFunction = DorlaTo.RelaySwitchPatch(DorlaTo.CurrentSystem, Relay)

        Dim othing As RadioButton
        For Each tmp In DorlaTo.gb_Rly_RelayPatch.Controls
            If TypeOf tmp Is System.Windows.Forms.RadioButton Then
                othing = tmp
                If othing.Text = "None" Then
                    ' The None button stands for patch 0.
                    If RelayFunction = 0 Then
                        othing.Checked = True
                    Else
                        othing.Checked = False
                    End If
                Else
                    ' Numbered buttons are compared by value, so a stored patch of 7 checks button
                    ' "7" and unchecks the others.
                    If CDbl(othing.Text) = RelayFunction Then
                        othing.Checked = True
                    Else
                        othing.Checked = False
                    End If
                End If
            End If
        Next

        'Set switch Function
        DorlaTo.combox_Rly_SwitchFunction.SelectedIndex = DorlaTo.RelaySwitchFunctions(DorlaTo.CurrentSystem, Relay)

        ' Cleared only after both the patch and the function are loaded, so later user changes are
        ' saved again.
        DorlaTo.bolDontUpdate = False
    End Sub
    ''' <summary>
    ''' Checks the switch button whose number matches, which fires rb_Rly_RelaySwitch and loads that
    ''' switch. A number with no matching button, or a button that is already checked, changes
    ''' nothing.
    ''' </summary>
    Public Sub Rly_Set_RelaySwitch(ByVal intRelaySwitch As Short)
        For Each thing As Control In DorlaTo.gb_Rly_RelaySwitchSelect.Controls
            If TypeOf thing Is Windows.Forms.RadioButton Then
                Dim rb_thing As RadioButton = thing
                Dim int_Thing As Short = CInt(rb_thing.Text)
                If int_Thing = intRelaySwitch Then
                    rb_thing.Checked = True
                    Exit Sub
                End If
            End If
        Next
    End Sub
    Private Sub rb_Rly_RelayPatch(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim thing As RadioButton = sender
        Dim RelayFunction As Short
        Try
            ' None cannot be converted to a number, so it stores patch 0, the value
            ' rb_Rly_RelaySwitch shows as None.
            RelayFunction = CInt(thing.Text.ToString)
        Catch ex As Exception
            RelayFunction = 0
        End Try
        If thing.Checked = False Then Exit Sub
        If DorlaTo.bolDontUpdate = True Then Exit Sub

        ' Stays 0 if no switch button is checked.
        Dim Relay As Short = 0

        For Each tmp As Control In DorlaTo.gb_Rly_RelaySwitchSelect.Controls
            If TypeOf tmp Is System.Windows.Forms.RadioButton Then
                Dim tmp_thing As RadioButton = tmp
                If tmp_thing.Checked Then
                    Relay = CInt(tmp_thing.Text)
                    Exit For
                End If
            End If
        Next
        ' Stores the patch for the checked switch, marks the current system's relay switches for
        ' an update and shows the update button.
        DorlaTo.RelaySwitchPatch(DorlaTo.CurrentSystem, Relay) = RelayFunction
        DorlaTo.bolUpdate_RelaySwitch(DorlaTo.CurrentSystem) = True
        DorlaTo.cmdUpdateProcessor.Visible = True
    End Sub

    Private Sub Rly_SwitchAddress(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A zone change keeps the checked address, so zone 3 with address 2 selects switch (3 − 1)
        ' × 4 + 2 = 10; with no address checked the address counts as 0.
        If sender.name = "nud_RlySwitchAddress_Zone" Then
            Dim thing As NumericUpDown = sender
            'GetAddress
            Dim SwitchAddress As Short = Rly_Get_RlySwitchAddress()
            Dim RlySwitch As Short = CShort((thing.Value - 1) * 4 + SwitchAddress)
            Rly_Set_RelaySwitch(RlySwitch)
        End If
        If sender.name.contains("rb_") Then
            Dim thing As Windows.Forms.RadioButton = sender
            ' The last character of the name is the address, so rb_Rly_SwitchAddress_3 in zone 2
            ' selects switch 7.
            Dim Temp As String = thing.Name.Substring(thing.Name.Length - 1)
            Dim SwitchAddress As Short = CShort(Temp)
            Dim RlySwitch As Short = CInt(((Rly_Get_Zone() - 1) * 4) + SwitchAddress)
            Rly_Set_RelaySwitch(RlySwitch)
        End If
    End Sub

    ''' <summary>
    ''' Returns the text of the first checked address button, or 0 when none is checked.
    ''' </summary>
    Public Function Rly_Get_RlySwitchAddress() As Short
        Dim retVal As Short = 0
        For Each thing As Control In DorlaTo.gb_Rly_SwitchAddress.Controls
            If TypeOf thing Is RadioButton Then
                Dim rbthing As RadioButton = thing
                If rbthing.Checked = True Then
                    retVal = CInt(rbthing.Text)
                    Exit For
                End If
            End If
        Next
        Return retVal
    End Function
    ''' <summary>
    ''' Returns the value of the first NumericUpDown in the group, which is the zone spin box.
    ''' </summary>
    Public Function Rly_Get_Zone() As Short
        For Each thing As Control In DorlaTo.gb_Rly_SwitchAddress.Controls
            If TypeOf thing Is NumericUpDown Then
                Dim nud_Thing As NumericUpDown = thing
                Return CShort(nud_Thing.Value)
            End If
        Next
    End Function
    Public Sub Rly_FunctionChange()
        Dim ThisRelaySwitch As Short = 0
        ' The function is stored against the switch checked, as rb_Rly_RelayPatch stores the
        ' patch; a switch clicked directly need not match the zone/address shown.
        For Each tmp As Control In DorlaTo.gb_Rly_RelaySwitchSelect.Controls
            If TypeOf tmp Is RadioButton AndAlso CType(tmp, RadioButton).Checked Then ThisRelaySwitch = CInt(tmp.Text)
        Next
        Dim ThisRelayFunct As Short = 0
        With DorlaTo
            ' The combo's SelectedIndex is stored as the function code as it stands.
            ThisRelayFunct = .combox_Rly_SwitchFunction.SelectedIndex
            .RelaySwitchFunctions(.CurrentSystem, ThisRelaySwitch) = ThisRelayFunct
        End With
        ' The same update flag and button as a patch change, so both kinds of edit go through one
        ' processor update.
        DorlaTo.bolUpdate_RelaySwitch(DorlaTo.CurrentSystem) = True
        DorlaTo.cmdUpdateProcessor.Visible = True
    End Sub
    ''' <summary>
    ''' Setting zone 1 and checking address "1" fires Rly_SwitchAddress, which selects switch 1 and
    ''' loads its settings; when both were set already, switch 1 is checked and loaded directly.
    ''' </summary>
    Public Sub Rly_ResetSettings()
        With DorlaTo
            ' Runs before any switch is loaded below, so the load reads whatever this leaves in
            ' the relay arrays.
            Call ProcessorVersionSelect.Get_BasicConfig(.CurrentSystem)
            For Each thing As Control In .gb_Rly_SwitchAddress.Controls
                If TypeOf thing Is NumericUpDown Then
                    Dim nudthing As NumericUpDown = thing
                    ' Setting 1 fires Rly_SwitchAddress only when the zone was different, and
                    ' checking address "1" fires it only when that button was unchecked.
                    nudthing.Value = 1
                End If
                If TypeOf thing Is RadioButton Then
                    Dim rbthing As RadioButton = thing
                    If rbthing.Text = "1" Then rbthing.Checked = True

                End If
            Next
            ' With zone 1 and address 1 already set no change event fires, so switch 1 is loaded here.
            Dim rb_Switch1 As RadioButton = .gb_Rly_RelaySwitchSelect.Controls("rb_RelaySwitch_1")
            rb_Switch1.Checked = True
            ' Called directly with the button as sender, because the handler reads its Text and
            ' Checked state.
            rb_Rly_RelaySwitch(rb_Switch1, EventArgs.Empty)
        End With
    End Sub
#End Region
#End Region

End Module
