''' <summary>Save the current processor to a file and load a system from a file.</summary>
Public Class FileTests

    ''' <summary>Answers Mono's file dialog: types the file name and clicks Save or Open.</summary>
    Private Shared Function Choose(ByVal path As String) As Action(Of Form)
        ' Returns a handler for UI.Answer rather than acting at once. It writes the path into the
        ' one editable ComboBox (DropDown style), not into a text box, then clicks whichever of
        ' Save or Open the dialog carries, so one handler serves both the save and the load
        ' dialogs. First throws if either control is missing, which fails the test.
        Return Sub(d)
                   UI.AllControls(d).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   UI.AllControls(d).OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    Private Shared Function TempFile() As String
        ' A GUID in "N" format is 32 hex digits without dashes, so each call names a file that no
        ' other test or run writes to.
        Return IO.Path.Combine(IO.Path.GetTempPath(), "dorlato-" & Guid.NewGuid().ToString("N") & ".hex")
    End Function

    ''' <summary>Works offline on system 1, applies the edits, and saves it through the File menu.</summary>
    Private Shared Function SaveOffline(ByVal edit As Action(Of DorlaTo)) As String
        ' The path is fixed before the window exists so that the same name goes to the save dialog
        ' and back to the caller.
        Dim path = TempFile()
        Dim f = UI.Start()
        ' Working offline builds a system in the tree without a connected processor. Callers index
        ' this system as 1 in the window's arrays, while a file loaded into a fresh window lands
        ' at index 0, as the round-trip test compares.
        f.cmdOffline.PerformClick()
        f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
        ' Zone 1 open on the Light Levels tab, where its scenes and levels are read and edited.
        f.MainTabs.SelectedTab = f.tab_LightLevels
        ' Nodes(0).Nodes(0) is the first zone under the first system; it is selected only after
        ' the tab is set.
        f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0).Nodes(0)
        ' Edits run with the zone open and before the save, so what they write into the window's
        ' arrays is what the file holds. Sub(f) Exit Sub saves the untouched defaults.
        edit(f)
        ' The answer is queued before the click because the save dialog is shown during
        ' PerformClick.
        UI.Answer(Choose(path))
        f.SaveCurrentProcessorToFileToolStripMenuItem.PerformClick()
        ' Only the path comes back. A caller that needs the edited window keeps it from inside its
        ' edit action, as the round-trip test does with saved.
        Return path
    End Function

    ''' <summary>Loads the file through the File menu in a fresh main window.</summary>
    Private Shared Function LoadFresh(ByVal path As String, ByVal ParamArray answers() As Object) As DorlaTo
        ' Dropping the default instance makes UI.Start create a new DorlaTo, so what the load
        ' shows cannot come from the saving window.
        My.Forms.DorlaTo = Nothing
        Dim f = UI.Start()
        ' The file dialog opens first, so Choose is queued before the extra answers. Those answer
        ' message boxes shown after it, such as the "OK" for the unreadable-file message.
        UI.Answer(Choose(path))
        UI.Answer(answers)
        f.LoadFromFileToolStripMenuItem.PerformClick()
        Return f
    End Function

    ''' <summary>The part of a settings array that belongs to one processor address.</summary>
    Private Shared Function Row(ByVal values As Array, ByVal address As Integer) As Object()
        ' Length divided by the first dimension gives the element count per first index. For an
        ' array sized 3 by 5 by 10, 150 \ 3 = 50.
        Dim n = values.Length \ values.GetLength(0)
        ' Cast(Of Object) walks a multi-dimensional array in row-major order, so the first index
        ' varies slowest. With n = 50, address 1 takes elements 50 to 99.
        Return values.Cast(Of Object).Skip(address * n).Take(n).ToArray()
    End Function

    <Fact>
    Public Sub SaveWritesTheCurrentProcessorAsIntelHexLines()
        UI.Run(Sub()
                   ' Saves an unedited system. Each record must begin with ":" and pass
                   ' IntelHex.ReadHexLine; the line itself is the assertion message, so a failing
                   ' record is named.
                   Dim lines = IO.File.ReadAllLines(SaveOffline(Sub(f) Exit Sub))
                   Assert.All(lines, Sub(l) Assert.True(l.StartsWith(":") AndAlso IntelHex.ReadHexLine(l, 2, True), l))
                   ' Basic config, zone, scene and channel names, levels, fades, links and user memory.
                   Dim starts = lines.Select(Function(l) l.Substring(3, 4)).ToList()
                   ' Assert.Subset takes the expected subset first, so every record's start
                   ' address must be one of these nine, though not all nine have to appear.
                   Assert.Subset(starts.ToHashSet(), New HashSet(Of String)({"0000", "029A", "0399", "1659", "2000", "2780", "29E0", "3C10", "3CFF"}))
                   ' Characters from 9 up to the last two are each record's data field, after the
                   ' record type and before the checksum. Joining all of them lets the name's
                   ' bytes match even across two records.
                   Assert.Contains("53797374656D203031", String.Concat(lines.Select(Function(l) l.Substring(9, l.Length - 11)))) ' "System 01"
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadShowsTheFilesProcessorInTheTree()
        UI.Run(Sub()
                   Dim path = SaveOffline(Sub(f)
                                              f.ZoneName(1, 1) = "Hall"
                                              f.SceneName(1, 1, 2) = "Dinner"
                                              ' The arrays are indexed as processor, zone,
                                              ' channel, scene. This sets channel 3 of scene 1 to
                                              ' 128, which slider 3 must show after the load.
                                              f.LightLevels(1, 1, 3, 1) = 128
                                          End Sub)
                   ' Time cue 1 as a processor's file holds it: active, zone 1, 12:30, scene 3.
                   IO.File.AppendAllText(path, ":094001000101000000000C1E0387" & vbCr)
                   ' A fresh window has no offline memory, so all it shows comes from the file.
                   Dim f2 = LoadFresh(path)
                   ' Single fails unless the tree has exactly one system, so the file's processor
                   ' replaces the tree instead of joining another.
                   Dim system = f2.SystemTreeView.Nodes.Cast(Of TreeNode).Single()
                   ' The name is the file's user memory, which Update_All marks as read.
                   Assert.Equal("(S-00)   System 01", system.Text)
                   ' Exactly one zone must be listed, and it carries the edited name.
                   Assert.Equal({"(Z-01)   Hall"}, system.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                   f2.MainTabs.SelectedTab = f2.tab_LightLevels
                   f2.SystemTreeView.SelectedNode = system.Nodes(0)
                   ' Opening the zone shows scene 2's edited name on its button and scene 1's
                   ' level for channel 3.
                   Assert.Equal("Dinner", f2.cmd_LL_Scene_02.Text)
                   Assert.Equal(128, f2.SliderLevels(3))
                   f2.MainTabs.SelectedTab = f2.tab_TimeClock
                   ' After the load, the appended record is cue 1 of the processor at index 0. The
                   ' zone flag takes a third index.
                   Assert.True(f2.TimeClock_Active(0, 1) AndAlso f2.TimeClock_Zone(0, 1, 1))
                   ' The S suffix makes the expected values Short, so they compare equal to the
                   ' Short values read back.
                   Assert.Equal({12S, 30S, 3S}, {f2.TimeClock_Time_Hour(0, 1), f2.TimeClock_Time_Min(0, 1), f2.TimeClock_Scene(0, 1)})
               End Sub)
    End Sub

    <Fact>
    Public Sub AFileSavedByTheProgramLoadsBackToTheSameSettings()
        UI.Run(Sub()
                   ' Keeps the saving window so that its arrays can be compared with the fresh
                   ' window's field by field.
                   Dim saved As DorlaTo = Nothing
                   Dim path = SaveOffline(Sub(f)
                                              saved = f
                                              f.User_SystemName(1) = "Foyer"
                                              f.ZoneName(1, 1) = "Hall"
                                              f.SceneName(1, 1, 20) = "Late"
                                              f.ControlChannelName(1, 1, 24) = "Spots"
                                              f.LightLevels(1, 1, 24, 20) = 77
                                              f.FadeRates(1, 1, 19) = 9
                                              ' A weekday cue and a date cue 20 minutes before sunset, a switch patch and a zone master.
                                              Get_TimeCues(1)
                                              Get_RelaySwitch(1)
                                              f.TimeClock_Active(1, 1) = True
                                              f.TimeClock_Day(1, 1) = 3
                                              f.TimeClock_Zone(1, 1, 16) = True
                                              f.TimeClock_Time_Hour(1, 1) = 7
                                              f.TimeClock_Date_Day(1, 2) = 24
                                              f.TimeClock_Date_Month(1, 2) = 12
                                              f.TimeClock_SunSet(1, 2) = True
                                              f.TimeClock_BeforeNotAfter(1, 2) = True
                                              f.TimeClock_Time_Min(1, 2) = 20
                                              f.TimeClock_Scene(1, 2) = 4
                                              ' Switch 22 is patched to 9 with function 3.
                                              f.RelaySwitchPatch(1, 22) = 9
                                              f.RelaySwitchFunctions(1, 22) = 3
                                              f.MainTabs.SelectedTab = f.tab_SystemSetup
                                              f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                                              ' The zone-mastering answer is queued before the
                                              ' button opens its dialog, with the System Setup tab
                                              ' and the system node already selected.
                                              UI.Answer(SystemSetupTests.MasterZone(2, 3))
                                              f.cmd_ZoneMastering.PerformClick()
                                          End Sub)
                   ' Nothing is edited here, so every value checked below has passed through the
                   ' file.
                   Dim f2 = LoadFresh(path)
                   For Each area In {"ZoneName", "ControlChannelName", "LightLevels", "FadeRates", "SceneLinkScene", "SceneLinkDelay",
                                     "NumberOfControlChannels", "FirstChannelNumberOfZone", "OutputChannelPatch", "SwitchModePatch", "User_SystemName", "User_NumberOfScenes",
                                     "TimeClock_Active", "TimeClock_Day", "TimeClock_Zone", "TimeClock_Time_Hour", "TimeClock_Date_Day", "TimeClock_Date_Month",
                                     "TimeClock_SunSet", "TimeClock_BeforeNotAfter", "TimeClock_Time_Min", "TimeClock_Scene", "RelaySwitchPatch", "RelaySwitchFunctions", "ZoneMasteringPatch"}
                       ' GetField finds public fields by name. The saved row at index 1 must equal
                       ' the loaded row at index 0 element by element, and the field name is the
                       ' failure message.
                       Dim field = GetType(DorlaTo).GetField(area)
                       Assert.True(Row(field.GetValue(saved), 1).SequenceEqual(Row(field.GetValue(f2), 0)), area)
                   Next
                   ' Scene names are read for the zones in use only.
                   Assert.Equal(Row(saved.SceneName, 1).Take(42), Row(f2.SceneName, 0).Take(42))
               End Sub)
    End Sub

    <Fact>
    Public Sub ASaveRightAfterConnectHoldsTheProcessorsCuesAndRelays()
        UI.Run(Sub()
                   ' Connect starts the processor and presses Connect, so the records below go to
                   ' a live link.
                   Dim f = Processor.Connect(UI.Start())
                   ' The processor holds cue 1 (active, zone 1, 12:30, scene 3), switch 10 to relay 7, function 4,
                   ' and zone 2 mastering zone 3.
                   For Each strRecord In {":094001000101000000000C1E0387", ":01012D0007CA", ":01016D00048D", ":0101A7000453"}
                       ' Each record is ended with a carriage return and sent before any save.
                       Comms.SendString2(strRecord & vbCr, "", False, 100)
                   Next
                   ' Selecting the system node gives the save a current processor. In the refusal
                   ' test none is chosen.
                   f.SystemTreeView.SelectedNode = f.SystemTreeView.Nodes(0)
                   Dim path = TempFile()
                   UI.Answer(Choose(path))
                   f.SaveCurrentProcessorToFileToolStripMenuItem.PerformClick()
                   Dim f2 = LoadFresh(path)
                   Assert.True(f2.TimeClock_Active(0, 1) AndAlso f2.TimeClock_Zone(0, 1, 1))
                   Assert.Equal({12S, 30S, 3S}, {f2.TimeClock_Time_Hour(0, 1), f2.TimeClock_Time_Min(0, 1), f2.TimeClock_Scene(0, 1)})
                   ' The Zone Mastering dialog and the Relays tab show the file's values.
                   f2.SystemTreeView.SelectedNode = f2.SystemTreeView.Nodes(0)
                   ' The dialog is closed without edits, so ZoneMasteringPatch holds only what the
                   ' load put there.
                   UI.Answer(New Action(Of Form)(Sub(d) d.Close()))
                   f2.cmd_ZoneMastering.PerformClick()
                   f2.MainTabs.SelectedTab = f2.tab_Relays
                   ' Switch 10 reads back as relay 7 with function 4, at processor index 0.
                   Assert.Equal({7S, 4S}, {f2.RelaySwitchPatch(0, 10), f2.RelaySwitchFunctions(0, 10)})
                   Assert.True(f2.ZoneMasteringPatch(0, 2, 3))
               End Sub)
    End Sub

    <Fact>
    Public Sub NothingIsSavedWhenTheProgramRefusesTheProcessor()
        UI.Run(Sub()
                   ' No processor is chosen, and none stands at address 0.
                   Dim f = Processor.Connect(UI.Start(), "--gateway", "1,3")
                   ' Queues the OK for the refusal message. Shown.Single then requires that
                   ' exactly one message appeared.
                   UI.Answer("OK")
                   f.SaveCurrentProcessorToFileToolStripMenuItem.PerformClick()
                   Assert.Contains("will not work", UI.Shown.Single())
               End Sub)
    End Sub

    <Fact>
    Public Sub ALineWithABadChecksumIsRefused()
        UI.Run(Sub()
                   Dim path = SaveOffline(Sub(f) Exit Sub)
                   Dim lines = IO.File.ReadAllLines(path)
                   ' The last two hex characters of a record are its checksum. This overwrites the
                   ' second record's checksum with 00.
                   lines(1) = lines(1).Substring(0, lines(1).Length - 2) & "00"
                   IO.File.WriteAllLines(path, lines)
                   ' "OK" answers the error message that the load shows.
                   Dim f2 = LoadFresh(path, "OK")
                   Assert.StartsWith("The file could not be read.", UI.Shown.Last())
                   ' Nothing from the file may remain after the refusal: the tree is empty and no
                   ' processor version is set at index 0.
                   Assert.Empty(f2.SystemTreeView.Nodes)
                   Assert.Null(f2.ProcessorVersion(0))
               End Sub)
    End Sub
End Class
