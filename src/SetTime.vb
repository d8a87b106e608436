' Sends a SETTIME command through the external PTCOMM program and shows whether it succeeded. Run
' writes the command into a batch file, deletes the old status file, and starts Process1 with the
' COM port, the port address and that batch file as arguments. When Process1 exits, the status
' file text is searched for SUCCESS to set statustext. DateTimeNow shows the current time on load
' and on each Timer1 tick.
Imports System.IO
Public Class SetTime
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Set when the port address selection changes and again when 実行 is clicked, so the default
    ''' "A" is sent too.
    ''' </summary>
    Private Pt_addr As String

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Run.Click
        Pt_addr = PortAdress.Text
        Dim fs As FileStream = File.OpenWrite("c:\$settime.txt")
        Dim sw As New StreamWriter(fs)

        sw.WriteLine("SETTIME")

        sw.Flush()

        sw.Close()
        fs.Close()
        Process1.StartInfo.FileName = "PTCOMM"
        ' The /BATCH path must match the file written above, or PTCOMM will not get the SETTIME
        ' command.
        Process1.StartInfo.Arguments = "/Exit /comport:" + comptno + " /ptaddr:" + Pt_addr + " /BATCH:c:\$settime.txt"
        ' A status file left by an earlier call must not be read as this call's result.
        File.Delete(StatusFile)
        Process1.Start()


    End Sub

    Private Sub Process1_Exited(ByVal sender As Object, ByVal e As System.EventArgs) Handles Process1.Exited
        Dim result As String = ReadStatusFile()
        ' Any status text without SUCCESS, including empty text, is shown as a failure.
        If result.IndexOf("SUCCESS") = -1 Then
            statustext.Text = "失敗しました"
        Else
            statustext.Text = "成功しました"
        End If
    End Sub

    Private Sub PortAdress_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortAdress.SelectedIndexChanged
        Pt_addr = PortAdress.Text


    End Sub

    Private Sub DateTimeNow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimeNow.TextChanged

    End Sub

    Private Sub SetTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DateTimeNow.Text = CStr(Now())
    End Sub

    Private Sub Timer1_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        DateTimeNow.Text = CStr(Now())
    End Sub


End Class
