<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class DelPTFileDialog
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
    Friend WithEvents PortAdress As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PT630File As System.Windows.Forms.TextBox
    Friend WithEvents Del_button As System.Windows.Forms.Button
    Friend WithEvents cansel_button As System.Windows.Forms.Button
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents StatusText As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.PortAdress = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PT630File = New System.Windows.Forms.TextBox
        Me.Del_button = New System.Windows.Forms.Button
        Me.cansel_button = New System.Windows.Forms.Button
        Me.Process1 = New System.Diagnostics.Process
        Me.StatusText = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ポータブルアドレス"
        '
        'PortAdress
        '
        Me.PortAdress.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "0", "1", "2", "3", "4", "5", "6"})
        Me.PortAdress.Location = New System.Drawing.Point(192, 24)
        Me.PortAdress.Name = "PortAdress"
        Me.PortAdress.Size = New System.Drawing.Size(64, 20)
        Me.PortAdress.TabIndex = 1
        Me.PortAdress.Text = "A"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "PT630ファイル名"
        '
        'PT630File
        '
        Me.PT630File.Location = New System.Drawing.Point(128, 72)
        Me.PT630File.Name = "PT630File"
        Me.PT630File.Size = New System.Drawing.Size(136, 19)
        Me.PT630File.TabIndex = 3
        Me.PT630File.Text = ""
        '
        'Del_button
        '
        Me.Del_button.Location = New System.Drawing.Point(32, 168)
        Me.Del_button.Name = "Del_button"
        Me.Del_button.Size = New System.Drawing.Size(72, 24)
        Me.Del_button.TabIndex = 4
        Me.Del_button.Text = "削除"
        '
        'cansel_button
        '
        Me.cansel_button.Location = New System.Drawing.Point(184, 168)
        Me.cansel_button.Name = "cansel_button"
        Me.cansel_button.Size = New System.Drawing.Size(80, 24)
        Me.cansel_button.TabIndex = 5
        Me.cansel_button.Text = "キャンセル"
        '
        'Process1
        '
        Me.Process1.EnableRaisingEvents = True
        Me.Process1.SynchronizingObject = Me
        '
        'StatusText
        '
        Me.StatusText.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.StatusText.Location = New System.Drawing.Point(128, 120)
        Me.StatusText.Name = "StatusText"
        Me.StatusText.Size = New System.Drawing.Size(136, 19)
        Me.StatusText.TabIndex = 6
        Me.StatusText.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "ステータス"
        '
        'DelPTFileDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(296, 216)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.StatusText)
        Me.Controls.Add(Me.cansel_button)
        Me.Controls.Add(Me.Del_button)
        Me.Controls.Add(Me.PT630File)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PortAdress)
        Me.Controls.Add(Me.Label1)
        Me.Name = "DelPTFileDialog"
        Me.Text = "PT630のファイル削除"
        Me.ResumeLayout(False)

    End Sub

End Class
