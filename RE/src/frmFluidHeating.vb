''' <summary>
''' Dialog for choosing the heat-carrier fluid and storing the choice in frmMain's shared FLUIDO
''' fields. On load it reads the stored type code back into the matching radio button and entry
''' control. The CheckedChanged handler clears every numbered text box and enables only the controls
''' of the chosen option, which is why load sets Checked before writing any text. Button1 validates
''' the active entry, writes the type code and its companion value FLUIDO_bis__RE to frmMain, and
''' closes the dialog. A failed parse or range check leaves frmMain untouched and the dialog open.
''' </summary>
Public Class frmFluidHeating

    ''' <summary>
    ''' Restores the dialog from frmMain's stored choice. FLUIDO_bis__RE is unused for codes 1 and
    ''' 10, holds a percentage for codes 2 to 6 and 11, and holds a combo index for codes 7 to 9.
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Either branch pins the form to a single size so the user can't resize it: the larger
        ' maximum size when experimental fluids are enabled, otherwise the minimum size.
        If (regCtl.REcalcEnableExperimentalFluids) Then
            Me.MinimumSize = Me.MaximumSize
            Me.Size = Me.MinimumSize
        Else
            Me.MaximumSize = Me.MinimumSize
            Me.Size = Me.MinimumSize
        End If

        ' Start from empty fields and the first combo entries, so an option whose value is not
        ' restored below shows blank or default inputs.
        TextBox92.Clear() : TextBox93.Clear() : TextBox94.Clear()
        TextBox95.Clear() : TextBox96.Clear() : TextBox91.Clear() : TextBox90.Clear() : TextBox139.Clear()
        TextBox140.Clear() : TextBox141.Clear()

        ComboBox11.SelectedIndex = 0
        ComboBox10.SelectedIndex = 0
        ComboBox9.SelectedIndex = 0

        ' Each Checked assignment comes before its field is filled, because the CheckedChanged
        ' handler clears the numbered text boxes; reversing the order would wipe the restored
        ' value. Code 10 maps to RadioButton2, so codes do not follow button order.
        If (frmMain.FLUIDO__RE = 1) Then
            RadioButton1.Checked = True
        ElseIf (frmMain.FLUIDO__RE = 10) Then
            RadioButton2.Checked = True
            TextBox96.Text = frmMain.FLUIDO_NOME__RE
            TextBox95.Text = frmMain.FLUIDO_CAL_SPEC__RE
            TextBox94.Text = frmMain.FLUIDO_PES_SPEC__RE
            TextBox93.Text = frmMain.FLUIDO_VISC__RE
            TextBox92.Text = frmMain.FLUIDO_COND__RE
        ElseIf (frmMain.FLUIDO__RE = 2) Then
            RadioButton3.Checked = True
            TextBox91.Text = frmMain.FLUIDO_bis__RE
        ElseIf (frmMain.FLUIDO__RE = 3) Then
            RadioButton4.Checked = True
            TextBox90.Text = frmMain.FLUIDO_bis__RE
        ElseIf (frmMain.FLUIDO__RE = 4) Then
            RadioButton5.Checked = True
            TextBox139.Text = frmMain.FLUIDO_bis__RE
        ElseIf (frmMain.FLUIDO__RE = 5) Then
            RadioButton6.Checked = True
            TextBox140.Text = frmMain.FLUIDO_bis__RE
        ElseIf (frmMain.FLUIDO__RE = 6) Then
            RadioButton7.Checked = True
            TextBox141.Text = frmMain.FLUIDO_bis__RE
        ElseIf (frmMain.FLUIDO__RE = 7) Then
            RadioButton8.Checked = True
            ' The stored value is used directly as the list index, matching the SelectedIndex that
            ' Button1_Click stores for codes 7 to 9.
            ComboBox11.SelectedIndex = frmMain.FLUIDO_bis__RE
        ElseIf (frmMain.FLUIDO__RE = 8) Then
            RadioButton9.Checked = True
            ComboBox10.SelectedIndex = frmMain.FLUIDO_bis__RE
        ElseIf (frmMain.FLUIDO__RE = 9) Then
            RadioButton10.Checked = True
            ComboBox9.SelectedIndex = frmMain.FLUIDO_bis__RE
        ElseIf (frmMain.FLUIDO__RE = 11) Then
            radioEthanol.Checked = True
            txtEthanol.Text = frmMain.FLUIDO_bis__RE
        End If
    End Sub

    ''' <summary>
    ''' Tab characters align the ranges in a second column and Chr(13) breaks the lines; the
    ''' percentage ranges listed are the bounds Button1_Click enforces.
    ''' </summary>
    Private Sub INFO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INFO.Click
        ShowMessage("Water" & Chr(9) & Chr(9) & "0-200 °C" & Chr(13) & _
        "Propylen Glycol" & Chr(9) & "10-60 %" & Chr(13) & _
        "Etylen Glycol" & Chr(9) & "10-60 %" & Chr(13) & _
        "Pekasol 50" & Chr(9) & "40-100 %" & Chr(13) & _
        "Pekasol L" & Chr(9) & Chr(9) & "20-60 %" & Chr(13) & _
        "Glykosol" & Chr(9) & Chr(9) & "20-60 %" & Chr(13) & Chr(13) & _
        "Concentrations in Volume Percent")
    End Sub

    ''' <summary>
    ''' Commits the selected option to frmMain and closes the dialog. REInputNumerico returns the
    ''' parsed value and sets flgExit, and False makes every branch exit with the form still open.
    ''' Me.Close is reached only after a branch has stored its values, or when no option is checked.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim flgExit As Boolean = False
        Dim x As Double

        If RadioButton1.Checked Then

            ' Codes 1 and 10 carry no companion value, so FLUIDO_bis__RE is reset to 0 rather than
            ' kept from an earlier choice.
            frmMain.FLUIDO__RE = 1
            frmMain.FLUIDO_bis__RE = 0
        ElseIf RadioButton2.Checked Then

            ' Every property is parsed first. Code 10, the name and the properties are stored in
            ' frmMain only after all of them parse.
            Dim cal As Double = REInputNumerico(TextBox95.Text, flgExit, True)
            If (flgExit = False) Then Exit Sub
            Dim pes As Double = REInputNumerico(TextBox94.Text, flgExit, True)
            If (flgExit = False) Then Exit Sub
            Dim visc As Double = REInputNumerico(TextBox93.Text, flgExit, True)
            If (flgExit = False) Then Exit Sub
            Dim cond As Double = REInputNumerico(TextBox92.Text, flgExit, True)
            If (flgExit = False) Then Exit Sub
            frmMain.FLUIDO__RE = 10
            frmMain.FLUIDO_bis__RE = 0
            ' The name is stored as typed, with no check.
            frmMain.FLUIDO_NOME__RE = TextBox96.Text
            frmMain.FLUIDO_CAL_SPEC__RE = cal
            frmMain.FLUIDO_PES_SPEC__RE = pes
            frmMain.FLUIDO_VISC__RE = visc
            frmMain.FLUIDO_COND__RE = cond
        ElseIf RadioButton3.Checked Then

            ' The type code is stored only after the range check, together with the percentage.
            x = REInputNumerico(TextBox91.Text, flgExit, True)

            If (flgExit = False) Then Exit Sub

            ' Bounds are inclusive: 10 and 60 pass, while 9.5 or 65 shows the message and exits
            ' before frmMain is touched.
            If (x < 10 Or x > 60) Then
                ShowMessage("Out of Range: 10-60 %")
                Exit Sub
            End If

            frmMain.FLUIDO__RE = 2
            frmMain.FLUIDO_bis__RE = x
        ElseIf RadioButton4.Checked Then

            x = REInputNumerico(TextBox90.Text, flgExit, True)

            If (flgExit = False) Then Exit Sub

            If (x < 10 Or x > 60) Then
                ShowMessage("Out of Range: 10-60 %")
                Exit Sub
            End If

            frmMain.FLUIDO__RE = 3
            frmMain.FLUIDO_bis__RE = x

            If (flgExit = False) Then Exit Sub
        ElseIf RadioButton5.Checked Then

            x = REInputNumerico(TextBox139.Text, flgExit, True)

            If (flgExit = False) Then Exit Sub

            ' Accepted range here is 40 to 100 inclusive, so 100 passes and 39 is refused.
            If (x < 40 Or x > 100) Then
                ShowMessage("Out of Range: 40-100 %")
                Exit Sub
            End If

            frmMain.FLUIDO__RE = 4
            frmMain.FLUIDO_bis__RE = x

            If (flgExit = False) Then Exit Sub
        ElseIf RadioButton6.Checked Then

            x = REInputNumerico(TextBox140.Text, flgExit, True)

            If (flgExit = False) Then Exit Sub

            ' 20 to 60 inclusive, the same bounds as the code 6 branch.
            If (x < 20 Or x > 60) Then
                ShowMessage("Out of Range: 20-60 %")
                Exit Sub
            End If

            frmMain.FLUIDO__RE = 5
            frmMain.FLUIDO_bis__RE = x

            If (flgExit = False) Then Exit Sub
        ElseIf RadioButton7.Checked Then

            x = REInputNumerico(TextBox141.Text, flgExit, True)

            If (flgExit = False) Then Exit Sub

            If (x < 20 Or x > 60) Then
                ShowMessage("Out of Range: 20-60 %")
                Exit Sub
            End If

            frmMain.FLUIDO__RE = 6
            frmMain.FLUIDO_bis__RE = x

            If (flgExit = False) Then Exit Sub
        ElseIf RadioButton8.Checked Then

            ' Combo options need no parsing; the selected index, 0 unless restored at load or
            ' changed, becomes the companion value.
            frmMain.FLUIDO__RE = 7
            frmMain.FLUIDO_bis__RE = ComboBox11.SelectedIndex
        ElseIf RadioButton9.Checked Then

            frmMain.FLUIDO__RE = 8
            frmMain.FLUIDO_bis__RE = ComboBox10.SelectedIndex
        ElseIf RadioButton10.Checked Then

            frmMain.FLUIDO__RE = 9
            frmMain.FLUIDO_bis__RE = ComboBox9.SelectedIndex
        ElseIf radioEthanol.Checked Then

            x = REInputNumerico(txtEthanol.Text, flgExit, True)

            If (flgExit = False) Then Exit Sub

            ' Same 10 to 60 bounds as the code 2 and 3 branches.
            If (x < 10 Or x > 60) Then
                ShowMessage("Out of Range: 10-60 %")
                Exit Sub
            End If

            frmMain.FLUIDO__RE = 11
            frmMain.FLUIDO_bis__RE = x

            If (flgExit = False) Then Exit Sub
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Fires both for the button losing its check and for the one gaining it, so a single switch
    ''' runs it twice with the same result. Every switch clears the ten numbered text boxes,
    ''' discarding typed values, while combo selections are kept.
    ''' </summary>
    Private Sub RadioButtonXXX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton10.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged
        TextBox92.Clear() : TextBox93.Clear() : TextBox94.Clear()
        TextBox95.Clear() : TextBox96.Clear() : TextBox91.Clear() : TextBox90.Clear() : TextBox139.Clear()
        TextBox140.Clear() : TextBox141.Clear()
        ' Each branch sets all fourteen entry controls, so nothing from the previous option stays
        ' enabled; only the controls of the checked option are enabled.
        If (RadioButton1.Checked) Then
            TextBox92.Enabled = False : TextBox93.Enabled = False
            TextBox94.Enabled = False : TextBox95.Enabled = False
            TextBox96.Enabled = False : TextBox91.Enabled = False
            TextBox90.Enabled = False : TextBox139.Enabled = False
            TextBox140.Enabled = False : TextBox141.Enabled = False
            ComboBox11.Enabled = False : ComboBox10.Enabled = False
            ComboBox9.Enabled = False : txtEthanol.Enabled = False
        ElseIf (RadioButton2.Checked) Then
            ' The custom fluid enables five text boxes: the name and the four properties that
            ' Button1_Click parses.
            TextBox92.Enabled = True : TextBox93.Enabled = True
            TextBox94.Enabled = True : TextBox95.Enabled = True
            TextBox96.Enabled = True : TextBox91.Enabled = False
            TextBox90.Enabled = False : TextBox139.Enabled = False
            TextBox140.Enabled = False : TextBox141.Enabled = False
            ComboBox11.Enabled = False : ComboBox10.Enabled = False
            ComboBox9.Enabled = False : txtEthanol.Enabled = False
        ElseIf (RadioButton3.Checked) Then
            TextBox92.Enabled = False : TextBox93.Enabled = False
            TextBox94.Enabled = False : TextBox95.Enabled = False
            TextBox96.Enabled = False : TextBox91.Enabled = True
            TextBox90.Enabled = False : TextBox139.Enabled = False
            TextBox140.Enabled = False : TextBox141.Enabled = False
            ComboBox11.Enabled = False : ComboBox10.Enabled = False
            ComboBox9.Enabled = False : txtEthanol.Enabled = False
        ElseIf (RadioButton4.Checked) Then
            TextBox92.Enabled = False : TextBox93.Enabled = False
            TextBox94.Enabled = False : TextBox95.Enabled = False
            TextBox96.Enabled = False : TextBox91.Enabled = False
            TextBox90.Enabled = True : TextBox139.Enabled = False
            TextBox140.Enabled = False : TextBox141.Enabled = False
            ComboBox11.Enabled = False : ComboBox10.Enabled = False
            ComboBox9.Enabled = False : txtEthanol.Enabled = False
        ElseIf (RadioButton5.Checked) Then
            TextBox92.Enabled = False : TextBox93.Enabled = False
            TextBox94.Enabled = False : TextBox95.Enabled = False
            TextBox96.Enabled = False : TextBox91.Enabled = False
            TextBox90.Enabled = False : TextBox139.Enabled = True
            TextBox140.Enabled = False : TextBox141.Enabled = False
            ComboBox11.Enabled = False : ComboBox10.Enabled = False
            ComboBox9.Enabled = False : txtEthanol.Enabled = False
        ElseIf (RadioButton6.Checked) Then
            TextBox92.Enabled = False : TextBox93.Enabled = False
            TextBox94.Enabled = False : TextBox95.Enabled = False
            TextBox96.Enabled = False : TextBox91.Enabled = False
            TextBox90.Enabled = False : TextBox139.Enabled = False
            TextBox140.Enabled = True : TextBox141.Enabled = False
            ComboBox11.Enabled = False : ComboBox10.Enabled = False
            ComboBox9.Enabled = False : txtEthanol.Enabled = False
        ElseIf (RadioButton7.Checked) Then
            TextBox92.Enabled = False : TextBox93.Enabled = False
            TextBox94.Enabled = False : TextBox95.Enabled = False
            TextBox96.Enabled = False : TextBox91.Enabled = False
            TextBox90.Enabled = False : TextBox139.Enabled = False
            TextBox140.Enabled = False : TextBox141.Enabled = True
            ComboBox11.Enabled = False : ComboBox10.Enabled = False
            ComboBox9.Enabled = False : txtEthanol.Enabled = False
        ElseIf (RadioButton8.Checked) Then
            TextBox92.Enabled = False : TextBox93.Enabled = False
            TextBox94.Enabled = False : TextBox95.Enabled = False
            TextBox96.Enabled = False : TextBox91.Enabled = False
            TextBox90.Enabled = False : TextBox139.Enabled = False
            TextBox140.Enabled = False : TextBox141.Enabled = False
            ComboBox11.Enabled = True : ComboBox10.Enabled = False
            ComboBox9.Enabled = False : txtEthanol.Enabled = False
        ElseIf (RadioButton9.Checked) Then
            TextBox92.Enabled = False : TextBox93.Enabled = False
            TextBox94.Enabled = False : TextBox95.Enabled = False
            TextBox96.Enabled = False : TextBox91.Enabled = False
            TextBox90.Enabled = False : TextBox139.Enabled = False
            TextBox140.Enabled = False : TextBox141.Enabled = False
            ComboBox11.Enabled = False : ComboBox10.Enabled = True
            ComboBox9.Enabled = False : txtEthanol.Enabled = False
        ElseIf (RadioButton10.Checked) Then
            TextBox92.Enabled = False : TextBox93.Enabled = False
            TextBox94.Enabled = False : TextBox95.Enabled = False
            TextBox96.Enabled = False : TextBox91.Enabled = False
            TextBox90.Enabled = False : TextBox139.Enabled = False
            TextBox140.Enabled = False : TextBox141.Enabled = False
            ComboBox11.Enabled = False : ComboBox10.Enabled = False
            ComboBox9.Enabled = True : txtEthanol.Enabled = False
        ElseIf (radioEthanol.Checked) Then
            TextBox92.Enabled = False : TextBox93.Enabled = False
            TextBox94.Enabled = False : TextBox95.Enabled = False
            TextBox96.Enabled = False : TextBox91.Enabled = False
            TextBox90.Enabled = False : TextBox139.Enabled = False
            TextBox140.Enabled = False : TextBox141.Enabled = False
            ComboBox11.Enabled = False : ComboBox10.Enabled = False
            ComboBox9.Enabled = False : txtEthanol.Enabled = True
        End If
    End Sub

End Class
