''' <summary>
''' Drives the main window through its menu: the start state, quit, the version dialog and the COM
''' port dialog. Each dialog handler is registered with OnDialog before the click that opens the
''' dialog. This order is needed because the click runs the dialog's modal loop and does not return
''' until the handler closes the dialog.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Sub StartOpensTheMainWindowWithItsMenuAndIconOnPort1()
        ' Clearing the shared port first shows that opening the main window is what sets it to 1.
        comptno = Nothing
        Using main = StartMain()
            Assert.Same(main.MainMenu1, main.Menu)
            Assert.Equal({"ファィル(&F)", "設定(&S)", "実行(&E)", "ツール(&T)", "ヘルプ(&H)"},
                         main.Menu.MenuItems.Cast(Of MenuItem)().Select(Function(m) m.Text))
            Assert.Equal(New Drawing.Size(16, 16), main.Icon.Size)
            Assert.Equal("1", comptno)
        End Using
    End Sub

    <Fact>
    Sub QuitClosesTheMainWindow()
        Using main = StartMain()
            main.ExitMenuItem.PerformClick()
            Assert.True(main.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub VersionDialogShowsNameAndVersionAndOKClosesIt()
        Using main = StartMain()
            Dim text = ""
            ' The handler copies the label before OK closes the dialog.
            OnDialog(Of about)(Sub(d)
                                   text = d.Label1.Text
                                   d.OKButton.PerformClick()
                               End Sub)
            main.AboutMenuItem.PerformClick()
            Assert.Equal("EasyLoader V1.0", text)
        End Using
    End Sub

    <Fact>
    Sub ComPortChoiceIsCarriedByTheNextTerminalCallAndCancelKeepsIt()
        Dim file = Path.Combine(NewTerminal(), "DATA.DAT")
        IO.File.WriteAllText(file, "x")
        Using main = StartMain()
            ' Cancel after choosing 3 must leave the port unchanged, which the second dialog's
            ' shown value of 1 proves.
            OnDialog(Of COMselect)(Sub(d)
                                       d.COMPort.SelectedItem = "3"
                                       d.cansel_button.PerformClick()
                                   End Sub)
            main.COMMenuItem.PerformClick()
            Dim shown = ""
            OnDialog(Of COMselect)(Sub(d)
                                       shown = d.COMPort.Text
                                       d.COMPort.SelectedItem = "2"
                                       d.OKButton.PerformClick()
                                   End Sub)
            main.COMMenuItem.PerformClick()
            Assert.Equal("1", shown)
            Dim status = ""
            OnDialog(Of DelPTFileDialog)(Sub(d)
                                             d.PT630File.Text = "DATA.DAT"
                                             status = Transfer(d.Del_button, d.StatusText)
                                             d.cansel_button.PerformClick()
                                         End Sub)
            main.DelMenuItem.PerformClick()
            ' In TerminalTests the same delete succeeds on the default port 1. Here it fails and
            ' leaves the file, which shows that the choice of 2 reached the delete command.
            Assert.Equal("失敗しました", status)
            Assert.True(IO.File.Exists(file))
        End Using
    End Sub

End Class
