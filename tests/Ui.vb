<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user would: shows them and answers the modal windows that they open.
''' </summary>
Module Ui

    Function ShownMain() As frmMain
        Dim form As New frmMain()
        form.Show()
        Return form
    End Function

    ''' <summary>Runs click; once a window of the named type is open, answer gets it.</summary>
    Sub Answer(click As Action, windowType As String, answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = windowType)
                If window IsNot Nothing Then
                    timer.Stop()
                    answer(window)
                End If
            End Sub
        timer.Start()
        Try
            click()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>Clicks the button and returns the text of the message box that it shows, or Nothing.</summary>
    Function MessageOf(button As Button) As String
        Dim text As String = Nothing
        Answer(AddressOf button.PerformClick, "MessageBoxForm",
            Sub(box)
                text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                box.Close()
            End Sub)
        Return text
    End Function

End Module

''' <summary>
''' A temporary working folder. Mono's Process.Start looks a name up there first, so a recorder
''' script placed at the exact name that the program hands it shows what the program opens.
''' </summary>
Class Opener
    Implements IDisposable

    ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ReadOnly previous As String = Environment.CurrentDirectory

    Sub New()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    ''' <summary>Places a script at name that records the arguments it is run with.</summary>
    Sub Place(name As String)
        Dim script = Path.Combine(folder, name)
        Directory.CreateDirectory(Path.GetDirectoryName(script))
        Dim record = Path.Combine(folder, "opened")
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$*"" > """ & record & ".part"" && mv """ & record & ".part"" """ & record & """" & vbLf)
        Process.Start("chmod", "+x """ & script & """").WaitForExit()
    End Sub

    ''' <summary>The arguments that a placed script was run with; throws when none ran.</summary>
    Function Opened() As String
        Dim record = Path.Combine(folder, "opened")
        Dim waited = Stopwatch.StartNew()
        Do Until File.Exists(record) OrElse waited.Elapsed.TotalSeconds > 10
            Threading.Thread.Sleep(50)
        Loop
        Return File.ReadAllText(record).TrimEnd()
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = previous
        Directory.Delete(folder, True)
    End Sub

End Class
