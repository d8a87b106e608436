Partial Class upload
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PortAdress As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PT630File As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RefButton As System.Windows.Forms.Button
    Friend WithEvents saveFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UploadSaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Xfer_button As System.Windows.Forms.Button
    Friend WithEvents cansel_button As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents StatusText As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.PortAdress = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PT630File = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.saveFileTextBox = New System.Windows.Forms.TextBox
        Me.Xfer_button = New System.Windows.Forms.Button
        Me.cansel_button = New System.Windows.Forms.Button
        Me.RefButton = New System.Windows.Forms.Button
        Me.UploadSaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Process1 = New System.Diagnostics.Process
        Me.StatusText = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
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
        Me.Label2.Location = New System.Drawing.Point(24, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "PT630ファイル名"
        '
        'PT630File
        '
        Me.PT630File.Location = New System.Drawing.Point(128, 80)
        Me.PT630File.Name = "PT630File"
        Me.PT630File.Size = New System.Drawing.Size(136, 19)
        Me.PT630File.TabIndex = 3
        Me.PT630File.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "保存フォルダ名"
        '
        'saveFileTextBox
        '
        Me.saveFileTextBox.Location = New System.Drawing.Point(32, 160)
        Me.saveFileTextBox.Name = "saveFileTextBox"
        Me.saveFileTextBox.Size = New System.Drawing.Size(280, 19)
        Me.saveFileTextBox.TabIndex = 5
        Me.saveFileTextBox.Text = ""
        '
        'Xfer_button
        '
        Me.Xfer_button.Location = New System.Drawing.Point(32, 240)
        Me.Xfer_button.Name = "Xfer_button"
        Me.Xfer_button.Size = New System.Drawing.Size(72, 24)
        Me.Xfer_button.TabIndex = 6
        Me.Xfer_button.Text = "データ転送"
        '
        'cansel_button
        '
        Me.cansel_button.Location = New System.Drawing.Point(248, 240)
        Me.cansel_button.Name = "cansel_button"
        Me.cansel_button.Size = New System.Drawing.Size(80, 24)
        Me.cansel_button.TabIndex = 7
        Me.cansel_button.Text = "キャンセル"
        '
        'RefButton
        '
        Me.RefButton.Location = New System.Drawing.Point(256, 120)
        Me.RefButton.Name = "RefButton"
        Me.RefButton.Size = New System.Drawing.Size(48, 23)
        Me.RefButton.TabIndex = 8
        Me.RefButton.Text = "参照"
        '
        'Process1
        '
        Me.Process1.EnableRaisingEvents = True
        Me.Process1.SynchronizingObject = Me
        '
        'StatusText
        '
        Me.StatusText.BackColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(224, Byte), CType(224, Byte))
        Me.StatusText.Location = New System.Drawing.Point(128, 200)
        Me.StatusText.Multiline = True
        Me.StatusText.Name = "StatusText"
        Me.StatusText.Size = New System.Drawing.Size(136, 19)
        Me.StatusText.TabIndex = 9
        Me.StatusText.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(32, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "ステータス"
        '
        'upload
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(352, 286)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StatusText)
        Me.Controls.Add(Me.RefButton)
        Me.Controls.Add(Me.cansel_button)
        Me.Controls.Add(Me.Xfer_button)
        Me.Controls.Add(Me.saveFileTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PT630File)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PortAdress)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.MainMenu1
        Me.Name = "upload"
        Me.Text = "PT630からファイル転送"
        Me.ResumeLayout(False)

    End Sub

End Class
