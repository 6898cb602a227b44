''' <summary>
''' Lets the user pick one of ten fluid options with radio buttons, plus the values that option
''' needs, and keeps the choice in shared fields on frmMonorec. FLUIDO__RE holds the option code: 1
''' and 2 to 9 go with RadioButton1 and RadioButton3 to RadioButton10, and 10 goes with
''' RadioButton2, the user-defined fluid. FLUIDO_bis__RE holds that option's percentage or list
''' index. On Load the form rebuilds its controls from those fields. The shared CheckedChanged
''' handler enables only the inputs of the checked option. Button1 checks the input, writes the
''' fields back and closes the form.
''' </summary>
Public Class Form71

    Inherits System.Windows.Forms.Form

    Private Sub Form71_Load(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every text box starts empty, so only the restored option's value shows, even if the
        ' designer filled some boxes.
        TextBox92.Clear()
        TextBox93.Clear()
        TextBox94.Clear()
        TextBox95.Clear()
        TextBox96.Clear()

        TextBox91.Clear()
        TextBox90.Clear()
        TextBox139.Clear()
        TextBox140.Clear()
        TextBox141.Clear()

        ' Each combo box gets a valid selection before any option is restored, so whichever of the
        ' last three options is picked later still has an index to save. Setting index 0 needs at
        ' least one item in each list, or it throws.
        ComboBox11.SelectedIndex = 0
        ComboBox10.SelectedIndex = 0
        ComboBox9.SelectedIndex = 0

        ' Each branch checks the radio button before it fills the text box. Checking raises
        ' CheckedChanged, which clears every text box, so filling first would wipe the restored
        ' value. If the button is already checked, no event is raised and the enabled state stays
        ' as it was designed.
        If frmMonorec.FLUIDO__RE = 1 Then

            RadioButton1.Checked = True

        ElseIf frmMonorec.FLUIDO__RE = 10 Then

            RadioButton2.Checked = True

            ' Code 10 restores all five user-defined properties, not the single FLUIDO_bis__RE
            ' value that the other codes use.
            TextBox96.Text = frmMonorec.FLUIDO_NOME__RE
            TextBox95.Text = frmMonorec.FLUIDO_CAL_SPEC__RE
            TextBox94.Text = frmMonorec.FLUIDO_PES_SPEC__RE
            TextBox93.Text = frmMonorec.FLUIDO_VISC__RE
            TextBox92.Text = frmMonorec.FLUIDO_COND__RE

        ElseIf frmMonorec.FLUIDO__RE = 2 Then

            RadioButton3.Checked = True

            TextBox91.Text = frmMonorec.FLUIDO_bis__RE
        ElseIf frmMonorec.FLUIDO__RE = 3 Then

            RadioButton4.Checked = True

            TextBox90.Text = frmMonorec.FLUIDO_bis__RE

        ElseIf frmMonorec.FLUIDO__RE = 4 Then

            RadioButton5.Checked = True

            TextBox139.Text = frmMonorec.FLUIDO_bis__RE

        ElseIf frmMonorec.FLUIDO__RE = 5 Then

            RadioButton6.Checked = True

            TextBox140.Text = frmMonorec.FLUIDO_bis__RE

        ElseIf frmMonorec.FLUIDO__RE = 6 Then

            RadioButton7.Checked = True

            TextBox141.Text = frmMonorec.FLUIDO_bis__RE

        ElseIf frmMonorec.FLUIDO__RE = 7 Then

            RadioButton8.Checked = True

            ' For codes 7 to 9, FLUIDO_bis__RE is used directly as the list index that
            ' Button1_Click saved. A value outside the item count makes this assignment throw.
            ComboBox11.SelectedIndex = frmMonorec.FLUIDO_bis__RE

        ElseIf frmMonorec.FLUIDO__RE = 8 Then

            RadioButton9.Checked = True

            ComboBox10.SelectedIndex = frmMonorec.FLUIDO_bis__RE

        ElseIf frmMonorec.FLUIDO__RE = 9 Then

            RadioButton10.Checked = True

            ComboBox9.SelectedIndex = frmMonorec.FLUIDO_bis__RE

        End If

        ' loadedFormDpi is an instance field, so DpiLabel runs at most once for this instance of
        ' the form.
        If loadedFormDpi Then

        Else

            loadedFormDpi = True
            DpiLabel(Me)

        End If

    End Sub

    Private Sub INFO_Click(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles INFO.Click
        ' The percentage ranges in this message match the checks Button1_Click applies to options
        ' 3 to 7, in the same order. The water temperature range is only shown here.
        ShowMessage("Water" & vbTab & vbTab & "0-200 °C" & vbCr & _
                    "Propylen Glycol" & vbTab & "10-60 %" & vbCr & _
                    "Etylen Glycol" & vbTab & "10-60 %" & vbCr & _
                    "Pekasol 50" & vbTab & "40-100 %" & vbCr & _
                    "Pekasol L" & vbTab & vbTab & "20-60 %" & vbCr & _
                    "Glykosol" & vbTab & vbTab & "20-60 %" & vbCr & vbCr & _
                    "Concentrations in Volume Percent")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles Button1.Click
        ' ok is filled in by each REInputNumerico call, and every later test reads it right after
        ' that call, so one flag serves all the parses.
        Dim ok As Boolean = False
        Dim Percent As Double

        ' Only the first checked button in this chain is saved. When an input fails, the handler
        ' leaves before Me.Close, so the form stays open and no frmMonorec field changes.
        If RadioButton1.Checked = True Then
            ' Plain water needs no parameter, so FLUIDO_bis__RE is reset to 0 and no stale
            ' percentage stays behind.
            frmMonorec.FLUIDO__RE = 1
            frmMonorec.FLUIDO_bis__RE = 0.0
        ElseIf RadioButton2.Checked = True Then
            ' Every property is parsed first, and code 10 and all fields are stored only when
            ' every field parses. The name is taken as typed, with no check.
            Dim calSpec As Double = REInputNumerico(TextBox95.Text, ok, True)
            If Not ok Then Exit Sub
            Dim pesSpec As Double = REInputNumerico(TextBox94.Text, ok, True)
            If Not ok Then Exit Sub
            Dim visc As Double = REInputNumerico(TextBox93.Text, ok, True)
            If Not ok Then Exit Sub
            Dim cond As Double = REInputNumerico(TextBox92.Text, ok, True)
            If Not ok Then Exit Sub
            frmMonorec.FLUIDO__RE = 10
            frmMonorec.FLUIDO_NOME__RE = TextBox96.Text
            frmMonorec.FLUIDO_CAL_SPEC__RE = calSpec
            frmMonorec.FLUIDO_PES_SPEC__RE = pesSpec
            frmMonorec.FLUIDO_VISC__RE = visc
            frmMonorec.FLUIDO_COND__RE = cond
        ElseIf RadioButton3.Checked = True Then
            ' The fluid code is set only after the percentage passes its check, together with
            ' FLUIDO_bis__RE.
            Percent = REInputNumerico(TextBox91.Text, ok, True)
            If Not ok Then Exit Sub
            ' Both ends of the range are accepted. For example, 10 and 60 pass, while 9.5 or 65
            ' shows the message and leaves without saving anything.
            If Percent < 10.0 Or Percent > 60.0 Then
                ShowMessage("Out of Range: 10-60 %")
                Exit Sub
            End If
            frmMonorec.FLUIDO__RE = 2
            frmMonorec.FLUIDO_bis__RE = Percent
        ElseIf RadioButton4.Checked = True Then
            Percent = REInputNumerico(TextBox90.Text, ok, True)
            If Not ok Then Exit Sub
            ' Same rule as option 3: the 10 to 60 range is checked before the code and percentage
            ' are stored together.
            If Percent < 10.0 Or Percent > 60.0 Then
                ShowMessage("Out of Range: 10-60 %")
                Exit Sub
            End If
            frmMonorec.FLUIDO__RE = 3
            frmMonorec.FLUIDO_bis__RE = Percent
            If Not ok Then Exit Sub
        ElseIf RadioButton5.Checked = True Then
            Percent = REInputNumerico(TextBox139.Text, ok, True)
            If Not ok Then Exit Sub
            ' This option alone allows up to 100 percent, and its lower limit is 40.
            If Percent < 40.0 Or Percent > 100.0 Then
                ShowMessage("Out of Range: 40-100 %")
                Exit Sub
            End If
            frmMonorec.FLUIDO__RE = 4
            frmMonorec.FLUIDO_bis__RE = Percent
            If Not ok Then Exit Sub
        ElseIf RadioButton6.Checked = True Then
            Percent = REInputNumerico(TextBox140.Text, ok, True)
            If Not ok Then Exit Sub
            ' Options 5 and 6 share the 20 to 60 range.
            If Percent < 20.0 Or Percent > 60.0 Then
                ShowMessage("Out of Range: 20-60 %")
                Exit Sub
            End If
            frmMonorec.FLUIDO__RE = 5
            frmMonorec.FLUIDO_bis__RE = Percent
            If Not ok Then Exit Sub
        ElseIf RadioButton7.Checked = True Then
            Percent = REInputNumerico(TextBox141.Text, ok, True)
            If Not ok Then Exit Sub
            If Percent < 20.0 Or Percent > 60.0 Then
                ShowMessage("Out of Range: 20-60 %")
                Exit Sub
            End If
            frmMonorec.FLUIDO__RE = 6
            frmMonorec.FLUIDO_bis__RE = Percent
            If Not ok Then Exit Sub
        ElseIf RadioButton8.Checked = True Then
            ' The list options save the combo's SelectedIndex, not its text. Form71_Load later
            ' puts that number back into the same combo, so the item order must stay fixed.
            frmMonorec.FLUIDO__RE = 7
            frmMonorec.FLUIDO_bis__RE = ComboBox11.SelectedIndex
        ElseIf RadioButton9.Checked = True Then
            frmMonorec.FLUIDO__RE = 8
            frmMonorec.FLUIDO_bis__RE = ComboBox10.SelectedIndex
        ElseIf RadioButton10.Checked = True Then
            frmMonorec.FLUIDO__RE = 9
            frmMonorec.FLUIDO_bis__RE = ComboBox9.SelectedIndex
        End If

        ' This line is reached after any branch that succeeds, and also when no button is checked.
        ' In that case the form closes without writing anything.
        Me.Close()

    End Sub

    Private Sub RadioButtonXXX_CheckedChanged(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) Handles _
        RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, _
        RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged, RadioButton10.CheckedChanged

        ' All text boxes are cleared on every change, so switching options throws away typed
        ' values. The combo boxes are not cleared and keep their selection. Form71_Load relies on
        ' this clearing when it fills a box only after checking its button.
        TextBox92.Clear()
        TextBox93.Clear()
        TextBox94.Clear()
        TextBox95.Clear()
        TextBox96.Clear()

        TextBox91.Clear()
        TextBox90.Clear()
        TextBox139.Clear()
        TextBox140.Clear()
        TextBox141.Clear()

        ' The handler rebuilds the full enabled state from whichever button is checked now, not
        ' from the sender. It runs for both the button being unchecked and the one being checked,
        ' and each run reaches the same result.
        If RadioButton1.Checked Then

            ' Plain water takes no input, so every text box and combo box is disabled.
            TextBox92.Enabled = False
            TextBox93.Enabled = False
            TextBox94.Enabled = False
            TextBox95.Enabled = False
            TextBox96.Enabled = False

            TextBox91.Enabled = False
            TextBox90.Enabled = False
            TextBox139.Enabled = False
            TextBox140.Enabled = False
            TextBox141.Enabled = False

            ComboBox11.Enabled = False
            ComboBox10.Enabled = False
            ComboBox9.Enabled = False

        ElseIf RadioButton2.Checked Then

            ' Only the five user-defined property boxes are open. Button1_Click parses the four
            ' numeric ones and takes the name box as typed.
            TextBox92.Enabled = True
            TextBox93.Enabled = True
            TextBox94.Enabled = True
            TextBox95.Enabled = True
            TextBox96.Enabled = True

            TextBox91.Enabled = False
            TextBox90.Enabled = False
            TextBox139.Enabled = False
            TextBox140.Enabled = False
            TextBox141.Enabled = False

            ComboBox11.Enabled = False
            ComboBox10.Enabled = False
            ComboBox9.Enabled = False

        ElseIf RadioButton3.Checked Then

            TextBox92.Enabled = False
            TextBox93.Enabled = False
            TextBox94.Enabled = False
            TextBox95.Enabled = False
            TextBox96.Enabled = False

            ' Each percentage option enables only its own text box, the one Button1_Click reads
            ' for that code.
            TextBox91.Enabled = True
            TextBox90.Enabled = False
            TextBox139.Enabled = False
            TextBox140.Enabled = False
            TextBox141.Enabled = False

            ComboBox11.Enabled = False
            ComboBox10.Enabled = False
            ComboBox9.Enabled = False

        ElseIf RadioButton4.Checked Then

            TextBox92.Enabled = False
            TextBox93.Enabled = False
            TextBox94.Enabled = False
            TextBox95.Enabled = False
            TextBox96.Enabled = False

            TextBox91.Enabled = False
            TextBox90.Enabled = True
            TextBox139.Enabled = False
            TextBox140.Enabled = False
            TextBox141.Enabled = False

            ComboBox11.Enabled = False
            ComboBox10.Enabled = False
            ComboBox9.Enabled = False


        ElseIf RadioButton5.Checked Then

            TextBox92.Enabled = False
            TextBox93.Enabled = False
            TextBox94.Enabled = False
            TextBox95.Enabled = False
            TextBox96.Enabled = False

            TextBox91.Enabled = False
            TextBox90.Enabled = False
            TextBox139.Enabled = True
            TextBox140.Enabled = False
            TextBox141.Enabled = False

            ComboBox11.Enabled = False
            ComboBox10.Enabled = False
            ComboBox9.Enabled = False

        ElseIf RadioButton6.Checked Then

            TextBox92.Enabled = False
            TextBox93.Enabled = False
            TextBox94.Enabled = False
            TextBox95.Enabled = False
            TextBox96.Enabled = False

            TextBox91.Enabled = False
            TextBox90.Enabled = False
            TextBox139.Enabled = False
            TextBox140.Enabled = True
            TextBox141.Enabled = False

            ComboBox11.Enabled = False
            ComboBox10.Enabled = False
            ComboBox9.Enabled = False

        ElseIf RadioButton7.Checked Then

            TextBox92.Enabled = False
            TextBox93.Enabled = False
            TextBox94.Enabled = False
            TextBox95.Enabled = False
            TextBox96.Enabled = False

            TextBox91.Enabled = False
            TextBox90.Enabled = False
            TextBox139.Enabled = False
            TextBox140.Enabled = False
            TextBox141.Enabled = True

            ComboBox11.Enabled = False
            ComboBox10.Enabled = False
            ComboBox9.Enabled = False

        ElseIf RadioButton8.Checked Then

            TextBox92.Enabled = False
            TextBox93.Enabled = False
            TextBox94.Enabled = False
            TextBox95.Enabled = False
            TextBox96.Enabled = False

            TextBox91.Enabled = False
            TextBox90.Enabled = False
            TextBox139.Enabled = False
            TextBox140.Enabled = False
            TextBox141.Enabled = False

            ' The last three options each enable only their own combo box. Its index is what
            ' Button1_Click saves.
            ComboBox11.Enabled = True
            ComboBox10.Enabled = False
            ComboBox9.Enabled = False

        ElseIf RadioButton9.Checked Then

            TextBox92.Enabled = False
            TextBox93.Enabled = False
            TextBox94.Enabled = False
            TextBox95.Enabled = False
            TextBox96.Enabled = False

            TextBox91.Enabled = False
            TextBox90.Enabled = False
            TextBox139.Enabled = False
            TextBox140.Enabled = False
            TextBox141.Enabled = False

            ComboBox11.Enabled = False
            ComboBox10.Enabled = True
            ComboBox9.Enabled = False

        ElseIf RadioButton10.Checked Then

            TextBox92.Enabled = False
            TextBox93.Enabled = False
            TextBox94.Enabled = False
            TextBox95.Enabled = False
            TextBox96.Enabled = False

            TextBox91.Enabled = False
            TextBox90.Enabled = False
            TextBox139.Enabled = False
            TextBox140.Enabled = False
            TextBox141.Enabled = False

            ComboBox11.Enabled = False
            ComboBox10.Enabled = False
            ComboBox9.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Set on the first Load so that Form71_Load calls DpiLabel only once for this instance.
    ''' </summary>
    Private loadedFormDpi As Boolean = False
End Class
