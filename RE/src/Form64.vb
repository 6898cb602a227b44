''' <summary>
''' Options of the "CW - Typ B" coil (Form61 Button5): the drip tray with nipples (1) or without
''' (2) in Form61._Drip_CW_B, and the box (1) or none (2) in Form61._Box_CW_B.
''' </summary>
Public Class Form64

    Private Sub Form64_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton1.Checked = (Form61._Drip_CW_B = 1)
        RadioButton2.Checked = (Form61._Drip_CW_B = 2)
        RadioButton3.Checked = (Form61._Box_CW_B = 1)
        RadioButton4.Checked = (Form61._Box_CW_B = 2)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If RadioButton1.Checked Then Form61._Drip_CW_B = 1
        If RadioButton2.Checked Then Form61._Drip_CW_B = 2
        If RadioButton3.Checked Then Form61._Box_CW_B = 1
        If RadioButton4.Checked Then Form61._Box_CW_B = 2
        Me.Close()
    End Sub

End Class
