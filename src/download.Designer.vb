Option Strict Off

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class download
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PC_file_Text As System.Windows.Forms.TextBox
    Friend WithEvents ref_file As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Run_dl As System.Windows.Forms.Button
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents PortAddress As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents statustext As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label4 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PortAddress = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PC_file_Text = New System.Windows.Forms.TextBox()
        Me.ref_file = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Run_dl = New System.Windows.Forms.Button()
        Me.Process1 = New System.Diagnostics.Process()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.statustext = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ポータブルアドレス"
        '
        'PortAddress
        '
        Me.PortAddress.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "0", "1", "2", "3", "4", "5", "6"})
        Me.PortAddress.Location = New System.Drawing.Point(208, 32)
        Me.PortAddress.Name = "PortAddress"
        Me.PortAddress.Size = New System.Drawing.Size(56, 20)
        Me.PortAddress.TabIndex = 1
        Me.PortAddress.Text = "A"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "PCファイル名"
        '
        'PC_file_Text
        '
        Me.PC_file_Text.Location = New System.Drawing.Point(40, 144)
        Me.PC_file_Text.MaxLength = 256
        Me.PC_file_Text.Name = "PC_file_Text"
        Me.PC_file_Text.Size = New System.Drawing.Size(256, 19)
        Me.PC_file_Text.TabIndex = 3
        Me.PC_file_Text.Text = ""
        '
        'ref_file
        '
        Me.ref_file.Location = New System.Drawing.Point(208, 72)
        Me.ref_file.Name = "ref_file"
        Me.ref_file.Size = New System.Drawing.Size(56, 24)
        Me.ref_file.TabIndex = 4
        Me.ref_file.Text = "参照"
        '
        'Run_dl
        '
        Me.Run_dl.Location = New System.Drawing.Point(56, 216)
        Me.Run_dl.Name = "Run_dl"
        Me.Run_dl.TabIndex = 7
        Me.Run_dl.Text = "データ転送"
        '
        'Process1
        '
        Me.Process1.EnableRaisingEvents = True
        Me.Process1.SynchronizingObject = Me
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(216, 216)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "キャンセル"
        '
        'statustext
        '
        Me.statustext.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.statustext.Location = New System.Drawing.Point(152, 176)
        Me.statustext.Name = "statustext"
        Me.statustext.Size = New System.Drawing.Size(144, 19)
        Me.statustext.TabIndex = 9
        Me.statustext.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "ステータス"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(208, 24)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "パス名にスペースを含むことはできません。例、My Documents"
        '
        'download
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(336, 262)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.statustext)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Run_dl)
        Me.Controls.Add(Me.ref_file)
        Me.Controls.Add(Me.PC_file_Text)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PortAddress)
        Me.Controls.Add(Me.Label1)
        Me.Name = "download"
        Me.Text = "PT630へファイル転送"
        Me.ResumeLayout(False)

    End Sub

End Class
