' Stand-in for the lighting processor device: one processor's 64 KiB memory image, set up as a
' configured processor by the program's memory map, with its current scene per
' zone and its clock (an offset from the real clock).
Imports System.Text

Public Class Processor

    Public ReadOnly Mem(65535) As Byte
    Public ReadOnly CurrentScene(16) As Integer
    Public ClockOffset As TimeSpan = TimeSpan.Zero

    Public Sub New(address As Integer)
        Dim tag As String = address.ToString("D2")
        ' Output patch (0060-00EF): outputs 1..18 drive control channels 1..18, the rest hold 60 (unpatched).
        For i As Integer = 0 To 143
            Mem(&H60 + i) = CByte(If(i < 18, i, &H60))
        Next
        ' Zone start table (0101-0111): zone 1 = channels 0..7, zone 2 = 8..11, zone 3 = 12..17, zones 4..16 empty.
        Mem(&H101) = 0
        Mem(&H102) = 8
        Mem(&H103) = 12
        For i As Integer = &H104 To &H111
            Mem(i) = 18
        Next
        ' Name records (length byte + 14 characters): system, zones, scenes 1..9 of each used zone, channels.
        PutName(666, "Processor " & tag)
        For z As Integer = 1 To 16
            PutName(681 + 15 * (z - 1), "Zone " & z.ToString("D2"))
            If ZoneSize(z) > 0 Then
                For s As Integer = 1 To 9
                    PutName(606 + 300 * z + 15 * s, "Z" & z.ToString() & " Scene " & s.ToString("D2"))
                Next
            End If
        Next
        For k As Integer = 1 To 96
            PutName(5706 + 15 * k, "Ch " & k.ToString("D2"))
        Next
        ' Scene levels (2000-277F): scenes 1..16 cycle FF, 99, 33, 00; scenes 17..20 are FF, 00, FF, FF.
        Dim cycle As Byte() = {&HFF, &H99, &H33, 0, &HFF, 0, &HFF, &HFF}
        For s As Integer = 1 To 20
            For c As Integer = 0 To 95
                Mem(&H2000 + 96 * (s - 1) + c) = cycle(If(s <= 16, (s - 1) Mod 4, s - 13))
            Next
        Next
        ' Fade rates (2780-29DF): 16 rows of 19 little-endian words, all 0004.
        For i As Integer = 0 To 16 * 19 - 1
            Mem(&H2780 + 2 * i) = 4
        Next
        ' Processor ID: 14 digits, then the two-digit sum of those digits.
        Dim id As String = "12345678901" & address.ToString("D3")
        Dim sum As Integer = 0
        For Each ch As Char In id
            sum += AscW(ch) - AscW("0"c)
        Next
        PutText(&H3C00, id & sum.ToString("D2"), 16)
        For i As Integer = &H3C10 To &H3C1F
            Mem(i) = 9                                  ' scenes per zone
        Next
        PutText(&H3C20, "STUBSERIAL" & address.ToString("D6"), 16)
        PutText(&H3C30, "01/06/2025 12:00", 16)
        PutText(&H3CFF, "System " & tag, 32)
        PutText(&H3D1F, "Designer " & tag, 32)
        PutText(&H3D3F, "Company " & tag, 32)
        PutText(&H3D5F, "Project " & tag, 32)
        For z As Integer = 1 To 16
            SetScene(z, 1)
        Next
    End Sub

    Private Sub PutName(at As Integer, text As String)
        Mem(at) = CByte(text.Length)
        PutText(at + 1, text, 14)
    End Sub

    Private Sub PutText(at As Integer, text As String, width As Integer)
        For i As Integer = 0 To width - 1
            Mem(at + i) = CByte(If(i < text.Length, AscW(text(i)), 32))
        Next
    End Sub

    ' Reads a name record (length byte + up to 14 characters); non-printable bytes become spaces.
    Public Function NameAt(at As Integer) As String
        Dim sb As New StringBuilder()
        For i As Integer = 1 To Math.Min(CInt(Mem(at)), 14)
            Dim b As Byte = Mem(at + i)
            sb.Append(If(b >= 32 AndAlso b < 127, ChrW(b), " "c))
        Next
        Return sb.ToString()
    End Function

    Public Function ZoneFirst(z As Integer) As Integer
        Return Mem(&H100 + z)
    End Function

    Public Function ZoneSize(z As Integer) As Integer
        Return CInt(Mem(&H101 + z)) - CInt(Mem(&H100 + z))
    End Function

    ' Makes scene s current in zone z and copies its levels for the zone's channels to the live levels (2E5B+ch).
    Public Sub SetScene(z As Integer, s As Integer)
        CurrentScene(z) = s
        For c As Integer = ZoneFirst(z) To Math.Min(ZoneFirst(z) + ZoneSize(z), 96) - 1
            Mem(&H2E5B + c) = Mem(&H2000 + 96 * (s - 1) + c)
        Next
    End Sub

End Class
