''' <summary>
''' Starts the processor stand-in of stubs/ on its pty (stubs/start-processor.sh), with a fresh
''' memory image each time, and connects the program to it as a user would.
''' </summary>
Public Module Processor
    Public ReadOnly Link As String = If(Environment.GetEnvironmentVariable("PROCESSOR_LINK"), "/dev/ttyUSB0")

    Public Sub Start(ByVal ParamArray args() As String)
        Dim dir = New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until IO.File.Exists(IO.Path.Combine(dir.FullName, "stubs", "start-processor.sh"))
            dir = dir.Parent
        Loop
        Dim info As New ProcessStartInfo("bash", IO.Path.Combine(dir.FullName, "stubs", "start-processor.sh") & " " & String.Join(" ", args)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        info.EnvironmentVariables("PROCESSOR_LINK") = Link
        Using p = Diagnostics.Process.Start(info)
            Dim output = p.StandardOutput.ReadToEnd() & p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New Exception("stand-in did not start: " & output)
        End Using
    End Sub

    ''' <summary>Starts the stand-in, then Connect on the main window, through the program's own port.</summary>
    Public Function Connect(ByVal f As DorlaTo, ByVal ParamArray args() As String) As DorlaTo
        Start(args)
        f.ComPort.PortName = Link
        f.cmdConnect.PerformClick()
        Return f
    End Function
End Module
