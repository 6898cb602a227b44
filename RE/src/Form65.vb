''' <summary>
''' Options of the "CH - W" coil (Form61 Button7): type 0 to 8, or 9 with its own dimensions A, B
''' and C, kept in Form61._Type_CH_W, _A_CH_W, _B_CH_W and _C_CH_W. Form66 is the same dialog for
''' the "CC - W" coil.
''' </summary>
Public Class Form65

    Private Sub Form65_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Exchange(False)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Exchange(True)
        Me.Close()
    End Sub

    ''' <summary>save False shows the coil's stored options; save True stores the choice.</summary>
    Protected Overridable Sub Exchange(ByVal save As Boolean)
        Exchange(save, Form61._Type_CH_W, Form61._A_CH_W, Form61._B_CH_W, Form61._C_CH_W)
    End Sub

    Protected Sub Exchange(ByVal save As Boolean, ByRef type As Integer, ByRef a As Integer, ByRef b As Integer, ByRef c As Integer)
        If save Then
            type = ComboBox1.SelectedIndex
            a = Val(TextBox1.Text)
            b = Val(TextBox2.Text)
            c = Val(TextBox3.Text)
        Else
            ComboBox1.SelectedIndex = type
            TextBox1.Text = a
            TextBox2.Text = b
            TextBox3.Text = c
        End If
    End Sub

End Class
