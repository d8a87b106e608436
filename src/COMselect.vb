''' <summary>
''' Lets the user pick the COM port: on load the list shows the shared comptno, OK writes the box's
''' text back to comptno and closes, and cancel closes without writing.
''' </summary>
Public Class COMselect

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub COMselect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        COMPort.SelectedItem = comptno
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        comptno = COMPort.Text
        Me.Close()
    End Sub

    Private Sub cansel_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cansel_button.Click
        Me.Close()
    End Sub

End Class
