''' <summary>
''' The child process for the endings (End, Application.Exit), which must never run in the test
''' runner: "mono Tests.exe Program.exe step ..." starts the program through its own entry point
''' and, once a window shows, runs each step in turn: a handler's name, called on the newest
''' visible form that has it, "control.Event", raised on a control of the newest visible form that
''' has it, "control.Property=value" or "field=value", set likewise, or "=reply", the answer to the
''' next dialog. Every dialog's
''' message is written out. A program that outlives its steps keeps the child running until the
''' test stops it. A child started again by Application.Restart only writes "restarted".
''' </summary>
Module Child

    Function Main(ByVal args() As String) As Integer
        If Environment.GetEnvironmentVariable("TESTS_CHILD") IsNot Nothing Then
            Console.WriteLine("restarted")
            Return 0
        End If
        Environment.SetEnvironmentVariable("TESTS_CHILD", "1")
        Dim program = System.Reflection.Assembly.LoadFrom(args(0))
        Dim steps As New Queue(Of String)(args.Skip(1).Where(Function(s) Not s.StartsWith("=")))
        Dim answers As New Dialogs(args.Skip(1).Where(Function(s) s.StartsWith("=")).Select(Function(s) s.Substring(1)).ToArray())
        answers.Echo = True
        Dim clock As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler clock.Tick, Sub()
                                   If steps.Count = 0 Then Return
                                   Dim name = steps.Peek().Split("."c, "="c)(0)
                                   Dim target = Ui.Forms().LastOrDefault(
                                       Function(f) f.Visible AndAlso f.GetType().GetMember(name, Ui.Flags).Any())
                                   If target Is Nothing Then Return
                                   clock.Stop()
                                   If steps.Peek().Contains(".") AndAlso Not steps.Peek().Contains("=") Then
                                       Dim raising = steps.Dequeue().Split("."c)
                                       Ui.Raise(Ui.Field(target, raising(0)), raising(1))
                                   ElseIf steps.Peek().Contains(".") Then
                                       Dim setting = steps.Dequeue().Split("."c, "="c)
                                       Dim control = Ui.Field(target, setting(0))
                                       Dim [property] = control.GetType().GetProperty(setting(1))
                                       [property].SetValue(control, Convert.ChangeType(setting(2), [property].PropertyType))
                                   ElseIf steps.Peek().Contains("=") Then
                                       Dim setting = steps.Dequeue().Split("="c)
                                       Dim field = target.GetType().GetField(setting(0), Ui.Flags)
                                       field.SetValue(target, Convert.ChangeType(setting(1), field.FieldType))
                                   Else
                                       Ui.Handler(target, steps.Dequeue())
                                   End If
                                   clock.Start()
                               End Sub
        clock.Start()
        Dim entry = program.EntryPoint
        entry.Invoke(Nothing, If(entry.GetParameters().Length = 0, Nothing, {New String() {}}))
        Return 0
    End Function
End Module
