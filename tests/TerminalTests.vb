Public Class TerminalTests

    <Fact>
    Sub DeleteRemovesAHeldFileAndFailsOnAMissingOne()
        Dim file = Path.Combine(NewTerminal(), "DATA.DAT")
        IO.File.WriteAllText(file, "x")
        Using main = StartMain()
            Dim held = "", missing = ""
            OnDialog(Of DelPTFileDialog)(Sub(d)
                                             d.PT630File.Text = "DATA.DAT"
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

End Class
