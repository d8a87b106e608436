<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class EasyLoader
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    'フォームは Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents FileMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ExitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SetUpMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents COMMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ExecMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents DownLoadMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents DelMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents AboutMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents SendMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SetTimeMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ToolMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents OpenExcelMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents RunExcelMenuItem As System.Windows.Forms.MenuItem

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EasyLoader))
        Me.FileMenuItem = New System.Windows.Forms.MenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.MenuItem()
        Me.SetUpMenuItem = New System.Windows.Forms.MenuItem()
        Me.COMMenuItem = New System.Windows.Forms.MenuItem()
        Me.SetTimeMenuItem = New System.Windows.Forms.MenuItem()
        Me.ExecMenuItem = New System.Windows.Forms.MenuItem()
        Me.DownLoadMenuItem = New System.Windows.Forms.MenuItem()
        Me.DelMenuItem = New System.Windows.Forms.MenuItem()
        Me.SendMenuItem = New System.Windows.Forms.MenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.MenuItem()
        Me.AboutMenuItem = New System.Windows.Forms.MenuItem()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.ToolMenuItem = New System.Windows.Forms.MenuItem()
        Me.OpenExcelMenuItem = New System.Windows.Forms.MenuItem()
        Me.RunExcelMenuItem = New System.Windows.Forms.MenuItem()
        '
        'FileMenuItem
        '
        Me.FileMenuItem.Index = 0
        Me.FileMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.ExitMenuItem})
        Me.FileMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlF
        Me.FileMenuItem.ShowShortcut = False
        Me.FileMenuItem.Text = "ファィル(&F)"
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Index = 0
        Me.ExitMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlX
        Me.ExitMenuItem.ShowShortcut = False
        Me.ExitMenuItem.Text = "終了(&X)"
        '
        'SetUpMenuItem
        '
        Me.SetUpMenuItem.Index = 1
        Me.SetUpMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.COMMenuItem, Me.SetTimeMenuItem})
        Me.SetUpMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.SetUpMenuItem.Text = "設定(&S)"
        '
        'COMMenuItem
        '
        Me.COMMenuItem.Index = 0
        Me.COMMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlC
        Me.COMMenuItem.ShowShortcut = False
        Me.COMMenuItem.Text = "COMポート選択(&C)"
        '
        'SetTimeMenuItem
        '
        Me.SetTimeMenuItem.Index = 1
        Me.SetTimeMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlT
        Me.SetTimeMenuItem.ShowShortcut = False
        Me.SetTimeMenuItem.Text = "PT630時刻設定(&T)"
        '
        'ExecMenuItem
        '
        Me.ExecMenuItem.Index = 2
        Me.ExecMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.DownLoadMenuItem, Me.DelMenuItem, Me.SendMenuItem})
        Me.ExecMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlE
        Me.ExecMenuItem.ShowShortcut = False
        Me.ExecMenuItem.Text = "実行(&E)"
        '
        'DownLoadMenuItem
        '
        Me.DownLoadMenuItem.Index = 0
        Me.DownLoadMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlD
        Me.DownLoadMenuItem.ShowShortcut = False
        Me.DownLoadMenuItem.Text = "PT630よりファイル読み込み(&D)"
        '
        'DelMenuItem
        '
        Me.DelMenuItem.Index = 1
        Me.DelMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlE
        Me.DelMenuItem.ShowShortcut = False
        Me.DelMenuItem.Text = "PT630のファイル削除(&E)"
        '
        'SendMenuItem
        '
        Me.SendMenuItem.Index = 2
        Me.SendMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlD
        Me.SendMenuItem.ShowShortcut = False
        Me.SendMenuItem.Text = "PT630へファイル送信(&D)"
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.Index = 4
        Me.HelpMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.AboutMenuItem})
        Me.HelpMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlH
        Me.HelpMenuItem.ShowShortcut = False
        Me.HelpMenuItem.Text = "ヘルプ(&H)"
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Index = 0
        Me.AboutMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlA
        Me.AboutMenuItem.ShowShortcut = False
        Me.AboutMenuItem.Text = "バージョン(&A)"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FileMenuItem, Me.SetUpMenuItem, Me.ExecMenuItem, Me.ToolMenuItem, Me.HelpMenuItem})
        '
        'ToolMenuItem
        '
        Me.ToolMenuItem.Index = 3
        Me.ToolMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.OpenExcelMenuItem, Me.RunExcelMenuItem})
        Me.ToolMenuItem.Text = "ツール(&T)"
        '
        'OpenExcelMenuItem
        '
        Me.OpenExcelMenuItem.Index = 0
        Me.OpenExcelMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlE
        Me.OpenExcelMenuItem.ShowShortcut = False
        Me.OpenExcelMenuItem.Text = "EXCELを開く(&E)"
        '
        'RunExcelMenuItem
        '
        Me.RunExcelMenuItem.Index = 1
        Me.RunExcelMenuItem.Text = "EXCELファイルを実行(&R)"
        '
        'EasyLoader
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(344, 156)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "EasyLoader"
        Me.Text = "EasyLoader  V1.0"

    End Sub
#End Region 
End Class
