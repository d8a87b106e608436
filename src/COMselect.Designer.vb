<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class COMselect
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
    Friend WithEvents COMPort As System.Windows.Forms.ComboBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents cansel_button As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.COMPort = New System.Windows.Forms.ComboBox
        Me.OKButton = New System.Windows.Forms.Button
        Me.cansel_button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "COMポート"
        '
        'COMPort
        '
        Me.COMPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMPort.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.COMPort.Location = New System.Drawing.Point(136, 24)
        Me.COMPort.Name = "COMPort"
        Me.COMPort.Size = New System.Drawing.Size(64, 20)
        Me.COMPort.TabIndex = 1
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(24, 72)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.TabIndex = 2
        Me.OKButton.Text = "OK"
        '
        'cansel_button
        '
        Me.cansel_button.Location = New System.Drawing.Point(136, 72)
        Me.cansel_button.Name = "cansel_button"
        Me.cansel_button.TabIndex = 3
        Me.cansel_button.Text = "キャンセル"
        '
        'COMselect
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(240, 112)
        Me.Controls.Add(Me.cansel_button)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.COMPort)
        Me.Controls.Add(Me.Label1)
        Me.Name = "COMselect"
        Me.Text = "COMポート選択"
        Me.ResumeLayout(False)

    End Sub

End Class
