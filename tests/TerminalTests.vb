''' <summary>
''' Runs each terminal command through its dialog against a fresh terminal from NewTerminal, whose
''' address A folder holds the terminal's files. A dialog's transfer button starts PTCOMM, and
''' Transfer waits for the status text that the exit handler writes. Because of that wait, one
''' dialog can run several calls in a row before its close button ends the modal loop. Successes are
''' also checked on the files themselves.
''' </summary>
Public Class TerminalTests

    <Fact>
    Sub DeleteRemovesAHeldFileAndFailsOnAMissingOne()
        Dim file = Path.Combine(NewTerminal(), "DATA.DAT")
        IO.File.WriteAllText(file, "x")
        Using main = StartMain()
            Dim held = "", missing = ""
            OnDialog(Of DelPTFileDialog)(Sub(d)
                                             d.PT630File.Text = "DATA.DAT"
                                             ' Transfer clears the status before each call, so the
                                             ' second result cannot be the first one still left in
                                             ' the box.
                                             held = Transfer(d.Del_button, d.StatusText)
                                             d.PT630File.Text = "NONE.DAT"
                                             missing = Transfer(d.Del_button, d.StatusText)
                                             d.cansel_button.PerformClick()
                                         End Sub)
            main.DelMenuItem.PerformClick()
            Assert.Equal("成功しました", held)
            Assert.False(IO.File.Exists(file))
            Assert.Equal("失敗しました", missing)
        End Using
    End Sub

    <Fact>
    Sub ReadCopiesATerminalFileIntoAFolderWithASpaceAndFailsOnAMissingOneOrNoStatus()
        IO.File.WriteAllText(Path.Combine(NewTerminal(), "DATA.DAT"), "x")
        ' A target folder whose name holds a space, which the read must still accept.
        Dim folder = Directory.CreateDirectory(Path.Combine(NewFolder(), "My Documents")).FullName
        ' A PTCOMM that ends without writing its status file.
        Dim silent = NewFolder(), path0 = Environment.GetEnvironmentVariable("PATH")
        ' An executable named PTCOMM that only exits with success; put first on PATH, it is the
        ' one the dialog starts.
        IO.File.Copy("/bin/true", Path.Combine(silent, "PTCOMM"))
        Using main = StartMain()
            Dim missing = "", held = "", noStatus = ""
            OnDialog(Of upload)(Sub(d)
                                    d.saveFileTextBox.Text = folder
                                    d.PT630File.Text = "NONE.DAT"
                                    missing = Transfer(d.Xfer_button, d.StatusText)
                                    d.PT630File.Text = "DATA.DAT"
                                    held = Transfer(d.Xfer_button, d.StatusText)
                                    Environment.SetEnvironmentVariable("PATH", silent & ":" & path0)
                                    ' PTCOMM here writes no status file, so a success reported now
                                    ' could only come from the previous call's file.
                                    noStatus = Transfer(d.Xfer_button, d.StatusText)
                                    ' PATH is restored before cancel so that later calls start the
                                    ' usual PTCOMM.
                                    Environment.SetEnvironmentVariable("PATH", path0)
                                    d.cansel_button.PerformClick()
                                End Sub)
            main.DownLoadMenuItem.PerformClick()
            Assert.Equal("失敗しました", missing)
            Assert.Equal("成功しました", held)
            Assert.True(IO.File.Exists(Path.Combine(folder, "DATA.DAT")))
            Assert.Equal("失敗しました", noStatus)
        End Using
    End Sub

    <Fact>
    Sub SendPutsTheFileTheBoxShowsOnTheTerminalAndWarnsOfAChosenPathWithASpace()
        Dim term = NewTerminal()
        Dim spaced = Path.Combine(Directory.CreateDirectory(Path.Combine(NewFolder(), "My Documents")).FullName, "SPACE.DAT")
        Dim good = Path.Combine(NewFolder(), "SEND.DAT")
        IO.File.WriteAllText(spaced, "x")
        IO.File.WriteAllText(good, "x")
        Using main = StartMain()
            Dim caption = "", warned = "", typed = ""
            OnDialog(Of download)(Sub(d)
                                      ' Registered before the file is sent, this answers the error
                                      ' box that the space in the chosen path brings up and
                                      ' records its caption.
                                      OnDialog(Of Form)(Sub(m)
                                                            caption = m.Text
                                                            m.AcceptButton.PerformClick()
                                                        End Sub, "MessageBoxForm")
                                      Choose(d.OpenFileDialog1, spaced, d.ref_file)
                                      warned = Transfer(d.Run_dl, d.statustext)
                                      ' A path typed into the box, with no file dialog, must be
                                      ' sent too.
                                      d.PC_file_Text.Text = good
                                      typed = Transfer(d.Run_dl, d.statustext)
                                      d.Button1.PerformClick()
                                  End Sub)
            main.SendMenuItem.PerformClick()
            Assert.Equal("エラー", caption)
            Assert.Equal("成功しました", warned)
            Assert.Equal("成功しました", typed)
            ' Both files land under their bare names; they are sorted here because GetFiles gives
            ' no fixed order.
            Assert.Equal({Path.Combine(term, "SEND.DAT"), Path.Combine(term, "SPACE.DAT")}, Directory.GetFiles(term).OrderBy(Function(f) f))
        End Using
    End Sub

    <Fact>
    Sub SetTimeSetsTheTerminalClockWhileTheDialogsTimeMovesOn()
        ' The set time is checked by a CLOCK file appearing in the terminal's address folder.
        Dim clock = Path.Combine(NewTerminal(), "CLOCK")
        Using main = StartMain()
            Dim status = "", first = "", later = ""
            OnDialog(Of SetTime)(Sub(d)
                                     first = d.DateTimeNow.Text
                                     status = Transfer(d.Run, d.statustext)
                                     ' Waits up to 10 seconds for the shown time to change, which
                                     ' shows the dialog's clock keeps running after the call.
                                     WaitUntil(Function() d.DateTimeNow.Text <> first)
                                     later = d.DateTimeNow.Text
                                     d.Button2.PerformClick()
                                 End Sub)
            main.SetTimeMenuItem.PerformClick()
            Assert.Equal("成功しました", status)
            Assert.True(IO.File.Exists(clock))
            Assert.NotEqual(first, later)
        End Using
    End Sub

End Class
