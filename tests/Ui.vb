<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the programs' forms as a user would: each test body runs on a new STA thread of its own,
''' so the My.Forms default instances start fresh, in the folder that holds the placeholder files.
''' </summary>
Module Ui

    Public Const Flags As System.Reflection.BindingFlags = System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Static

    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New System.Threading.Thread(Sub()
                                     Try
                                         Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each f As Form In Forms()
                                             f.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.SetApartmentState(System.Threading.ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New System.Reflection.TargetInvocationException(failure)
    End Sub

    ''' <summary>
    ''' Starts a program through its own entry point, as its start command does, runs the check on
    ''' its first window once that shows, then disposes of the window, which ends the program's run
    ''' without its closing events (some of which end the whole process).
    ''' </summary>
    Sub Start(ByVal program As System.Reflection.Assembly, ByVal check As Action(Of Form))
        Start(program, Sub(main, said) check(main))
    End Sub

    ''' <summary>As above, answering the dialogs that the program opens first with these replies.</summary>
    Sub Start(ByVal program As System.Reflection.Assembly, ByVal check As Action(Of Form, List(Of String)), ParamArray replies() As String)
        Run(Sub()
                Dim failure As Exception = Nothing
                Dim answers As New Dialogs(replies)
                Dim clock As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler clock.Tick, Sub()
                                           Dim main = Ui.Forms().FirstOrDefault(Function(f) f.Visible AndAlso Not f.Modal)
                                           If main Is Nothing OrElse answers.Waiting OrElse answers.Texts.Count < replies.Length Then Return
                                           clock.Stop()
                                           answers.Dispose()
                                           Try
                                               check(main, answers.Texts)
                                           Catch ex As Exception
                                               failure = ex
                                           End Try
                                           For Each f In Forms()
                                               f.Dispose()
                                           Next
                                       End Sub
                clock.Start()
                Dim entry = program.EntryPoint
                entry.Invoke(Nothing, If(entry.GetParameters().Length = 0, Nothing, {New String() {}}))
                If failure IsNot Nothing Then Throw failure
            End Sub)
    End Sub

    ''' <summary>The open forms of this thread (a test's own program), newest last.</summary>
    Function Forms() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) Not f.InvokeRequired).ToList()
    End Function

    ''' <summary>Lets the program's own timers run for a while.</summary>
    Sub Pump(Optional ByVal milliseconds As Integer = 100)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            System.Threading.Thread.Sleep(5)
        End While
    End Sub

    ''' <summary>Raises a control's event (Click, MouseHover, ...) as a user's action would.</summary>
    Sub Raise(ByVal target As Object, ByVal eventName As String)
        target.GetType().GetMethod("On" & eventName, Flags, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Calls a form's own handler or method by name, with the usual (sender, e).</summary>
    Function Handler(ByVal target As Object, ByVal name As String, Optional ByVal sender As Object = Nothing) As Object
        Dim m = target.GetType().GetMethod(name, Flags)
        If m.GetParameters().Length = 2 Then Return m.Invoke(target, {sender, EventArgs.Empty})
        Return m.Invoke(target, Nothing)
    End Function

    ''' <summary>
    ''' Runs the program in the child process (see Child) with these steps and returns what its
    ''' dialogs said; fails unless the program ends by itself within half a minute.
    ''' </summary>
    Function Ending(ByVal program As String, ParamArray steps() As String) As String
        Return Ending(program, Nothing, steps)
    End Function

    ''' <summary>
    ''' As above; once the child writes "ready" (the step "!ready"), play runs (holding keys, say)
    ''' and may signal the child's "?" steps by writing lines to its standard input.
    ''' </summary>
    Function Ending(ByVal program As String, ByVal play As Action(Of IO.TextWriter), ParamArray steps() As String) As String
        Dim info As New Diagnostics.ProcessStartInfo("mono", String.Join(" ", {"Tests.exe", program}.Concat(steps).Select(Function(a) """" & a & """"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardInput = True, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        Using child = Diagnostics.Process.Start(info)
            Dim said As New Text.StringBuilder
            If play IsNot Nothing Then
                Dim ready = Threading.Tasks.Task.Run(Sub()
                                                         Dim line = child.StandardOutput.ReadLine()
                                                         While line IsNot Nothing AndAlso line <> "ready"
                                                             said.AppendLine(line)
                                                             line = child.StandardOutput.ReadLine()
                                                         End While
                                                     End Sub)
                Assert.True(ready.Wait(30000), "the program did not get ready")
                play(child.StandardInput)
            End If
            child.StandardInput.Close()
            Dim output = child.StandardOutput.ReadToEndAsync()
            Dim ended = child.WaitForExit(30000)
            If Not ended Then child.Kill()
            Assert.True(ended, "the program did not end: " & info.Arguments & " It said: " & said.ToString() & output.Result)
            Assert.Equal(0, child.ExitCode)
            Return said.ToString() & output.Result
        End Using
    End Function

    ''' <summary>A form's field, or a WithEvents member (which VB makes a property).</summary>
    Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim member = target.GetType().GetProperty(name, Flags)
        If member IsNot Nothing Then Return member.GetValue(target)
        Return target.GetType().GetField(name, Flags).GetValue(target)
    End Function

    Sub SetField(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, Flags).SetValue(target, value)
    End Sub

    Function Visible(ByVal type As Type) As Form
        Return Ui.Forms().LastOrDefault(Function(f) f.GetType() Is type AndAlso f.Visible)
    End Function

End Module

''' <summary>
''' Answers the modal dialogs that open while it is alive, one reply each in order: for a MessageBox
''' the text of the button to click; for an InputBox the text to type before OK (Nothing cancels);
''' for a ColorDialog the name of the colour to pick before OK; for a file dialog the file's path.
''' It records each dialog's message (an InputBox's prompt).
''' </summary>
Class Dialogs
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public Echo As Boolean
    Private ReadOnly replies As Queue(Of String)
    Private WithEvents clock As New System.Windows.Forms.Timer With {.Interval = 20}

    Sub New(ParamArray replies() As String)
        Me.replies = New Queue(Of String)(replies)
        clock.Start()
    End Sub

    ''' <summary>True while a dialog is open.</summary>
    ReadOnly Property Waiting As Boolean
        Get
            Return Ui.Forms().Any(Function(f) f.Modal AndAlso f.Visible)
        End Get
    End Property

    Private Sub clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles clock.Tick
        Dim dialog = Ui.Forms().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing Then Return
        Dim message = dialog.GetType().GetField("msgbox_text", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)
        Dim reply = If(replies.Count > 0, replies.Dequeue(), "OK")
        Dim controls = Descendants(dialog).ToList()
        Dim swatches = controls.Where(Function(c) c.GetType().Name = "SmallColorControl").ToList()
        Dim input = controls.FirstOrDefault(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso DirectCast(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))
        If message IsNot Nothing Then
            Texts.Add(CStr(message.GetValue(dialog)))
        Else
            Texts.Add(String.Join(" ", dialog.Controls.OfType(Of Label).Select(Function(l) l.Text)))
        End If
        If Echo Then Console.WriteLine(Texts.Last()) : Console.Out.Flush()
        If swatches.Any() Then
            Dim picked = swatches.FirstOrDefault(Function(c) DirectCast(Ui.Field(c, "InternalColor"), Color).ToArgb() = Color.FromName(reply).ToArgb())
            If picked IsNot Nothing Then Ui.Raise(picked, "Click")
            reply = "OK"
        ElseIf input IsNot Nothing Then
            input.Text = reply
            reply = If(reply Is Nothing, "Cancel", controls.OfType(Of Button).First(Function(b) {"OK", "Save", "Open"}.Contains(b.Text)).Text)
        End If
        controls.OfType(Of Button).First(Function(b) b.Text = reply).PerformClick()
    End Sub

    Private Shared Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        clock.Dispose()
    End Sub
End Class
