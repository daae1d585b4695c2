#Region "Imports"
Option Explicit On
Imports System
Imports System.IO.Ports
Imports System.Drawing.Drawing2D
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.Timers
Imports Microsoft
Imports DorlaTo.NET_V3_Serial_Interface.V3InterfaceLibrary
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Management

#End Region

Partial Public Class DorlaTo
    Inherits System.Windows.Forms.Form

#Region "Form Fields"
    ''' <summary>
    ''' WithEvents lets handlers in this partial class attach through Handles clauses. Assigning a
    ''' new CheckBox to one of these fields moves those handlers onto it, and setting it to Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents ck_ZI_ChanPatch_83 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_82 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_81 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_80 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_79 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_78 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_77 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_76 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_75 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_74 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_73 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_72 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_71 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_70 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_69 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_68 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_67 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_66 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_ZI_ChanPatch_65 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Friend exposes each box to any code in the same assembly, so a field declaration change can
    ''' affect code outside this form.
    ''' </summary>
    Friend WithEvents ck_ZI_ChanPatch_64 As System.Windows.Forms.CheckBox

    ' The form's state. The modules read and write these as DorlaTo.X. Processor addresses run 0 to 16,
    ' zones 0 to 16, channels 1 to 96, scenes 1 to 20, time cues 1 to 160 and memory bytes 0 to 20480.
    ' Each Backup_X is shaped exactly like X, because the code Array.Copy's between them.
    Public CurrentSystem As Integer, CurrentZone As Integer, CurrentControl As Integer
    Public CurrentScene(16, 16) As Short
    Public CurrentTextBox As String
    Public RL_TimeRL_Sent As Integer
    Public ProcessorMemory(16, 20480) As String, ProcessorMemoryStore(16, 20480) As String
    Public OfflineMemory(16, 20480) As String, OfflineMemoryStore(16, 20480) As String
    Public FileMemory(16, 20480) As String
    Public SaveToFileMemory(16) As String
    Public ProcessorVersion(16) As String, Backup_ProcessorVersion(16) As String
    Public ProcessorID(16) As String
    Public SystemName(16) As String, Backup_SystemName(16) As String
    Public NumberOfZonesInProcessor(16) As Short, Backup_NumberOfZonesInProcessor(16) As Short
    Public NumberOfControlChannels(16, 16) As Short, Backup_NumberOfControlChannels(16, 16) As Short
    Public FirstChannelNumberOfZone(16, 16) As Short, Backup_FirstChannelNumberOfZone(16, 16) As Short
    Public OutputChannelPatch(16, 144) As Short, Backup_OutputChannelPatch(16, 144) As Short
    Public OutputControlPatch(16, 16, 96) As Short, Backup_OutputControlPatch(16, 16, 96) As Short
    Public Output144Chan(16) As Boolean, Backup_Output144Chan(16) As Boolean
    Public SwitchModePatch(16, 97) As Boolean, Backup_SwitchModePatch(16, 97) As Boolean
    Public RelaySwitchPatch(16, 64) As Short, Backup_RelaySwitchPatch(16, 64) As Short
    Public RelaySwitchFunctions(16, 64) As Short, Backup_RelaySwitchFunctions(16, 64) As Short
    Public ZoneMasteringPatch(16, 16, 16) As Boolean, Backup_ZoneMasteringPatch(16, 16, 16) As Boolean
    Public ZoneName(16, 16) As String, Backup_ZoneName(16, 16) As String
    Public SceneName(16, 16, 20) As String, Backup_SceneName(16, 16, 20) As String
    Public ControlChannelName(16, 16, 96) As String, Backup_ControlChannelName(16, 16, 96) As String
    Public LightLevels(16, 16, 96, 20) As Short, Backup_LightLevels(16, 16, 96, 20) As Short
    Public CurrentLightLevels(16, 16, 96) As Short, Backup_CurrentLightLevels(16, 16, 96) As Short
    Public SliderLevels(96) As Short
    Public FadeRates(16, 16, 20) As Integer, Backup_FadeRates(16, 16, 20) As Integer
    Public SceneLinkDelay(16, 16, 20) As Integer, Backup_SceneLinkDelay(16, 16, 20) As Integer
    Public SceneLinkScene(16, 16, 20) As Short, Backup_SceneLinkScene(16, 16, 20) As Short
    Public LightLevels_CheckBoxes(16, 16, 96, 4) As Boolean
    Public LightLevels_CheckBoxes_Group(16, 16) As Short
    Public TimeClock_Active(16, 160) As Boolean, Backup_TimeClock_Active(16, 160) As Boolean
    Public TimeClock_BeforeNotAfter(16, 160) As Boolean, Backup_TimeClock_BeforeNotAfter(16, 160) As Boolean
    Public TimeClock_SunRise(16, 160) As Boolean, Backup_TimeClock_SunRise(16, 160) As Boolean
    Public TimeClock_SunSet(16, 160) As Boolean, Backup_TimeClock_SunSet(16, 160) As Boolean
    Public TimeClock_Day(16, 160) As Short, Backup_TimeClock_Day(16, 160) As Short
    Public TimeClock_Date_Day(16, 160) As Short, Backup_TimeClock_Date_Day(16, 160) As Short
    Public TimeClock_Date_Month(16, 160) As Short, Backup_TimeClock_Date_Month(16, 160) As Short
    Public TimeClock_Time_Hour(16, 160) As Short, Backup_TimeClock_Time_Hour(16, 160) As Short
    Public TimeClock_Time_Min(16, 160) As Short, Backup_TimeClock_Time_Min(16, 160) As Short
    Public TimeClock_Scene(16, 160) As Short, Backup_TimeClock_Scene(16, 160) As Short
    Public TimeClock_Zone(16, 160, 16) As Boolean, Backup_TimeClock_Zone(16, 160, 16) As Boolean
    Public TimeClock_TimeandDate(16) As Date
    Public User_SystemName(16) As String, User_ProcessorSerialNumber(16) As String, User_DateLastUpdated(16) As String
    Public User_NumberOfScenes(16, 16) As Short
    Public User_DesignerName As String = "", User_CompanyName As String = "", User_ProjectName As String = ""
    ' Blocks already read from each processor.
    Public bolBasicConfig(16), bolRelaySwitch(16), bolZoneMastering(16), bolNames_ZoneNames(16) As Boolean
    Public bolNames_SceneNames(16, 16) As Boolean
    Public bolNames_ChannelNames(16), bolLightFade_Light(16), bolLightFade_Fade(16), bolLightFade_Link(16) As Boolean
    Public bolMinorConfig(16), bolZoneLink(16), bolCurrentLightLevels(16), bolTimeCues(16) As Boolean
    Public bolSunSetRise(16), bolUserMemory(16), bolCheckForTimeClock(16), bolTimeClockAvailable(16) As Boolean
    ' Changes waiting to be written to each processor.
    Public bolUpdate_BasicConfig(16), bolUpdate_RelaySwitch(16), bolUpdate_TimeCues(16) As Boolean
    Public bolUpdate_UserMemory(16), bolUpdate_CurrentLightLevels(16) As Boolean
    Public bolDontUpdate, bolOnline, bolPercentage, bolSaveScene, bolIgnorCheckBox, bolIgnorSliderCheckBoxes As Boolean
    Public colPaleGreen As Color = Color.FromArgb(192, 255, 192)
    Public colPaleRed As Color = Color.FromArgb(255, 192, 192)
    Public colSceneIndication As Color = Color.Red

#End Region

#Region "Restricted Methods"
    Public Sub New()
        InitializeComponent()
        ' Names are read with .Length and .TrimEnd before anything has filled them, so they start empty.
        For a As Integer = 0 To 16
            SystemName(a) = ""
            User_SystemName(a) = ""
            User_ProcessorSerialNumber(a) = ""
            User_DateLastUpdated(a) = ""
            For z As Integer = 0 To 16
                ZoneName(a, z) = ""
            Next
        Next
    End Sub
#End Region

#Region "Form Events"
    Private Sub DorlaTo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The memory-read tab stays hidden until Ctrl + double-click on the status-bar address.
        MainTabs.TabPages.Remove(tab_MemRead)
        If My.Settings.ComPortName <> "" Then ComPort.PortName = My.Settings.ComPortName

        AddCheckBox_SwitchMode()
        IntialRelayScreenSetup()

        ' Nothing is selected until a system is connected, worked offline or loaded from a file.
        HideAllGroupBoxes()
        SI_HideLightLevelSliders()
        SI_HideChannelSelectRadioButtons()
        lbl_SS_SelectSystem.Visible = True
        lbl_LL_SelectZone.Visible = True
        lbl_TC_SelectSystem.Visible = True
        tmr_OneSec.Enabled = True

        ' The sizing code works on the form's default instance, so it follows the window only once
        ' the form is made.
        DorlaTo_Resize(Me, EventArgs.Empty)
        AddHandler Me.Resize, AddressOf DorlaTo_Resize
    End Sub

    Private Sub DorlaTo_Resize(ByVal sender As Object, ByVal e As System.EventArgs)
        SizeChange_DorlaTo()
        SizeChange()
    End Sub

    Private Sub DorlaTo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SU_ManageSaveDiscard()
        If ComPort.IsOpen Then ComPort.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Menu_Settings_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Settings_Reset.Click
        My.Settings.Reset()
    End Sub

    Private Sub CommsInfoText_Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommsInfoText_Timer.Tick
        ' Messages such as SI_MaxControlReached's stay up until the timer clears them.
        CommsInfoText.Text = ""
        CommsInfoText.BackColor = StatusStrip1.BackColor
        CommsInfoText_Timer.Enabled = False
    End Sub
#End Region

#Region "Connect, Offline, Tree, Save and Discard"
    Private Sub cmdConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConnect.Click
        SU_ManageSaveDiscard()
        bolOnline = True
        ' GetSystemInfo opens the port, finds the processors and builds the tree.
        If Not GetSystemInfo() Then
            bolOnline = False
            Exit Sub
        End If
        For intAddress As Short = 0 To 16
            If ProcessorVersion(intAddress) <> "" Then Send_SystemSettings(intAddress)
        Next
    End Sub

    Private Sub cmdOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOffline.Click
        SU_ManageSaveDiscard()
        bolOnline = False
        If ComPort.IsOpen Then ComPort.Close()
        ProcessorVersion(1) = "V57.Offline"
        Q57_Offline_SetFactoryDefaults(1)
        SetupTreeView()
    End Sub

    Private Sub SystemTreeView_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles SystemTreeView.BeforeSelect
        SU_ManageSaveDiscard()
    End Sub

    Private Sub SystemTreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles SystemTreeView.AfterSelect
        ' Labels read "(S-NN)   name" and "(Z-NN)   name"; zone 0 means no zone is selected.
        Dim strPath() As String = e.Node.FullPath.Split("\"c)
        CurrentSystem = CInt(strPath(0).Substring(3, 2))
        CurrentZone = 0
        If strPath.Length > 1 Then CurrentZone = CInt(strPath(1).Substring(3, 2))
        ts_lb_CurrentAddress.Text = "S-" & CurrentSystem.ToString("D2") & ", Z-" & CurrentZone.ToString("D2")
        lbl_SS_SelectSystem.Visible = False
        lbl_TC_SelectSystem.Visible = False
        If e.Node.Level = 0 Then SetupTreeView_System(CurrentSystem)
        RefreshTab()
    End Sub

    Private Sub SystemTreeView_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles SystemTreeView.BeforeExpand
        ' A zone's controls and outputs are read when it is first opened; "CH1" holds its place.
        If e.Node.Level = 1 AndAlso e.Node.Nodes(0).Text = "CH1" Then SetupTreeView_Zone(CInt(e.Node.Parent.Text.Substring(3, 2)))
    End Sub

    Private Sub MainTabs_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles MainTabs.Selecting
        SU_ManageSaveDiscard()
    End Sub

    Private Sub MainTabs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTabs.SelectedIndexChanged
        RefreshTab()
    End Sub

    ''' <summary>Moves the channel panel to the selected tab and brings that tab up to date.</summary>
    Private Sub RefreshTab()
        SizeChange()
        If SystemTreeView.SelectedNode Is Nothing Then Exit Sub
        If MainTabs.SelectedTab Is tab_SystemSetup Then
            gb_ZI_ChannelPatch.Parent = gbZoneInfo
            SU_SystemSetup()
        ElseIf MainTabs.SelectedTab Is tab_LightLevels Then
            SU_LightLevels()
        ElseIf MainTabs.SelectedTab Is tab_TimeClock Then
            SU_TimeClock()
        ElseIf MainTabs.SelectedTab Is tab_Relays Then
            SU_Relays()
        End If
    End Sub

    Private Sub cmdUpdateProcessor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateProcessor.Click
        Dim intSystem As Short = CShort(CurrentSystem)

        If bolUpdate_BasicConfig(intSystem) Then
            Write_BasicConfig(intSystem, False)
            bolUpdate_BasicConfig(intSystem) = False
        End If
        If bolUpdate_RelaySwitch(intSystem) Then
            Write_RelaySwitch(intSystem, False)
            bolUpdate_RelaySwitch(intSystem) = False
        End If

        ' Names have no pending flag: a name that differs from its backup is written.
        Dim bolNames As Boolean = SystemName(intSystem) <> Backup_SystemName(intSystem)
        For intZone As Short = 1 To 16
            bolNames = bolNames OrElse ZoneName(intSystem, intZone) <> Backup_ZoneName(intSystem, intZone)
        Next
        If bolNames Then Write_Names_Zone(intSystem, False)
        For intZone As Short = 1 To 16
            For intScene As Short = 1 To 20
                If SceneName(intSystem, intZone, intScene) <> Backup_SceneName(intSystem, intZone, intScene) Then
                    Write_Names_Scene(intSystem, intZone, False)
                    Exit For
                End If
            Next
        Next
        bolNames = False
        For intZone As Short = 1 To 16
            For intChannel As Short = 1 To 96
                bolNames = bolNames OrElse ControlChannelName(intSystem, intZone, intChannel) <> Backup_ControlChannelName(intSystem, intZone, intChannel)
            Next
        Next
        If bolNames Then Write_Names_Channel(intSystem, False)

        If bolUpdate_TimeCues(intSystem) Then
            Write_TimeCues(intSystem, False)
            bolUpdate_TimeCues(intSystem) = False
        End If
        If bolUpdate_UserMemory(intSystem) Then
            Write_UserMemory(intSystem, False)
            bolUpdate_UserMemory(intSystem) = False
        End If

        ' Hidden first, so SU_ManageSaveDiscard only takes the new backups.
        cmdUpdateProcessor.Visible = False
        SU_ManageSaveDiscard()
        If SystemTreeView.SelectedNode IsNot Nothing AndAlso SystemTreeView.SelectedNode.Level = 0 Then SetupTreeView_System(intSystem)
        RefreshTab()
    End Sub

    Private Sub cmdDiscardChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDiscardChanges.Click
        Array.Copy(Backup_NumberOfControlChannels, NumberOfControlChannels, NumberOfControlChannels.Length)
        Array.Copy(Backup_FirstChannelNumberOfZone, FirstChannelNumberOfZone, FirstChannelNumberOfZone.Length)
        Array.Copy(Backup_NumberOfZonesInProcessor, NumberOfZonesInProcessor, NumberOfZonesInProcessor.Length)
        Array.Copy(Backup_OutputChannelPatch, OutputChannelPatch, OutputChannelPatch.Length)
        Array.Copy(Backup_OutputControlPatch, OutputControlPatch, OutputControlPatch.Length)
        Array.Copy(Backup_Output144Chan, Output144Chan, Output144Chan.Length)
        Array.Copy(Backup_SwitchModePatch, SwitchModePatch, SwitchModePatch.Length)
        Array.Copy(Backup_SystemName, SystemName, SystemName.Length)
        Array.Copy(Backup_ZoneName, ZoneName, ZoneName.Length)
        Array.Copy(Backup_SceneName, SceneName, SceneName.Length)
        Array.Copy(Backup_ControlChannelName, ControlChannelName, ControlChannelName.Length)
        Array.Copy(Backup_LightLevels, LightLevels, LightLevels.Length)
        Array.Copy(Backup_FadeRates, FadeRates, FadeRates.Length)
        Array.Copy(Backup_SceneLinkDelay, SceneLinkDelay, SceneLinkDelay.Length)
        Array.Copy(Backup_SceneLinkScene, SceneLinkScene, SceneLinkScene.Length)
        Array.Copy(Backup_RelaySwitchPatch, RelaySwitchPatch, RelaySwitchPatch.Length)
        Array.Copy(Backup_RelaySwitchFunctions, RelaySwitchFunctions, RelaySwitchFunctions.Length)
        Array.Copy(Backup_TimeClock_Active, TimeClock_Active, TimeClock_Active.Length)
        Array.Copy(Backup_TimeClock_BeforeNotAfter, TimeClock_BeforeNotAfter, TimeClock_BeforeNotAfter.Length)
        Array.Copy(Backup_TimeClock_SunRise, TimeClock_SunRise, TimeClock_SunRise.Length)
        Array.Copy(Backup_TimeClock_SunSet, TimeClock_SunSet, TimeClock_SunSet.Length)
        Array.Copy(Backup_TimeClock_Day, TimeClock_Day, TimeClock_Day.Length)
        Array.Copy(Backup_TimeClock_Date_Day, TimeClock_Date_Day, TimeClock_Date_Day.Length)
        Array.Copy(Backup_TimeClock_Date_Month, TimeClock_Date_Month, TimeClock_Date_Month.Length)
        Array.Copy(Backup_TimeClock_Time_Hour, TimeClock_Time_Hour, TimeClock_Time_Hour.Length)
        Array.Copy(Backup_TimeClock_Time_Min, TimeClock_Time_Min, TimeClock_Time_Min.Length)
        Array.Copy(Backup_TimeClock_Scene, TimeClock_Scene, TimeClock_Scene.Length)
        Array.Copy(Backup_TimeClock_Zone, TimeClock_Zone, TimeClock_Zone.Length)

        ' User memory has no backup, so it is read again.
        Dim intSystem As Short = CShort(CurrentSystem)
        bolUserMemory(intSystem) = False
        Get_UserMemory(intSystem)
        bolUpdate_BasicConfig(intSystem) = False
        bolUpdate_RelaySwitch(intSystem) = False
        bolUpdate_TimeCues(intSystem) = False
        bolUpdate_UserMemory(intSystem) = False
        cmdUpdateProcessor.Visible = False
        RefreshTab()
    End Sub

    Private Sub cmdUpdateProcessor_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUpdateProcessor.VisibleChanged
        ' The code only ever shows the Update button; Discard goes with it.
        cmdDiscardChanges.Visible = cmdUpdateProcessor.Visible
    End Sub
#End Region

#Region "System Setup"
    ''' <summary>
    ''' One handler serves all 144 output boxes; the number after the last "_" is the output. A tick
    ''' patches that output to the chosen channel (or relay), a cleared box frees it.
    ''' </summary>
    Private Sub ck_ZI_ChanPatch_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            ck_ZI_ChanPatch_1.CheckedChanged, ck_ZI_ChanPatch_2.CheckedChanged, ck_ZI_ChanPatch_3.CheckedChanged, ck_ZI_ChanPatch_4.CheckedChanged, ck_ZI_ChanPatch_5.CheckedChanged, ck_ZI_ChanPatch_6.CheckedChanged, _
            ck_ZI_ChanPatch_7.CheckedChanged, ck_ZI_ChanPatch_8.CheckedChanged, ck_ZI_ChanPatch_9.CheckedChanged, ck_ZI_ChanPatch_10.CheckedChanged, ck_ZI_ChanPatch_11.CheckedChanged, ck_ZI_ChanPatch_12.CheckedChanged, _
            ck_ZI_ChanPatch_13.CheckedChanged, ck_ZI_ChanPatch_14.CheckedChanged, ck_ZI_ChanPatch_15.CheckedChanged, ck_ZI_ChanPatch_16.CheckedChanged, ck_ZI_ChanPatch_17.CheckedChanged, ck_ZI_ChanPatch_18.CheckedChanged, _
            ck_ZI_ChanPatch_19.CheckedChanged, ck_ZI_ChanPatch_20.CheckedChanged, ck_ZI_ChanPatch_21.CheckedChanged, ck_ZI_ChanPatch_22.CheckedChanged, ck_ZI_ChanPatch_23.CheckedChanged, ck_ZI_ChanPatch_24.CheckedChanged, _
            ck_ZI_ChanPatch_25.CheckedChanged, ck_ZI_ChanPatch_26.CheckedChanged, ck_ZI_ChanPatch_27.CheckedChanged, ck_ZI_ChanPatch_28.CheckedChanged, ck_ZI_ChanPatch_29.CheckedChanged, ck_ZI_ChanPatch_30.CheckedChanged, _
            ck_ZI_ChanPatch_31.CheckedChanged, ck_ZI_ChanPatch_32.CheckedChanged, ck_ZI_ChanPatch_33.CheckedChanged, ck_ZI_ChanPatch_34.CheckedChanged, ck_ZI_ChanPatch_35.CheckedChanged, ck_ZI_ChanPatch_36.CheckedChanged, _
            ck_ZI_ChanPatch_37.CheckedChanged, ck_ZI_ChanPatch_38.CheckedChanged, ck_ZI_ChanPatch_39.CheckedChanged, ck_ZI_ChanPatch_40.CheckedChanged, ck_ZI_ChanPatch_41.CheckedChanged, ck_ZI_ChanPatch_42.CheckedChanged, _
            ck_ZI_ChanPatch_43.CheckedChanged, ck_ZI_ChanPatch_44.CheckedChanged, ck_ZI_ChanPatch_45.CheckedChanged, ck_ZI_ChanPatch_46.CheckedChanged, ck_ZI_ChanPatch_47.CheckedChanged, ck_ZI_ChanPatch_48.CheckedChanged, _
            ck_ZI_ChanPatch_49.CheckedChanged, ck_ZI_ChanPatch_50.CheckedChanged, ck_ZI_ChanPatch_51.CheckedChanged, ck_ZI_ChanPatch_52.CheckedChanged, ck_ZI_ChanPatch_53.CheckedChanged, ck_ZI_ChanPatch_54.CheckedChanged, _
            ck_ZI_ChanPatch_55.CheckedChanged, ck_ZI_ChanPatch_56.CheckedChanged, ck_ZI_ChanPatch_57.CheckedChanged, ck_ZI_ChanPatch_58.CheckedChanged, ck_ZI_ChanPatch_59.CheckedChanged, ck_ZI_ChanPatch_60.CheckedChanged, _
            ck_ZI_ChanPatch_61.CheckedChanged, ck_ZI_ChanPatch_62.CheckedChanged, ck_ZI_ChanPatch_63.CheckedChanged, ck_ZI_ChanPatch_64.CheckedChanged, ck_ZI_ChanPatch_65.CheckedChanged, ck_ZI_ChanPatch_66.CheckedChanged, _
            ck_ZI_ChanPatch_67.CheckedChanged, ck_ZI_ChanPatch_68.CheckedChanged, ck_ZI_ChanPatch_69.CheckedChanged, ck_ZI_ChanPatch_70.CheckedChanged, ck_ZI_ChanPatch_71.CheckedChanged, ck_ZI_ChanPatch_72.CheckedChanged, _
            ck_ZI_ChanPatch_73.CheckedChanged, ck_ZI_ChanPatch_74.CheckedChanged, ck_ZI_ChanPatch_75.CheckedChanged, ck_ZI_ChanPatch_76.CheckedChanged, ck_ZI_ChanPatch_77.CheckedChanged, ck_ZI_ChanPatch_78.CheckedChanged, _
            ck_ZI_ChanPatch_79.CheckedChanged, ck_ZI_ChanPatch_80.CheckedChanged, ck_ZI_ChanPatch_81.CheckedChanged, ck_ZI_ChanPatch_82.CheckedChanged, ck_ZI_ChanPatch_83.CheckedChanged, ck_ZI_ChanPatch_84.CheckedChanged, _
            ck_ZI_ChanPatch_85.CheckedChanged, ck_ZI_ChanPatch_86.CheckedChanged, ck_ZI_ChanPatch_87.CheckedChanged, ck_ZI_ChanPatch_88.CheckedChanged, ck_ZI_ChanPatch_89.CheckedChanged, ck_ZI_ChanPatch_90.CheckedChanged, _
            ck_ZI_ChanPatch_91.CheckedChanged, ck_ZI_ChanPatch_92.CheckedChanged, ck_ZI_ChanPatch_93.CheckedChanged, ck_ZI_ChanPatch_94.CheckedChanged, ck_ZI_ChanPatch_95.CheckedChanged, ck_ZI_ChanPatch_96.CheckedChanged, _
            ck_ZI_ChanPatch_97.CheckedChanged, ck_ZI_ChanPatch_98.CheckedChanged, ck_ZI_ChanPatch_99.CheckedChanged, ck_ZI_ChanPatch_100.CheckedChanged, ck_ZI_ChanPatch_101.CheckedChanged, ck_ZI_ChanPatch_102.CheckedChanged, _
            ck_ZI_ChanPatch_103.CheckedChanged, ck_ZI_ChanPatch_104.CheckedChanged, ck_ZI_ChanPatch_105.CheckedChanged, ck_ZI_ChanPatch_106.CheckedChanged, ck_ZI_ChanPatch_107.CheckedChanged, ck_ZI_ChanPatch_108.CheckedChanged, _
            ck_ZI_ChanPatch_109.CheckedChanged, ck_ZI_ChanPatch_110.CheckedChanged, ck_ZI_ChanPatch_111.CheckedChanged, ck_ZI_ChanPatch_112.CheckedChanged, ck_ZI_ChanPatch_113.CheckedChanged, ck_ZI_ChanPatch_114.CheckedChanged, _
            ck_ZI_ChanPatch_115.CheckedChanged, ck_ZI_ChanPatch_116.CheckedChanged, ck_ZI_ChanPatch_117.CheckedChanged, ck_ZI_ChanPatch_118.CheckedChanged, ck_ZI_ChanPatch_119.CheckedChanged, ck_ZI_ChanPatch_120.CheckedChanged, _
            ck_ZI_ChanPatch_121.CheckedChanged, ck_ZI_ChanPatch_122.CheckedChanged, ck_ZI_ChanPatch_123.CheckedChanged, ck_ZI_ChanPatch_124.CheckedChanged, ck_ZI_ChanPatch_125.CheckedChanged, ck_ZI_ChanPatch_126.CheckedChanged, _
            ck_ZI_ChanPatch_127.CheckedChanged, ck_ZI_ChanPatch_128.CheckedChanged, ck_ZI_ChanPatch_129.CheckedChanged, ck_ZI_ChanPatch_130.CheckedChanged, ck_ZI_ChanPatch_131.CheckedChanged, ck_ZI_ChanPatch_132.CheckedChanged, _
            ck_ZI_ChanPatch_133.CheckedChanged, ck_ZI_ChanPatch_134.CheckedChanged, ck_ZI_ChanPatch_135.CheckedChanged, ck_ZI_ChanPatch_136.CheckedChanged, ck_ZI_ChanPatch_137.CheckedChanged, ck_ZI_ChanPatch_138.CheckedChanged, _
            ck_ZI_ChanPatch_139.CheckedChanged, ck_ZI_ChanPatch_140.CheckedChanged, ck_ZI_ChanPatch_141.CheckedChanged, ck_ZI_ChanPatch_142.CheckedChanged, ck_ZI_ChanPatch_143.CheckedChanged, ck_ZI_ChanPatch_144.CheckedChanged
        If bolIgnorCheckBox OrElse CurrentControl < 1 Then Exit Sub
        Dim thisBox As CheckBox = sender
        SI_UpdateOutputPatches(CurrentSystem, CShort(thisBox.Name.Substring(thisBox.Name.LastIndexOf("_") + 1)), CurrentControl, thisBox.Checked)
        bolUpdate_BasicConfig(CurrentSystem) = True
        cmdUpdateProcessor.Visible = True
    End Sub

    ''' <summary>
    ''' Shown by SU_SystemSetup when a system is chosen: fills each zone's channel count and name.
    ''' </summary>
    Private Sub gb_SI_ZoneSetup_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gb_SI_ZoneSetup.VisibleChanged
        If Not gb_SI_ZoneSetup.Visible Then Exit Sub
        Get_Names_Zone(CurrentSystem)
        bolDontUpdate = True
        For intZone As Short = 1 To 16
            CType(Controls.Find("nud_SI_Channel_" & intZone.ToString("D2"), True)(0), NumericUpDown).Value = NumberOfControlChannels(CurrentSystem, intZone)
            Controls.Find("tb_SI_ZoneName_" & intZone.ToString("D2"), True)(0).Text = ZoneName(CurrentSystem, intZone)
        Next
        bolDontUpdate = False
    End Sub

    ''' <summary>
    ''' A zone's channel count: past 96 channels in all the change goes back. Otherwise the zone table
    ''' is counted again and each output stays on its channel.
    ''' </summary>
    Private Sub nud_SI_Channel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            nud_SI_Channel_01.ValueChanged, nud_SI_Channel_02.ValueChanged, nud_SI_Channel_03.ValueChanged, nud_SI_Channel_04.ValueChanged, _
            nud_SI_Channel_05.ValueChanged, nud_SI_Channel_06.ValueChanged, nud_SI_Channel_07.ValueChanged, nud_SI_Channel_08.ValueChanged, _
            nud_SI_Channel_09.ValueChanged, nud_SI_Channel_10.ValueChanged, nud_SI_Channel_11.ValueChanged, nud_SI_Channel_12.ValueChanged, _
            nud_SI_Channel_13.ValueChanged, nud_SI_Channel_14.ValueChanged, nud_SI_Channel_15.ValueChanged, nud_SI_Channel_16.ValueChanged
        If bolDontUpdate Then Exit Sub
        Dim thisBox As NumericUpDown = sender
        Dim intUsed As Integer = SI_NumberOfControlsUsed()
        If intUsed > 96 Then
            SI_MaxControlReached()
            thisBox.Value -= intUsed - 96
            Exit Sub
        End If
        SI_Fill_OutputControlPatch_From_OutputChannelPatch()
        SI_Setup_NumberOfControlChannels(CurrentSystem)
        SI_Setup_FirstChannelNumberOfZone(CurrentSystem)
        SI_Setup_NumberOfZonesInProcessor(CurrentSystem)
        SI_Fill_OutputChannelPatch_From_OutputControlPatch()
        SI_NumberOfZonesUsed()
        nud_SI_NumberOfZones.Value = NumberOfZonesInProcessor(CurrentSystem)
        bolUpdate_BasicConfig(CurrentSystem) = True
        cmdUpdateProcessor.Visible = True
    End Sub

    ''' <summary>Zone, scene and channel names are kept as FormatSting_14 leaves them; Update writes
    ''' those that differ from their backups.</summary>
    Private Sub tb_SI_ZoneName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            tb_SI_ZoneName_01.TextChanged, tb_SI_ZoneName_02.TextChanged, tb_SI_ZoneName_03.TextChanged, tb_SI_ZoneName_04.TextChanged, _
            tb_SI_ZoneName_05.TextChanged, tb_SI_ZoneName_06.TextChanged, tb_SI_ZoneName_07.TextChanged, tb_SI_ZoneName_08.TextChanged, _
            tb_SI_ZoneName_09.TextChanged, tb_SI_ZoneName_10.TextChanged, tb_SI_ZoneName_11.TextChanged, tb_SI_ZoneName_12.TextChanged, _
            tb_SI_ZoneName_13.TextChanged, tb_SI_ZoneName_14.TextChanged, tb_SI_ZoneName_15.TextChanged, tb_SI_ZoneName_16.TextChanged
        If bolDontUpdate Then Exit Sub
        Dim thisBox As TextBox = sender
        ZoneName(CurrentSystem, CShort(thisBox.Name.Substring(15))) = FormatSting_14(thisBox.Text) & ""
        cmdUpdateProcessor.Visible = True
    End Sub

    Private Sub tb_ZI_SceneName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            tb_ZI_SceneName_01.TextChanged, tb_ZI_SceneName_02.TextChanged, tb_ZI_SceneName_03.TextChanged, tb_ZI_SceneName_04.TextChanged, _
            tb_ZI_SceneName_05.TextChanged, tb_ZI_SceneName_06.TextChanged, tb_ZI_SceneName_07.TextChanged, tb_ZI_SceneName_08.TextChanged, _
            tb_ZI_SceneName_09.TextChanged, tb_ZI_SceneName_10.TextChanged, tb_ZI_SceneName_11.TextChanged, tb_ZI_SceneName_12.TextChanged, _
            tb_ZI_SceneName_13.TextChanged, tb_ZI_SceneName_14.TextChanged, tb_ZI_SceneName_15.TextChanged, tb_ZI_SceneName_16.TextChanged, _
            tb_ZI_SceneName_17.TextChanged, tb_ZI_SceneName_18.TextChanged, tb_ZI_SceneName_19.TextChanged, tb_ZI_SceneName_20.TextChanged
        If bolDontUpdate Then Exit Sub
        Dim thisBox As TextBox = sender
        SceneName(CurrentSystem, CurrentZone, CShort(thisBox.Name.Substring(16))) = FormatSting_14(thisBox.Text) & ""
        cmdUpdateProcessor.Visible = True
    End Sub

    Private Sub tb_ZI_ChanName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            tb_ZI_ChanName_1.TextChanged, tb_ZI_ChanName_2.TextChanged, tb_ZI_ChanName_3.TextChanged, tb_ZI_ChanName_4.TextChanged, tb_ZI_ChanName_5.TextChanged, tb_ZI_ChanName_6.TextChanged, _
            tb_ZI_ChanName_7.TextChanged, tb_ZI_ChanName_8.TextChanged, tb_ZI_ChanName_9.TextChanged, tb_ZI_ChanName_10.TextChanged, tb_ZI_ChanName_11.TextChanged, tb_ZI_ChanName_12.TextChanged, _
            tb_ZI_ChanName_13.TextChanged, tb_ZI_ChanName_14.TextChanged, tb_ZI_ChanName_15.TextChanged, tb_ZI_ChanName_16.TextChanged, tb_ZI_ChanName_17.TextChanged, tb_ZI_ChanName_18.TextChanged, _
            tb_ZI_ChanName_19.TextChanged, tb_ZI_ChanName_20.TextChanged, tb_ZI_ChanName_21.TextChanged, tb_ZI_ChanName_22.TextChanged, tb_ZI_ChanName_23.TextChanged, tb_ZI_ChanName_24.TextChanged, _
            tb_ZI_ChanName_25.TextChanged, tb_ZI_ChanName_26.TextChanged, tb_ZI_ChanName_27.TextChanged, tb_ZI_ChanName_28.TextChanged, tb_ZI_ChanName_29.TextChanged, tb_ZI_ChanName_30.TextChanged, _
            tb_ZI_ChanName_31.TextChanged, tb_ZI_ChanName_32.TextChanged, tb_ZI_ChanName_33.TextChanged, tb_ZI_ChanName_34.TextChanged, tb_ZI_ChanName_35.TextChanged, tb_ZI_ChanName_36.TextChanged, _
            tb_ZI_ChanName_37.TextChanged, tb_ZI_ChanName_38.TextChanged, tb_ZI_ChanName_39.TextChanged, tb_ZI_ChanName_40.TextChanged, tb_ZI_ChanName_41.TextChanged, tb_ZI_ChanName_42.TextChanged, _
            tb_ZI_ChanName_43.TextChanged, tb_ZI_ChanName_44.TextChanged, tb_ZI_ChanName_45.TextChanged, tb_ZI_ChanName_46.TextChanged, tb_ZI_ChanName_47.TextChanged, tb_ZI_ChanName_48.TextChanged, _
            tb_ZI_ChanName_49.TextChanged, tb_ZI_ChanName_50.TextChanged, tb_ZI_ChanName_51.TextChanged, tb_ZI_ChanName_52.TextChanged, tb_ZI_ChanName_53.TextChanged, tb_ZI_ChanName_54.TextChanged, _
            tb_ZI_ChanName_55.TextChanged, tb_ZI_ChanName_56.TextChanged, tb_ZI_ChanName_57.TextChanged, tb_ZI_ChanName_58.TextChanged, tb_ZI_ChanName_59.TextChanged, tb_ZI_ChanName_60.TextChanged, _
            tb_ZI_ChanName_61.TextChanged, tb_ZI_ChanName_62.TextChanged, tb_ZI_ChanName_63.TextChanged, tb_ZI_ChanName_64.TextChanged, tb_ZI_ChanName_65.TextChanged, tb_ZI_ChanName_66.TextChanged, _
            tb_ZI_ChanName_67.TextChanged, tb_ZI_ChanName_68.TextChanged, tb_ZI_ChanName_69.TextChanged, tb_ZI_ChanName_70.TextChanged, tb_ZI_ChanName_71.TextChanged, tb_ZI_ChanName_72.TextChanged, _
            tb_ZI_ChanName_73.TextChanged, tb_ZI_ChanName_74.TextChanged, tb_ZI_ChanName_75.TextChanged, tb_ZI_ChanName_76.TextChanged, tb_ZI_ChanName_77.TextChanged, tb_ZI_ChanName_78.TextChanged, _
            tb_ZI_ChanName_79.TextChanged, tb_ZI_ChanName_80.TextChanged, tb_ZI_ChanName_81.TextChanged, tb_ZI_ChanName_82.TextChanged, tb_ZI_ChanName_83.TextChanged, tb_ZI_ChanName_84.TextChanged, _
            tb_ZI_ChanName_85.TextChanged, tb_ZI_ChanName_86.TextChanged, tb_ZI_ChanName_87.TextChanged, tb_ZI_ChanName_88.TextChanged, tb_ZI_ChanName_89.TextChanged, tb_ZI_ChanName_90.TextChanged, _
            tb_ZI_ChanName_91.TextChanged, tb_ZI_ChanName_92.TextChanged, tb_ZI_ChanName_93.TextChanged, tb_ZI_ChanName_94.TextChanged, tb_ZI_ChanName_95.TextChanged, tb_ZI_ChanName_96.TextChanged
        If bolDontUpdate Then Exit Sub
        Dim thisBox As TextBox = sender
        ControlChannelName(CurrentSystem, CurrentZone, CShort(thisBox.Name.Substring(15))) = FormatSting_14(thisBox.Text) & ""
        cmdUpdateProcessor.Visible = True
    End Sub

    Private Sub cmd_SI_EditNames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_SI_EditNames.Click
        tb_EN_SystemName.Text = User_SystemName(CurrentSystem)
        tb_EN_ProjectName.Text = User_ProjectName
        tb_EN_DesignerName.Text = User_DesignerName
        tb_EN_CompanyName.Text = User_CompanyName
        gb_SI_EditNames.Visible = True
    End Sub

    ''' <summary>The names go straight to the processor's user memory, as the serial number does.</summary>
    Private Sub cmd_EN_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_EN_Save.Click
        User_SystemName(CurrentSystem) = tb_EN_SystemName.Text
        User_ProjectName = tb_EN_ProjectName.Text
        User_DesignerName = tb_EN_DesignerName.Text
        User_CompanyName = tb_EN_CompanyName.Text
        Write_UserMemory(CurrentSystem, False)
        lbl_SI_ProjectName.Text = "Project Name: " & User_ProjectName
        lbl_SI_DesignerName.Text = "Designer Name: " & User_DesignerName
        lbl_SI_CompanyName.Text = "Company Name: " & User_CompanyName
        gb_SI_EditNames.Visible = False
        SU_SystemSetup()
    End Sub

    Private Sub cmd_EN_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_EN_Cancel.Click
        gb_SI_EditNames.Visible = False
    End Sub

    ''' <summary>The preset menus write into the box they were opened on (CurrentTextBox).</summary>
    Private Sub cms_Names_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cms_ZoneNames.Opening, cms_SceneNames.Opening, cms_ChannelNames.Opening
        CurrentTextBox = CType(sender, ContextMenuStrip).SourceControl.Name
    End Sub

    Private Sub cms_ZoneSceneNames_Item_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            cms_ZoneNames_Item1.Click, cms_ZoneNames_Item2.Click, cms_ZoneNames_Item3.Click, cms_ZoneNames_Item4.Click, cms_ZoneNames_Item5.Click, _
            cms_ZoneNames_Item6.Click, cms_ZoneNames_Item7.Click, cms_ZoneNames_Item8.Click, cms_ZoneNames_Item9.Click, cms_ZoneNames_Item10.Click, _
            cms_ZoneNames_Item11.Click, cms_ZoneNames_Item12.Click, cms_ZoneNames_Item13.Click, _
            cms_SceneNames_Item1.Click, cms_SceneNames_Item2.Click, cms_SceneNames_Item3.Click, cms_SceneNames_Item4.Click, cms_SceneNames_Item5.Click, _
            cms_SceneNames_Item6.Click, cms_SceneNames_Item7.Click, cms_SceneNames_Item8.Click, cms_SceneNames_Item9.Click, cms_SceneNames_Item10.Click
        Dim thisBox As TextBox = Controls.Find(CurrentTextBox, True)(0)
        thisBox.Text = CType(sender, ToolStripMenuItem).Text
        thisBox.SelectionStart = thisBox.Text.Length
    End Sub

    ''' <summary>Choosing a channel of the zone shows the outputs patched to it.</summary>
    Private Sub rb_ZI_ChanName_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            rb_ZI_ChanName_1.CheckedChanged, rb_ZI_ChanName_2.CheckedChanged, rb_ZI_ChanName_3.CheckedChanged, rb_ZI_ChanName_4.CheckedChanged, rb_ZI_ChanName_5.CheckedChanged, rb_ZI_ChanName_6.CheckedChanged, _
            rb_ZI_ChanName_7.CheckedChanged, rb_ZI_ChanName_8.CheckedChanged, rb_ZI_ChanName_9.CheckedChanged, rb_ZI_ChanName_10.CheckedChanged, rb_ZI_ChanName_11.CheckedChanged, rb_ZI_ChanName_12.CheckedChanged, _
            rb_ZI_ChanName_13.CheckedChanged, rb_ZI_ChanName_14.CheckedChanged, rb_ZI_ChanName_15.CheckedChanged, rb_ZI_ChanName_16.CheckedChanged, rb_ZI_ChanName_17.CheckedChanged, rb_ZI_ChanName_18.CheckedChanged, _
            rb_ZI_ChanName_19.CheckedChanged, rb_ZI_ChanName_20.CheckedChanged, rb_ZI_ChanName_21.CheckedChanged, rb_ZI_ChanName_22.CheckedChanged, rb_ZI_ChanName_23.CheckedChanged, rb_ZI_ChanName_24.CheckedChanged, _
            rb_ZI_ChanName_25.CheckedChanged, rb_ZI_ChanName_26.CheckedChanged, rb_ZI_ChanName_27.CheckedChanged, rb_ZI_ChanName_28.CheckedChanged, rb_ZI_ChanName_29.CheckedChanged, rb_ZI_ChanName_30.CheckedChanged, _
            rb_ZI_ChanName_31.CheckedChanged, rb_ZI_ChanName_32.CheckedChanged, rb_ZI_ChanName_33.CheckedChanged, rb_ZI_ChanName_34.CheckedChanged, rb_ZI_ChanName_35.CheckedChanged, rb_ZI_ChanName_36.CheckedChanged, _
            rb_ZI_ChanName_37.CheckedChanged, rb_ZI_ChanName_38.CheckedChanged, rb_ZI_ChanName_39.CheckedChanged, rb_ZI_ChanName_40.CheckedChanged, rb_ZI_ChanName_41.CheckedChanged, rb_ZI_ChanName_42.CheckedChanged, _
            rb_ZI_ChanName_43.CheckedChanged, rb_ZI_ChanName_44.CheckedChanged, rb_ZI_ChanName_45.CheckedChanged, rb_ZI_ChanName_46.CheckedChanged, rb_ZI_ChanName_47.CheckedChanged, rb_ZI_ChanName_48.CheckedChanged, _
            rb_ZI_ChanName_49.CheckedChanged, rb_ZI_ChanName_50.CheckedChanged, rb_ZI_ChanName_51.CheckedChanged, rb_ZI_ChanName_52.CheckedChanged, rb_ZI_ChanName_53.CheckedChanged, rb_ZI_ChanName_54.CheckedChanged, _
            rb_ZI_ChanName_55.CheckedChanged, rb_ZI_ChanName_56.CheckedChanged, rb_ZI_ChanName_57.CheckedChanged, rb_ZI_ChanName_58.CheckedChanged, rb_ZI_ChanName_59.CheckedChanged, rb_ZI_ChanName_60.CheckedChanged, _
            rb_ZI_ChanName_61.CheckedChanged, rb_ZI_ChanName_62.CheckedChanged, rb_ZI_ChanName_63.CheckedChanged, rb_ZI_ChanName_64.CheckedChanged, rb_ZI_ChanName_65.CheckedChanged, rb_ZI_ChanName_66.CheckedChanged, _
            rb_ZI_ChanName_67.CheckedChanged, rb_ZI_ChanName_68.CheckedChanged, rb_ZI_ChanName_69.CheckedChanged, rb_ZI_ChanName_70.CheckedChanged, rb_ZI_ChanName_71.CheckedChanged, rb_ZI_ChanName_72.CheckedChanged, _
            rb_ZI_ChanName_73.CheckedChanged, rb_ZI_ChanName_74.CheckedChanged, rb_ZI_ChanName_75.CheckedChanged, rb_ZI_ChanName_76.CheckedChanged, rb_ZI_ChanName_77.CheckedChanged, rb_ZI_ChanName_78.CheckedChanged, _
            rb_ZI_ChanName_79.CheckedChanged, rb_ZI_ChanName_80.CheckedChanged, rb_ZI_ChanName_81.CheckedChanged, rb_ZI_ChanName_82.CheckedChanged, rb_ZI_ChanName_83.CheckedChanged, rb_ZI_ChanName_84.CheckedChanged, _
            rb_ZI_ChanName_85.CheckedChanged, rb_ZI_ChanName_86.CheckedChanged, rb_ZI_ChanName_87.CheckedChanged, rb_ZI_ChanName_88.CheckedChanged, rb_ZI_ChanName_89.CheckedChanged, rb_ZI_ChanName_90.CheckedChanged, _
            rb_ZI_ChanName_91.CheckedChanged, rb_ZI_ChanName_92.CheckedChanged, rb_ZI_ChanName_93.CheckedChanged, rb_ZI_ChanName_94.CheckedChanged, rb_ZI_ChanName_95.CheckedChanged, rb_ZI_ChanName_96.CheckedChanged
        Dim thisButton As RadioButton = sender
        If Not thisButton.Checked Then Exit Sub
        CurrentControl = FirstChannelNumberOfZone(CurrentSystem, CurrentZone) + CShort(thisButton.Name.Substring(15))
        SI_SetupOutputPatchDisplay(CurrentSystem, CurrentZone, CurrentControl)
    End Sub

    ''' <summary>
    ''' Scenes per zone. Checked from code under bolDontUpdate the count is only shown; the display
    ''' routine marks user memory pending when the user chose it.
    ''' </summary>
    Private Sub rb_ZI_Scenes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_ZI_5Scene.CheckedChanged, rb_ZI_9Scene.CheckedChanged, rb_ZI_20Scene.CheckedChanged
        Dim thisButton As RadioButton = sender
        If Not thisButton.Checked Then Exit Sub
        Dim intScenes As Short = Val(thisButton.Name.Substring(6))
        If Not bolDontUpdate Then User_NumberOfScenes(CurrentSystem, CurrentZone) = intScenes
        SC_DisplayCorrectNumberOfScenes(intScenes, True)
    End Sub
#End Region

#Region "Light Levels"
#End Region

#Region "Time Clock and Relays"
#End Region

#Region "Files"
#End Region

End Class
