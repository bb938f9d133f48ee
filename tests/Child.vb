''' <summary>
''' The child process for the endings (End, Application.Exit), which must never run in the test
''' runner: "mono Tests.exe Program.exe step ..." starts the program through its own entry point
''' and, once a window shows, runs each step in turn: a handler's name, called on the newest
''' visible form that has it, "control.Event", raised on a control of the newest visible form that
''' has it, "control.Property=value" or "field=value", set likewise, "=reply", the answer to the
''' next dialog, "!text", written out once the steps before it are done, "#control", whose text is
''' written out from the newest visible form that has it, or "?", which waits for a line on
''' standard input. No step runs while a dialog is open. Every dialog's message is written out. A
''' program that outlives its steps keeps the child running until the test stops it. A child
''' started again by Application.Restart only writes "restarted".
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
        ' How many replies come before each step: a step waits until those dialogs are answered.
        Dim answered As New Queue(Of Integer)(args.Skip(1).Select(Function(s, i) args.Skip(1).Take(i).Count(Function(r) r.StartsWith("="))).Where(Function(n, i) Not args(i + 1).StartsWith("=")))
        Dim answers As New Dialogs(args.Skip(1).Where(Function(s) s.StartsWith("=")).Select(Function(s) s.Substring(1)).ToArray())
        answers.Echo = True
        Dim signals As New System.Collections.Concurrent.BlockingCollection(Of String)
        Dim listener As New System.Threading.Thread(Sub()
                                                        Dim line = Console.ReadLine()
                                                        While line IsNot Nothing
                                                            signals.Add(line)
                                                            line = Console.ReadLine()
                                                        End While
                                                    End Sub) With {.IsBackground = True}
        If args.Contains("?") Then listener.Start()
        Dim clock As New System.Windows.Forms.Timer With {.Interval = 100}
        Dim seen = 0
        AddHandler clock.Tick, Sub()
                                   ' A step waits one tick more after a dialog is answered, for the code that opened it to go on.
                                   If answers.Texts.Count <> seen Then seen = answers.Texts.Count : Return
                                   If steps.Count = 0 OrElse answers.Waiting OrElse answers.Texts.Count < answered.Peek() Then Return
                                   If steps.Peek() = "?" Then
                                       Dim signal As String = Nothing
                                       If signals.TryTake(signal) Then Advance(steps, answered)
                                       Return
                                   End If
                                   If steps.Peek().StartsWith("!") Then
                                       Console.WriteLine(Advance(steps, answered).Substring(1))
                                       Console.Out.Flush()
                                       Return
                                   End If
                                   Dim name = steps.Peek().TrimStart("#"c).Split("."c, "="c)(0)
                                   Dim target = Ui.Forms().LastOrDefault(
                                       Function(f) f.Visible AndAlso f.GetType().GetMember(name, Ui.Flags).Any())
                                   If target Is Nothing Then Return
                                   clock.Stop()
                                   If steps.Peek().StartsWith("#") Then
                                       Advance(steps, answered)
                                       Console.WriteLine(DirectCast(Ui.Field(target, name), Control).Text)
                                       Console.Out.Flush()
                                   ElseIf steps.Peek().Contains(".") AndAlso Not steps.Peek().Contains("=") Then
                                       Dim raising = Advance(steps, answered).Split("."c)
                                       Ui.Raise(Ui.Field(target, raising(0)), raising(1))
                                   ElseIf steps.Peek().Contains(".") Then
                                       Dim setting = Advance(steps, answered).Split("."c, "="c)
                                       Dim control = Ui.Field(target, setting(0))
                                       Dim [property] = control.GetType().GetProperty(setting(1))
                                       [property].SetValue(control, Convert.ChangeType(setting(2), [property].PropertyType))
                                   ElseIf steps.Peek().Contains("=") Then
                                       Dim setting = Advance(steps, answered).Split("="c)
                                       Dim field = target.GetType().GetField(setting(0), Ui.Flags)
                                       field.SetValue(target, Convert.ChangeType(setting(1), field.FieldType))
                                   Else
                                       Ui.Handler(target, Advance(steps, answered))
                                   End If
                                   clock.Start()
                               End Sub
        clock.Start()
        Dim entry = program.EntryPoint
        entry.Invoke(Nothing, If(entry.GetParameters().Length = 0, Nothing, {New String() {}}))
        Return 0
    End Function

    Private Function Advance(ByVal steps As Queue(Of String), ByVal answered As Queue(Of Integer)) As String
        answered.Dequeue()
        Return steps.Dequeue()
    End Function
End Module
