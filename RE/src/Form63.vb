''' <summary>
''' Option of the "CW - Typ A" coil (Form61 Button4): the drip tray with nipples (1) or without (2),
''' kept in Form61._Drip_CW_A.
''' </summary>
Public Class Form63

    Private Sub Form63_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton1.Checked = (Form61._Drip_CW_A = 1)
        RadioButton2.Checked = (Form61._Drip_CW_A = 2)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If RadioButton1.Checked Then Form61._Drip_CW_A = 1
        If RadioButton2.Checked Then Form61._Drip_CW_A = 2
        Me.Close()
    End Sub

End Class
