' Declares the designer-managed half of a Windows Forms dialog: its constructor, disposal and
' control fields. The constructor builds the controls through InitializeComponent and only then
' passes the form to KeepCaretsInText. Dispose releases the designer's component container before
' the base form cleans up. The fields hold numeric up-down controls, twenty scene labels, two
' buttons, a check box and one Boolean flag.
Option Explicit On
Option Infer Off
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FadeRatesDialog
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' This call must follow InitializeComponent, because before that the form has no child
        ' controls to pass along.
        KeepCaretsInText(Me)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' components stays Nothing when the designer registered no components, and it is only
            ' released on an explicit Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses, and Friend makes
    ''' them reachable from the rest of the assembly.
    ''' </summary>
    Friend WithEvents nud_Min12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_Secs12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_Hrs12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_Secs11 As System.Windows.Forms.Label
    Friend WithEvents lbl_Mins11 As System.Windows.Forms.Label
    Friend WithEvents lbl_Hrs11 As System.Windows.Forms.Label
    Friend WithEvents nud_Min11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_Secs11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud_Hrs11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Scene01 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene02 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene03 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene04 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene05 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene06 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene07 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene08 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene09 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene10 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene20 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene19 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene18 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene17 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene16 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene15 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene14 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene13 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene12 As System.Windows.Forms.Label
    Friend WithEvents lbl_Scene11 As System.Windows.Forms.Label
    Friend WithEvents cmd_Save As System.Windows.Forms.Button
    Friend WithEvents cmd_Exit As System.Windows.Forms.Button
    Friend WithEvents chk_ForceSame As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' The initializer runs before the constructor body, so the flag is already True while
    ''' InitializeComponent and KeepCaretsInText run.
    ''' </summary>
    Private bolDontUpdate As Boolean = True
End Class
