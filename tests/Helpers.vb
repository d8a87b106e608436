''' <summary>
''' What the tests share: a terminal of the test's own for the PTCOMM stand-in, the main window as
''' the start opens it, answers to modal dialogs, and the wait for PTCOMM's result.
''' </summary>
Module Helpers

    ''' <summary>Gives the stand-in an empty terminal and returns the folder of its address A.</summary>
    Function NewTerminal() As String
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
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

    ''' <summary>Clicks a form's transfer button and returns the status PTCOMM's end shows.</summary>
    Function Transfer(button As Button, status As TextBox) As String
        status.Text = ""
        button.PerformClick()
        Dim until = Now.AddSeconds(10)
        Do While status.Text = "" AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return status.Text
    End Function

End Module
