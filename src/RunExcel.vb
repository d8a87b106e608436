''' <summary>
''' Lets the user choose a file with OpenFileDialog1 or type its path in TextBox1, then opens that
''' file in Excel from a fixed install path.
''' </summary>
Public Class RunExcel
    Inherits System.Windows.Forms.Form


#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

    Private Sub RefFileOpenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefFileOpenButton.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Only an OK result copies the name, so cancelling the dialog keeps any path already
            ' in TextBox1.
            TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The path holds spaces, so it is quoted ahead of the file.
        Shell("""C:\Program Files\Microsoft Office\OFFICE11\EXCEL.EXE"" " & TextBox1.Text, AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
