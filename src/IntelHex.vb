Module IntelHex
    ''' <summary>
    ''' Builds one Intel-hex record from the slots the callers fill: slot 0 is the number of record
    ''' bytes before the checksum (byte count + 4), slot 1 the byte count, slots 2 and 3 the
    ''' address, slot 4 the record type and the rest the data, each as hex text. Only slots 1 to
    ''' slot 0 are used, because the array is reused and may hold older values past them. An
    ''' empty slot counts as 00. Returns ":" and the bytes followed by the checksum, with no CR.
    ''' </summary>
    Public Function BuildHexLine(ByVal strHexDump() As String) As String
        Dim intLast As Integer = Convert.ToInt32(strHexDump(0), 16)
        Dim intSum As Integer = 0
        Dim strLine As String = ":"

        For i As Integer = 1 To intLast
            Dim intByte As Integer = 0
            If strHexDump(i) <> "" Then intByte = Convert.ToInt32(strHexDump(i), 16) And &HFF
            intSum += intByte
            strLine &= intByte.ToString("X2")
        Next

        Return strLine & ((256 - (intSum And &HFF)) And &HFF).ToString("X2")
    End Function

    ''' <summary>
    ''' Checks one Intel-hex record (with or without its leading ':'; text after the checksum is
    ''' ignored) and stores a data record's bytes, as two upper-case hex digits each, at their
    ''' addresses in the processor's memory image, or in its file image when bolFileMemory is
    ''' True. Returns False for a record that is short, not hex, has a bad checksum or runs past
    ''' the image; nothing is stored then.
    ''' </summary>
    Public Function ReadHexLine(ByVal strLine As String, ByVal intProcessorAddress As Short, ByVal bolFileMemory As Boolean) As Boolean
        Dim bytRecord() As Integer
        Dim intSum As Integer = 0

        Try
            strLine = strLine.TrimStart(":"c)
            Dim intCount As Integer = Convert.ToInt32(strLine.Substring(0, 2), 16)
            ReDim bytRecord(intCount + 4)
            For i As Integer = 0 To intCount + 4
                bytRecord(i) = Convert.ToInt32(strLine.Substring(i * 2, 2), 16)
                intSum += bytRecord(i)
            Next
        Catch ex As Exception
            Return False
        End Try

        If (intSum And &HFF) <> 0 Then Return False
        If bytRecord(3) <> 0 Then Return True ' Only data records carry bytes to store.

        Dim intAddress As Integer = bytRecord(1) * 256 + bytRecord(2)
        If intAddress + bytRecord(0) - 1 > 20480 Then Return False

        For i As Integer = 0 To bytRecord(0) - 1
            If bolFileMemory Then
                DorlaTo.FileMemory(intProcessorAddress, intAddress + i) = bytRecord(i + 4).ToString("X2")
            Else
                DorlaTo.ProcessorMemory(intProcessorAddress, intAddress + i) = bytRecord(i + 4).ToString("X2")
            End If
        Next

        Return True
    End Function
End Module
