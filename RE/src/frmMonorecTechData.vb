''' <summary>
''' Edits technical parameters stored on frmMonorec. Load copies the values into the text boxes,
''' showing the safety factors as percentages. OK parses and range-checks each field, then writes it
''' back, and closes only when every check passes. Leaving the S30-12 box recomputes the two related
''' L.C. boxes with the same factors that saving uses. A flag from regCtl shows or hides the
''' advanced L.C. fields and locks the form size to match.
''' </summary>
Public Class frmMonorecTechData

    ''' <summary>
    ''' Set on the first Load so that DpiLabel scales this instance only once.
    ''' </summary>
    Private loadedFormDpi As Boolean = False

    Private Sub HandleAdvancedParametersVisibility(visible As Boolean)
        Me.lblLC_S2210.Visible = visible
        Me.txtLC_S2210.Visible = visible
        Me.lblLC_S3012.Visible = visible
        Me.txtLC_S3012.Visible = visible
        Me.lblLC_S3516.Visible = visible
        Me.txtLC_S3516.Visible = visible

        ' The button is reset to its base position before the offset is added, so repeated calls
        ' never move it further than 90 below 345.
        Me.cmdOK.Top = 345
        If visible Then
            Me.cmdOK.Top += 90
        End If

        ' Copying one size limit onto the other fixes the form at a single size for the current
        ' visibility.
        If visible Then
            Me.Size = MaximumSize
            MinimumSize = MaximumSize
        Else
            Me.Size = MinimumSize
            MaximumSize = MinimumSize
        End If
    End Sub

    Private Sub Form72_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Visibility and form size are settled before translation and value loading.
        HandleAdvancedParametersVisibility(regCtl.ZenreVanEnableMonorecAdvancedConf)

        TranslateCtl(Me)
        TranslateCtl(Label9)
        TranslateCtl(Label10)
        TranslateCtl(Label11)
        TranslateCtl(Label15)
        TranslateCtl(Label14)
        TranslateCtl(Label2)
        TranslateCtl(Label3)
        TranslateCtl(Label4)

        Me.txtLC_S3012.Clear()
        Me.TextBox2.Clear()
        Me.TextBox3.Clear()
        Me.TextBox4.Clear()
        Me.txtLC_S2210.Clear()
        Me.txtLC_S3516.Clear()

        Me.TextBox6.Clear()
        Me.TextBox7.Clear()
        Me.TextBox8.Clear()
        Me.TextBox9.Clear()
        Me.TextBox10.Clear()

        Me.txtLC_S2210.Text = frmMonorec.LC_2
        Me.txtLC_S3012.Text = frmMonorec.LC_3
        Me.txtLC_S3516.Text = frmMonorec.LC_20

        Me.TextBox2.Text = frmMonorec.ALTEZZA_slm__RE
        ' Stored as a fraction and shown as a percent, so 0.1 displays as 10.
        Me.TextBox3.Text = (frmMonorec.FATTORE_SICUREZZA__RE_E1 * 100)
        Me.TextBox4.Text = (frmMonorec.FATTORE_SICUREZZA__RE_S1 * 100)

        Me.txtDehumidification.Text = frmMonorec.FLUID_PERC_DEHUMIDIFICATION
        Me.txtCurrency.Text = frmMonorec.Currency
        Me.txtCost.Text = frmMonorec.Cost
        Me.txtWorkHours.Text = frmMonorec.WorkHours
        Me.chkRangeCalculation.Checked = frmMonorec.RangeCalculation

        Me.TextBox9.Text = frmMonorec.AIR_PRESSUREDROP_DEF_E1
        Me.TextBox10.Text = frmMonorec.AIR_PRESSUREDROP_DEF_S1

        ' Load can run again on the same instance, but DPI scaling must not be applied twice.
        If loadedFormDpi = True Then Exit Sub
        loadedFormDpi = True
        DpiLabel(Me)
    End Sub

    ''' <summary>
    ''' Each failed parse or range check exits at once, leaving the form open. Fields validated
    ''' earlier have already been written to frmMonorec.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'Parametri Tecnici
        Dim ok As Boolean = False
        Dim dValue As Double

        dValue = REInputNumerico(txtLC_S3012.Text, ok, True) : If Not ok Then Exit Sub
        If dValue < 0 Or dValue > 200 Then ShowMessage("Out of Range. L.C.: 0-200") : Exit Sub
        ' The two-decimal string is converted back into the Double, so the stored value is
        ' rounded, e.g. 10.006 becomes 10.01.
        dValue = String.Format("{0:F2}", dValue)

        frmMonorec.LC_3 = String.Format("{0:F2}", dValue)
        ' Both other L.C. values derive from the S30-12 value, e.g. 10 gives LC_2 "6.98" (6.9795…)
        ' and LC_20 "13.22" (13.217…).
        frmMonorec.LC_2 = String.Format("{0:F2}", dValue * 0.6979536443265747)  ' conversione in L.C. S22-10 in mm/10m   LC_2
        frmMonorec.LC_20 = String.Format("{0:F2}", dValue * 1.3217140793007052) ' conversione in L.C. S35-16 in mm/10m  LC_20

        dValue = REInputNumerico(TextBox2.Text, ok, True) : If Not ok Then Exit Sub
        frmMonorec.ALTEZZA_slm__RE = dValue

        dValue = REInputNumerico(TextBox3.Text, ok, True) : If Not ok Then Exit Sub
        If dValue < 0 Or dValue > 50 Then ShowMessage("Out of Range. Safety Factor: 0-50 %") : Exit Sub
        ' The percent entry goes back to a fraction, so 15 is stored as 0.15.
        frmMonorec.FATTORE_SICUREZZA__RE_E1 = dValue * 0.01

        dValue = REInputNumerico(TextBox4.Text, ok, True) : If Not ok Then Exit Sub
        If dValue < 0 Or dValue > 50 Then ShowMessage("Out of Range. Safety Factor: 0-50 %") : Exit Sub
        frmMonorec.FATTORE_SICUREZZA__RE_S1 = dValue * 0.01

        dValue = REInputNumerico(TextBox9.Text, ok, True) : If Not ok Then Exit Sub
        ' Both limits are inclusive, so exactly 100 and 500 are accepted.
        If dValue < 100 Or dValue > 500 Then ShowMessage("Out of Range. Pressure Drop E.G. E: 100-500") : Exit Sub
        frmMonorec.AIR_PRESSUREDROP_DEF_E1 = dValue

        dValue = REInputNumerico(TextBox10.Text, ok, True) : If Not ok Then Exit Sub
        If dValue < 100 Or dValue > 500 Then ShowMessage("Out of Range. Pressure Drop E.G. S: 100-500") : Exit Sub
        frmMonorec.AIR_PRESSUREDROP_DEF_S1 = dValue

        dValue = REInputNumerico(txtDehumidification.Text, ok, True) : If Not ok Then Exit Sub
        If dValue < 0 Then ShowMessage("Out of Range. Dehumidification factor must be greater than or equal to 0") : Exit Sub
        frmMonorec.FLUID_PERC_DEHUMIDIFICATION = dValue

        ' Currency is free text and is stored without any check.
        frmMonorec.Currency = txtCurrency.Text

        dValue = REInputNumerico(txtCost.Text, ok, True) : If Not ok Then Exit Sub
        If dValue < 0 Then ShowMessage("Out of Range. Cost must be greater than or equal to 0") : Exit Sub
        frmMonorec.Cost = dValue

        dValue = REInputNumerico(txtWorkHours.Text, ok, True) : If Not ok Then Exit Sub
        If dValue < 0 Or dValue > 24 Then ShowMessage("Out of Range. Work hours must be greater than or equal to 0 and smaller than or equal to 24") : Exit Sub
        frmMonorec.WorkHours = dValue

        frmMonorec.RangeCalculation = chkRangeCalculation.Checked

        ' Reached only when every numeric field has parsed and passed its range check.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on Leave, not on each keystroke. Through CDbl, trailing zeros are dropped, so 20 shows
    ''' as "20", S22-10 as "13.96" and S35-16 as "26.43".
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLC_S3012.Leave
        'metto questo evento come change per aggiornare lc S2210 contemoraneamente

        Dim ok As Boolean
        Dim dValue As Double

        dValue = REInputNumerico(txtLC_S3012.Text, ok, True) : If Not ok Then Exit Sub
        dValue = String.Format("{0:F2}", dValue)

        txtLC_S3012.Text = CDbl(String.Format("{0:F2}", dValue))

        txtLC_S2210.Text = CDbl(String.Format("{0:F2}", dValue * 0.6979536443265747))
        txtLC_S3516.Text = CDbl(String.Format("{0:F2}", dValue * 1.3217140793007052))

    End Sub

    ''' <summary>
    ''' An indeterminate state leaves TextBox6 unchanged. The number is written into the box as
    ''' text.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click

        If CheckBox1.CheckState = CheckState.Unchecked Then
            TextBox6.Text = 0.001
        ElseIf CheckBox1.CheckState = CheckState.Checked Then
            TextBox6.Text = 0.004
        End If
    End Sub

End Class
