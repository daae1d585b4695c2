''' <summary>Start-up, COM port settings, the hidden memory-read tab, window size, Exit and Reset.</summary>
Public Class MainWindowTests

    <Fact>
    Public Sub ProgramStartShowsTheMainWindow()
        UI.Run(Sub()
                   ' Runs the application as at start-up. The timer ticks inside Run's message
                   ' loop after 300 ms.
                   Dim app As New My.MyApplication()
                   Dim seen As New List(Of String)
                   Dim tmr As New Timer With {.Interval = 300, .Enabled = True}
                   AddHandler tmr.Tick, Sub()
                                            ' The timer stops first, so the tick runs once.
                                            ' Closing the main form then ends app.Run.
                                            tmr.Stop()
                                            Dim f As DorlaTo = My.Forms.DorlaTo
                                            seen.Add(f.Visible.ToString)
                                            seen.AddRange(f.MainTabs.TabPages.Cast(Of TabPage).Select(Function(t) t.Text))
                                            seen.AddRange(f.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(t) t.Text))
                                            seen.Add((f.SystemTreeView.Visible AndAlso f.StatusStrip1.Visible).ToString)
                                            f.Close()
                                        End Sub
                   app.Run(New String() {})
                   ' Expected, in order: the window visible, the four tab titles, the three menu
                   ' titles, and tree and status bar visible.
                   Assert.Equal({"True", "System Setup", "Light Levels", "Time Clock", "Relays", "File", "Settings", "Web Page", "True"}, seen)
               End Sub)
    End Sub

    <Fact>
    Public Sub ComPortSettingsChoosesAndRemembersThePort()
        UI.Run(Sub()
                   ' Starting the processor first makes its link one of the listed serial ports.
                   Processor.Start()
                   Dim ports = IO.Ports.SerialPort.GetPortNames()
                   Assert.Contains(Processor.Link, ports)
                   ' An unknown saved port matches no list item, so the list opens with nothing
                   ' selected.
                   My.Settings.ComPortName = "none-such"
                   Dim f = UI.Start()
                   Dim listed As String() = Nothing
                   UI.Answer(New Action(Of Form)(Sub(d)
                                                     Dim list = CType(d, ComPortSetupScreen).PortNameList
                                                     listed = list.Items.Cast(Of String).ToArray()
                                                     Assert.Equal(-1, list.SelectedIndex)
                                                     list.SelectedItem = Processor.Link
                                                     CType(d, ComPortSetupScreen).OK.PerformClick()
                                                 End Sub))
                   f.Menu_Setting_ComPortSettings.PerformClick()
                   Assert.Equal(ports, listed)
                   ' After OK, both the open window's port and the saved setting take the chosen
                   ' name.
                   Assert.Equal(Processor.Link, f.ComPort.PortName)
                   Assert.Equal(Processor.Link, My.Settings.ComPortName)
                   ' The next start applies the saved port.
                   My.Forms.DorlaTo = Nothing
                   Assert.Equal(Processor.Link, UI.Start().ComPort.PortName)
               End Sub)
    End Sub


    <Fact>
    Public Sub CtrlDoubleClickOnTheAddressTogglesTheMemoryReadTab()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   Assert.False(f.MainTabs.TabPages.Contains(f.tab_MemRead))
                   ' A real Ctrl + double-click on the status-bar address, through the X server.
                   Dim item = f.ts_lb_CurrentAddress
                   ' A ToolStripItem has no PointToScreen, so the centre of its bounds is
                   ' converted through the StatusStrip.
                   Dim p = f.StatusStrip1.PointToScreen(New Point(item.Bounds.X + item.Width \ 2, item.Bounds.Y + item.Height \ 2))
                   For Each expected In {True, False}
                       ' Ctrl is held down across two clicks 80 ms apart. The first pass shows the
                       ' tab, and the second hides it again.
                       UI.Xdo("mousemove", p.X, p.Y, "keydown", "ctrl", "click", "--repeat", 2, "--delay", 80, 1, "keyup", "ctrl")
                       Assert.Equal(expected, f.MainTabs.TabPages.Contains(f.tab_MemRead))
                   Next
                   ' Without Ctrl a double-click does nothing.
                   UI.Xdo("mousemove", p.X, p.Y, "click", "--repeat", 2, "--delay", 80, 1)
                   Assert.False(f.MainTabs.TabPages.Contains(f.tab_MemRead))
               End Sub)
    End Sub

    <Fact>
    Public Sub TreeAndTabsFollowTheWindowSize()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   f.Size = New Size(1400, 900)
                   ' For a 1400 by 900 window the tree is 596 by 810. The tabs start 18 px to its
                   ' right, at x 614 and y 27, and are 766 wide.
                   Assert.Equal(New Size(1400 - 804, 900 - 90), f.SystemTreeView.Size)
                   Assert.Equal(New Rectangle(f.SystemTreeView.Width + 18, 27, 766, 900 - 90), f.MainTabs.Bounds)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesAndAsksAboutUnsavedChanges()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   ' A visible Update Processor button counts as unsaved changes, so Exit asks
                   ' once. Answering "No" still closes the window.
                   f.cmdUpdateProcessor.Visible = True
                   UI.Answer("No")
                   f.ExitToolStripMenuItem.PerformClick()
                   Assert.Single(UI.Shown)
                   Assert.False(f.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetClearsTheSavedSettings()
        UI.Run(Sub()
                   Dim f = UI.Start()
                   ' Both settings are set to non-empty values first, so Reset is seen to empty
                   ' them.
                   My.Settings.ComPortName = "/dev/ttyS9"
                   My.Settings.LightLevel_CheckBox_Store = "x"
                   f.Menu_Settings_Reset.PerformClick()
                   Assert.Equal("", My.Settings.ComPortName)
                   Assert.Equal("", My.Settings.LightLevel_CheckBox_Store)
               End Sub)
    End Sub
End Class
