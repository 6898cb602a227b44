''' <summary>
''' Special features (Form61 Button11): thermostat, circuits (none, 2, 3 or 4), nylon and ribbed
''' flanges (none or 1 to 9), kept in Form61._Thermostat, _Circuits, _Nylon and _Flanges.
''' </summary>
Public Class Form67

    Private Sub Form67_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox1.Checked = (Form61._Thermostat = 1)
        ComboBox1.SelectedIndex = Math.Max(0, Form61._Circuits - 1)
        CheckBox2.Checked = (Form61._Nylon = 1)
        ComboBox2.SelectedIndex = Form61._Flanges
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form61._Thermostat = If(CheckBox1.Checked, 1, 0)
        ' The first item "-" gives 0.
        Form61._Circuits = Val(ComboBox1.Text)
        Form61._Nylon = If(CheckBox2.Checked, 1, 0)
        Form61._Flanges = ComboBox2.SelectedIndex
        Me.Close()
    End Sub

End Class
