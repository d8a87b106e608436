<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SetTime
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PortAdress As System.Windows.Forms.ComboBox
    Friend WithEvents Run As System.Windows.Forms.Button
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents statustext As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimeNow As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Timers.Timer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Run = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.PortAdress = New System.Windows.Forms.ComboBox
        Me.Process1 = New System.Diagnostics.Process
        Me.statustext = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.DateTimeNow = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Timers.Timer
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PT630の時刻をPCの時刻に合わせます"
        '
        'Run
        '
        Me.Run.Location = New System.Drawing.Point(40, 160)
        Me.Run.Name = "Run"
        Me.Run.TabIndex = 1
        Me.Run.Text = "実行"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(176, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "キャンセル"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "ポータブルアドレス"
        '
        'PortAdress
        '
        Me.PortAdress.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "0", "1", "2", "3", "4", "5", "6"})
        Me.PortAdress.Location = New System.Drawing.Point(184, 56)
        Me.PortAdress.Name = "PortAdress"
        Me.PortAdress.Size = New System.Drawing.Size(64, 20)
        Me.PortAdress.TabIndex = 4
        Me.PortAdress.Text = "A"
        '
        'Process1
        '
        Me.Process1.EnableRaisingEvents = True
        Me.Process1.SynchronizingObject = Me
        '
        'statustext
        '
        Me.statustext.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.statustext.Location = New System.Drawing.Point(112, 120)
        Me.statustext.Name = "statustext"
        Me.statustext.Size = New System.Drawing.Size(136, 19)
        Me.statustext.TabIndex = 5
        Me.statustext.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "ステータス"
        '
        'DateTimeNow
        '
        Me.DateTimeNow.Location = New System.Drawing.Point(112, 88)
        Me.DateTimeNow.Name = "DateTimeNow"
        Me.DateTimeNow.Size = New System.Drawing.Size(136, 19)
        Me.DateTimeNow.TabIndex = 7
        Me.DateTimeNow.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 23)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "現在の日時"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.SynchronizingObject = Me
        '
        'SetTime
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 206)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateTimeNow)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.statustext)
        Me.Controls.Add(Me.PortAdress)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Run)
        Me.Controls.Add(Me.Label1)
        Me.Name = "SetTime"
        Me.Text = "PT630時刻設定"
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
