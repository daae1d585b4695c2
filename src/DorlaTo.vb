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

#End Region

#Region "Restricted Methods"
#End Region


End Class
