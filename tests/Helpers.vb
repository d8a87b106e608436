''' <summary>
''' What the tests share: a terminal of the test's own for the PTCOMM stand-in, the main window as
''' the start opens it, answers to modal dialogs, and the wait for PTCOMM's result.
''' </summary>
Module Helpers

    ''' <summary>Gives the stand-in an empty terminal and returns the folder of its address A.</summary>
    Function NewTerminal() As String
        Dim dir = NewFolder()
        Environment.SetEnvironmentVariable("PT630_DIR", dir)
        Return Directory.CreateDirectory(Path.Combine(dir, "A")).FullName
    End Function

    Function StartMain() As EasyLoader.EasyLoader
        Dim main As New EasyLoader.EasyLoader
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Runs act on the next form of type T (and, for Mono's own dialogs, of that type name) once
    ''' the modal loop of the click that follows shows it.
    ''' </summary>
    Sub OnDialog(Of T As Form)(act As Action(Of T), Optional typeName As String = Nothing)
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If TypeOf f Is T AndAlso (typeName Is Nothing OrElse f.GetType().Name = typeName) Then
                        tm.Stop()
                        act(f)
                        Exit For
                    End If
                Next
            End Sub
        tm.Start()
    End Sub

    ''' <summary>Clicks button, which shows dialog, and accepts the dialog with file chosen.</summary>
    Sub Choose(dialog As FileDialog, file As String, button As Button)
        dialog.FileName = file
        OnDialog(Of Form)(Sub(f) f.AcceptButton.PerformClick(), "DialogForm")
        button.PerformClick()
    End Sub

    ''' <summary>Pumps the message loop until done, for at most 10 seconds.</summary>
    Sub WaitUntil(done As Func(Of Boolean))
        Dim until = Now.AddSeconds(10)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Clicks a form's transfer button and returns the status PTCOMM's end shows.</summary>
    Function Transfer(button As Button, status As TextBox) As String
        status.Text = ""
        button.PerformClick()
        WaitUntil(Function() status.Text <> "")
        Return status.Text
    End Function

    Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

End Module
