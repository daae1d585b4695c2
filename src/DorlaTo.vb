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
    ''' <summary>
    ''' The number after the last underscore in each box's name is the output it stands for;
    ''' ck_ZI_ChanPatch_CheckedChanged parses that suffix, so renaming a box changes which output a
    ''' tick on it patches.
    ''' </summary>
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
    ''' <summary>
    ''' The scene last selected for each processor address and zone, indexed (address, zone), both
    ''' running 0 to 16.
    ''' </summary>
    Public CurrentScene(16, 16) As Short
    Public CurrentTextBox As String
    Public RL_TimeRL_Sent As Integer
    ''' <summary>
    ''' Raw processor memory, one row per address with 20481 entries (positions 0 to 20480); the
    ''' Store arrays have the same shape.
    ''' </summary>
    Public ProcessorMemory(16, 20480) As String, ProcessorMemoryStore(16, 20480) As String
    Public OfflineMemory(16, 20480) As String, OfflineMemoryStore(16, 20480) As String
    ''' <summary>
    ''' FileMemory is the image filled when a hex file is loaded. LoadFromFile clears only the
    ''' chosen address's row of it, using the 20481-entry row length as its stride.
    ''' </summary>
    Public FileMemory(16, 20480) As String
    ''' <summary>
    ''' For each address, the hex text that the Write_ routines build during a save to file; it is
    ''' set to "" before each save so nothing from an earlier save is carried over.
    ''' </summary>
    Public SaveToFileMemory(16) As String
    ''' <summary>
    ''' A non-empty ProcessorVersion marks an address as present, whether found on the port or made
    ''' up offline as "V57.Offline". Connect sends settings only to such addresses.
    ''' </summary>
    Public ProcessorVersion(16) As String, Backup_ProcessorVersion(16) As String
    Public ProcessorID(16) As String
    Public SystemName(16) As String, Backup_SystemName(16) As String
    ''' <summary>
    ''' NumberOfZonesInProcessor is per address. NumberOfControlChannels and
    ''' FirstChannelNumberOfZone are per (address, zone) and together lay the zones out over the 96
    ''' control channels; the channel-count handler recomputes all three whenever one zone's count
    ''' changes.
    ''' </summary>
    Public NumberOfZonesInProcessor(16) As Short, Backup_NumberOfZonesInProcessor(16) As Short
    Public NumberOfControlChannels(16, 16) As Short, Backup_NumberOfControlChannels(16, 16) As Short
    Public FirstChannelNumberOfZone(16, 16) As Short, Backup_FirstChannelNumberOfZone(16, 16) As Short
    ''' <summary>
    ''' OutputChannelPatch maps each output (0 to 144) of an address to a control number.
    ''' OutputControlPatch holds the same patch by (address, zone, channel). The channel-count
    ''' handler converts from one form to the other and back around a recount.
    ''' </summary>
    Public OutputChannelPatch(16, 144) As Short, Backup_OutputChannelPatch(16, 144) As Short
    Public OutputControlPatch(16, 16, 96) As Short, Backup_OutputControlPatch(16, 16, 96) As Short
    Public Output144Chan(16) As Boolean, Backup_Output144Chan(16) As Boolean
    ''' <summary>
    ''' The second index runs to 97, one past the 96 control channels.
    ''' </summary>
    Public SwitchModePatch(16, 97) As Boolean, Backup_SwitchModePatch(16, 97) As Boolean
    ''' <summary>
    ''' Relay tables indexed (address, relay 0 to 64).
    ''' </summary>
    Public RelaySwitchPatch(16, 64) As Short, Backup_RelaySwitchPatch(16, 64) As Short
    Public RelaySwitchFunctions(16, 64) As Short, Backup_RelaySwitchFunctions(16, 64) As Short
    ''' <summary>
    ''' Indexed (address, zone, zone).
    ''' </summary>
    Public ZoneMasteringPatch(16, 16, 16) As Boolean, Backup_ZoneMasteringPatch(16, 16, 16) As Boolean
    Public ZoneName(16, 16) As String, Backup_ZoneName(16, 16) As String
    Public SceneName(16, 16, 20) As String, Backup_SceneName(16, 16, 20) As String
    Public ControlChannelName(16, 16, 96) As String, Backup_ControlChannelName(16, 16, 96) As String
    ''' <summary>
    ''' LightLevels is (address, zone, channel, scene), so channel c's level in scene n of zone z is
    ''' LightLevels(s, z, c, n). CurrentLightLevels drops the scene index and holds the live levels,
    ''' which Get Current Levels copies onto the sliders.
    ''' </summary>
    Public LightLevels(16, 16, 96, 20) As Short, Backup_LightLevels(16, 16, 96, 20) As Short
    Public CurrentLightLevels(16, 16, 96) As Short, Backup_CurrentLightLevels(16, 16, 96) As Short
    ''' <summary>
    ''' One entry per channel 1 to 96 of the zone now shown, not per zone. The slider handler writes
    ''' it, and Get Current Levels overwrites it from CurrentLightLevels.
    ''' </summary>
    Public SliderLevels(96) As Short
    ''' <summary>
    ''' Fade rates and scene links are kept per (address, zone, scene 1 to 20).
    ''' </summary>
    Public FadeRates(16, 16, 20) As Integer, Backup_FadeRates(16, 16, 20) As Integer
    Public SceneLinkDelay(16, 16, 20) As Integer, Backup_SceneLinkDelay(16, 16, 20) As Integer
    Public SceneLinkScene(16, 16, 20) As Short, Backup_SceneLinkScene(16, 16, 20) As Short
    ''' <summary>
    ''' The last index is the tick group 0 to 4. LightLevels_CheckBoxes_Group holds which group each
    ''' (address, zone) currently shows: 0 is None, 4 is All, 1 to 3 are user groups.
    ''' </summary>
    Public LightLevels_CheckBoxes(16, 16, 96, 4) As Boolean
    Public LightLevels_CheckBoxes_Group(16, 16) As Short
    ''' <summary>
    ''' Time-cue tables are indexed (address, cue 1 to 160). TC_CueSetting_Changed rewrites one
    ''' cue's entries across all of them from the cue controls, and Discard restores them from the
    ''' Backup_ copies.
    ''' </summary>
    Public TimeClock_Active(16, 160) As Boolean, Backup_TimeClock_Active(16, 160) As Boolean
    Public TimeClock_BeforeNotAfter(16, 160) As Boolean, Backup_TimeClock_BeforeNotAfter(16, 160) As Boolean
    Public TimeClock_SunRise(16, 160) As Boolean, Backup_TimeClock_SunRise(16, 160) As Boolean
    Public TimeClock_SunSet(16, 160) As Boolean, Backup_TimeClock_SunSet(16, 160) As Boolean
    ''' <summary>
    ''' Holds the day-of-week list index. A cue set by day of week has its date day and month both
    ''' 0.
    ''' </summary>
    Public TimeClock_Day(16, 160) As Short, Backup_TimeClock_Day(16, 160) As Short
    Public TimeClock_Date_Day(16, 160) As Short, Backup_TimeClock_Date_Day(16, 160) As Short
    Public TimeClock_Date_Month(16, 160) As Short, Backup_TimeClock_Date_Month(16, 160) As Short
    Public TimeClock_Time_Hour(16, 160) As Short, Backup_TimeClock_Time_Hour(16, 160) As Short
    Public TimeClock_Time_Min(16, 160) As Short, Backup_TimeClock_Time_Min(16, 160) As Short
    Public TimeClock_Scene(16, 160) As Short, Backup_TimeClock_Scene(16, 160) As Short
    ''' <summary>
    ''' The added last index is the zone: True where the cue applies to that zone.
    ''' </summary>
    Public TimeClock_Zone(16, 160, 16) As Boolean, Backup_TimeClock_Zone(16, 160, 16) As Boolean
    ''' <summary>
    ''' The processor's clock for each address. tmr_OneSec_Tick advances it by one second per tick
    ''' between reads.
    ''' </summary>
    Public TimeClock_TimeandDate(16) As Date
    ''' <summary>
    ''' Text kept in each processor's user memory. The project, designer and company names on the
    ''' next line are single strings shared by all addresses, not arrays.
    ''' </summary>
    Public User_SystemName(16) As String, User_ProcessorSerialNumber(16) As String, User_DateLastUpdated(16) As String
    ''' <summary>
    ''' The scene count chosen per (address, zone): 5, 9 or 20.
    ''' </summary>
    Public User_NumberOfScenes(16, 16) As Short
    Public User_DesignerName As String = "", User_CompanyName As String = "", User_ProjectName As String = ""
    ' Blocks already read from each processor.
    Public bolBasicConfig(16), bolRelaySwitch(16), bolZoneMastering(16), bolNames_ZoneNames(16) As Boolean
    ''' <summary>
    ''' Scene names are tracked per (address, zone), not per address alone.
    ''' </summary>
    Public bolNames_SceneNames(16, 16) As Boolean
    Public bolNames_ChannelNames(16), bolLightFade_Light(16), bolLightFade_Fade(16), bolLightFade_Link(16) As Boolean
    Public bolMinorConfig(16), bolZoneLink(16), bolCurrentLightLevels(16), bolTimeCues(16) As Boolean
    Public bolSunSetRise(16), bolUserMemory(16), bolCheckForTimeClock(16), bolTimeClockAvailable(16) As Boolean
    ' Changes waiting to be written to each processor.
    Public bolUpdate_BasicConfig(16), bolUpdate_RelaySwitch(16), bolUpdate_TimeCues(16) As Boolean
    Public bolUpdate_UserMemory(16), bolUpdate_CurrentLightLevels(16) As Boolean
    ''' <summary>
    ''' bolDontUpdate is raised while code fills controls, so their change handlers return at once
    ''' and the fill is not taken as user edits. It must be lowered again afterwards, or later edits
    ''' are dropped. bolOnline is True only after a successful Connect.
    ''' </summary>
    Public bolDontUpdate, bolOnline, bolPercentage, bolSaveScene, bolIgnorCheckBox, bolIgnorSliderCheckBoxes As Boolean
    Public colPaleGreen As Color = Color.FromArgb(192, 255, 192)
    Public colPaleRed As Color = Color.FromArgb(255, 192, 192)
    Public colSceneIndication As Color = Color.Red

#End Region

#Region "Restricted Methods"
    ''' <summary>
    ''' InitializeComponent must run before the loops, since the form's controls exist only after it
    ''' returns. The loops then cover every address 0 to 16 and every zone 0 to 16, including the
    ''' unused 0 entries.
    ''' </summary>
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
        ' An empty saved name leaves the port name set on the designer's ComPort.
        If My.Settings.ComPortName <> "" Then ComPort.PortName = My.Settings.ComPortName

        ' The switch-mode boxes and the relay screen are built once, here, before any system is
        ' selected.
        AddCheckBox_SwitchMode()
        IntialRelayScreenSetup()
        ' Mono shows a TextBox's own edit menu before its ContextMenuStrip; setting ContextMenu to Nothing
        ' drops it, so a right-click on a name box opens the preset names.
        For Each box As Control In gb_SI_ZoneSetup.Controls.Cast(Of Control).Concat(gb_ZI_SceneNames.Controls.Cast(Of Control)).Concat(ZI_ChannelPanal.Controls.Cast(Of Control))
            ' Only boxes that carry a ContextMenuStrip lose their ContextMenu; any other box in
            ' these groups keeps its own.
            If box.ContextMenuStrip IsNot Nothing Then box.ContextMenu = Nothing
        Next
        KeepCaretsInText(Me)

        ' Starts in the same empty state that ForgetProcessors returns to, with every tab showing
        ' its select-a-system prompt.
        ShowNothingSelected()
        ' The timer runs for the form's whole life; its tick returns at once unless the Time Clock
        ' tab is shown and the current processor has a clock.
        tmr_OneSec.Enabled = True

        ' The sizing code works on the form's default instance, so it follows the window only once
        ' the form is made.
        DorlaTo_Resize(Me, EventArgs.Empty)
        ' Attached only after the first manual call, so Resize events raised while the form was
        ' still being built never reach the sizing code.
        AddHandler Me.Resize, AddressOf DorlaTo_Resize
    End Sub

    ''' <summary>
    ''' Nothing is selected until a system is connected, worked offline or loaded from a file.
    ''' </summary>
    Private Sub ShowNothingSelected()
        ' Called from Load and ForgetProcessors, whenever no processor is selected.
        HideAllGroupBoxes()
        clb_TC_Ques.Items.Clear()
        SI_HideLightLevelSliders()
        SI_HideChannelSelectRadioButtons()
        lbl_SS_SelectSystem.Visible = True
        lbl_LL_SelectZone.Visible = True
        lbl_TC_SelectSystem.Visible = True
        ' Light Levels shows no zone, as SU_LightLevels does for zone 0; the output patch goes back into System
        ' Setup's zone box, where RefreshTab puts it.
        For Each gb As GroupBox In New GroupBox() {gb_LL_LightLevel, gb_LL_SceneLink, gb_LL_FadeRate, gb_LL_SceneSelection, gb_ZI_ChannelPatch}
            ' Hidden whether or not they were visible, so this can run from any tab.
            gb.Visible = False
        Next
        ' A control has only one parent, so setting it here takes the patch box out of whichever
        ' tab last held it.
        gb_ZI_ChannelPatch.Parent = gbZoneInfo
        ' The cue settings hold no cue.
        clb_TC_ZoneSelection.Items.Clear()
        For Each rb As RadioButton In New RadioButton() {rb_TC_Day, rb_TC_Date, rb_TC_Normal, rb_TC_Sunrise, rb_TC_Sunset, rb_TC_Before, rb_TC_After}
            ' Unchecking from code raises CheckedChanged, but TC_CueSetting_Changed returns: the
            ' cue list was cleared above, so its SelectedIndex is -1 and there is no cue to write
            ' into.
            rb.Checked = False
        Next
        ' -1 leaves each list with no selection; the same cue handler ignores these changes for
        ' the same reason.
        lb_TC_DayOfWeek.SelectedIndex = -1 : lb_TC_Month.SelectedIndex = -1 : lb_TC_SceneSelection.SelectedIndex = -1
        ' Day of month resets to 1, the first day; the hour and minute reset to 0.
        nud_TC_DayOfMonth.Value = 1 : nud_TC_Hours.Value = 0 : nud_TC_Mins.Value = 0
    End Sub

    Private Sub DorlaTo_Resize(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The form-level sizing runs before the general SizeChange, on every resize and on each
        ' tab refresh through RefreshTab.
        SizeChange_DorlaTo()
        SizeChange()
    End Sub

    Private Sub DorlaTo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Unsent edits are dealt with while the port is still open; the port is closed only
        ' afterwards.
        SU_ManageSaveDiscard()
        If ComPort.IsOpen Then ComPort.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close raises FormClosing, so leaving through the menu also goes through the
        ' save-or-discard step and closes the port.
        Me.Close()
    End Sub

    Private Sub Menu_Settings_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Settings_Reset.Click
        ' Every saved setting, the port name included, returns to its default. The port in use
        ' keeps its name until the next start, since the name is read only at Load.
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
        ' Edits made under the old connection are saved or discarded before ForgetProcessors
        ' throws that state away.
        SU_ManageSaveDiscard()
        ForgetProcessors()
        ' Set before GetSystemInfo so that code called during discovery sees the program as
        ' online; it is set back only if discovery fails.
        bolOnline = True
        ' GetSystemInfo opens the port, finds the processors and builds the tree.
        If Not GetSystemInfo() Then
            bolOnline = False
            Exit Sub
        End If
        For intAddress As Short = 0 To 16
            ' ForgetProcessors left every version as Nothing, which VB's <> treats as equal to "",
            ' so only addresses that GetSystemInfo filled in are sent their settings.
            If ProcessorVersion(intAddress) <> "" Then Send_SystemSettings(intAddress)
        Next
    End Sub

    Private Sub cmdOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOffline.Click
        SU_ManageSaveDiscard()
        ' Offline work uses address 1 only: it is given a version so it counts as present, filled
        ' with factory defaults, and then the tree is built from it.
        bolOnline = False
        ForgetProcessors()
        ProcessorVersion(1) = "V57.Offline"
        Q57_Offline_SetFactoryDefaults(1)
        SetupTreeView()
    End Sub

    ''' <summary>
    ''' Closes the port and forgets the processors read before, so that Connect and Work Offline
    ''' read each processor as on a first start.
    ''' </summary>
    Private Sub ForgetProcessors()
        ' The port is closed first, so nothing more is read from it while the state below is
        ' cleared.
        If ComPort.IsOpen Then ComPort.Close()
        ' Clearing the selected node would select another, which reads its processor.
        SystemTreeView.SelectedNode = Nothing
        SystemTreeView.Nodes.Clear()
        ShowNothingSelected()
        ' Array.Clear sets every version to Nothing, which the tests against "" elsewhere treat as
        ' no processor.
        Array.Clear(ProcessorVersion, 0, ProcessorVersion.Length)
        For intAddress As Integer = 0 To 16
            User_SystemName(intAddress) = ""
        Next
        ' bolNames_SceneNames is two-dimensional; Array.Clear with its Length clears all 17 × 17
        ' entries just as it clears the one-dimensional flags. A new per-processor read flag has
        ' to be added to this list, or it survives a reconnect.
        For Each bolRead As Array In New Array() {bolBasicConfig, bolRelaySwitch, bolZoneMastering, bolNames_ZoneNames, bolNames_SceneNames, _
                bolNames_ChannelNames, bolLightFade_Light, bolLightFade_Fade, bolLightFade_Link, bolMinorConfig, bolZoneLink, _
                bolCurrentLightLevels, bolTimeCues, bolSunSetRise, bolUserMemory, bolCheckForTimeClock, bolTimeClockAvailable}
            Array.Clear(bolRead, 0, bolRead.Length)
        Next
    End Sub

    Private Sub SystemTreeView_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles SystemTreeView.BeforeSelect
        ' Saving rebuilds the selected processor's zone nodes (SetupTreeView_System); a node clicked
        ' below it then gives way to the fresh zone in its zone's place.
        Dim nodZone As TreeNode = e.Node
        ' The walk stops at level 1, a zone, or stays at level 0, a system. For example, a channel
        ' node at level 2 under the third zone gives intZone 2.
        Do While nodZone.Level > 1
            nodZone = nodZone.Parent
        Loop
        ' For a system node this is the system's own position, since no walk took place.
        Dim intZone As Integer = nodZone.Index
        ' Saving may rebuild the zone nodes under the selected system, which can take e.Node out
        ' of the tree.
        SU_ManageSaveDiscard()
        ' A node taken out of the tree has no TreeView. The click on it is cancelled, and the node
        ' at the same index in the rebuilt list is selected instead; that raises BeforeSelect
        ' again for a node still in the tree.
        If e.Node.TreeView Is Nothing Then
            e.Cancel = True
            ' The count test keeps a zone index that no longer exists, after zones were removed,
            ' from selecting anything.
            If intZone < SystemTreeView.SelectedNode.Nodes.Count Then SystemTreeView.SelectedNode = SystemTreeView.SelectedNode.Nodes(intZone)
        End If
    End Sub

    Private Sub SystemTreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles SystemTreeView.AfterSelect
        ' Labels read "(S-NN)   name" and "(Z-NN)   name"; zone 0 means no zone is selected.
        Dim strPath() As String = e.Node.FullPath.Split("\"c)
        ' For example, "(S-03)   Hall" gives Substring(3, 2) = "03", so CurrentSystem is 3. A zone
        ' node adds a second part such as "(Z-07)   Foyer", giving CurrentZone 7, and nodes deeper
        ' than a zone take their zone from that same second part.
        CurrentSystem = CInt(strPath(0).Substring(3, 2))
        CurrentZone = 0
        If strPath.Length > 1 Then CurrentZone = CInt(strPath(1).Substring(3, 2))
        ' "D2" pads to two digits: system 3 in zone 7 shows "S-03, Z-07".
        ts_lb_CurrentAddress.Text = "S-" & CurrentSystem.ToString("D2") & ", Z-" & CurrentZone.ToString("D2")
        lbl_SS_SelectSystem.Visible = False
        lbl_TC_SelectSystem.Visible = False
        ' Only selecting a system rebuilds its zone nodes; selecting a zone or a channel leaves
        ' the tree as it is.
        If e.Node.Level = 0 Then SetupTreeView_System(CurrentSystem)
        RefreshTab()
    End Sub

    Private Sub SystemTreeView_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles SystemTreeView.BeforeExpand
        ' A zone's controls and outputs are read when it is first opened; "CH1" holds its place.
        If e.Node.Level = 1 AndAlso e.Node.Nodes(0).Text = "CH1" Then SetupTreeView_Zone(CInt(e.Node.Parent.Text.Substring(3, 2)))
    End Sub

    Private Sub MainTabs_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles MainTabs.Selecting
        ' Selecting fires before the tab changes, so edits are saved or discarded while the tab
        ' being left is still current.
        SU_ManageSaveDiscard()
    End Sub

    Private Sub MainTabs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTabs.SelectedIndexChanged
        ' Runs after the change, so RefreshTab sees the new SelectedTab.
        RefreshTab()
    End Sub

    ''' <summary>Moves the channel panel to the selected tab and brings that tab up to date.</summary>
    Private Sub RefreshTab()
        ' Sizing is done even when no node is selected; the tab contents are filled only once one
        ' is.
        SizeChange()
        If SystemTreeView.SelectedNode Is Nothing Then Exit Sub
        If MainTabs.SelectedTab Is tab_SystemSetup Then
            ' The channel patch box is shared between tabs; System Setup takes it back into
            ' gbZoneInfo before filling.
            gb_ZI_ChannelPatch.Parent = gbZoneInfo
            SU_SystemSetup()
        ElseIf MainTabs.SelectedTab Is tab_LightLevels Then
            SU_LightLevels()
        ElseIf MainTabs.SelectedTab Is tab_TimeClock Then
            SU_TimeClock()
            ' A processor is asked for its time only if it has a clock; tmr_OneSec then moves the
            ' shown time on between reads.
            If bolTimeClockAvailable(CurrentSystem) Then GetTimeClockTime(CurrentSystem)
        ElseIf MainTabs.SelectedTab Is tab_Relays Then
            SU_Relays()
        End If
    End Sub

    Private Sub cmdUpdateProcessor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateProcessor.Click
        ' One address is used for every write below.
        Dim intSystem As Short = CShort(CurrentSystem)

        ' Each pending flag is cleared only after its write returns, so a write that throws leaves
        ' its flag set and Update still shown.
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
            ' OrElse skips further comparisons once a difference is found. For example, if only
            ' zone 4's name changed, bolNames turns True at zone 4, and one Write_Names_Zone call
            ' then sends the zone names for the processor.
            bolNames = bolNames OrElse ZoneName(intSystem, intZone) <> Backup_ZoneName(intSystem, intZone)
        Next
        If bolNames Then Write_Names_Zone(intSystem, False)
        For intZone As Short = 1 To 16
            For intScene As Short = 1 To 20
                ' Exit For leaves only the scene loop, so each zone with at least one changed
                ' scene name is written once, and the zone loop goes on to the next zone.
                If SceneName(intSystem, intZone, intScene) <> Backup_SceneName(intSystem, intZone, intScene) Then
                    Write_Names_Scene(intSystem, intZone, False)
                    Exit For
                End If
            Next
        Next
        ' Reused for the channel names, which have their own comparison over every zone and
        ' channel.
        bolNames = False
        For intZone As Short = 1 To 16
            For intChannel As Short = 1 To 96
                bolNames = bolNames OrElse ControlChannelName(intSystem, intZone, intChannel) <> Backup_ControlChannelName(intSystem, intZone, intChannel)
            Next
        Next
        ' A single call covers the channel names of every zone once any of them differs from its
        ' backup.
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
        ' With Update hidden, this call takes new backups from the values just written, so a later
        ' Discard returns to them rather than to the values before the write.
        SU_ManageSaveDiscard()
        ' Zone names and counts may have changed, so the selected system's zone nodes are rebuilt;
        ' a selected zone node keeps the tree as it is.
        If SystemTreeView.SelectedNode IsNot Nothing AndAlso SystemTreeView.SelectedNode.Level = 0 Then SetupTreeView_System(intSystem)
        RefreshTab()
    End Sub

    Private Sub cmdDiscardChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDiscardChanges.Click
        ' Array.Copy treats a multidimensional array as one flat run in row order, so with
        ' matching shapes every element lands in its own place. A backup of another shape would
        ' scramble the data or make Array.Copy throw.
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
        ' With the read flag cleared, Get_UserMemory reads the block from the processor again
        ' instead of keeping the edited values.
        bolUserMemory(intSystem) = False
        Get_UserMemory(intSystem)
        ' The pending flags are cleared for the current address only; other addresses keep theirs.
        bolUpdate_BasicConfig(intSystem) = False
        bolUpdate_RelaySwitch(intSystem) = False
        bolUpdate_TimeCues(intSystem) = False
        bolUpdate_UserMemory(intSystem) = False
        ' Hiding Update also hides Discard, through cmdUpdateProcessor_VisibleChanged.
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
        ' CurrentControl stays below 1 until one of the zone's channel buttons is picked, so ticks
        ' made before that change nothing. While bolIgnorCheckBox is set, ticks set by code are
        ' ignored too.
        If bolIgnorCheckBox OrElse CurrentControl < 1 Then Exit Sub
        Dim thisBox As CheckBox = sender
        ' For example, ticking ck_ZI_ChanPatch_83 while CurrentControl is 13 patches output 83 to
        ' control 13; clearing the box frees output 83 again.
        SI_UpdateOutputPatches(CurrentSystem, CShort(thisBox.Name.Substring(thisBox.Name.LastIndexOf("_") + 1)), CurrentControl, thisBox.Checked)
        ' The output patch is part of the basic configuration, so this is the flag Update looks
        ' at.
        bolUpdate_BasicConfig(CurrentSystem) = True
        cmdUpdateProcessor.Visible = True
    End Sub

    ''' <summary>
    ''' Shown by SU_SystemSetup when a system is chosen: fills each zone's channel count and name.
    ''' </summary>
    Private Sub gb_SI_ZoneSetup_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gb_SI_ZoneSetup.VisibleChanged
        ' VisibleChanged also fires when the box is hidden; only a show fills it.
        If Not gb_SI_ZoneSetup.Visible Then Exit Sub
        ' Zone names are read before the boxes are filled from ZoneName.
        Get_Names_Zone(CurrentSystem)
        ' Each assignment raises ValueChanged or TextChanged; bolDontUpdate makes those handlers
        ' return, so the fill is not taken as edits and Update does not appear.
        bolDontUpdate = True
        For intZone As Short = 1 To 16
            ' For zone 5 this finds "nud_SI_Channel_05". Find with True searches nested containers
            ' too, and each name must exist, since taking (0) of an empty result throws.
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
        ' The total is checked before any table is recomputed, so a rejected change leaves the
        ' layout untouched.
        Dim intUsed As Integer = SI_NumberOfControlsUsed()
        If intUsed > 96 Then
            SI_MaxControlReached()
            ' For example, if zones total 100 after this change, the box drops by 4. Setting Value
            ' raises ValueChanged again, so the handler runs once more with 96 in use and
            ' recomputes the layout then.
            thisBox.Value -= intUsed - 96
            Exit Sub
        End If
        ' Order matters: the patch is first captured per (zone, channel) under the old layout,
        ' then the counts, first channels and zone count are recomputed, and only then is the
        ' output patch rebuilt from the zone form under the new layout.
        SI_Fill_OutputControlPatch_From_OutputChannelPatch()
        SI_Setup_NumberOfControlChannels(CurrentSystem)
        SI_Setup_FirstChannelNumberOfZone(CurrentSystem)
        SI_Setup_NumberOfZonesInProcessor(CurrentSystem)
        SI_Fill_OutputChannelPatch_From_OutputControlPatch()
        SI_NumberOfZonesUsed()
        ' The zone-count box shows the recount, so it follows the channel boxes rather than being
        ' set by the user.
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
        ' Substring(15) of "tb_SI_ZoneName_07" is "07", so zone 7 of the current system gets the
        ' formatted text. & "" turns a Nothing result into "", which the backup comparison in
        ' Update needs.
        ZoneName(CurrentSystem, CShort(thisBox.Name.Substring(15))) = FormatSting_14(thisBox.Text) & ""
        ' There is no pending flag for names; Update finds them by comparing with their backups.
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
        ' Substring(16) of "tb_ZI_SceneName_12" is "12". The name is stored under CurrentZone, so
        ' the boxes must have been filled for that zone.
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
        ' Substring(15) of "tb_ZI_ChanName_42" is "42", the channel counted within the zone, not
        ' the absolute control number.
        ControlChannelName(CurrentSystem, CurrentZone, CShort(thisBox.Name.Substring(15))) = FormatSting_14(thisBox.Text) & ""
        cmdUpdateProcessor.Visible = True
    End Sub

    Private Sub cmd_SI_EditNames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_SI_EditNames.Click
        ' The editor opens with the values now held, so Cancel leaves them exactly as they were.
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
        ' These names bypass Update and its backups: they are written the moment Save is clicked.
        Write_UserMemory(CurrentSystem, False)
        lbl_SI_ProjectName.Text = "Project Name: " & User_ProjectName
        lbl_SI_DesignerName.Text = "Designer Name: " & User_DesignerName
        lbl_SI_CompanyName.Text = "Company Name: " & User_CompanyName
        gb_SI_EditNames.Visible = False
        ' SU_SystemSetup redraws the System Setup tab with the new names.
        SU_SystemSetup()
    End Sub

    Private Sub cmd_EN_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_EN_Cancel.Click
        gb_SI_EditNames.Visible = False
    End Sub

    ''' <summary>The preset menus write into the box they were opened on (CurrentTextBox).</summary>
    Private Sub cms_Names_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cms_ZoneNames.Opening, cms_SceneNames.Opening, cms_ChannelNames.Opening
        ' The box is remembered by name; the item handler finds it again with Controls.Find.
        CurrentTextBox = CType(sender, ContextMenuStrip).SourceControl.Name
    End Sub

    Private Sub cms_ZoneSceneNames_Item_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            cms_ZoneNames_Item1.Click, cms_ZoneNames_Item2.Click, cms_ZoneNames_Item3.Click, cms_ZoneNames_Item4.Click, cms_ZoneNames_Item5.Click, _
            cms_ZoneNames_Item6.Click, cms_ZoneNames_Item7.Click, cms_ZoneNames_Item8.Click, cms_ZoneNames_Item9.Click, cms_ZoneNames_Item10.Click, _
            cms_ZoneNames_Item11.Click, cms_ZoneNames_Item12.Click, cms_ZoneNames_Item13.Click, _
            cms_SceneNames_Item1.Click, cms_SceneNames_Item2.Click, cms_SceneNames_Item3.Click, cms_SceneNames_Item4.Click, cms_SceneNames_Item5.Click, _
            cms_SceneNames_Item6.Click, cms_SceneNames_Item7.Click, cms_SceneNames_Item8.Click, cms_SceneNames_Item9.Click, cms_SceneNames_Item10.Click
        ' Find with True searches nested containers, where the name boxes sit.
        Dim thisBox As TextBox = Controls.Find(CurrentTextBox, True)(0)
        ' Setting Text raises the box's TextChanged, so the name handler stores the preset just as
        ' if it had been typed.
        thisBox.Text = CType(sender, ToolStripMenuItem).Text
        ' Puts the caret after the inserted name.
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
        ' Both the button being cleared and the one being checked raise CheckedChanged; only the
        ' checked one goes on.
        If Not thisButton.Checked Then Exit Sub
        ' For example, if the zone's first channel number is 10 and rb_ZI_ChanName_3 is checked,
        ' Substring(15) gives "3" and CurrentControl becomes 13, the number the patch boxes then
        ' use.
        CurrentControl = FirstChannelNumberOfZone(CurrentSystem, CurrentZone) + CShort(thisButton.Name.Substring(15))
        ' The patch boxes are redrawn for the chosen control, so they show only the outputs
        ' patched to it.
        SI_SetupOutputPatchDisplay(CurrentSystem, CurrentZone, CurrentControl)
    End Sub

    ''' <summary>
    ''' Scenes per zone. Checked from code under bolDontUpdate the count is only shown; the display
    ''' routine marks user memory pending when the user chose it.
    ''' </summary>
    Private Sub rb_ZI_Scenes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_ZI_5Scene.CheckedChanged, rb_ZI_9Scene.CheckedChanged, rb_ZI_20Scene.CheckedChanged
        Dim thisButton As RadioButton = sender
        If Not thisButton.Checked Then Exit Sub
        ' Val reads the leading digits: "rb_ZI_20Scene".Substring(6) is "20Scene", and Val gives
        ' 20; the other buttons give 5 and 9.
        Dim intScenes As Short = Val(thisButton.Name.Substring(6))
        If Not bolDontUpdate Then User_NumberOfScenes(CurrentSystem, CurrentZone) = intScenes
        ' The display's tiers count the scenes without OFF.
        SC_DisplayCorrectNumberOfScenes(intScenes - 1, True)
    End Sub
#End Region

#Region "Light Levels"
    ''' <summary>
    ''' One handler serves the twenty scene buttons; the scene number is read from the button's name.
    ''' A click selects that scene: its levels go to the sliders and, online, the processor changes scene.
    ''' </summary>
    Private Sub cmd_LL_Scene_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            cmd_LL_Scene_01.Click, cmd_LL_Scene_02.Click, cmd_LL_Scene_03.Click, cmd_LL_Scene_04.Click, cmd_LL_Scene_05.Click, cmd_LL_Scene_06.Click, _
            cmd_LL_Scene_07.Click, cmd_LL_Scene_08.Click, cmd_LL_Scene_09.Click, cmd_LL_Scene_10.Click, cmd_LL_Scene_11.Click, cmd_LL_Scene_12.Click, _
            cmd_LL_Scene_13.Click, cmd_LL_Scene_14.Click, cmd_LL_Scene_15.Click, cmd_LL_Scene_16.Click, cmd_LL_Scene_17.Click, cmd_LL_Scene_18.Click, _
            cmd_LL_Scene_19.Click, cmd_LL_Scene_20.Click
        Send_SceneButton(CurrentSystem, sender)
        ' Runs after the scene button has been handled, so the scene-link display is redrawn with
        ' the new selection.
        SU_LL_SceneLinking()
    End Sub

    Private Sub cmd_LL_StoreToScene_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_LL_StoreToScene.Click
        ' The store routine knows this button by its text, "Store To Current Scene".
        Send_StoreToScene(CurrentSystem, sender)
        ' Once the store is done, the button's highlight is cleared.
        cmd_LL_StoreToScene.BackColor = Color.Transparent
    End Sub

    Private Sub cmd_LL_StoreToAnyScene_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_LL_StoreToAnyScene.Click
        ' The dialog stores the sliders into the scene the user picks there.
        SaveToAnyScene.ShowDialog()
    End Sub

    Private Sub cmd_LL_FadeRates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_LL_FadeRates.Click
        ' Modal too; the fade rates are edited inside the dialog.
        FadeRatesDialog.ShowDialog()
    End Sub

    Private Sub cmd_LL_SceneLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_LL_SceneLink.Click
        ' The "Scene Link" button of gb_LL_SceneLink; the dialog saves the links and redraws this tab.
        SceneLinkDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' A moved slider keeps its level in SliderLevels, which the store and update routines read, and
    ''' shows it in its label. The levels can then be sent with Update Levels.
    ''' </summary>
    Private Sub hsb_ZI_LightLevel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            hsb_ZI_LightLevel_1.ValueChanged, hsb_ZI_LightLevel_2.ValueChanged, hsb_ZI_LightLevel_3.ValueChanged, hsb_ZI_LightLevel_4.ValueChanged, hsb_ZI_LightLevel_5.ValueChanged, hsb_ZI_LightLevel_6.ValueChanged, _
            hsb_ZI_LightLevel_7.ValueChanged, hsb_ZI_LightLevel_8.ValueChanged, hsb_ZI_LightLevel_9.ValueChanged, hsb_ZI_LightLevel_10.ValueChanged, hsb_ZI_LightLevel_11.ValueChanged, hsb_ZI_LightLevel_12.ValueChanged, _
            hsb_ZI_LightLevel_13.ValueChanged, hsb_ZI_LightLevel_14.ValueChanged, hsb_ZI_LightLevel_15.ValueChanged, hsb_ZI_LightLevel_16.ValueChanged, hsb_ZI_LightLevel_17.ValueChanged, hsb_ZI_LightLevel_18.ValueChanged, _
            hsb_ZI_LightLevel_19.ValueChanged, hsb_ZI_LightLevel_20.ValueChanged, hsb_ZI_LightLevel_21.ValueChanged, hsb_ZI_LightLevel_22.ValueChanged, hsb_ZI_LightLevel_23.ValueChanged, hsb_ZI_LightLevel_24.ValueChanged, _
            hsb_ZI_LightLevel_25.ValueChanged, hsb_ZI_LightLevel_26.ValueChanged, hsb_ZI_LightLevel_27.ValueChanged, hsb_ZI_LightLevel_28.ValueChanged, hsb_ZI_LightLevel_29.ValueChanged, hsb_ZI_LightLevel_30.ValueChanged, _
            hsb_ZI_LightLevel_31.ValueChanged, hsb_ZI_LightLevel_32.ValueChanged, hsb_ZI_LightLevel_33.ValueChanged, hsb_ZI_LightLevel_34.ValueChanged, hsb_ZI_LightLevel_35.ValueChanged, hsb_ZI_LightLevel_36.ValueChanged, _
            hsb_ZI_LightLevel_37.ValueChanged, hsb_ZI_LightLevel_38.ValueChanged, hsb_ZI_LightLevel_39.ValueChanged, hsb_ZI_LightLevel_40.ValueChanged, hsb_ZI_LightLevel_41.ValueChanged, hsb_ZI_LightLevel_42.ValueChanged, _
            hsb_ZI_LightLevel_43.ValueChanged, hsb_ZI_LightLevel_44.ValueChanged, hsb_ZI_LightLevel_45.ValueChanged, hsb_ZI_LightLevel_46.ValueChanged, hsb_ZI_LightLevel_47.ValueChanged, hsb_ZI_LightLevel_48.ValueChanged, _
            hsb_ZI_LightLevel_49.ValueChanged, hsb_ZI_LightLevel_50.ValueChanged, hsb_ZI_LightLevel_51.ValueChanged, hsb_ZI_LightLevel_52.ValueChanged, hsb_ZI_LightLevel_53.ValueChanged, hsb_ZI_LightLevel_54.ValueChanged, _
            hsb_ZI_LightLevel_55.ValueChanged, hsb_ZI_LightLevel_56.ValueChanged, hsb_ZI_LightLevel_57.ValueChanged, hsb_ZI_LightLevel_58.ValueChanged, hsb_ZI_LightLevel_59.ValueChanged, hsb_ZI_LightLevel_60.ValueChanged, _
            hsb_ZI_LightLevel_61.ValueChanged, hsb_ZI_LightLevel_62.ValueChanged, hsb_ZI_LightLevel_63.ValueChanged, hsb_ZI_LightLevel_64.ValueChanged, hsb_ZI_LightLevel_65.ValueChanged, hsb_ZI_LightLevel_66.ValueChanged, _
            hsb_ZI_LightLevel_67.ValueChanged, hsb_ZI_LightLevel_68.ValueChanged, hsb_ZI_LightLevel_69.ValueChanged, hsb_ZI_LightLevel_70.ValueChanged, hsb_ZI_LightLevel_71.ValueChanged, hsb_ZI_LightLevel_72.ValueChanged, _
            hsb_ZI_LightLevel_73.ValueChanged, hsb_ZI_LightLevel_74.ValueChanged, hsb_ZI_LightLevel_75.ValueChanged, hsb_ZI_LightLevel_76.ValueChanged, hsb_ZI_LightLevel_77.ValueChanged, hsb_ZI_LightLevel_78.ValueChanged, _
            hsb_ZI_LightLevel_79.ValueChanged, hsb_ZI_LightLevel_80.ValueChanged, hsb_ZI_LightLevel_81.ValueChanged, hsb_ZI_LightLevel_82.ValueChanged, hsb_ZI_LightLevel_83.ValueChanged, hsb_ZI_LightLevel_84.ValueChanged, _
            hsb_ZI_LightLevel_85.ValueChanged, hsb_ZI_LightLevel_86.ValueChanged, hsb_ZI_LightLevel_87.ValueChanged, hsb_ZI_LightLevel_88.ValueChanged, hsb_ZI_LightLevel_89.ValueChanged, hsb_ZI_LightLevel_90.ValueChanged, _
            hsb_ZI_LightLevel_91.ValueChanged, hsb_ZI_LightLevel_92.ValueChanged, hsb_ZI_LightLevel_93.ValueChanged, hsb_ZI_LightLevel_94.ValueChanged, hsb_ZI_LightLevel_95.ValueChanged, hsb_ZI_LightLevel_96.ValueChanged
        Dim thisBar As HScrollBar = sender
        ' For example, "hsb_ZI_LightLevel_42" gives 42, and SliderLevels(42) takes the bar's
        ' value. Values set from code arrive here as well, whenever they change the bar.
        SliderLevels(CShort(thisBar.Name.Substring(thisBar.Name.LastIndexOf("_") + 1))) = thisBar.Value
        ' All level labels are redrawn from SliderLevels, not just this slider's.
        SI_UpdateLevelLabels()
        ' Stays enabled until the levels are sent or reloaded from the processor.
        cmd_LL_UpdateLevels.Enabled = True
    End Sub

    ''' <summary>Steps slider n up or down by one, within its range.</summary>
    Private Sub LL_StepSlider(ByVal intChannel As Short, ByVal bolRaise As Boolean)
        ' Controls with a key looks only at the panel's direct children, so the sliders must sit
        ' directly in ZI_ChannelPanal.
        Dim thisBar As HScrollBar = ZI_ChannelPanal.Controls("hsb_ZI_LightLevel_" & intChannel)
        If bolRaise Then
            ' At Maximum, Min leaves the value unchanged, so no ValueChanged is raised and nothing
            ' else happens; otherwise the slider handler records the new level.
            thisBar.Value = Min(thisBar.Maximum, thisBar.Value + 1)
        Else
            thisBar.Value = Max(thisBar.Minimum, thisBar.Value - 1)
        End If
    End Sub

    Private Sub cmd_ZI_RaiseLower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            cmd_ZI_Raise_1.Click, cmd_ZI_Raise_2.Click, cmd_ZI_Raise_3.Click, cmd_ZI_Raise_4.Click, cmd_ZI_Raise_5.Click, cmd_ZI_Raise_6.Click, _
            cmd_ZI_Raise_7.Click, cmd_ZI_Raise_8.Click, cmd_ZI_Raise_9.Click, cmd_ZI_Raise_10.Click, cmd_ZI_Raise_11.Click, cmd_ZI_Raise_12.Click, _
            cmd_ZI_Raise_13.Click, cmd_ZI_Raise_14.Click, cmd_ZI_Raise_15.Click, cmd_ZI_Raise_16.Click, cmd_ZI_Raise_17.Click, cmd_ZI_Raise_18.Click, _
            cmd_ZI_Raise_19.Click, cmd_ZI_Raise_20.Click, cmd_ZI_Raise_21.Click, cmd_ZI_Raise_22.Click, cmd_ZI_Raise_23.Click, cmd_ZI_Raise_24.Click, _
            cmd_ZI_Raise_25.Click, cmd_ZI_Raise_26.Click, cmd_ZI_Raise_27.Click, cmd_ZI_Raise_28.Click, cmd_ZI_Raise_29.Click, cmd_ZI_Raise_30.Click, _
            cmd_ZI_Raise_31.Click, cmd_ZI_Raise_32.Click, cmd_ZI_Raise_33.Click, cmd_ZI_Raise_34.Click, cmd_ZI_Raise_35.Click, cmd_ZI_Raise_36.Click, _
            cmd_ZI_Raise_37.Click, cmd_ZI_Raise_38.Click, cmd_ZI_Raise_39.Click, cmd_ZI_Raise_40.Click, cmd_ZI_Raise_41.Click, cmd_ZI_Raise_42.Click, _
            cmd_ZI_Raise_43.Click, cmd_ZI_Raise_44.Click, cmd_ZI_Raise_45.Click, cmd_ZI_Raise_46.Click, cmd_ZI_Raise_47.Click, cmd_ZI_Raise_48.Click, _
            cmd_ZI_Raise_49.Click, cmd_ZI_Raise_50.Click, cmd_ZI_Raise_51.Click, cmd_ZI_Raise_52.Click, cmd_ZI_Raise_53.Click, cmd_ZI_Raise_54.Click, _
            cmd_ZI_Raise_55.Click, cmd_ZI_Raise_56.Click, cmd_ZI_Raise_57.Click, cmd_ZI_Raise_58.Click, cmd_ZI_Raise_59.Click, cmd_ZI_Raise_60.Click, _
            cmd_ZI_Raise_61.Click, cmd_ZI_Raise_62.Click, cmd_ZI_Raise_63.Click, cmd_ZI_Raise_64.Click, cmd_ZI_Raise_65.Click, cmd_ZI_Raise_66.Click, _
            cmd_ZI_Raise_67.Click, cmd_ZI_Raise_68.Click, cmd_ZI_Raise_69.Click, cmd_ZI_Raise_70.Click, cmd_ZI_Raise_71.Click, cmd_ZI_Raise_72.Click, _
            cmd_ZI_Raise_73.Click, cmd_ZI_Raise_74.Click, cmd_ZI_Raise_75.Click, cmd_ZI_Raise_76.Click, cmd_ZI_Raise_77.Click, cmd_ZI_Raise_78.Click, _
            cmd_ZI_Raise_79.Click, cmd_ZI_Raise_80.Click, cmd_ZI_Raise_81.Click, cmd_ZI_Raise_82.Click, cmd_ZI_Raise_83.Click, cmd_ZI_Raise_84.Click, _
            cmd_ZI_Raise_85.Click, cmd_ZI_Raise_86.Click, cmd_ZI_Raise_87.Click, cmd_ZI_Raise_88.Click, cmd_ZI_Raise_89.Click, cmd_ZI_Raise_90.Click, _
            cmd_ZI_Raise_91.Click, cmd_ZI_Raise_92.Click, cmd_ZI_Raise_93.Click, cmd_ZI_Raise_94.Click, cmd_ZI_Raise_95.Click, cmd_ZI_Raise_96.Click, _
            cmd_ZI_Lower_1.Click, cmd_ZI_Lower_2.Click, cmd_ZI_Lower_3.Click, cmd_ZI_Lower_4.Click, cmd_ZI_Lower_5.Click, cmd_ZI_Lower_6.Click, _
            cmd_ZI_Lower_7.Click, cmd_ZI_Lower_8.Click, cmd_ZI_Lower_9.Click, cmd_ZI_Lower_10.Click, cmd_ZI_Lower_11.Click, cmd_ZI_Lower_12.Click, _
            cmd_ZI_Lower_13.Click, cmd_ZI_Lower_14.Click, cmd_ZI_Lower_15.Click, cmd_ZI_Lower_16.Click, cmd_ZI_Lower_17.Click, cmd_ZI_Lower_18.Click, _
            cmd_ZI_Lower_19.Click, cmd_ZI_Lower_20.Click, cmd_ZI_Lower_21.Click, cmd_ZI_Lower_22.Click, cmd_ZI_Lower_23.Click, cmd_ZI_Lower_24.Click, _
            cmd_ZI_Lower_25.Click, cmd_ZI_Lower_26.Click, cmd_ZI_Lower_27.Click, cmd_ZI_Lower_28.Click, cmd_ZI_Lower_29.Click, cmd_ZI_Lower_30.Click, _
            cmd_ZI_Lower_31.Click, cmd_ZI_Lower_32.Click, cmd_ZI_Lower_33.Click, cmd_ZI_Lower_34.Click, cmd_ZI_Lower_35.Click, cmd_ZI_Lower_36.Click, _
            cmd_ZI_Lower_37.Click, cmd_ZI_Lower_38.Click, cmd_ZI_Lower_39.Click, cmd_ZI_Lower_40.Click, cmd_ZI_Lower_41.Click, cmd_ZI_Lower_42.Click, _
            cmd_ZI_Lower_43.Click, cmd_ZI_Lower_44.Click, cmd_ZI_Lower_45.Click, cmd_ZI_Lower_46.Click, cmd_ZI_Lower_47.Click, cmd_ZI_Lower_48.Click, _
            cmd_ZI_Lower_49.Click, cmd_ZI_Lower_50.Click, cmd_ZI_Lower_51.Click, cmd_ZI_Lower_52.Click, cmd_ZI_Lower_53.Click, cmd_ZI_Lower_54.Click, _
            cmd_ZI_Lower_55.Click, cmd_ZI_Lower_56.Click, cmd_ZI_Lower_57.Click, cmd_ZI_Lower_58.Click, cmd_ZI_Lower_59.Click, cmd_ZI_Lower_60.Click, _
            cmd_ZI_Lower_61.Click, cmd_ZI_Lower_62.Click, cmd_ZI_Lower_63.Click, cmd_ZI_Lower_64.Click, cmd_ZI_Lower_65.Click, cmd_ZI_Lower_66.Click, _
            cmd_ZI_Lower_67.Click, cmd_ZI_Lower_68.Click, cmd_ZI_Lower_69.Click, cmd_ZI_Lower_70.Click, cmd_ZI_Lower_71.Click, cmd_ZI_Lower_72.Click, _
            cmd_ZI_Lower_73.Click, cmd_ZI_Lower_74.Click, cmd_ZI_Lower_75.Click, cmd_ZI_Lower_76.Click, cmd_ZI_Lower_77.Click, cmd_ZI_Lower_78.Click, _
            cmd_ZI_Lower_79.Click, cmd_ZI_Lower_80.Click, cmd_ZI_Lower_81.Click, cmd_ZI_Lower_82.Click, cmd_ZI_Lower_83.Click, cmd_ZI_Lower_84.Click, _
            cmd_ZI_Lower_85.Click, cmd_ZI_Lower_86.Click, cmd_ZI_Lower_87.Click, cmd_ZI_Lower_88.Click, cmd_ZI_Lower_89.Click, cmd_ZI_Lower_90.Click, _
            cmd_ZI_Lower_91.Click, cmd_ZI_Lower_92.Click, cmd_ZI_Lower_93.Click, cmd_ZI_Lower_94.Click, cmd_ZI_Lower_95.Click, cmd_ZI_Lower_96.Click
        Dim thisButton As Button = sender
        ' For example, "cmd_ZI_Lower_7" gives channel 7, and StartsWith is False, so slider 7 goes
        ' down one step.
        LL_StepSlider(CShort(thisButton.Name.Substring(thisButton.Name.LastIndexOf("_") + 1)), thisButton.Name.StartsWith("cmd_ZI_Raise_"))
    End Sub

    ''' <summary>Raise and Lower move every ticked channel of the zone together.</summary>
    Private Sub cmd_LL_RaiseLower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_LL_Raise.Click, cmd_LL_Lower.Click
        ' Only the zone's own channels are visited, 1 to its count; with a count of 0 the loop
        ' does not run.
        For intChannel As Short = 1 To NumberOfControlChannels(CurrentSystem, CurrentZone)
            ' Comparing the sender with cmd_LL_Raise chooses the direction, and each ticked slider
            ' steps once.
            If CType(ZI_ChannelPanal.Controls("chk_ZI_LightLevel_" & intChannel), CheckBox).Checked Then LL_StepSlider(intChannel, sender Is cmd_LL_Raise)
        Next
    End Sub

    Private Sub cmd_LL_UpdateLevels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_LL_UpdateLevels.Click
        ' Writes the zone's live levels to the processor.
        Write_CurrentLightLevels(CurrentSystem, CurrentZone)
        ' The sent levels now match the sliders, so the button is off until a slider moves.
        cmd_LL_UpdateLevels.Enabled = False
    End Sub

    Private Sub cmd_LL_GetCurrentLevels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_LL_GetCurrentLevels.Click
        ' As SU_LightLevels does: the live levels are read again and put on the sliders.
        bolCurrentLightLevels(CurrentSystem) = False
        ' The fresh levels for this zone land in CurrentLightLevels.
        Get_CurrentLightLevels(CurrentSystem, CurrentZone)
        For intChannel As Short = 1 To NumberOfControlChannels(CurrentSystem, CurrentZone)
            ' Copies the live levels onto the slider store, one channel at a time.
            SliderLevels(intChannel) = CurrentLightLevels(CurrentSystem, CurrentZone, intChannel)
        Next
        ' Setting the sliders raises ValueChanged, which writes the same values back into
        ' SliderLevels and enables Update Levels.
        SI_SetAllLightLevelSliders()
        ' The sliders now match the processor, so Update Levels is turned off again after the
        ' slider handler enabled it.
        cmd_LL_UpdateLevels.Enabled = False
    End Sub

    ''' <summary>
    ''' Groups 1 to 3 are the user's own ticks; None (0) and All (4) are not stored, so their boxes
    ''' are locked.
    ''' </summary>
    Private Sub rb_LL_Group_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            rb_LL_Group_1.CheckedChanged, rb_LL_Group_2.CheckedChanged, rb_LL_Group_3.CheckedChanged, rb_LL_Group_None.CheckedChanged, rb_LL_Group_All.CheckedChanged
        Dim thisButton As RadioButton = sender
        Dim intGroup As Short
        ' Only the newly checked button goes on; the one being cleared also raises this event.
        If Not thisButton.Checked Then Exit Sub
        If thisButton Is rb_LL_Group_None Then
            intGroup = 0
        ElseIf thisButton Is rb_LL_Group_All Then
            intGroup = 4
        Else
            ' "rb_LL_Group_2" gives group 2.
            intGroup = CShort(thisButton.Name.Substring(thisButton.Name.LastIndexOf("_") + 1))
        End If
        LightLevels_CheckBoxes_Group(CurrentSystem, CurrentZone) = intGroup
        ' The group is stored first, so the boxes are set up from the ticks of the group just
        ' chosen.
        SI_SetupCheckBoxes(CurrentSystem, CurrentZone)
        ' The None and All boxes are locked, so ticks made by hand land only in groups 1 to 3.
        If intGroup = 0 OrElse intGroup = 4 Then
            SI_Disable_CheckBoxes()
        Else
            SI_Enable_CheckBoxes()
        End If
    End Sub

    ''' <summary>
    ''' A tick puts the channel in the chosen group; the groups are kept per processor ID in
    ''' My.Settings. SI_SetupCheckBoxes sets the boxes under bolDontUpdate.
    ''' </summary>
    Private Sub chk_ZI_LightLevel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            chk_ZI_LightLevel_1.CheckedChanged, chk_ZI_LightLevel_2.CheckedChanged, chk_ZI_LightLevel_3.CheckedChanged, chk_ZI_LightLevel_4.CheckedChanged, chk_ZI_LightLevel_5.CheckedChanged, chk_ZI_LightLevel_6.CheckedChanged, _
            chk_ZI_LightLevel_7.CheckedChanged, chk_ZI_LightLevel_8.CheckedChanged, chk_ZI_LightLevel_9.CheckedChanged, chk_ZI_LightLevel_10.CheckedChanged, chk_ZI_LightLevel_11.CheckedChanged, chk_ZI_LightLevel_12.CheckedChanged, _
            chk_ZI_LightLevel_13.CheckedChanged, chk_ZI_LightLevel_14.CheckedChanged, chk_ZI_LightLevel_15.CheckedChanged, chk_ZI_LightLevel_16.CheckedChanged, chk_ZI_LightLevel_17.CheckedChanged, chk_ZI_LightLevel_18.CheckedChanged, _
            chk_ZI_LightLevel_19.CheckedChanged, chk_ZI_LightLevel_20.CheckedChanged, chk_ZI_LightLevel_21.CheckedChanged, chk_ZI_LightLevel_22.CheckedChanged, chk_ZI_LightLevel_23.CheckedChanged, chk_ZI_LightLevel_24.CheckedChanged, _
            chk_ZI_LightLevel_25.CheckedChanged, chk_ZI_LightLevel_26.CheckedChanged, chk_ZI_LightLevel_27.CheckedChanged, chk_ZI_LightLevel_28.CheckedChanged, chk_ZI_LightLevel_29.CheckedChanged, chk_ZI_LightLevel_30.CheckedChanged, _
            chk_ZI_LightLevel_31.CheckedChanged, chk_ZI_LightLevel_32.CheckedChanged, chk_ZI_LightLevel_33.CheckedChanged, chk_ZI_LightLevel_34.CheckedChanged, chk_ZI_LightLevel_35.CheckedChanged, chk_ZI_LightLevel_36.CheckedChanged, _
            chk_ZI_LightLevel_37.CheckedChanged, chk_ZI_LightLevel_38.CheckedChanged, chk_ZI_LightLevel_39.CheckedChanged, chk_ZI_LightLevel_40.CheckedChanged, chk_ZI_LightLevel_41.CheckedChanged, chk_ZI_LightLevel_42.CheckedChanged, _
            chk_ZI_LightLevel_43.CheckedChanged, chk_ZI_LightLevel_44.CheckedChanged, chk_ZI_LightLevel_45.CheckedChanged, chk_ZI_LightLevel_46.CheckedChanged, chk_ZI_LightLevel_47.CheckedChanged, chk_ZI_LightLevel_48.CheckedChanged, _
            chk_ZI_LightLevel_49.CheckedChanged, chk_ZI_LightLevel_50.CheckedChanged, chk_ZI_LightLevel_51.CheckedChanged, chk_ZI_LightLevel_52.CheckedChanged, chk_ZI_LightLevel_53.CheckedChanged, chk_ZI_LightLevel_54.CheckedChanged, _
            chk_ZI_LightLevel_55.CheckedChanged, chk_ZI_LightLevel_56.CheckedChanged, chk_ZI_LightLevel_57.CheckedChanged, chk_ZI_LightLevel_58.CheckedChanged, chk_ZI_LightLevel_59.CheckedChanged, chk_ZI_LightLevel_60.CheckedChanged, _
            chk_ZI_LightLevel_61.CheckedChanged, chk_ZI_LightLevel_62.CheckedChanged, chk_ZI_LightLevel_63.CheckedChanged, chk_ZI_LightLevel_64.CheckedChanged, chk_ZI_LightLevel_65.CheckedChanged, chk_ZI_LightLevel_66.CheckedChanged, _
            chk_ZI_LightLevel_67.CheckedChanged, chk_ZI_LightLevel_68.CheckedChanged, chk_ZI_LightLevel_69.CheckedChanged, chk_ZI_LightLevel_70.CheckedChanged, chk_ZI_LightLevel_71.CheckedChanged, chk_ZI_LightLevel_72.CheckedChanged, _
            chk_ZI_LightLevel_73.CheckedChanged, chk_ZI_LightLevel_74.CheckedChanged, chk_ZI_LightLevel_75.CheckedChanged, chk_ZI_LightLevel_76.CheckedChanged, chk_ZI_LightLevel_77.CheckedChanged, chk_ZI_LightLevel_78.CheckedChanged, _
            chk_ZI_LightLevel_79.CheckedChanged, chk_ZI_LightLevel_80.CheckedChanged, chk_ZI_LightLevel_81.CheckedChanged, chk_ZI_LightLevel_82.CheckedChanged, chk_ZI_LightLevel_83.CheckedChanged, chk_ZI_LightLevel_84.CheckedChanged, _
            chk_ZI_LightLevel_85.CheckedChanged, chk_ZI_LightLevel_86.CheckedChanged, chk_ZI_LightLevel_87.CheckedChanged, chk_ZI_LightLevel_88.CheckedChanged, chk_ZI_LightLevel_89.CheckedChanged, chk_ZI_LightLevel_90.CheckedChanged, _
            chk_ZI_LightLevel_91.CheckedChanged, chk_ZI_LightLevel_92.CheckedChanged, chk_ZI_LightLevel_93.CheckedChanged, chk_ZI_LightLevel_94.CheckedChanged, chk_ZI_LightLevel_95.CheckedChanged, chk_ZI_LightLevel_96.CheckedChanged
        If bolDontUpdate Then Exit Sub
        Dim thisBox As CheckBox = sender
        ' For example, ticking chk_ZI_LightLevel_5 while group 2 is shown sets
        ' LightLevels_CheckBoxes(s, z, 5, 2) to True.
        LightLevels_CheckBoxes(CurrentSystem, CurrentZone, CShort(thisBox.Name.Substring(thisBox.Name.LastIndexOf("_") + 1)), LightLevels_CheckBoxes_Group(CurrentSystem, CurrentZone)) = thisBox.Checked
        ' The whole store string for this address is rebuilt and saved on every single tick.
        LLCB_StoreSettings(LLCB_CreateStoreString(CurrentSystem))
    End Sub

    Private Sub cmd_LL_Group_SetClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_LL_Group_SetAll.Click, cmd_LL_Group_ClearAll.Click
        For intChannel As Short = 1 To NumberOfControlChannels(CurrentSystem, CurrentZone)
            ' Each Checked assignment raises chk_ZI_LightLevel_CheckedChanged, so every channel is
            ' stored separately and the settings are written once per channel changed.
            CType(ZI_ChannelPanal.Controls("chk_ZI_LightLevel_" & intChannel), CheckBox).Checked = sender Is cmd_LL_Group_SetAll
        Next
    End Sub
#End Region

#Region "Time Clock and Relays"
    ''' <summary>Choosing a cue loads it into the settings; bolDontUpdate keeps the load from being taken as edits.</summary>
    Private Sub clb_TC_Ques_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clb_TC_Ques.SelectedIndexChanged
        ' Clearing the list leaves SelectedIndex at -1, and then there is nothing to load.
        If clb_TC_Ques.SelectedIndex < 0 Then Exit Sub
        bolDontUpdate = True
        ' Cues are numbered from 1, list rows from 0, so row 0 loads cue 1.
        TC_Setup_QueX(clb_TC_Ques.SelectedIndex + 1)
        bolDontUpdate = False
    End Sub

    ''' <summary>The tick in the cue list turns the cue on or off.</summary>
    Private Sub clb_TC_Ques_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clb_TC_Ques.ItemCheck
        If bolDontUpdate Then Exit Sub
        ' ItemCheck fires before the item's state changes, so the new state comes from e.NewValue
        ' rather than from the list.
        TimeClock_Active(CurrentSystem, e.Index + 1) = (e.NewValue = CheckState.Checked)
        ' Each edit is followed by a change check for this address.
        TimeClock_CheckForChanges(CurrentSystem)
    End Sub

    ''' <summary>Zone items read "(SXX,ZYY) - name", so characters 6 and 7 give the zone.</summary>
    Private Sub clb_TC_ZoneSelection_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clb_TC_ZoneSelection.ItemCheck
        ' With no cue selected, SelectedIndex is -1 and intQue is 0, so the check below returns.
        Dim intQue As Integer = clb_TC_Ques.SelectedIndex + 1
        If bolDontUpdate OrElse intQue < 1 Then Exit Sub
        ' For example, "(S01,Z07) - Hall" gives "07", so zone 7 of the selected cue is switched on
        ' or off.
        Dim intZone As Integer = CInt(clb_TC_ZoneSelection.Items(e.Index).ToString.Substring(6, 2))
        TimeClock_Zone(CurrentSystem, intQue, intZone) = (e.NewValue = CheckState.Checked)
        TimeClock_CheckForChanges(CurrentSystem)
    End Sub

    ''' <summary>
    ''' One handler for every cue setting: the selected cue is read back from the controls (the
    ''' reverse of TC_Setup_QueX), then the list rows are rebuilt. Of two radio buttons only the
    ''' newly checked one is acted on.
    ''' </summary>
    Private Sub TC_CueSetting_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            rb_TC_Day.CheckedChanged, rb_TC_Date.CheckedChanged, rb_TC_Normal.CheckedChanged, rb_TC_Sunrise.CheckedChanged, _
            rb_TC_Sunset.CheckedChanged, rb_TC_Before.CheckedChanged, rb_TC_After.CheckedChanged, _
            nud_TC_DayOfMonth.ValueChanged, nud_TC_Hours.ValueChanged, nud_TC_Mins.ValueChanged, _
            lb_TC_DayOfWeek.SelectedIndexChanged, lb_TC_Month.SelectedIndexChanged, lb_TC_SceneSelection.SelectedIndexChanged
        Dim intQue As Integer = clb_TC_Ques.SelectedIndex + 1
        If bolDontUpdate OrElse intQue < 1 Then Exit Sub
        ' sender is an Object, so Checked is looked up at run time.
        If TypeOf sender Is RadioButton AndAlso Not sender.Checked Then Exit Sub
        ' A day-of-week cue zeroes the date fields; a date cue keeps the stored weekday as it was.
        If rb_TC_Day.Checked Then
            TimeClock_Date_Day(CurrentSystem, intQue) = 0
            TimeClock_Date_Month(CurrentSystem, intQue) = 0
            ' With no day chosen, SelectedIndex is -1, and that is what gets stored.
            TimeClock_Day(CurrentSystem, intQue) = lb_TC_DayOfWeek.SelectedIndex
        Else
            ' For example, June at list index 5 is stored as month 6.
            TimeClock_Date_Month(CurrentSystem, intQue) = lb_TC_Month.SelectedIndex + 1
            ' The control's Decimal value is converted to the table's Short type.
            TimeClock_Date_Day(CurrentSystem, intQue) = nud_TC_DayOfMonth.Value
        End If
        TimeClock_SunRise(CurrentSystem, intQue) = rb_TC_Sunrise.Checked
        TimeClock_SunSet(CurrentSystem, intQue) = rb_TC_Sunset.Checked
        TimeClock_BeforeNotAfter(CurrentSystem, intQue) = rb_TC_Before.Checked
        TimeClock_Time_Hour(CurrentSystem, intQue) = nud_TC_Hours.Value
        TimeClock_Time_Min(CurrentSystem, intQue) = nud_TC_Mins.Value
        ' The scene is stored as the scene list's index, starting at 0 for the first entry.
        TimeClock_Scene(CurrentSystem, intQue) = lb_TC_SceneSelection.SelectedIndex
        TimeClock_CheckForChanges(CurrentSystem)
        bolDontUpdate = True
        ' Rebuilding the rows sets checks and selections, which would run the cue handlers again;
        ' bolDontUpdate keeps them quiet.
        TC_DisplayQues(CurrentSystem)
        bolDontUpdate = False
    End Sub

    Private Sub cms_TC_DateTime_ItemSetTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cms_TC_DateTime_ItemSetTime.Click
        ' Offline the time shown is the computer's own.
        If bolOnline Then SetTimeClockTime(CurrentSystem)
        GetTimeClockTime(CurrentSystem)
    End Sub

    ''' <summary>The time read from the processor moves on a second at a time while it is shown.</summary>
    Private Sub tmr_OneSec_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmr_OneSec.Tick
        ' The time is shown only on the Time Clock tab and only for a processor that has a clock.
        If MainTabs.SelectedTab IsNot tab_TimeClock OrElse Not bolTimeClockAvailable(CurrentSystem) Then Exit Sub
        ' For example, 12:00:59 becomes 12:01:00; the count runs locally until the next read
        ' replaces it.
        TimeClock_TimeandDate(CurrentSystem) = TimeClock_TimeandDate(CurrentSystem).AddSeconds(1)
        ShowTimeClockTime(CurrentSystem)
    End Sub
#End Region

#Region "Files"
    Private Sub SaveCurrentProcessorToFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCurrentProcessorToFileToolStripMenuItem.Click
        Dim intSystem As Short = CShort(CurrentSystem)

        ' Areas not yet read are read first (a read area keeps its edits), so none is saved as zeros.
        ' Reading takes new backups, so changes not yet sent are saved or discarded before.
        SU_ManageSaveDiscard()
        ' A processor the program does not work with (it warns) is not saved.
        If Not Get_BasicConfig(intSystem) Then Exit Sub
        Get_RelaySwitch(intSystem)
        Get_ZoneMastering(intSystem)
        Get_Names_Zone(intSystem)
        For intZone As Short = 1 To 16
            ' Scene names are read for every zone, 1 to 16.
            Get_Names_Scene(intSystem, intZone)
        Next
        Get_Names_Channel(intSystem)
        Get_LightFade_Light(intSystem)
        Get_LightFade_Fade(intSystem)
        Get_LightFade_LinkScene(intSystem)
        Get_TimeCues(intSystem)
        Get_UserMemory(intSystem)

        ' With bolToFile True each Write_ routine appends its blocks to SaveToFileMemory as Intel-hex lines.
        SaveToFileMemory(intSystem) = ""
        ' The write order here is the order in which the blocks appear in the saved file.
        Write_BasicConfig(intSystem, True)
        Write_RelaySwitch(intSystem, True)
        Write_ZoneMastering(intSystem, True)
        Write_Names_Zone(intSystem, True)
        For intZone As Short = 1 To 16
            Write_Names_Scene(intSystem, intZone, True)
        Next
        Write_Names_Channel(intSystem, True)
        Write_LightFade_Light(intSystem, True)
        Write_LightFade_Fade(intSystem, True)
        Write_LightFade_LinkScene(intSystem, True)
        Write_TimeCues(intSystem, True)
        Write_UserMemory(intSystem, True)

        ' If the dialog is cancelled nothing is written; the built text stays in SaveToFileMemory
        ' until the next save.
        If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then IO.File.WriteAllText(SaveFileDialog.FileName, SaveToFileMemory(intSystem))
    End Sub

    Private Sub LoadFromFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadFromFileToolStripMenuItem.Click
        SU_ManageSaveDiscard()
        ' Cancelling the dialog leaves every table as it was.
        If OpenFileDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' The file takes the current address; an address with no processor works on it offline.
        Dim intSystem As Short = CShort(CurrentSystem)
        ' Each row of FileMemory holds 20481 entries, so the row for address 3 starts at 3 × 20481
        ' = 61443 and the clear covers entries 61443 to 81923.
        Array.Clear(FileMemory, intSystem * 20481, 20481)
        For Each strLine As String In IO.File.ReadAllLines(OpenFileDialog.FileName)
            ' As in a download, one bad line fails the whole read.
            If Not IntelHex.ReadHexLine(strLine, intSystem, True) Then
                MessageBox.Show("The file could not be read.", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Next
        ' An address with no processor is marked present, offline, so the tree shows it and the
        ' tabs can work on it.
        If ProcessorVersion(intSystem) = "" Then ProcessorVersion(intSystem) = "V57.Offline"
        ' The tables for this address are filled from the file image.
        Update_All(intSystem, True)
        ' Update_All leaves these unflagged, and their Get_ routines would then read them from elsewhere.
        bolTimeCues(intSystem) = True
        bolRelaySwitch(intSystem) = True
        bolZoneMastering(intSystem) = True
        ' The tree is rebuilt so that the loaded address appears in it.
        SetupTreeView()
    End Sub
#End Region

End Class
