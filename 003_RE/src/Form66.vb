''' <summary>
''' Options of the "CC - W" coil (Form61 Button8): type 0 to 8, or 9 with its own dimensions A, B
''' and C, kept in Form61._Type_CC_W, _A_CC_W, _B_CC_W and _C_CC_W.
''' </summary>
Public Class Form66

    Private Sub Form66_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = Form61._Type_CC_W
        TextBox1.Text = Form61._A_CC_W
        TextBox2.Text = Form61._B_CC_W
        TextBox3.Text = Form61._C_CC_W
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form61._Type_CC_W = ComboBox1.SelectedIndex
        Form61._A_CC_W = Val(TextBox1.Text)
        Form61._B_CC_W = Val(TextBox2.Text)
        Form61._C_CC_W = Val(TextBox3.Text)
        Me.Close()
    End Sub

End Class
