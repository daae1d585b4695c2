Module GetData

    ''' <summary>
    ''' Sends command to DL all the 8K values for all the fade times
    ''' </summary>
    ''' <param name="intProcssorAddress">Should be 57</param>
    Public Function GetData_57(ByVal intProcssorAddress As Int16) As Boolean
        Dim strCommand As String = Nothing
        Dim bolb As Boolean = False
        Dim strResponse As String = Nothing
        Dim strTempResponse As String = Nothing

        ' Setup progress bar
        My.Forms.DorlaTo.ProgressBar1.Maximum = 320 ' 20 lines x 16 bytes! (marks/320)

        For zz As Int16 = 0 To 319
            ' Offsets are decimal multiples of 64, so zz = 2 sends "D128-64" and a carriage
            ' return. The 320 requests cover offsets 0 to 20415, 20480 values in all.
            strCommand = "D" & (zz * 64) & "-64" & vbCr
            ' Update progress bar
            My.Forms.DorlaTo.ProgressBar1.Value = zz

            ' Send command and get response from processor
            strResponse = SendString(strCommand, "Downloading data from processor", False)
            If strResponse = "Error" Then
                Return (False)
            End If

            ' Remove label:
            strTempResponse = strResponse.Substring(0, strResponse.IndexOf(":") + 1)
            strResponse = strResponse.Remove(0, strTempResponse.Length)
            ' Process code
            For qw As Int16 = 1 To 4
                strTempResponse = strResponse.Substring(0, strResponse.IndexOf(":") + 1)
                bolb = IntelHex.ReadHexLine(strTempResponse, 0, False)
                strResponse = strResponse.Remove(0, strTempResponse.Length) ' Remove code from list.
                If bolb = False Then
                    Return (False)
                End If
            Next qw
        Next zz

        Return (True)
    End Function


End Module
