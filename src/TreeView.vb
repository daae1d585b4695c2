''' <summary>
''' Builds and refreshes the system tree of processors, zones, controls and patched outputs in the
''' main form's tree view, and turns a selected control node into the form's current system, zone
''' and control. SetupTreeView fills the system and zone levels from stored configuration.
''' SetupTreeView_System, SetupTreeView_Zone and SetupTreeView_Control then rebuild one level of a
''' single processor's subtree. Every node text starts with a tag such as "(S-05)", "(Z-03)" or
''' "(C-02)". The later routines and TV_SelectControl read that tag's two digits back at character
''' index 3 to find their way through the tree, so changing the text format breaks all of them.
''' </summary>
Module TreeView

    Public Sub SetupTreeView()
        Dim Z As Int16
        Dim CurrentProcessorNode As Int16 = 0
        Dim CurrentControlNode As Int16 = 0
        Dim RealSystemNumber As Int16 = 0
        Dim RealZoneNumber As Int16 = 0
        Dim intProcessorAddress As Int16
        Dim strTemp1 As String
        Dim strTemp2 As String
        Dim strTemp3 As String
        Dim strTemp4 As String
        Dim Curr_TreeView As System.Windows.Forms.TreeView

        ' Clearing before BeginUpdate means the whole tree is rebuilt from scratch, so any
        ' expanded or selected state is lost.
        Curr_TreeView = DorlaTo.SystemTreeView

        Curr_TreeView.Nodes.Clear()
        Curr_TreeView.BeginUpdate()

        ' ------------------------------------------------------------------------------------
        ' Read in the configuration data for each processor from harddisk to memory.

        For intProcessorAddress = 0 To 16
            ' Each of the 17 addresses, 0 to 16, is loaded, and an empty system name marks an
            ' unused address that gets no root node.
            Call ProcessorVersionSelect.Get_UserMemory(intProcessorAddress)
            strTemp1 = DorlaTo.User_SystemName(intProcessorAddress)

            If strTemp1 <> vbNullString Then

                Call ProcessorVersionSelect.Get_BasicConfig(intProcessorAddress)

                ' The address is padded to two digits, so address 5 with name "Lobby" gives
                ' "(S-05)   Lobby", and the digits sit at index 3 where the other routines parse
                ' them.
                strTemp2 = CStr(intProcessorAddress)
                If strTemp2.Length() < 2 Then strTemp2 = "0" & strTemp2

                strTemp3 = "(S-" & strTemp2 & ")   " & strTemp1
                Curr_TreeView.Nodes.Add(strTemp3)
                ' RealZoneNumber counts the zone nodes actually added under this root, because
                ' empty zones are skipped and the child index can't be taken from Z.
                RealZoneNumber = 0   ' reset control place in treeview


                ' Insert Zone Names for each system which contains controls

                For Z = 1 To 16

                    ' The zone name is read for every zone but only used when the zone has at
                    ' least one control channel.
                    strTemp3 = DorlaTo.ZoneName(intProcessorAddress, Z)

                    If DorlaTo.NumberOfControlChannels(intProcessorAddress, Z) > 0 Then

                        strTemp4 = Z
                        If strTemp4.Length < 2 Then strTemp4 = "0" & strTemp4
                        strTemp3 = "(Z-" & strTemp4 & ")   " & strTemp3
                        Curr_TreeView.Nodes(CurrentProcessorNode).Nodes.Add(strTemp3)
                        ' The "CH1" child is a placeholder, so each zone node has a child to
                        ' expand before SetupTreeView_Zone clears it and adds the real controls.
                        Curr_TreeView.Nodes(CurrentProcessorNode).Nodes(RealZoneNumber).Nodes.Add("CH1")
                        RealZoneNumber = RealZoneNumber + 1  ' move control place in treeview on by 1
                    End If
                Next Z

                ' CurrentProcessorNode only moves on when a root was added, so it stays equal to
                ' the index of the next root node despite skipped addresses.
                CurrentProcessorNode = CurrentProcessorNode + 1

            End If

        Next intProcessorAddress

        ' ------------------------------------------------------------------------------------

        Curr_TreeView.EndUpdate()
        Curr_TreeView = Nothing
    End Sub

    ''' <summary>
    ''' Rebuilds the zone nodes under the selected root node, using the same layout as
    ''' SetupTreeView, after reloading the processor's configuration and names.
    ''' </summary>
    Public Sub SetupTreeView_System(ByVal intProcessorAddress As Integer)

        Dim Z As Integer
        Dim RealZoneNumber As Integer = 0   ' reset control place in treeview
        Dim CurrentNode As Int16
        Dim strTemp As String
        Dim strTemp4 As String
        Dim TreeNodeZone As System.Windows.Forms.TreeNode
        Dim TestProcNoC As Integer

        DorlaTo.SystemTreeView.BeginUpdate()

        ' Read details from correct place in treeview
        With DorlaTo.SystemTreeView.SelectedNode
            ' The selected node must be a root node, because its Index is used as a root index and
            ' its text must carry the "(S-nn)" tag.
            CurrentNode = .Index
            ' The two digits after "(S-" are converted implicitly to a number, so "(S-05)   Lobby"
            ' gives 5, and that value, not intProcessorAddress, picks the zone names and channel
            ' counts.
            TestProcNoC = .Text.Substring(3, 2)
        End With

        TreeNodeZone = DorlaTo.SystemTreeView.Nodes(CurrentNode)

        Call ProcessorVersionSelect.Get_BasicConfig(intProcessorAddress)
        Call ProcessorVersionSelect.Get_Names_Zone(intProcessorAddress)
        Call ProcessorVersionSelect.Get_Names_Channel(intProcessorAddress)


        With TreeNodeZone

            ' Clearing the children first means the zone nodes are added again at indices 0
            ' upward, which RealZoneNumber relies on.
            TreeNodeZone.Nodes.Clear()

            ' Insert Zone Names for each system which contains controls

            For Z = 1 To 16

                strTemp = DorlaTo.ZoneName(TestProcNoC, Z)

                If DorlaTo.NumberOfControlChannels(TestProcNoC, Z) > 0 Then

                    strTemp4 = Z
                    If strTemp4.Length < 2 Then strTemp4 = "0" & strTemp4
                    strTemp = "(Z-" & strTemp4 & ")   " & strTemp

                    TreeNodeZone.Nodes.Add(strTemp)
                    TreeNodeZone.Nodes(RealZoneNumber).Nodes.Add("CH1")
                    RealZoneNumber = RealZoneNumber + 1  ' move control place in treeview on by 1

                End If

            Next Z

        End With

        TreeNodeZone = Nothing
        DorlaTo.SystemTreeView.EndUpdate()

    End Sub


    ''' <summary>
    ''' Replaces the children of each zone node of one processor with its control channel nodes, and
    ''' under each control adds an "Output n" node for every output patched to it.
    ''' </summary>
    Public Sub SetupTreeView_Zone(ByVal intProcessorAddress As Integer)

        DorlaTo.SystemTreeView.BeginUpdate()

        Dim Z, C As Integer
        Dim CurrentNode As Int16
        Dim TestProcNo As Int16
        Dim TestProcNoC As Int16
        Dim MyLogic As Integer
        Dim ControlNode As Integer
        Dim strTemp As String
        Dim strTemp4 As String
        Dim TreeNodeZone As System.Windows.Forms.TreeNode
        Dim TotalNodes As Int16

        ' Scans the root nodes in order for the one whose "(S-nn)" tag equals the address, because
        ' roots exist only for named processors and the address isn't a node index.
        TotalNodes = DorlaTo.SystemTreeView.Nodes.Count

        ' Find system number
        For CurrentNode = 1 To TotalNodes
            TreeNodeZone = DorlaTo.SystemTreeView.Nodes(CurrentNode - 1)
            TestProcNo = TreeNodeZone.Text.Substring(3, 2)
            If TestProcNo = intProcessorAddress Then Exit For
        Next

        ' When no root matches, the loop leaves CurrentNode at TotalNodes + 1, and EndUpdate is
        ' still called to balance the BeginUpdate above.
        If CurrentNode > TotalNodes Then
            DorlaTo.SystemTreeView.EndUpdate()
            Exit Sub
        End If

        CurrentNode = CurrentNode - 1
        TreeNodeZone = DorlaTo.SystemTreeView.Nodes(CurrentNode)

        Call ProcessorVersionSelect.Get_BasicConfig(intProcessorAddress)
        Call ProcessorVersionSelect.Get_Names_Zone(intProcessorAddress)
        Call ProcessorVersionSelect.Get_Names_Channel(intProcessorAddress)

        TestProcNoC = DorlaTo.NumberOfZonesInProcessor(intProcessorAddress)

        Dim strItemName As String
        ' This assumes there are at least as many zone nodes as NumberOfZonesInProcessor reports,
        ' because node Z - 1 is read for each Z.
        For Z = 1 To DorlaTo.NumberOfZonesInProcessor(intProcessorAddress)


            strItemName = ""
            strItemName = TreeNodeZone.Nodes(Z - 1).Text
            ' Takes the text from index 3 up to the first ")", so "(Z-03)   Hall" gives "03",
            ' which is then passed on as the zone.
            strItemName = strItemName.Substring(3, strItemName.IndexOf(")") - 3)

            TreeNodeZone.Nodes(Z - 1).Nodes.Clear()


            ' The zone's channel count comes from the stored configuration, not from the tree, and
            ' a count of zero leaves the zone node with no children.
            C = DorlaTo.NumberOfControlChannels(intProcessorAddress, strItemName)

            ControlNode = 0
            For CurrentControlNo = 1 To C


                ' The zone's first channel number plus the control's number within the zone gives
                ' its logical channel, so first channel 10 and control 2 give 12.
                MyLogic = DorlaTo.FirstChannelNumberOfZone(intProcessorAddress, strItemName) + CurrentControlNo
                strTemp = DorlaTo.ControlChannelName(intProcessorAddress, strItemName, CurrentControlNo)

                strTemp4 = CurrentControlNo
                If strTemp4.Length < 2 Then strTemp4 = "0" & strTemp4
                strTemp = "(C-" & strTemp4 & ")   " & strTemp

                TreeNodeZone.Nodes(Z - 1).Nodes.Add(strTemp)


                ' All 144 outputs are checked, and an output is listed under this control when its
                ' patch value equals the logical channel. Several outputs can appear under one
                ' control, or none.
                For mm = 1 To 144
                    If DorlaTo.OutputChannelPatch(intProcessorAddress, mm) = MyLogic Then TreeNodeZone.Nodes(Z - 1).Nodes(ControlNode).Nodes.Add("Output " & mm)
                Next

                ' ControlNode is the index of the control node just added, and it always equals
                ' CurrentControlNo - 1 because the zone's children were cleared first.
                ControlNode = ControlNode + 1

            Next

        Next Z

        TreeNodeZone = Nothing
        DorlaTo.SystemTreeView.EndUpdate()

    End Sub

    ''' <summary>
    ''' Finds the same processor root as SetupTreeView_Zone and walks its zones and controls in the
    ''' same way, but only clears and rebuilds the output nodes under each existing control.
    ''' </summary>
    Public Sub SetupTreeView_Control(ByVal intProcessorAddress As Integer)

        DorlaTo.SystemTreeView.BeginUpdate()

        Dim Z, C As Integer
        Dim CurrentNode As Int16
        Dim TestProcNo As Int16
        Dim MyLogic As Integer
        Dim ControlNode As Integer
        Dim strTemp As String
        Dim strTemp4 As String
        Dim TreeNodeZone As System.Windows.Forms.TreeNode
        Dim TotalNodes As Int16

        TotalNodes = DorlaTo.SystemTreeView.Nodes.Count

        ' Find system number
        For CurrentNode = 1 To TotalNodes
            TreeNodeZone = DorlaTo.SystemTreeView.Nodes(CurrentNode - 1)
            TestProcNo = TreeNodeZone.Text.Substring(3, 2)
            If TestProcNo = intProcessorAddress Then Exit For
        Next

        If CurrentNode > TotalNodes Then
            DorlaTo.SystemTreeView.EndUpdate()
            Exit Sub
        End If

        CurrentNode = CurrentNode - 1
        ' The control nodes must already exist, normally built by SetupTreeView_Zone, because they
        ' are reached by index and not created here.
        TreeNodeZone = DorlaTo.SystemTreeView.Nodes(CurrentNode)

        Call ProcessorVersionSelect.Get_BasicConfig(intProcessorAddress)
        Call ProcessorVersionSelect.Get_Names_Zone(intProcessorAddress)
        Call ProcessorVersionSelect.Get_Names_Channel(intProcessorAddress)

        Dim strItemName As String
        For Z = 1 To DorlaTo.NumberOfZonesInProcessor(intProcessorAddress)

            strItemName = TreeNodeZone.Nodes(Z - 1).Text
            strItemName = strItemName.Substring(3, strItemName.IndexOf(")") - 3)

            C = DorlaTo.NumberOfControlChannels(intProcessorAddress, strItemName)

            ControlNode = 0

            For CurrentControlNo = 1 To C

                MyLogic = DorlaTo.FirstChannelNumberOfZone(intProcessorAddress, strItemName) + CurrentControlNo
                strTemp = DorlaTo.ControlChannelName(intProcessorAddress, Z, MyLogic)

                strTemp4 = CurrentControlNo
                If strTemp4.Length < 2 Then strTemp4 = "0" & strTemp4

                ' Only the output children are replaced, so the control node texts stay as they
                ' were.
                TreeNodeZone.Nodes(Z - 1).Nodes(ControlNode).Nodes.Clear()

                For mm = 1 To 144
                    If DorlaTo.OutputChannelPatch(intProcessorAddress, mm) = MyLogic Then TreeNodeZone.Nodes(Z - 1).Nodes(ControlNode).Nodes.Add("Output " & mm)
                Next

                ControlNode = ControlNode + 1

            Next


        Next Z

        TreeNodeZone = Nothing
        DorlaTo.SystemTreeView.EndUpdate()


    End Sub

    ''' <summary>
    ''' Reads the selected node's full path, sets the form's current system, zone and control from
    ''' it, shows the zone information panel, and checks the radio button for the chosen control
    ''' channel.
    ''' </summary>
    Public Sub TV_SelectControl()


        Dim TV_Control_Address As String
        Dim lngHB, lngCB As Integer
        Dim lngSystem, lngZone, lngControl As Integer

        TV_Control_Address = DorlaTo.SystemTreeView.SelectedNode.FullPath

        Dim MyList As Array
        ' The tree view's default path separator is a backslash, so a control node gives three
        ' parts, for example "(S-05)   Lobby", "(Z-03)   Hall" and "(C-02)   Spot".
        MyList = TV_Control_Address.Split("\")


        lngSystem = 0
        lngZone = 0
        lngControl = 0
        lngHB = 0

        With DorlaTo

            ' Each part's digits at index 3 are converted implicitly, so the example path gives
            ' system 5, zone 3 and control 2. A node fewer than three levels deep has no
            ' MyList(2).
            lngSystem = MyList(0).ToString.Substring(3, 2)
            lngZone = MyList(1).ToString.Substring(3, 2)
            lngControl = MyList(2).ToString.Substring(3, 2)

            ' Convert from Sys \ Zone \ control number
            ' to a stright forward control number from 1 to 96 (+) <-- setup scenes!
            .CurrentSystem = lngSystem
            .CurrentZone = lngZone

            ' The control number within the zone is turned into a processor-wide channel number.
            ' Control 2 in a zone whose first channel is 10 gives 12.
            .CurrentControl = lngControl + .FirstChannelNumberOfZone(.CurrentSystem, .CurrentZone)

            ' Format "D2" pads to two digits, so the status label reads "S-05, Z-03".
            .ts_lb_CurrentAddress.Text = "S-" & .CurrentSystem.ToString("D2") & ", Z-" & .CurrentZone.ToString("D2")


            ' Other group boxes are hidden only when the zone info box isn't already showing, so
            ' switching between controls in the same view doesn't hide and redraw everything.
            If .gbZoneInfo.Visible = False Then
                Call ScreenUpdate.HideAllGroupBoxes()
                .gbZoneInfo.Visible = True
            End If

            .gb_ZI_ChannelPatch.BringToFront()
            .gb_ZI_ChannelPatch.Visible = True

            .lb_ZI_ZoneName.Text = "Zone Name : " & .ZoneName(lngSystem, lngZone)

            .lb_ZI_NumberOfControlChannels.Text = "Number Of Control Channels :" & .NumberOfControlChannels(lngSystem, lngZone)
            ' Spare counts the channels left across the whole processor, as the zone view does.
            For Z As Short = 1 To 16
                ' lngHB starts at 0 and adds up the channel counts of all 16 zones of the system.
                lngHB = lngHB + .NumberOfControlChannels(lngSystem, Z)
            Next
            ' Subtraction binds more tightly than &, so 96 - lngHB is worked out before it is
            ' joined to the text. Zones with 4 and 6 channels give "... Spare : 86".
            .lb_ZI_NumberOfControlChannelsSpare.Text = "Number Of Control Channels Spare : " & (16 * 6) - lngHB


            ' The flags passed to SI_SetupControlNames depend on which main tab is open, with tab
            ' 0 also using whether the channel patch box is visible.
            If .MainTabs.SelectedIndex = 0 Then
                If .gb_ZI_ChannelPatch.Visible = True Then
                    Call SystemInfo_Functions.SI_SetupControlNames(.CurrentSystem, .CurrentZone, False, True, False, True)
                Else
                    Call SystemInfo_Functions.SI_SetupControlNames(.CurrentSystem, .CurrentZone, False, False, False, True)
                End If
            Else
                Call SystemInfo_Functions.SI_SetupControlNames(.CurrentSystem, .CurrentZone, True, False, True, False)

            End If

            ' array into channels (max 6*16 = 96 available channels)
            ' Max number of control channels = 96 (or 16 * 6)


            ' Step 1
            lngCB = .CurrentControl - .FirstChannelNumberOfZone(.CurrentSystem, .CurrentZone)

            ' Step 2
            Select Case lngCB
                Case 1 : .rb_ZI_ChanName_1.Checked = True
                Case 2 : .rb_ZI_ChanName_2.Checked = True
                Case 3 : .rb_ZI_ChanName_3.Checked = True
                Case 4 : .rb_ZI_ChanName_4.Checked = True
                Case 5 : .rb_ZI_ChanName_5.Checked = True
                Case 6 : .rb_ZI_ChanName_6.Checked = True
                Case 7 : .rb_ZI_ChanName_7.Checked = True
                Case 8 : .rb_ZI_ChanName_8.Checked = True
                Case 9 : .rb_ZI_ChanName_9.Checked = True
                Case 10 : .rb_ZI_ChanName_10.Checked = True
                Case 11 : .rb_ZI_ChanName_11.Checked = True
                Case 12 : .rb_ZI_ChanName_12.Checked = True
                Case 13 : .rb_ZI_ChanName_13.Checked = True
                Case 14 : .rb_ZI_ChanName_14.Checked = True
                Case 15 : .rb_ZI_ChanName_15.Checked = True
                Case 16 : .rb_ZI_ChanName_16.Checked = True
                Case 17 : .rb_ZI_ChanName_17.Checked = True
                Case 18 : .rb_ZI_ChanName_18.Checked = True
                Case 19 : .rb_ZI_ChanName_19.Checked = True
                Case 20 : .rb_ZI_ChanName_20.Checked = True
                Case 21 : .rb_ZI_ChanName_21.Checked = True
                Case 22 : .rb_ZI_ChanName_22.Checked = True
                Case 23 : .rb_ZI_ChanName_23.Checked = True
                Case 24 : .rb_ZI_ChanName_24.Checked = True
                Case 25 : .rb_ZI_ChanName_25.Checked = True
                Case 26 : .rb_ZI_ChanName_26.Checked = True
                Case 27 : .rb_ZI_ChanName_27.Checked = True
                Case 28 : .rb_ZI_ChanName_28.Checked = True
                Case 29 : .rb_ZI_ChanName_29.Checked = True
                Case 30 : .rb_ZI_ChanName_30.Checked = True
                Case 31 : .rb_ZI_ChanName_31.Checked = True
                Case 32 : .rb_ZI_ChanName_32.Checked = True
                Case 33 : .rb_ZI_ChanName_33.Checked = True
                Case 34 : .rb_ZI_ChanName_34.Checked = True
                Case 35 : .rb_ZI_ChanName_35.Checked = True
                Case 36 : .rb_ZI_ChanName_36.Checked = True
                Case 37 : .rb_ZI_ChanName_37.Checked = True
                Case 38 : .rb_ZI_ChanName_38.Checked = True
                Case 39 : .rb_ZI_ChanName_39.Checked = True
                Case 40 : .rb_ZI_ChanName_40.Checked = True
                Case 41 : .rb_ZI_ChanName_41.Checked = True
                Case 42 : .rb_ZI_ChanName_42.Checked = True
                Case 43 : .rb_ZI_ChanName_43.Checked = True
                Case 44 : .rb_ZI_ChanName_44.Checked = True
                Case 45 : .rb_ZI_ChanName_45.Checked = True
                Case 46 : .rb_ZI_ChanName_46.Checked = True
                Case 47 : .rb_ZI_ChanName_47.Checked = True
                Case 48 : .rb_ZI_ChanName_48.Checked = True
                Case 49 : .rb_ZI_ChanName_49.Checked = True
                Case 50 : .rb_ZI_ChanName_50.Checked = True
                Case 51 : .rb_ZI_ChanName_51.Checked = True
                Case 52 : .rb_ZI_ChanName_52.Checked = True
                Case 53 : .rb_ZI_ChanName_53.Checked = True
                Case 54 : .rb_ZI_ChanName_54.Checked = True
                Case 55 : .rb_ZI_ChanName_55.Checked = True
                Case 56 : .rb_ZI_ChanName_56.Checked = True
                Case 57 : .rb_ZI_ChanName_57.Checked = True
                Case 58 : .rb_ZI_ChanName_58.Checked = True
                Case 59 : .rb_ZI_ChanName_59.Checked = True
                Case 60 : .rb_ZI_ChanName_60.Checked = True
                Case 61 : .rb_ZI_ChanName_61.Checked = True
                Case 62 : .rb_ZI_ChanName_62.Checked = True
                Case 63 : .rb_ZI_ChanName_63.Checked = True
                Case 64 : .rb_ZI_ChanName_64.Checked = True
                Case 65 : .rb_ZI_ChanName_65.Checked = True
                Case 66 : .rb_ZI_ChanName_66.Checked = True
                Case 67 : .rb_ZI_ChanName_67.Checked = True
                Case 68 : .rb_ZI_ChanName_68.Checked = True
                Case 69 : .rb_ZI_ChanName_69.Checked = True
                Case 70 : .rb_ZI_ChanName_70.Checked = True
                Case 71 : .rb_ZI_ChanName_71.Checked = True
                Case 72 : .rb_ZI_ChanName_72.Checked = True
                Case 73 : .rb_ZI_ChanName_73.Checked = True
                Case 74 : .rb_ZI_ChanName_74.Checked = True
                Case 75 : .rb_ZI_ChanName_75.Checked = True
                Case 76 : .rb_ZI_ChanName_76.Checked = True
                Case 77 : .rb_ZI_ChanName_77.Checked = True
                Case 78 : .rb_ZI_ChanName_78.Checked = True
                Case 79 : .rb_ZI_ChanName_79.Checked = True
                Case 80 : .rb_ZI_ChanName_80.Checked = True
                Case 81 : .rb_ZI_ChanName_81.Checked = True
                Case 82 : .rb_ZI_ChanName_82.Checked = True
                Case 83 : .rb_ZI_ChanName_83.Checked = True
                Case 84 : .rb_ZI_ChanName_84.Checked = True
                Case 85 : .rb_ZI_ChanName_85.Checked = True
                Case 86 : .rb_ZI_ChanName_86.Checked = True
                Case 87 : .rb_ZI_ChanName_87.Checked = True
                Case 88 : .rb_ZI_ChanName_88.Checked = True
                Case 89 : .rb_ZI_ChanName_89.Checked = True
                Case 90 : .rb_ZI_ChanName_90.Checked = True
                Case 91 : .rb_ZI_ChanName_91.Checked = True
                Case 92 : .rb_ZI_ChanName_92.Checked = True
                Case 93 : .rb_ZI_ChanName_93.Checked = True
                Case 94 : .rb_ZI_ChanName_94.Checked = True
                Case 95 : .rb_ZI_ChanName_95.Checked = True
                Case 96 : .rb_ZI_ChanName_96.Checked = True

            End Select

        End With

    End Sub




End Module
