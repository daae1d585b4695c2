''' <summary>Issue 2: start-up, COM port settings, the hidden memory-read tab, window size, Exit and Reset.</summary>
Public Class MainWindowTests

    <Fact>
    Public Sub ProgramStartShowsTheMainWindow()
        UI.Run(Sub()
                   Dim app As New My.MyApplication()
                   Dim seen As New List(Of String)
                   Dim tmr As New Timer With {.Interval = 300, .Enabled = True}
                   AddHandler tmr.Tick, Sub()
                                            tmr.Stop()
                                            Dim f As DorlaTo = My.Forms.DorlaTo
                                            seen.Add(f.Visible.ToString)
                                            seen.AddRange(f.MainTabs.TabPages.Cast(Of TabPage).Select(Function(t) t.Text))
                                            seen.AddRange(f.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(t) t.Text))
                                            seen.Add((f.SystemTreeView.Visible AndAlso f.StatusStrip1.Visible).ToString)
                                            f.Close()
                                        End Sub
                   app.Run(New String() {})
                   Assert.Equal({"True", "System Setup", "Light Levels", "Time Clock", "Relays", "File", "Settings", "Web Page", "True"}, seen)
               End Sub)
    End Sub

    <Fact>
    Public Sub ComPortSettingsChoosesAndRemembersThePort()
        UI.Run(Sub()
                   Dim ports = IO.Ports.SerialPort.GetPortNames()
                   Assert.NotEmpty(ports)
                   My.Settings.ComPortName = "none-such"
                   Dim f = UI.Start()
                   Dim listed As String() = Nothing
                   UI.Answer(New Action(Of Form)(Sub(d)
                                                     Dim list = CType(d, ComPortSetupScreen).PortNameList
                                                     listed = list.Items.Cast(Of String).ToArray()
                                                     Assert.Equal(-1, list.SelectedIndex)
                                                     list.SelectedItem = ports.Last()
                                                     CType(d, ComPortSetupScreen).OK.PerformClick()
                                                 End Sub))
                   f.Menu_Setting_ComPortSettings.PerformClick()
                   Assert.Equal(ports, listed)
                   Assert.Equal(ports.Last(), f.ComPort.PortName)
                   Assert.Equal(ports.Last(), My.Settings.ComPortName)
                   ' The next start applies the saved port.
                   My.Forms.DorlaTo = Nothing
                   Assert.Equal(ports.Last(), UI.Start().ComPort.PortName)
               End Sub)
    End Sub


End Class
