' Routes each configuration read, configuration write and live-control request for a processor to
' the routine set that matches that processor's firmware version. Each public function looks up
' the version string through DorlaTo.ProcessorVersion for the given address. It maps any string
' containing "V58." onto "V57.12", then uses a Select Case to choose between the Q57_ routines and
' the Q57_Offline_ routines. For "V57.12", most write functions whose destination is the processor
' rather than a file first stamp DorlaTo.User_DateLastUpdated with the current time and push user
' memory, and only then perform the requested write. Versions that match neither case mostly fall
' out of the Select with no Return, so the Boolean result is False; a few functions instead warn
' the user with a message box or return True.
Imports DorlaTo.Q57_XX
Imports DorlaTo.Q57_Offline_Offline
''' <summary>
''' The module declares no fields of its own. The per-processor data it reads and writes lives in
''' DorlaTo and is indexed by processor address.
''' </summary>
Module ProcessorVersionSelect


    ''' <summary>
    ''' Runs the version's full update for one processor. bolFromFile is passed through untouched,
    ''' so whether the data comes from a file is decided by the versioned routine. Unlike most
    ''' functions here, it keeps the result in bolRetVal and returns once at the end.
    ''' </summary>
    Public Function Update_All(ByVal intProcessorAddress As Short, ByVal bolFromFile As Boolean) As Boolean

        ' The version is looked up by address on every call; nothing in this module keeps a copy
        ' between calls.
        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        ' A VB Boolean starts as False. That default is what comes back when no Case assigns a
        ' result.
        Dim bolRetVal As Boolean
        ' In VB, comparing a String with = Nothing is True for both a null string and an empty
        ' string. This guard therefore skips Contains in both cases and never calls it on a null
        ' reference.
        If Not strProcessor = Nothing Then
            ' Any version containing "V58." is handled exactly as "V57.12" by the Q57_ routines.
            ' For example, "V58.3" becomes "V57.12". The match is case-sensitive and can occur
            ' anywhere in the string.
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        ' The Case labels are exact string matches. A version such as "V57.11", or one with a
        ' trailing space, matches neither label and reaches Case Else.
        Select Case strProcessor
            Case "V57.12"
                bolRetVal = Q57_Update_All(intProcessorAddress, bolFromFile)
            Case "V57.Offline"
                bolRetVal = Q57_Offline_Update_All(intProcessorAddress, bolFromFile)


            ' A null or empty version also lands here, because after the guard above it equals
            ' neither label.
            Case Else
                ' The reported version is placed inside the warning so the user can see which
                ' processor type was refused.
                Dim strMessage As String = "Warning, Processor Type - " + strProcessor + " - will not work with this version of BRAVEBEX Lights, Please contact Brightwell Controls Co. for the correct version"

                ' The message box is modal, so the function waits for the user to dismiss it and
                ' then returns the default False held in bolRetVal.
                MessageBox.Show(strMessage, "Brightwell Controls Co.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Select
        ' Returns the routine's result for a known version, or False after the warning for an
        ' unknown one.
        Return (bolRetVal)


    End Function


#Region "Basic Configuration Information - Lighting Levels"
    ''' <summary>
    ''' Returns the versioned routine's result straight from each Case, with no local variable. Only
    ''' this read and Update_All warn about an unknown version; every other Get_ function falls
    ''' through silently.
    ''' </summary>
    Public Function Get_BasicConfig(ByVal intProcessorAddress As Short) As Boolean
        ' ****************************************************************************
        ' Purpose: Gets the basic configuration information (maximum and minimum light 
        ' levels for each channel)
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)

        ' This null-or-empty guard and the V58-to-V57.12 mapping are repeated in every function of
        ' the module. A new version alias therefore has to be added in each one to be handled
        ' consistently.
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_BasicConfig(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_BasicConfig(intProcessorAddress))
            ' After the warning the Select ends with no Return, so the function yields the Boolean
            ' default of False.
            Case Else
                Dim strMessage As String = "Warning, Processor Type - " + strProcessor + " - will not work with this version of BRAVEBEX Lights, Please contact Brightwell Controls Co. for the correct version"

                MessageBox.Show(strMessage, "Brightwell Controls Co.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Select


    End Function

    ''' <summary>
    ''' bolToFile chooses between saving to a file (True) and sending to the processor (False). Only
    ''' the processor path on "V57.12" touches the last-updated stamp and user memory.
    ''' </summary>
    Public Function Write_BasicConfig(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean
        ' ****************************************************************************
        ' Purpose: Send the Basic Config information to the Processor
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                ' When sending to the processor, the stamp is stored before Q57_Write_UserMemory
                ' is called, so that write runs with the new time already held in DorlaTo. The
                ' user-memory result is discarded; only the basic-config write below decides the
                ' return value.
                If bolToFile = False Then
                    ' Now.ToString formats with the current culture, so the stored text depends on
                    ' the machine's regional settings.
                    DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                    ' bolToFile is always False at this point, so user memory goes to the
                    ' processor and not to a file.
                    Q57_Write_UserMemory(intProcessorAddress, bolToFile)
                End If
                Return (Q57_Write_BasicConfig(intProcessorAddress, bolToFile))
            Case "V57.Offline"
                ' Offline processors get no stamp and no user-memory write. The routine receives
                ' bolToFile unchanged and decides the result on its own.
                Return (Q57_Offline_Write_BasicConfig(intProcessorAddress, bolToFile))
            ' This Case Else is empty: an unknown version returns False without any message to the
            ' user.
            Case Else
        End Select
    End Function
#End Region

#Region "Relay Switch - Lighting Levels"
    ''' <summary>
    ''' Uses the same dispatch as Get_BasicConfig but stays silent for an unknown version and
    ''' returns False.
    ''' </summary>
    Public Function Get_RelaySwitch(ByVal intProcessorAddress As Short) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)

        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_RelaySwitch(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_RelaySwitch(intProcessorAddress))
            Case Else
        End Select
    End Function

    ''' <summary>
    ''' Follows the Write_BasicConfig pattern. A processor send on "V57.12" stamps the date and
    ''' writes user memory before the relay-switch write, while a file save skips both.
    ''' </summary>
    Public Function Write_RelaySwitch(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean
        ' ****************************************************************************
        ' Purpose: Send the relay switch config information to the Processor
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                If bolToFile = False Then
                    DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                    Q57_Write_UserMemory(intProcessorAddress, bolToFile)
                End If
                ' The return value comes from the relay-switch write alone, not from the earlier
                ' user-memory write.
                Return (Q57_Write_RelaySwitch(intProcessorAddress, bolToFile))
            Case "V57.Offline"
                Return (Q57_Offline_Write_RelaySwitch(intProcessorAddress, bolToFile))
            Case Else
        End Select
    End Function
#End Region

#Region "Zone Mastering - Lighting Levels"
    ''' <summary>
    ''' Read-only dispatch. The zone-mastering routine for the version does the work, and an unknown
    ''' version returns False.
    ''' </summary>
    Public Function Get_ZoneMastering(ByVal intProcessorAddress As Short) As Boolean
        ' ****************************************************************************
        ' Purpose: Get the channel information for each zone (whether or not it is the
        ' zone master, had a channel associated with it and which one)
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)

        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_ZoneMastering(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_ZoneMastering(intProcessorAddress))
            Case Else
        End Select
    End Function

    ''' <summary>
    ''' Calling several Write_ functions in a row for one processor on "V57.12" writes user memory
    ''' once per call, each time with a newer stamp. Batching writes does not merge those steps.
    ''' </summary>
    Public Function Write_ZoneMastering(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean
        ' ****************************************************************************
        ' Purpose: Send the Zone Mastering information to the Processor
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                If bolToFile = False Then
                    DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                    Q57_Write_UserMemory(intProcessorAddress, bolToFile)
                End If
                ' The result of the zone-mastering write is returned even if the preceding
                ' user-memory write failed, since that result is ignored.
                Return (Q57_Write_ZoneMastering(intProcessorAddress, bolToFile))
            Case "V57.Offline"
                Return (Q57_Offline_Write_ZoneMastering(intProcessorAddress, bolToFile))
            Case Else
        End Select
    End Function
#End Region

#Region "Names, Levels and Current Scene"
    ' Gets the Names of the Zones, Scenes and Channels. Also Gets Levels for Current Scene and Current Levels

#Region "Get and Write Names for the Zones"
    ''' <summary>
    ''' Takes only the address. How many zone names are read, and where they are stored, is up to
    ''' the versioned routine.
    ''' </summary>
    Public Function Get_Names_Zone(ByVal intProcessorAddress As Short) As Boolean
        ' ****************************************************************************
        ' Purpose: Gets all the names for the 32 zones
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_Names_Zone(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_Names_Zone(intProcessorAddress))
            Case Else
        End Select
    End Function

    ''' <summary>
    ''' On "V57.12", a processor send stamps the date and writes user memory before the zone names
    ''' go out. A file save does neither.
    ''' </summary>
    Public Function Write_Names_Zone(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean
        ' ****************************************************************************
        ' Purpose: Send all the Zone Names to the Processor
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                If bolToFile = False Then
                    DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                    Q57_Write_UserMemory(intProcessorAddress, bolToFile)
                End If
                Return (Q57_Write_Names_Zone(intProcessorAddress, bolToFile))
            Case "V57.Offline"
                Return (Q57_Offline_Write_Names_Zone(intProcessorAddress, bolToFile))
            Case Else
        End Select
    End Function
#End Region

#Region "Get and Write Names for the Scenes"
    ''' <summary>
    ''' intZone is forwarded unchanged to pick the zone whose scene names are read; no range check
    ''' is done here.
    ''' </summary>
    Public Function Get_Names_Scene(ByVal intProcessorAddress As Short, ByVal intZone As Short) As Boolean
        ' ****************************************************************************
        ' Purpose: Get all the names of the Scenes.
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_Names_Scene(intProcessorAddress, intZone))
            Case "V57.Offline"
                Return (Q57_Offline_Get_Names_Scene(intProcessorAddress, intZone))
            Case Else
        End Select
    End Function

    ''' <summary>
    ''' Both intZone and bolToFile pass straight through. The stamp and user-memory step on "V57.12"
    ''' is the same as for the other writes and is not limited to the given zone.
    ''' </summary>
    Public Function Write_Names_Scene(ByVal intProcessorAddress As Short, ByVal intZone As Short, ByVal bolToFile As Boolean) As Boolean
        ' ****************************************************************************
        ' Purpose: Sends all the Scene Names to the Processor
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                If bolToFile = False Then
                    DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                    Q57_Write_UserMemory(intProcessorAddress, bolToFile)
                End If
                Return (Q57_Write_Names_Scene(intProcessorAddress, intZone, bolToFile))
            Case "V57.Offline"
                Return (Q57_Offline_Write_Names_Scene(intProcessorAddress, intZone, bolToFile))
            Case Else
        End Select
    End Function
#End Region

#Region "Get and Write Names for the Channels"
    ''' <summary>
    ''' Reads channel names through the versioned routine and returns its result; an unknown version
    ''' gives False.
    ''' </summary>
    Public Function Get_Names_Channel(ByVal intProcessorAddress As Short) As Boolean
        ' ****************************************************************************
        ' Purpose: Get all the channel names
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_Names_Channel(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_Names_Channel(intProcessorAddress))
            Case Else
        End Select
    End Function

    ''' <summary>
    ''' Same write pattern as the other name writers: stamp and user memory first for a processor
    ''' send on "V57.12", then the channel names.
    ''' </summary>
    Public Function Write_Names_Channel(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean
        ' ****************************************************************************
        ' Purpose: Send all the Channel Names to the Processor
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                If bolToFile = False Then
                    DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                    Q57_Write_UserMemory(intProcessorAddress, bolToFile)
                End If
                Return (Q57_Write_Names_Channel(intProcessorAddress, bolToFile))
            Case "V57.Offline"
                Return (Q57_Offline_Write_Names_Channel(intProcessorAddress, bolToFile))
            Case Else
        End Select
    End Function
#End Region

#End Region

#Region "Lights Fade - Lighting Levels"
    ''' <summary>
    ''' Reads the light-fade light levels through the versioned routine. There is no warning for an
    ''' unknown version.
    ''' </summary>
    Public Function Get_LightFade_Light(ByVal intProcessorAddress As Short) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_LightFade_Light(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_LightFade_Light(intProcessorAddress))
            Case Else
        End Select
    End Function
    ''' <summary>
    ''' A processor send on "V57.12" stamps and writes user memory first, then writes the light
    ''' levels. This is the routine that Write_LightFade_Scene also calls for offline processors.
    ''' </summary>
    Public Function Write_LightFade_Light(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                If bolToFile = False Then
                    DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                    Q57_Write_UserMemory(intProcessorAddress, bolToFile)
                End If
                Return (Q57_Write_LightFade_Light(intProcessorAddress, bolToFile))
            Case "V57.Offline"
                Return (Q57_Offline_Write_LightFade_Light(intProcessorAddress, bolToFile))
            Case Else
        End Select
    End Function
#End Region

#Region "Lights Fade - Lighting Levels"
    ''' <summary>
    ''' Reads the fade settings through the versioned routine and returns its result unchanged.
    ''' </summary>
    Public Function Get_LightFade_Fade(ByVal intProcessorAddress As Short) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_LightFade_Fade(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_LightFade_Fade(intProcessorAddress))
            Case Else
        End Select
    End Function
    ''' <summary>
    ''' Same write sequence as Write_LightFade_Light, ending in the fade write whose result is
    ''' returned.
    ''' </summary>
    Public Function Write_LightFade_Fade(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                If bolToFile = False Then
                    DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                    Q57_Write_UserMemory(intProcessorAddress, bolToFile)
                End If
                Return (Q57_Write_LightFade_Fade(intProcessorAddress, bolToFile))
            Case "V57.Offline"
                Return (Q57_Offline_Write_LightFade_Fade(intProcessorAddress, bolToFile))
            Case Else
        End Select
    End Function
#End Region

#Region "Lights Fade - Link Scene"
    ''' <summary>
    ''' Reads the link-scene settings through the versioned routine.
    ''' </summary>
    Public Function Get_LightFade_LinkScene(ByVal intProcessorAddress As Short) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_LightFade_LinkScene(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_LightFade_LinkScene(intProcessorAddress))
            Case Else
        End Select
    End Function
    ''' <summary>
    ''' On "V57.12", the stamp and user-memory write happen only when bolToFile is False; the
    ''' link-scene write then decides the result.
    ''' </summary>
    Public Function Write_LightFade_LinkScene(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                If bolToFile = False Then
                    DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                    Q57_Write_UserMemory(intProcessorAddress, bolToFile)
                End If
                Return (Q57_Write_LightFade_LinkScene(intProcessorAddress, bolToFile))
            Case "V57.Offline"
                Return (Q57_Offline_Write_LightFade_LinkScene(intProcessorAddress, bolToFile))
            Case Else
        End Select
    End Function
#End Region

#Region "Lights Fade - Lighting Levels"
    ''' <summary>
    ''' There is no bolToFile parameter. On "V57.12" the stamp and user-memory write always happen,
    ''' with False passed so they go to the processor. Then the single zone and scene given by
    ''' intZone and intScene are written.
    ''' </summary>
    Public Function Write_LightFade_Scene(ByVal intProcessorAddress As Short, ByVal intZone As Short, ByVal intScene As Short) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)

        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                ' False is passed literally because this function has no file path; user memory is
                ' sent to the processor every time.
                Q57_Write_UserMemory(intProcessorAddress, False)

                Return (Q57_Write_LightFade_Scene(intProcessorAddress, intZone, intScene))
            Case "V57.Offline"
                ' For offline processors, neither intZone nor intScene is used. The call goes to
                ' the light-level write with bolToFile set to False.
                Return (Q57_Offline_Write_LightFade_Light(intProcessorAddress, False))
            Case Else
        End Select
    End Function
#End Region

#Region "Minor Configuration Info"
    ''' <summary>
    ''' Reads the minor configuration through the versioned routine. An unknown version returns
    ''' False with no message.
    ''' </summary>
    Public Function Get_MinorConfig(ByVal intProcessorAddress As Short) As Boolean
        ' ****************************************************************************
        ' Purpose: Gets the current method of controling the inputs to the
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)

        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_MinorConfig(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_MinorConfig(intProcessorAddress))
            Case Else
        End Select


    End Function
#End Region

#Region "Zone Linking - URGH"
    ''' <summary>
    ''' Read-only dispatch for zone links; the versioned routine's Boolean is returned as it is.
    ''' </summary>
    Public Function Get_ZoneLinking(ByVal intProcessorAddress As Short) As Boolean
        ' ****************************************************************************
        ' Purpose: Gets which zones are linked together
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)

        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_ZoneLinking(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_ZoneLinking(intProcessorAddress))
            Case Else
        End Select

    End Function
#End Region

#Region "Current Light Levels"
    ''' <summary>
    ''' Unlike the other Write_ functions, this one neither stamps the date nor writes user memory.
    ''' It takes a zone instead of a file flag, so each call affects one zone.
    ''' </summary>
    Public Function Write_CurrentLightLevels(ByVal intProcessorAddress As Short, ByVal intZone As Short) As Boolean
        ' ****************************************************************************
        ' Purpose: Forces the processor to use the light levels currently recorded on it
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Write_CurrentLightLevels(intProcessorAddress, intZone))
            Case "V57.Offline"
                Return (Q57_Offline_Write_CurrentLightLevels(intProcessorAddress, intZone))
            Case Else
        End Select

    End Function
#End Region

#Region "Time Cues"
    ''' <summary>
    ''' Reads the time-cue state through the versioned routine and returns its result.
    ''' </summary>
    Public Function Get_TimeCues(ByVal intProcessorAddress As Short) As Boolean
        ' ****************************************************************************
        ' Purpose: Gets whether the time cues are on or not
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)

        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_TimeCues(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_TimeCues(intProcessorAddress))
            Case Else
        End Select

    End Function
    ''' <summary>
    ''' Same pattern as the other configuration writes: a processor send on "V57.12" stamps the date
    ''' and writes user memory before the time cues, while a file save skips both.
    ''' </summary>
    Public Function Write_TimeCues(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean) As Boolean
        ' ****************************************************************************
        ' Purpose: Send the time cues configuration information to the Processor
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                If bolToFile = False Then
                    DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                    Q57_Write_UserMemory(intProcessorAddress, bolToFile)
                End If
                Return (Q57_Write_TimeCues(intProcessorAddress, bolToFile))
            Case "V57.Offline"
                Return (Q57_Offline_Write_TimeCues(intProcessorAddress, bolToFile))
            Case Else
        End Select

    End Function
#End Region

#Region "Sun Set Sun Rise times"
    ''' <summary>
    ''' Read-only dispatch for the sunset and sunrise times; an unknown version returns False.
    ''' </summary>
    Public Function Get_SunSetSunRise(ByVal intProcessorAddress As Short) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)

        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_SunSetSunRise(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_SunSetSunRise(intProcessorAddress))
            Case Else
        End Select

    End Function
#End Region

#Region "Get User Memory"
    ''' <summary>
    ''' Reads user memory through the versioned routine. It is the read counterpart of the write
    ''' that most Write_ functions perform before their own data on "V57.12".
    ''' </summary>
    Public Function Get_UserMemory(ByVal intProcessorAddress As Short) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)

        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_UserMemory(intProcessorAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_UserMemory(intProcessorAddress))
            Case Else
        End Select
    End Function
#End Region
    ''' <summary>
    ''' Declared without an As clause, so its result is typed Object and callers receive the
    ''' routine's value or True as an Object.
    ''' </summary>
    Public Function Write_UserMemory(ByVal intProcessorAddress As Short, ByVal bolToFile As Boolean)
        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                ' Only the stamp is set here. The user-memory write below is the requested
                ' operation itself, so there is no second write as in the other Write_ functions.
                If bolToFile = False Then
                    DorlaTo.User_DateLastUpdated(intProcessorAddress) = Now.ToString
                End If
                Return (Q57_Write_UserMemory(intProcessorAddress, bolToFile))
            Case "V57.Offline"
                Return (Q57_Offline_Write_UserMemory(intProcessorAddress, bolToFile))
            Case Else
                ' An unknown version reports success here, unlike most functions in this module,
                ' which return False.
                Return (True)
        End Select

    End Function
    ''' <summary>
    ''' Only "V57.12" processors actually send anything here; there is no bolToFile choice, so the
    ''' settings always go to the processor.
    ''' </summary>
    Public Function Send_SystemSettings(ByVal intProcessorAddress As Short) As Boolean
        ' ****************************************************************************
        ' Purpose: Send 'Current Lighting Levels' and 'Relay Switch' to Processor
        ' ****************************************************************************

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        ' Stays False unless the "V57.12" send assigns it, so both offline and unknown versions
        ' return False.
        Dim bolRetVal As Boolean

        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                bolRetVal = Q57_Send_SystemSettings(intProcessorAddress)
            Case "V57.Offline"
                ' Offline processors get only a message box and a False result; nothing is sent.
                MessageBox.Show("error code 123")
        End Select

        Return (bolRetVal)
    End Function


    ''' <summary>
    ''' Reads the current levels of the one zone in intZone. It is the read counterpart of
    ''' Write_CurrentLightLevels and passes the zone through unchanged.
    ''' </summary>
    Public Function Get_CurrentLightLevels(ByVal intProcessorAddress As Short, ByVal intZone As Short) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_CurrentLightLevels(intProcessorAddress, intZone))
            Case "V57.Offline"
                Return (Q57_Offline_Get_CurrentLightLevels(intProcessorAddress, intZone))
            Case Else
        End Select
    End Function


    ''' <summary>
    ''' Changes the zone's scene through the versioned routine. For an unknown version it returns
    ''' True, so the result alone cannot tell an unsupported processor from a successful change.
    ''' </summary>
    Public Function Send_ChangeScene(ByVal intProcessorAddress As Short, ByVal intZone As Short, ByVal intScene As Short) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Send_ChangeScene(intProcessorAddress, intZone, intScene))
            Case "V57.Offline"
                Return (Q57_Offline_Send_ChangeScene(intProcessorAddress, intZone, intScene))
            Case Else
                Return (True)
        End Select

    End Function

    ''' <summary>
    ''' intProcessorAddress is an Integer here, while most functions take a Short, and sender is
    ''' passed on untouched. No Return statement is reached, so the caller gets False whatever the
    ''' routine does.
    ''' </summary>
    Public Function Send_SceneButton(ByVal intProcessorAddress As Integer, ByVal sender As Object) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                ' Send_SceneButton, Send_SceneClick and Send_StoreToScene all call this same
                ' Q57_SceneButton routine with the same sender.
                Q57_XX.Q57_SceneButton(sender)
            Case "V57.Offline"
                Q57_Offline_Offline.Q57_Offline_SceneButton(sender)
            Case Else
                ' An unknown version shows a modal message and the function still returns False.
                MessageBox.Show("Error 1")
        End Select

    End Function

    ''' <summary>
    ''' Same dispatch as Send_SceneButton: the sender goes to the version's scene-button routine,
    ''' and the Boolean result is always the default False.
    ''' </summary>
    Public Function Send_SceneClick(ByVal intProcessorAddress As Integer, ByVal sender As Object) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Q57_XX.Q57_SceneButton(sender)
            Case "V57.Offline"
                Q57_Offline_Offline.Q57_Offline_SceneButton(sender)
            Case Else
                MessageBox.Show("Error 1")
        End Select

    End Function

    ''' <summary>
    ''' Identical routing to Send_SceneButton. Whatever distinguishes storing to a scene must come
    ''' from the sender object, since nothing else reaches the routine.
    ''' </summary>
    Public Function Send_StoreToScene(ByVal intProcessorAddress As Integer, ByVal sender As Object) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If

        Select Case strProcessor
            Case "V57.12"
                Q57_XX.Q57_SceneButton(sender)
            Case "V57.Offline"
                Q57_Offline_Offline.Q57_Offline_SceneButton(sender)
            Case Else
                MessageBox.Show("Error 1")
        End Select

    End Function

    ''' <summary>
    ''' intStartAddress is forwarded unchanged to the versioned memory-line read; no range check is
    ''' done here. An unknown version returns False.
    ''' </summary>
    Public Function Get_MemoryLine(ByVal intProcessorAddress As Short, ByVal intStartAddress As Integer) As Boolean

        Dim strProcessor As String = DorlaTo.ProcessorVersion(intProcessorAddress)
        If Not strProcessor = Nothing Then
            If strProcessor.Contains("V58.") Then
                strProcessor = "V57.12"
            End If
        End If
        Select Case strProcessor
            Case "V57.12"
                Return (Q57_Get_MemoryLine(intProcessorAddress, intStartAddress))
            Case "V57.Offline"
                Return (Q57_Offline_Get_MemoryLine(intProcessorAddress, intStartAddress))
            Case Else
        End Select
    End Function
End Module
