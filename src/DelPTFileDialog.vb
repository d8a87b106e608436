Public Class DelPTFileDialog

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub Del_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Del_button.Click
        Process1.StartInfo.FileName = "PTCOMM"
        Process1.StartInfo.Arguments = "/Exit /comport:" & comptno & " /ptaddr:" & PortAdress.Text & " /delete:" & PT630File.Text
        ' A status file left by an earlier call must not be read as this call's result.
        System.IO.File.Delete(StatusFile)
        Process1.Start()
    End Sub

    Private Sub cansel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cansel_button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on the form's thread because Process1.SynchronizingObject is the form.
    ''' </summary>
    Private Sub Process1_Exited(ByVal sender As Object, ByVal e As System.EventArgs) Handles Process1.Exited
        ' ステータスファイルから結果を取りだす
        Dim res As String = ReadStatusFile()
        If res.IndexOf("SUCCESS") = -1 Then
            StatusText.Text = "失敗しました"
        Else
            StatusText.Text = "成功しました"
        End If
    End Sub

End Class
