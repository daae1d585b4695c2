' Declares the control fields held by one part of a partial Windows Forms class: a menu item, a
' timer, a group box and a set of buttons. Each is WithEvents, so any Handles clause in the class
' can bind to its events, and no logic runs here.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System
Imports System.Media
Partial Public Class DorlaTo
    Inherits System.Windows.Forms.Form
#Region "DeclarationsAndData"
    ''' <summary>
    ''' Friend access makes these fields reachable from any code in the same assembly, not only from
    ''' this form.
    ''' </summary>
    Friend WithEvents cms_TC_DateTime_ItemSetTime As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can touch these controls
    ''' directly without marshalling.
    ''' </summary>
    Friend WithEvents tmr_RaiseLower As System.Windows.Forms.Timer
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Button4 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_2 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_1 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_3 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_4 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_5 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_6 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_11 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_10 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_9 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_8 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_7 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_18 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_17 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_16 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_15 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_14 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_13 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_12 As System.Windows.Forms.Button
	''' <summary>
	''' The numeric suffixes are not in declaration order, and field declaration order has no effect
	''' on event binding or layout.
	''' </summary>
	Friend WithEvents cmd_ZI_Lower_43 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_42 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_41 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_40 As System.Windows.Forms.Button
	Friend WithEvents cmd_ZI_Lower_39 As System.Windows.Forms.Button
#End Region
End Class
