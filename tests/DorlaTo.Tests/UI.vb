Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on its own STA thread, as the program runs on its UI thread. The project's
''' default form instance (My.Forms.DorlaTo, used by every module as DorlaTo) is kept per thread,
''' so each test gets a fresh main window. Dialogs that the jobs open (message boxes, input boxes,
''' the project's own dialogs) are answered by a timer on that thread while they are modal.
''' </summary>
Public Module UI
    Private ReadOnly answers As New Queue(Of Object)
    Private WithEvents tmrAnswer As System.Windows.Forms.Timer
    Public Shown As New List(Of String)
    Private failure As Exception

    ''' <summary>
    ''' An exception in an event that the message loop raises fails the test. Without a handler Mono
    ''' shows its exception dialog, and a second one while that is shown ends the test process.
    ''' </summary>
    Private Sub OnThreadException(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        If failure Is Nothing Then failure = e.Exception
    End Sub

    Public Sub Run(ByVal body As Action)
        failure = Nothing
        RemoveHandler Application.ThreadException, AddressOf OnThreadException
        AddHandler Application.ThreadException, AddressOf OnThreadException
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    If failure Is Nothing Then failure = ex
                                Finally
                                    If tmrAnswer IsNot Nothing Then tmrAnswer.Dispose()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(w) Not w.InvokeRequired).ToList()
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(3)) Then
            ' A hung test thread must not go on beside the next test.
            t.Abort()
            t.Join(TimeSpan.FromSeconds(10))
            Throw New TimeoutException("test thread did not finish; dialogs: " & String.Join(" / ", Shown), failure)
        End If
        ' Objects the test left are finalized now, between tests: Mono's GDI+ is not safe against
        ' finalizers that run beside a test's drawing.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Shows the main window as the program does (Load, first Resize) and returns it.</summary>
    Public Function Start() As DorlaTo
        answers.Clear()
        Shown.Clear()
        tmrAnswer = New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
        Dim f As DorlaTo = My.Forms.DorlaTo
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Queues answers for the next modal windows, in order: a String clicks the button with that
    ''' text (a message box's "Yes"/"No", or for an input box the text to type before OK), an
    ''' Action(Of Form) works on the dialog itself.
    ''' </summary>
    Public Sub Answer(ByVal ParamArray items() As Object)
        For Each item In items
            answers.Enqueue(item)
        Next
    End Sub

    Private Sub tmrAnswer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrAnswer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Dim texts = AllControls(f).Select(Function(c) c.Text).ToList()
            ' Mono's message box paints its text; it keeps it in a private field.
            Dim message = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If message IsNot Nothing Then texts.Insert(0, CStr(message.GetValue(f)))
            Shown.Add(String.Join(" | ", texts))
            If answers.Count = 0 Then
                ' The test fails, and the dialog is closed so that the job can end.
                If failure Is Nothing Then failure = New InvalidOperationException("unanswered dialog: " & Shown.Last())
                f.Close()
                Exit For
            End If
            Dim item = answers.Dequeue()
            If TypeOf item Is Action(Of Form) Then
                CType(item, Action(Of Form))(f)
            Else
                Dim box = AllControls(f).OfType(Of TextBox).FirstOrDefault()
                Dim button = AllControls(f).OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = CStr(item))
                If button Is Nothing AndAlso box IsNot Nothing Then
                    box.Text = CStr(item)
                    button = AllControls(f).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK")
                End If
                button.PerformClick()
            End If
            Exit For
        Next
    End Sub

    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>Sends real mouse and key events through the X server (xdotool), then lets them arrive.</summary>
    Public Sub Xdo(ByVal ParamArray args() As Object)
        Using p = Diagnostics.Process.Start(New ProcessStartInfo("xdotool", String.Join(" ", args)) With {.UseShellExecute = False})
            Do Until p.HasExited
                Pump(20)
            Loop
        End Using
        Pump(300)
    End Sub

    ''' <summary>Lets queued events and timers run for a while.</summary>
    Public Sub Pump(Optional ByVal ms As Integer = 100)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub
End Module
