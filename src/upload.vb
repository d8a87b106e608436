Option Strict Off
Option Explicit On
Public Class upload

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' These hold values copied from the controls by their change handlers and are read when the
    ''' transfer starts.
    ''' </summary>
    Dim Pt_addr, Pt_file_name, destdir As String

    Private Sub PT630File_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PT630File.TextChanged
        Pt_file_name = PT630File.Text
    End Sub

    Private Sub Xfer_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Xfer_button.Click
        Pt_addr = PortAdress.Text
        Process1.StartInfo.FileName = "PTCOMM"
        ' Values are joined with single spaces; the folder is quoted, as its path may hold spaces.
        Process1.StartInfo.Arguments = "/Exit /comport:" & comptno & " /ptaddr:" & Pt_addr & " /destdir:""" & destdir & """ /upload:" & Pt_file_name
        ' A status file left by an earlier call must not be read as this call's result.
        System.IO.File.Delete(StatusFile)
        Process1.Start()
    End Sub


    Private Sub cansel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cansel_button.Click
        Me.Close()
    End Sub

    Private Sub saveFileTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveFileTextBox.TextChanged
        destdir = saveFileTextBox.Text
    End Sub

    Private Sub RefButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefButton.Click
        'フォルダ選択用のダイアログボックス
        Dim fbd As New System.Windows.Forms.FolderBrowserDialog()

        '上部に表示する説明文を指定する
        fbd.Description = "データを保存するフォルダを選択します"
        '最初に選択するフォルダを指定する
        fbd.RootFolder = Environment.SpecialFolder.MyComputer
        fbd.SelectedPath = "C:\JGPLUS5"
        '[新しいフォルダを作成する]ボタンが表示される
        fbd.ShowNewFolderButton = True
        'ダイアログを表示する
        If fbd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            '選択されたフォルダを表示する
            saveFileTextBox.Text = fbd.SelectedPath
            '選択されたフォルダ名を出力用の変数にセット
            destdir = saveFileTextBox.Text
        End If
        ' The dialog is released whether or not OK was chosen.
        fbd.Dispose()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub FileListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PortAdress_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortAdress.SelectedIndexChanged
        Pt_addr = PortAdress.Text
    End Sub

    Private Sub jgpstatus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub xfer_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on the form's thread because Process1.SynchronizingObject is the form, so StatusText
    ''' can be set directly here. It fires only because EnableRaisingEvents is True.
    ''' </summary>
    Private Sub Process1_Exited(ByVal sender As Object, ByVal e As System.EventArgs) Handles Process1.Exited
        ' ステータスファイルから結果を取りだす
        Dim res As String = ReadStatusFile()
        ' Any status text without the exact, case-sensitive word SUCCESS counts as failure,
        ' including an empty file and a status file that is missing or cannot be read.
        If res.IndexOf("SUCCESS") = -1 Then
            StatusText.Text = "失敗しました"
        Else
            StatusText.Text = "成功しました"
        End If
    End Sub

    Private Sub upload_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
