''' <summary>
''' Form for choosing a spreadsheet file with the reference button and TextBox1.
''' </summary>
Public Class RunExcel
    Inherits System.Windows.Forms.Form


#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefFileOpenButton.Click

    End Sub
End Class
