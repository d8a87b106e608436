' Serves as the application's main window, where each menu command opens a separate form modally
' or starts an outside program. Main starts the message loop with this form. The Load handler sets
' the shared COMPTNO value to 1 before any menu can be used. Every dialog is opened with
' ShowDialog, so the menu handler stays blocked until that dialog closes. The Help item does
' nothing.
Option Strict Off
Option Explicit On

Public Class EasyLoader

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment, and Application.Run returns only when this
    ''' form closes.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New EasyLoader)
    End Sub

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub EasyLoader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This runs on every load, so COMPTNO starts from 1 each time the window opens.
        COMPTNO = 1

    End Sub

    Private Sub AboutMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenuItem.Click

        Dim DS As New about
        DS.ShowDialog()

    End Sub

    Private Sub COMMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMMenuItem.Click
        Dim DS As New COMselect
        DS.ShowDialog()

    End Sub

    Private Sub ExitMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenuItem.Click
        ' Closing the main form ends Application.Run, which exits the program.
        Me.Close()
    End Sub

    Private Sub DownLoadMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownLoadMenuItem.Click

        Dim DS As New upload
        DS.ShowDialog()


    End Sub

    Private Sub DelMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelMenuItem.Click
        Dim DS As New DelPTFileDialog
        DS.ShowDialog()

    End Sub

    Private Sub HelpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuItem.Click

    End Sub

    Private Sub SendMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendMenuItem.Click
        Dim DS As New download
        DS.ShowDialog()
    End Sub

    Private Sub SetTimeMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetTimeMenuItem.Click
        Dim DS As New SetTime
        DS.ShowDialog()
    End Sub

    Private Sub OpenExcelMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenExcelMenuItem.Click
        ' Shell starts Excel from this fixed path and returns without waiting for it; if no file
        ' exists there, Shell throws.
        Shell("C:\Program Files\Microsoft Office\OFFICE11\EXCEL.EXE", AppWinStyle.NormalFocus)
    End Sub

    Private Sub RunExcelMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunExcelMenuItem.Click
        Dim DS As New RunExcel
        DS.ShowDialog()
    End Sub
End Class
