''' <summary>
''' Edits the fluid choice that frmMain keeps as a numeric code in FLUIDO__DUE__RE plus a companion
''' value in FLUIDO_bis__DUE__RE, and for code 10 a name and four numeric properties. On load the
''' form reads those fields, checks the matching radio button and refills that option's input;
''' RadioButtonXXX_CheckedChanged then leaves only the chosen option's input enabled. Button1_Click
''' parses and range-checks the active input, writes the code and value back to frmMain, and closes
''' the form; any failed check exits early, leaving frmMain unchanged and the form open. Code 1
''' takes no input, codes 2–6 and 11 take a typed concentration, and codes 7–9 take a combo box
''' index.
''' </summary>
Public Class frmFluidCooling

#Region "Properties"
    ''' <summary>
    ''' Sizes the form from a setting, then restores the stored selection into the controls.
    ''' </summary>
    Private Sub Form17_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both branches make MinimumSize equal MaximumSize, so the form cannot be resized; the
        ' setting only picks which bound wins, the maximum when experimental fluids are on and the
        ' minimum otherwise.
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            Me.MinimumSize = Me.MaximumSize
            Me.Size = Me.MinimumSize
        Else
            Me.MaximumSize = Me.MinimumSize
            Me.Size = Me.MinimumSize
        End If

        ' Every input starts empty and every combo at its first entry; only the branch matching
        ' the stored code refills one of them, so an unrecognised code leaves all inputs blank.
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
        ComboBox11.SelectedIndex = 0
        ComboBox10.SelectedIndex = 0
        ComboBox9.SelectedIndex = 0

        ' Each radio button is checked before its input is filled, because checking one raises
        ' RadioButtonXXX_CheckedChanged, which clears the ten text boxes; filling first would wipe
        ' the restored value.
        If frmMain.FLUIDO__DUE__RE = 1 Then RadioButton1.Checked = True
        ' Code 10 restores the name and the four property values into the five boxes that
        ' Button1_Click reads for the same code.
        If frmMain.FLUIDO__DUE__RE = 10 Then
            RadioButton2.Checked = True
            TextBox96.Text = frmMain.FLUIDO_NOME__DUE__RE
            TextBox95.Text = frmMain.FLUIDO_CAL_SPEC__DUE__RE
            TextBox94.Text = frmMain.FLUIDO_PES_SPEC__DUE__RE
            TextBox93.Text = frmMain.FLUIDO_VISC__DUE__RE
            TextBox92.Text = frmMain.FLUIDO_COND__DUE__RE
        End If
        ' Codes 2 to 6 each put the stored concentration into that option's own text box; for
        ' example, code 3 with a stored value of 30 shows 30 in TextBox90.
        If frmMain.FLUIDO__DUE__RE = 2 Then
            RadioButton3.Checked = True
            TextBox91.Text = frmMain.FLUIDO_bis__DUE__RE
        End If
        If frmMain.FLUIDO__DUE__RE = 3 Then
            RadioButton4.Checked = True
            TextBox90.Text = frmMain.FLUIDO_bis__DUE__RE
        End If
        If frmMain.FLUIDO__DUE__RE = 4 Then
            RadioButton5.Checked = True
            TextBox139.Text = frmMain.FLUIDO_bis__DUE__RE
        End If
        If frmMain.FLUIDO__DUE__RE = 5 Then
            RadioButton6.Checked = True
            TextBox140.Text = frmMain.FLUIDO_bis__DUE__RE
        End If
        If frmMain.FLUIDO__DUE__RE = 6 Then
            RadioButton7.Checked = True
            TextBox141.Text = frmMain.FLUIDO_bis__DUE__RE
        End If
        ' For codes 7 to 9 FLUIDO_bis__DUE__RE holds the combo index stored by Button1_Click; it
        ' must be a valid index for that combo, or setting SelectedIndex raises
        ' ArgumentOutOfRangeException.
        If frmMain.FLUIDO__DUE__RE = 7 Then
            RadioButton8.Checked = True
            ComboBox11.SelectedIndex = frmMain.FLUIDO_bis__DUE__RE
        End If
        If frmMain.FLUIDO__DUE__RE = 8 Then
            RadioButton9.Checked = True
            ComboBox10.SelectedIndex = frmMain.FLUIDO_bis__DUE__RE
        End If
        If frmMain.FLUIDO__DUE__RE = 9 Then
            RadioButton10.Checked = True
            ComboBox9.SelectedIndex = frmMain.FLUIDO_bis__DUE__RE
        End If

        ' Code 11 restores the ethanol concentration into txtEthanol.
        If frmMain.FLUIDO__DUE__RE = 11 Then
            radioEthanol.Checked = True
            txtEthanol.Text = frmMain.FLUIDO_bis__DUE__RE
        End If
    End Sub
    ''' <summary>
    ''' Shows the usable ranges in two consecutive message boxes, first in Italian and then in
    ''' English; the water row is a temperature range and the others are volume-percent
    ''' concentrations.
    ''' </summary>
    Private Sub INFO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INFO.Click

        ' The concentration ranges listed here are the same bounds Button1_Click enforces: 10–60,
        ' 40–100 and 20–60.
        ShowMessage("Acqua" & vbTab & vbTab & "0-200 °C" & vbCr & _
                    "Glicole Propilenico" & vbTab & "10-60 %" & vbCr & _
                    "Glicole Etilenico" & vbTab & "10-60 %" & vbCr & _
                    "Pekasol 50" & vbTab & "40-100 %" & vbCr & _
                    "Pekasol L" & vbTab & vbTab & "20-60 %" & vbCr & _
                    "Glykosol" & vbTab & vbTab & "20-60 %" & vbCr & _
                    vbCr & _
                    "Concentrations in Volume Percent")

        ShowMessage("Water" & vbTab & vbTab & "0-200 °C" & vbCr & _
                    "Propylen Glycol" & vbTab & "10-60 %" & vbCr & _
                    "Etylen Glycol" & vbTab & "10-60 %" & vbCr & _
                    "Pekasol 50" & vbTab & "40-100 %" & vbCr & _
                    "Pekasol L" & vbTab & vbTab & "20-60 %" & vbCr & _
                    "Glykosol" & vbTab & vbTab & "20-60 %" & vbCr & _
                    vbCr & _
                    "Concentrations in Volume Percent")
    End Sub

#End Region

#Region "Buttons"
    ''' <summary>
    ''' Commits the checked option to frmMain and closes the form; every validation failure exits
    ''' before any frmMain field for that option is written.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' REInputNumerico reports through pp whether the text was accepted as a number; every read
        ' is followed by a check that exits, leaving the form open for correction.
        Dim pp As Boolean = False
        ' Code 1 needs no input; the companion value is reset to 0 so an earlier concentration or
        ' index is not carried over.
        If RadioButton1.Checked = True Then
            frmMain.FLUIDO__DUE__RE = 1
            frmMain.FLUIDO_bis__DUE__RE = 0
        ElseIf RadioButton2.Checked = True Then
            ' Every property is read first. Code 10, the name and the properties are stored in
            ' frmMain only after all reads succeed.
            Dim cal As Double = REInputNumerico(TextBox95.Text, pp, True)
            If pp = False Then Exit Sub
            Dim pes As Double = REInputNumerico(TextBox94.Text, pp, True)
            If pp = False Then Exit Sub
            Dim visc As Double = REInputNumerico(TextBox93.Text, pp, True)
            If pp = False Then Exit Sub
            Dim cond As Double = REInputNumerico(TextBox92.Text, pp, True)
            If pp = False Then Exit Sub
            frmMain.FLUIDO__DUE__RE = 10
            frmMain.FLUIDO_bis__DUE__RE = 0
            ' The name is stored as typed, with no check, so it may be empty.
            frmMain.FLUIDO_NOME__DUE__RE = TextBox96.Text
            frmMain.FLUIDO_CAL_SPEC__DUE__RE = cal
            frmMain.FLUIDO_PES_SPEC__DUE__RE = pes
            frmMain.FLUIDO_VISC__DUE__RE = visc
            frmMain.FLUIDO_COND__DUE__RE = cond
        ElseIf RadioButton3.Checked = True Then
            ' The code is stored only after the range check, together with the concentration.
            Dim conc As Double = REInputNumerico(TextBox91.Text, pp, True)
            If pp = False Then Exit Sub
            ' Bounds are inclusive: 10 and 60 pass, while 9.5 or 65 show the message and exit, so
            ' frmMain keeps its previous code and concentration.
            If conc < 10 Or conc > 60 Then
                ShowMessage("Out of Range: 10-60 %")
                Exit Sub
            End If
            frmMain.FLUIDO__DUE__RE = 2
            frmMain.FLUIDO_bis__DUE__RE = conc
        ElseIf RadioButton4.Checked = True Then
            Dim conc As Double = REInputNumerico(TextBox90.Text, pp, True)
            If pp = False Then Exit Sub
            ' The same inclusive 10–60 check as code 2; for example, 45 is stored with code 3.
            If conc < 10 Or conc > 60 Then
                ShowMessage("Out of Range: 10-60 %")
                Exit Sub
            End If
            frmMain.FLUIDO__DUE__RE = 3
            frmMain.FLUIDO_bis__DUE__RE = conc
            If pp = False Then Exit Sub
        ElseIf RadioButton5.Checked = True Then
            Dim conc As Double = REInputNumerico(TextBox139.Text, pp, True)
            If pp = False Then Exit Sub
            ' This option allows 40–100 inclusive; for example, 35 is rejected, and 100 is
            ' accepted and stored with code 4.
            If conc < 40 Or conc > 100 Then
                ShowMessage("Out of Range: 40-100 %")
                Exit Sub
            End If
            frmMain.FLUIDO__DUE__RE = 4
            frmMain.FLUIDO_bis__DUE__RE = conc
            If pp = False Then Exit Sub
        ElseIf RadioButton6.Checked = True Then
            Dim conc As Double = REInputNumerico(TextBox140.Text, pp, True)
            If pp = False Then Exit Sub
            ' This option allows 20–60 inclusive; for example, 15 is rejected and frmMain is left
            ' as it was.
            If conc < 20 Or conc > 60 Then
                ShowMessage("Out of Range: 20-60 %")
                Exit Sub
            End If
            frmMain.FLUIDO__DUE__RE = 5
            frmMain.FLUIDO_bis__DUE__RE = conc
            If pp = False Then Exit Sub
        ElseIf RadioButton7.Checked = True Then
            Dim conc As Double = REInputNumerico(TextBox141.Text, pp, True)
            If pp = False Then Exit Sub
            ' The same inclusive 20–60 check as code 5, stored under code 6.
            If conc < 20 Or conc > 60 Then
                ShowMessage("Out of Range: 20-60 %")
                Exit Sub
            End If
            frmMain.FLUIDO__DUE__RE = 6
            frmMain.FLUIDO_bis__DUE__RE = conc
            If pp = False Then Exit Sub
        ElseIf RadioButton8.Checked = True Then
            ' Codes 7 to 9 store the combo's SelectedIndex with no range check; Form17_Load set
            ' each combo to index 0, so a selection exists unless the user changed it.
            frmMain.FLUIDO__DUE__RE = 7
            frmMain.FLUIDO_bis__DUE__RE = ComboBox11.SelectedIndex
        ElseIf RadioButton9.Checked = True Then
            frmMain.FLUIDO__DUE__RE = 8
            frmMain.FLUIDO_bis__DUE__RE = ComboBox10.SelectedIndex
        ElseIf RadioButton10.Checked = True Then
            frmMain.FLUIDO__DUE__RE = 9
            frmMain.FLUIDO_bis__DUE__RE = ComboBox9.SelectedIndex
        ElseIf radioEthanol.Checked = True Then
            Dim conc As Double = REInputNumerico(txtEthanol.Text, pp, True)
            If pp = False Then Exit Sub
            ' Ethanol uses the same inclusive 10–60 bounds as codes 2 and 3, and is stored under
            ' code 11.
            If conc < 10 Or conc > 60 Then
                ShowMessage("Out of Range: 10-60 %")
                Exit Sub
            End If
            frmMain.FLUIDO__DUE__RE = 11
            frmMain.FLUIDO_bis__DUE__RE = conc
            If pp = False Then Exit Sub
        End If

        ' Reached only when nothing failed; if no radio button is checked, no branch runs, frmMain
        ' is left untouched and the form still closes.
        Me.Close()
    End Sub
#End Region

#Region "RadioButtons"
    ''' <summary>
    ''' Runs for the button losing its check and again for the one gaining it, so one switch can run
    ''' it twice; each run works only from the current Checked states, so the end state is the same
    ''' either way. Form17_Load triggers it too when it checks a button.
    ''' </summary>
    Private Sub RadioButtonXXX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton10.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged
        ' Typed values are discarded on every switch, so switching away and back loses any text
        ' entered in these ten boxes; combo indexes and txtEthanol are not reset here.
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

        ' Each branch enables exactly one option's inputs and disables all others (RadioButton1
        ' enables none), so Button1_Click only reads a box the user could edit.
        If RadioButton1.Checked = True Then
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
            txtEthanol.Enabled = False
        ElseIf RadioButton2.Checked = True Then
            ' Code 10 is the only option that enables several boxes together: the name plus the
            ' four properties.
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
            txtEthanol.Enabled = False
        ElseIf RadioButton3.Checked = True Then
            TextBox92.Enabled = False
            TextBox93.Enabled = False
            TextBox94.Enabled = False
            TextBox95.Enabled = False
            TextBox96.Enabled = False
            TextBox91.Enabled = True
            TextBox90.Enabled = False
            TextBox139.Enabled = False
            TextBox140.Enabled = False
            TextBox141.Enabled = False
            ComboBox11.Enabled = False
            ComboBox10.Enabled = False
            ComboBox9.Enabled = False
            txtEthanol.Enabled = False
        ElseIf RadioButton4.Checked = True Then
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
            txtEthanol.Enabled = False
        ElseIf RadioButton5.Checked = True Then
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
            txtEthanol.Enabled = False
        ElseIf RadioButton6.Checked = True Then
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
            txtEthanol.Enabled = False
        ElseIf RadioButton7.Checked = True Then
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
            txtEthanol.Enabled = False
        ElseIf RadioButton8.Checked = True Then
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
            ' Codes 7 to 9 are chosen from combo boxes rather than typed, so only the matching
            ' combo is enabled.
            ComboBox11.Enabled = True
            ComboBox10.Enabled = False
            ComboBox9.Enabled = False
            txtEthanol.Enabled = False
        ElseIf RadioButton9.Checked = True Then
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
            txtEthanol.Enabled = False

        ElseIf RadioButton10.Checked = True Then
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
            txtEthanol.Enabled = False
        ElseIf radioEthanol.Checked = True Then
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
            ' txtEthanol is the only input enabled for the ethanol option; since the clearing
            ' above skips it, its text survives switching to another option and back.
            txtEthanol.Enabled = True
        End If
    End Sub
#End Region

End Class
