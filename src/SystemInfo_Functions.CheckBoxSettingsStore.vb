' Keeps light level checkbox settings for many processors in one user setting string, with records
' separated by carriage returns and keyed by their first 16 characters. LLCB_StoreSettings
' replaces the record whose key matches and rebuilds the string, or appends a new record when no
' key matches. LLCB_RetrieveSettings finds the record for a processor ID and hands it to
' LLCB_ReadStoreString.
Option Strict Off
Option Explicit On
Partial Module SystemInfo_Functions

    '********************************
    'Light Level CheckBox Settings - Store
    '*****
    Public Sub LLCB_StoreSettings(ByVal strSettings As String)

        Dim arrSettings() As Object
        Dim shtIndex, shtCount As Short
        ' The first 16 characters are the record key, so strSettings must be at least 16
        ' characters long or Substring throws.
        Dim strID As String = strSettings.Substring(0, 16)
        Dim strIDs(1000) As String
        Dim shtX As Short
        Dim ex As Exception
        Dim strNew As String

        arrSettings = My.Settings.LightLevel_CheckBox_Store.Split(Chr(13))

        '*** Drop the oldest entries once the store gets large
        If arrSettings.Length > 200 Then
            ' Cleared slots are left out when the matching branch below rebuilds the string.
            arrSettings(0) = Nothing
            arrSettings(1) = Nothing
            arrSettings(2) = Nothing
        End If

        With DorlaTo

            shtCount = arrSettings.Length
            For shtX = 1 To shtCount
                Try
                    ' strIDs(i) lines up with arrSettings(i); records shorter than 16 characters,
                    ' or cleared ones, throw here and leave that slot Nothing, so they never match
                    ' a key.
                    strIDs(shtX - 1) = arrSettings(shtX - 1).ToString.Substring(0, 16)
                Catch ex
                End Try
            Next

            shtIndex = Array.IndexOf(strIDs, strID)
            If shtIndex <> -1 Then
                arrSettings(shtIndex) = strSettings
                strNew = Nothing
                For shtX = 0 To shtCount - 1
                    If arrSettings(shtX) <> Nothing Then strNew = strNew & vbCr & arrSettings(shtX)
                Next
                My.Settings.LightLevel_CheckBox_Store = strNew
            Else
                My.Settings.LightLevel_CheckBox_Store = My.Settings.LightLevel_CheckBox_Store & vbCr & strSettings
            End If

        End With

    End Sub

    '********************************
    'Light Level CheckBox Settings - Retrieve
    '*****
    Public Sub LLCB_RetrieveSettings(ByVal intProcessorAddress As Short, ByVal strProcessorID As String)

        Dim arrSettings() As Object
        Dim shtIndex, shtCount As Short
        Dim strIDs(1000) As String
        Dim objStore As Object
        Dim shtX As Short
        Dim ex As Exception

        arrSettings = My.Settings.LightLevel_CheckBox_Store.Split(Chr(13))
        objStore = My.Settings.LightLevel_CheckBox_Store

        With DorlaTo

            shtCount = arrSettings.Length
            For shtX = 1 To shtCount
                Try
                    strIDs(shtX - 1) = arrSettings(shtX - 1).ToString.Substring(0, 16)
                Catch ex
                End Try
            Next

            shtIndex = Array.IndexOf(strIDs, strProcessorID)
            ' Array.IndexOf returns the first matching slot; when no record carries the ID,
            ' nothing is read.
            If shtIndex <> -1 Then LLCB_ReadStoreString(intProcessorAddress, arrSettings(shtIndex))

        End With

    End Sub

End Module
