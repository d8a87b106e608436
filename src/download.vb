Option Strict Off

Public Class download

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'Windows フォーム デザイナでは、この呼び出しが必要です。
        InitializeComponent()
    End Sub

#End Region

    Dim Pt_addr As String
    Dim Pc_file_name As String
    Dim destdir As String

    Private Sub ref_file_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ref_file.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            PC_file_Text.Text = OpenFileDialog1.FileName
            ' If refused, the box still shows the new path, and データ転送 sends the path the box shows.
            If PC_file_Text.Text.IndexOf(" ") = -1 Then
                Pc_file_name = PC_file_Text.Text
            Else
                MessageBox.Show("パス名にスペースのあるフォルダは指定できません。ファイルの保存先を変更してから再試行してください。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
    End Sub

    Private Sub download_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub PortAddress_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortAddress.SelectedIndexChanged
        Pt_addr = PortAddress.Text
    End Sub

    Private Sub Run_dl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Run_dl.Click
        ' Typing into the combo box does not raise SelectedIndexChanged, so read it again here.
        Pt_addr = PortAddress.Text
        ' The path may be typed into its box as well, so read it here too.
        Pc_file_name = PC_file_Text.Text
        Process1.StartInfo.FileName = "PTCOMM"
        ' Parts are joined by spaces; the path is quoted, so a path with spaces stays one part.
        Process1.StartInfo.Arguments = "/Exit /comport:" & Module1.comptno & " /ptaddr:" & Pt_addr & " /download:""" & Pc_file_name & """"

        ' A status file left by an earlier call must not be read as this call's result.
        System.IO.File.Delete(StatusFile)
        Process1.Start()

    End Sub

    ''' <summary>
    ''' SynchronizingObject is the form, so this runs on the UI thread and may set statustext.
    ''' </summary>
    Private Sub Process1_Exited(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Process1.Exited
        Dim body As String = ReadStatusFile()

        ' Only text containing "SUCCESS", case-sensitive, means success; an empty file, or one
        ' that is missing or cannot be read, means failure.
        If body.IndexOf("SUCCESS") = -1 Then
            statustext.Text = "失敗しました"
        Else
            statustext.Text = "成功しました"
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


End Class
