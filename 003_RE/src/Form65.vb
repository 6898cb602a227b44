''' <summary>
''' Options of the "CH - W" coil (Form61 Button7): type 0 to 8, or 9 with its own dimensions A, B
''' and C, kept in Form61._Type_CH_W, _A_CH_W, _B_CH_W and _C_CH_W.
''' </summary>
Public Class Form65

    Private Sub Form65_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = Form61._Type_CH_W
        TextBox1.Text = Form61._A_CH_W
        TextBox2.Text = Form61._B_CH_W
        TextBox3.Text = Form61._C_CH_W
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form61._Type_CH_W = ComboBox1.SelectedIndex
        Form61._A_CH_W = Val(TextBox1.Text)
        Form61._B_CH_W = Val(TextBox2.Text)
        Form61._C_CH_W = Val(TextBox3.Text)
        Me.Close()
    End Sub

End Class
