<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SceneLinkDialog
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' InitializeComponent must run before any control field is read. Until it runs, every Friend
    ''' WithEvents field below is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        KeepCaretsInText(Me)

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs if disposing the component container
        ' throws. Otherwise the form's own handle and controls would not be released.
        Try
            ' Disposing is False on the finalizer path. Managed objects such as the container must
            ' not be touched there, so only the base class cleans up.
            If disposing Then
                ' The container can be Nothing when the designer added no component that needs
                ' one. This check keeps Dispose from failing on such a form.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is the seconds label for step 10, even though it is declared apart from the rest of
    ''' that step's controls.
    ''' </summary>
    Friend WithEvents lbl_Sec10 As System.Windows.Forms.Label

#End Region

    ''' <summary>
    ''' Starts True, so any code that tests this flag treats the dialog as still filling its values
    ''' and skips updates. It must be set False once the values are loaded, or later edits by the
    ''' user will be ignored as well. It is Public so the code that fills the dialog can clear it.
    ''' </summary>
    Public bolDontUpdate As Boolean = True
End Class
