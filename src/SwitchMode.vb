''' <summary>
''' Manages a grid of 96 check boxes for a dim/switch mode setting per control channel.
''' AddCheckBox_SwitchMode builds the boxes once, each named with its channel number as a suffix.
''' SwitchMode_ShowHide_ChkBox records the system and zone in module fields and syncs the boxes from
''' SwitchModePatch. The chk_SwitchMode handler writes edits back to SwitchModePatch using those
''' same fields. Until SwitchMode_ShowHide_ChkBox is first called, edits go to system 0, zone 1.
''' </summary>
Module SwitchMode

    ''' <summary>
    ''' Shared between the sync routine and the handler, so edits land on the zone last shown.
    ''' </summary>
    Private intZoneNumber As Short = 1
    Private intSystemNumber As Short = 0

    Public Sub AddCheckBox_SwitchMode()


        With DorlaTo

            Dim intCount As Short = 1
            Dim intCountVert As Short = 1
            Dim intCountHor As Short = 0
            Dim objChkBox As CheckBox

            ' Fifteen boxes per column, with columns 50 pixels apart. Box 1 sits at (15, 20), and
            ' box 16 starts the second column at (65, 20). The 96 boxes fill six columns and six
            ' rows of a seventh.
            For intCount = 1 To 96

                objChkBox = New CheckBox
                objChkBox.Name = "chk_SwitchMode_" & intCount.ToString
                objChkBox.Text = intCount.ToString
                objChkBox.Location = New Point(intCountHor * 50 + 15, intCountVert * 20)
                objChkBox.AutoSize = False
                objChkBox.Size = New Point(40, 25)

                AddHandler objChkBox.CheckedChanged, AddressOf chk_SwitchMode

                .gb_SI_Dim_Switch.Controls.Add(objChkBox)

                intCountVert = intCountVert + 1

                If intCountVert > 15 Then
                    intCountVert = 1
                    intCountHor = intCountHor + 1
                End If

            Next

        End With

    End Sub

    Private Sub chk_SwitchMode(ByVal sender As System.Object, ByVal e As System.EventArgs)

        With DorlaTo

            If .bolDontUpdate = True Then

                'Do nothing

            Else

                Dim intChannelNumber As Short
                Dim strSender As String
                Dim strGet As String
                Dim objChkBox As CheckBox
                Dim intZone As Short

                objChkBox = sender
                strSender = objChkBox.Name
                ' Skips the 15-character "chk_SwitchMode_" prefix, leaving the 1-based box number.
                strGet = strSender.Substring(15)
                intChannelNumber = Convert.ToInt16(strGet)

                intZone = intZoneNumber

                ' The box number is an offset from the zone's first channel. With a first channel
                ' of 10, box 3 updates patch entry 13.
                intChannelNumber = .FirstChannelNumberOfZone(intSystemNumber, intZoneNumber) + intChannelNumber

                If objChkBox.Checked = True Then
                    .SwitchModePatch(intSystemNumber, intChannelNumber) = True
                Else
                    .SwitchModePatch(intSystemNumber, intChannelNumber) = False
                End If

                ' Marks basic config as changed and shows the update button, which
                ' SU_ManageSaveDiscard treats as pending changes.
                DorlaTo.bolUpdate_BasicConfig(DorlaTo.CurrentSystem) = True
                DorlaTo.cmdUpdateProcessor.Visible = True

            End If


        End With

    End Sub


    Public Sub SwitchMode_ShowHide_ChkBox(ByVal intSystem As Short, ByVal intZone As Short)

        Dim NControlChannels, intChannelNumber As Short

        With DorlaTo

            NControlChannels = .NumberOfControlChannels(intSystem, intZone)
            intZoneNumber = intZone
            intSystemNumber = intSystem

            .gb_SI_Dim_Switch.Text = "Dim/Switch Mode - Zone " & intZoneNumber

            ' The count is clamped to 1 to 96, so a zone with no channels still shows box 1.
            If NControlChannels < 1 Then NControlChannels = 1
            If NControlChannels > 96 Then NControlChannels = 96

            Dim myControl As Control
            Dim myCheckbox As CheckBox
            Dim strName, strGet1 As String
            Dim intGet As Short
            Dim bolGet_Mode As Boolean

            For Each myControl In .gb_SI_Dim_Switch.Controls

                If TypeOf myControl Is CheckBox Then        'Checks to see if its the right type of control

                    myCheckbox = myControl

                    strName = myCheckbox.Name

                    If strName.Contains("chk_SwitchMode_") = True Then

                        strGet1 = strName.Substring(15)
                        intGet = Convert.ToInt16(strGet1)

                        If intGet <= NControlChannels Then
                            myCheckbox.Visible = True
                        Else
                            myCheckbox.Visible = False
                        End If

                        ' Set around each Checked change so chk_SwitchMode ignores it. It is then
                        ' set to False rather than back to its earlier value.
                        .bolDontUpdate = True

                        If intGet <= NControlChannels Then

                            Dim intGet_Channel As Short

                            intGet_Channel = .FirstChannelNumberOfZone(intSystem, intZone)

                            ' Reads the same first-channel-plus-box index that chk_SwitchMode
                            ' writes, so display and edits stay aligned.
                            intChannelNumber = .FirstChannelNumberOfZone(intSystem, intZone) + intGet

                            bolGet_Mode = .SwitchModePatch(intSystem, intChannelNumber)
                            myCheckbox.Checked = bolGet_Mode
                        Else
                            ' Hidden boxes are unchecked so they carry no stale state from another
                            ' zone.
                            myCheckbox.Checked = False
                        End If

                        .bolDontUpdate = False

                    End If

                End If

            Next

        End With

    End Sub


End Module
