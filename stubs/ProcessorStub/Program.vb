' Stand-in for the lighting processor device: reads the bytes the program sends on standard input
' (a pty, through socat) and writes each reply to standard output in one write. It keeps one
' memory image per processor and answers memory reads and writes, commits, the connect exchange,
' system information, scenes and the clock from that image and its state.
' Arguments: --single (one processor, index 0, old SIM) or --gateway 1,3 (processors at those
' addresses 1..15, new SIM). The default is --gateway 1. --no-clock, last, makes processors
' without a time clock: they refuse T commands.
' Every command gets some reply.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Module Program

    Private ReadOnly Procs As New Dictionary(Of Integer, Processor)
    Private SingleMode As Boolean
    Private NoClock As Boolean
    Private Current As Integer                          ' sticky current processor for unprefixed commands
    Private Output As Stream

    Private ReadOnly Prompt As String = vbCrLf & "->"
    Private ReadOnly Bad As String = vbCrLf & "?" & vbCrLf & "->"
    ' Commands sent with no CR, acted on as soon as the "?" arrives.
    Private ReadOnly QueryPattern As New Regex("^(#\d\d)?([Yy]|T|\d{1,2}S)\?$")

    Sub Main(args As String())
        NoClock = Array.IndexOf(args, "--no-clock") >= 0
        If args.Length > 0 AndAlso args(0) = "--single" Then
            SingleMode = True
            Procs(0) = New Processor(0)
        Else
            Dim list As String = If(args.Length > 1 AndAlso args(0) = "--gateway", args(1), "1")
            For Each part As String In list.Split(","c)
                Dim a As Integer = Integer.Parse(part)
                If a < 1 OrElse a > 15 Then Throw New ArgumentException("gateway addresses are 1..15: " & part)
                If Procs.Count = 0 Then Current = a
                Procs(a) = New Processor(a)
            Next
        End If

        Output = Console.OpenStandardOutput()
        Dim input As Stream = Console.OpenStandardInput()
        Dim buf(255) As Byte
        Dim line As New StringBuilder()
        Dim afterEsc As Boolean = False
        Console.Error.WriteLine("ProcessorStub ready: " & If(SingleMode, "single", "gateway " & String.Join(",", Procs.Keys)))
        Do
            Dim n As Integer = input.Read(buf, 0, buf.Length)
            If n <= 0 Then Exit Do
            For i As Integer = 0 To n - 1
                Dim ch As Char = ChrW(buf(i))
                If afterEsc Then
                    afterEsc = False
                    If ch = "?"c Then
                        Reply(If(SingleMode, "*RS232_S10*", "+RS232_S10+"))
                        Continue For
                    ElseIf ch = "{"c OrElse ch = "}"c Then
                        Reply(Prompt)
                        Continue For
                    End If
                End If
                Select Case buf(i)
                    Case 27
                        line.Clear()
                        afterEsc = True
                    Case 10
                    Case 13
                        Execute(line.ToString())
                        line.Clear()
                    Case Else
                        line.Append(ch)
                        If QueryPattern.IsMatch(line.ToString()) Then
                            Execute(line.ToString())
                            line.Clear()
                        End If
                End Select
            Next
        Loop
    End Sub

    Private Sub Reply(text As String)
        If text = "" Then Return
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(text)
        Output.Write(bytes, 0, bytes.Length)
        Output.Flush()
    End Sub

    Private Sub Execute(cmd As String)
        If cmd.StartsWith("#?") Then
            ' Gateway scan: a gateway that is there answers; otherwise only the prompt comes back.
            Dim a As Integer
            If Not SingleMode AndAlso Integer.TryParse(cmd.Substring(2), a) AndAlso Procs.ContainsKey(a) Then
                Reply("SYS232_" & a.ToString("D2") & vbCrLf)
            Else
                Reply(Prompt)
            End If
            Return
        End If
        Dim body As String = cmd
        Dim m As Match = Regex.Match(cmd, "^#(\d\d)")
        If m.Success Then
            Dim a As Integer = Integer.Parse(m.Groups(1).Value)
            If SingleMode OrElse Not Procs.ContainsKey(a) Then
                Reply(Bad)
                Return
            End If
            Current = a
            body = cmd.Substring(3)
        End If
        Dim p As Processor = Procs(Current)
        If body = "" Then
            Reply(Prompt)
        ElseIf body.StartsWith(":") Then
            Reply(HexRecord(p, body))
        ElseIf body.StartsWith("D") Then
            Reply(Dump(p, body))
        ElseIf body = "Y?" OrElse body = "y?" Then
            Reply(SystemInfo(p))
        ElseIf body.StartsWith("T") AndAlso NoClock Then
            Reply(Bad)
        ElseIf body = "T?" Then
            Reply(ClockReply(p))
        ElseIf body.StartsWith("T") Then
            Reply(SetClock(p, body))
        ElseIf Regex.IsMatch(body, "^\d{1,2}S") Then
            Reply(Scene(p, body))
        Else
            Reply(Bad)
        End If
    End Sub

    ' Intel-hex record: count, address hi, address lo, type, data, then the checksum.
    Private Function Record(bytes As List(Of Byte)) As String
        Dim sb As New StringBuilder(":")
        Dim sum As Integer = 0
        For Each b As Byte In bytes
            sb.Append(b.ToString("X2"))
            sum += b
        Next
        Return sb.Append(((256 - sum Mod 256) Mod 256).ToString("X2")).ToString()
    End Function

    ' D<start>-<count> (decimal): data records of up to 16 bytes, the EOF record, then the prompt.
    Private Function Dump(p As Processor, body As String) As String
        Dim m As Match = Regex.Match(body, "^D(\d{1,5})-(\d{1,5})$")
        If Not m.Success Then Return Bad
        Dim start As Integer = Integer.Parse(m.Groups(1).Value)
        Dim count As Integer = Integer.Parse(m.Groups(2).Value)
        If count < 1 OrElse start + count > 65536 Then Return Bad
        Dim sb As New StringBuilder(vbCrLf)
        For at As Integer = start To start + count - 1 Step 16
            Dim n As Integer = Math.Min(16, start + count - at)
            Dim bytes As New List(Of Byte) From {CByte(n), CByte(at >> 8), CByte(at And 255), 0}
            For i As Integer = 0 To n - 1
                bytes.Add(p.Mem(at + i))
            Next
            sb.Append(Record(bytes)).Append(vbCrLf)
        Next
        sb.Append(Record(New List(Of Byte) From {0, 0, 0, 1})).Append(Prompt)
        Return sb.ToString()
    End Function

    ' :LLAAAATT<data>CC. Type 00 is stored; type 01 is a commit (flag 0x80 in the address answers "*").
    Private Function HexRecord(p As Processor, body As String) As String
        If body.Length < 11 OrElse body.Length Mod 2 = 0 OrElse Not Regex.IsMatch(body, "^:[0-9A-Fa-f]+$") Then Return Bad
        Dim b(body.Length \ 2 - 1) As Byte
        Dim sum As Integer = 0
        For i As Integer = 0 To b.Length - 1
            b(i) = Convert.ToByte(body.Substring(1 + 2 * i, 2), 16)
            sum += b(i)
        Next
        Dim count As Integer = b(0)
        Dim address As Integer = b(1) * 256 + b(2)
        If b.Length <> count + 5 OrElse sum Mod 256 <> 0 Then Return Bad
        If b(3) = 0 AndAlso address + count <= 65536 Then
            Array.Copy(b, 4, p.Mem, address, count)
            Return Prompt
        ElseIf b(3) = 1 AndAlso count = 0 Then
            Return If((address And &H80) <> 0, "*", Prompt)
        End If
        Return Bad
    End Function

    ' Version line, system name (666 record), one line per zone that has channels, then the prompt.
    Private Function SystemInfo(p As Processor) As String
        Dim sb As New StringBuilder("=V57.12" & vbCrLf & "& " & p.NameAt(666) & vbCrLf)
        For z As Integer = 1 To 16
            If p.ZoneSize(z) > 0 Then
                sb.Append("%" & z.ToString("D2") & " " & p.NameAt(681 + 15 * (z - 1)) & vbCrLf)
            End If
        Next
        Return sb.Append("->").ToString()
    End Function

    ' <z>S? and <z>S<s>: the zone's current scene, two digits.
    Private Function Scene(p As Processor, body As String) As String
        Dim m As Match = Regex.Match(body, "^(\d{1,2})S(\?|\d{1,2})$")
        If Not m.Success Then Return Bad
        Dim z As Integer = Integer.Parse(m.Groups(1).Value)
        If z < 1 OrElse z > 16 Then Return Bad
        If m.Groups(2).Value <> "?" Then
            Dim s As Integer = Integer.Parse(m.Groups(2).Value)
            If s < 1 OrElse s > 20 Then Return Bad
            p.SetScene(z, s)
        End If
        Return z.ToString() & "S" & p.CurrentScene(z).ToString("D2") & Prompt
    End Function

    ' T?: T<DD>/<MM>/<YY> <w>  <HH> <MM> <SS>, w: Sunday = 0.
    Private Function ClockReply(p As Processor) As String
        Dim t As DateTime = DateTime.Now + p.ClockOffset
        Return "T" & t.ToString("dd'/'MM'/'yy", CultureInfo.InvariantCulture) & " " & CInt(t.DayOfWeek).ToString() &
               "  " & t.ToString("HH' 'mm' 'ss", CultureInfo.InvariantCulture) & Prompt
    End Function

    ' T<yy> <M> <d> <w> <H> <m>: sets the clock (seconds 0). The weekday follows from the date.
    Private Function SetClock(p As Processor, body As String) As String
        Dim m As Match = Regex.Match(body, "^T(\d{1,2}) (\d{1,2}) (\d{1,2}) ([0-6]) (\d{1,2}) (\d{1,2})$")
        If Not m.Success Then Return Bad
        Dim v(6) As Integer
        For i As Integer = 1 To 6
            v(i) = Integer.Parse(m.Groups(i).Value)
        Next
        If v(2) < 1 OrElse v(2) > 12 OrElse v(3) < 1 OrElse v(3) > DateTime.DaysInMonth(2000 + v(1), v(2)) OrElse
           v(5) > 23 OrElse v(6) > 59 Then Return Bad
        p.ClockOffset = New DateTime(2000 + v(1), v(2), v(3), v(5), v(6), 0) - DateTime.Now
        Return Prompt
    End Function

End Module
