''' <summary>
''' A dialog for choosing the evaporator fin type and the turbo-fin and ripple-edge options, working
''' directly on fields of frmMain. Load reads the geometry code, the pitch, the free pitch and
''' regCtl.REcalcAllFinsTypes to decide which choices are enabled. It then checks the controls that
''' match the stored values. Button1_Click turns the checked control back into a numeric fin code,
''' stores the two option flags and closes the form. INFO_Click shows reference tables of fin names
''' and ranges, and the flag decides which tables appear.
''' </summary>
Public Class frmFinsTypeEvaporating

    ''' <summary>
    ''' Runs in four stages whose order matters. First it sets each control's Enabled state from
    ''' geometry and pitch. Then it restores the stored selection. Then the pitch-21 stage overrides
    ''' RadioButton1-11 and enables RadioButton21-26. Last comes the one-time DPI adjustment.
    ''' Because Enabled is set before Checked, restoring a stored code never depends on whether its
    ''' button is currently enabled.
    ''' </summary>
    Private Sub Form26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Ripple edge depends only on the geometry code, through the shared helper. The checkbox's
        ' value is restored separately further down.
        chkRippleEdge.Enabled = SharedFunctions.AllowRippleEdge(frmMain.GEOMETRIA__Evaporator__RE)

        ' The size is locked either way by making the minimum and maximum equal. With the flag
        ' set, the form is pinned to its designer MaximumSize; without it, to its designer
        ' MinimumSize.
        If regCtl.REcalcAllFinsTypes Then
            Me.MinimumSize = Me.MaximumSize
            Me.Size = Me.MinimumSize

        Else
            Me.MaximumSize = Me.MinimumSize
            Me.Size = Me.MinimumSize
        End If

        ' Only geometries 1, 2, 9, 3 and 31 change RadioButton1-11 in this chain. Any other
        ' geometry keeps their designer Enabled states, unless the pitch-21 block below disables
        ' them.
        If frmMain.GEOMETRIA__Evaporator__RE = 1 Or frmMain.GEOMETRIA__Evaporator__RE = 2 Or frmMain.GEOMETRIA__Evaporator__RE = 9 Then
            ' For pitches 1 through 8 the four branches set the same pattern: every type enabled
            ' except RadioButton2. Pitches 9 and above narrow the set step by step.
            If frmMain.PASSO__Evaporator__RE = 1 Then
                RadioButton1.Enabled = True
                RadioButton2.Enabled = False
                RadioButton3.Enabled = True
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = True
                RadioButton7.Enabled = True
                RadioButton8.Enabled = True
                RadioButton9.Enabled = True
                RadioButton10.Enabled = True
                RadioButton11.Enabled = True
            ElseIf frmMain.PASSO__Evaporator__RE = 2 Then
                RadioButton1.Enabled = True
                RadioButton2.Enabled = False
                RadioButton3.Enabled = True
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = True
                RadioButton7.Enabled = True
                RadioButton8.Enabled = True
                RadioButton9.Enabled = True
                RadioButton10.Enabled = True
                RadioButton11.Enabled = True
            ElseIf frmMain.PASSO__Evaporator__RE = 3 Then
                RadioButton1.Enabled = True
                RadioButton2.Enabled = False
                RadioButton3.Enabled = True
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = True
                RadioButton7.Enabled = True
                RadioButton8.Enabled = True
                RadioButton9.Enabled = True
                RadioButton10.Enabled = True
                RadioButton11.Enabled = True
            ElseIf frmMain.PASSO__Evaporator__RE >= 4 And frmMain.PASSO__Evaporator__RE <= 8 Then
                RadioButton1.Enabled = True
                RadioButton2.Enabled = False
                RadioButton3.Enabled = True
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = True
                RadioButton7.Enabled = True
                RadioButton8.Enabled = True
                RadioButton9.Enabled = True
                RadioButton10.Enabled = True
                RadioButton11.Enabled = True
            ElseIf frmMain.PASSO__Evaporator__RE = 9 Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = True
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = False
                RadioButton7.Enabled = True
                RadioButton8.Enabled = True
                RadioButton9.Enabled = False
                RadioButton10.Enabled = True
                RadioButton11.Enabled = True
            ElseIf frmMain.PASSO__Evaporator__RE = 10 Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = True
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = False
                RadioButton7.Enabled = False
                RadioButton8.Enabled = True
                RadioButton9.Enabled = False
                RadioButton10.Enabled = False
                RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__Evaporator__RE = 11 Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = True
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = False
                RadioButton7.Enabled = False
                RadioButton8.Enabled = False
                RadioButton9.Enabled = False
                RadioButton10.Enabled = False
                RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__Evaporator__RE = 12 Or frmMain.PASSO__Evaporator__RE = 13 Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = False
                RadioButton7.Enabled = False
                RadioButton8.Enabled = False
                RadioButton9.Enabled = False
                RadioButton10.Enabled = False
                RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__Evaporator__RE = 14 Or frmMain.PASSO__Evaporator__RE = 15 Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                RadioButton4.Enabled = False
                RadioButton5.Enabled = True
                RadioButton6.Enabled = False
                RadioButton7.Enabled = False
                RadioButton8.Enabled = False
                RadioButton9.Enabled = False
                RadioButton10.Enabled = False
                RadioButton11.Enabled = False
            End If

        ElseIf frmMain.GEOMETRIA__Evaporator__RE = 3 Or frmMain.GEOMETRIA__Evaporator__RE = 31 Then
            ' For geometries 3 and 31, the three branches that cover every pitch below 9 give the
            ' same set: RadioButton2, 4, 5, 7, 9 and 10. Pitch 9 removes RadioButton9 from that
            ' set.
            If frmMain.PASSO__Evaporator__RE < 3 Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = True
                RadioButton3.Enabled = False
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = False
                RadioButton7.Enabled = True
                RadioButton8.Enabled = False
                RadioButton9.Enabled = True
                RadioButton10.Enabled = True
                RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__Evaporator__RE = 3 Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = True
                RadioButton3.Enabled = False
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = False
                RadioButton7.Enabled = True
                RadioButton8.Enabled = False
                RadioButton9.Enabled = True
                RadioButton10.Enabled = True
                RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__Evaporator__RE > 3 And frmMain.PASSO__Evaporator__RE < 9 Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = True
                RadioButton3.Enabled = False
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = False
                RadioButton7.Enabled = True
                RadioButton8.Enabled = False
                RadioButton9.Enabled = True
                RadioButton10.Enabled = True
                RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__Evaporator__RE = 9 Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = True
                RadioButton3.Enabled = False
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = False
                RadioButton7.Enabled = True
                RadioButton8.Enabled = False
                RadioButton9.Enabled = False
                RadioButton10.Enabled = True
                RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__Evaporator__RE >= 10 And frmMain.PASSO__Evaporator__RE < 14 Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                RadioButton4.Enabled = True
                RadioButton5.Enabled = True
                RadioButton6.Enabled = False
                RadioButton7.Enabled = False
                RadioButton8.Enabled = False
                RadioButton9.Enabled = False
                RadioButton10.Enabled = False
                RadioButton11.Enabled = False
            ElseIf frmMain.PASSO__Evaporator__RE >= 14 Then
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                RadioButton4.Enabled = False
                RadioButton5.Enabled = True
                RadioButton6.Enabled = False
                RadioButton7.Enabled = False
                RadioButton8.Enabled = False
                RadioButton9.Enabled = False
                RadioButton10.Enabled = False
                RadioButton11.Enabled = False
            End If
        End If

        ' The AP options are gated by geometry alone, with pitch ignored. For example, geometry 16
        ' enables radioAP12_2 and radioAP20 but not radioAP15_2, which needs geometry 20 or 21.
        If frmMain.GEOMETRIA__Evaporator__RE = 11 Or frmMain.GEOMETRIA__Evaporator__RE = 12 Or frmMain.GEOMETRIA__Evaporator__RE = 16 Or _
        frmMain.GEOMETRIA__Evaporator__RE = 17 Or frmMain.GEOMETRIA__Evaporator__RE = 18 Or frmMain.GEOMETRIA__Evaporator__RE = 19 Then
            radioAP12_2.Enabled = True
            radioAP20.Enabled = True
        Else
            radioAP12_2.Enabled = False
            radioAP20.Enabled = False
        End If

        If frmMain.GEOMETRIA__Evaporator__RE = 20 Or frmMain.GEOMETRIA__Evaporator__RE = 21 Then
            radioAP15_2.Enabled = True
        Else
            radioAP15_2.Enabled = False
        End If

        ' For geometries 11, 12, 20 and 21 the checkbox is disabled. Its Checked value is still
        ' restored from frmMain below and written back unchanged on OK.
        If frmMain.GEOMETRIA__Evaporator__RE = 11 Or frmMain.GEOMETRIA__Evaporator__RE = 12 Or frmMain.GEOMETRIA__Evaporator__RE = 20 Or frmMain.GEOMETRIA__Evaporator__RE = 21 Then
            chkTurboFin.Enabled = False
        Else
            chkTurboFin.Enabled = True
        End If

        ' radioAL14 is enabled only for the eight consecutive geometry codes 23 through 30.
        If frmMain.GEOMETRIA__Evaporator__RE = 23 Or frmMain.GEOMETRIA__Evaporator__RE = 24 Or frmMain.GEOMETRIA__Evaporator__RE = 25 Or frmMain.GEOMETRIA__Evaporator__RE = 26 Or _
        frmMain.GEOMETRIA__Evaporator__RE = 27 Or frmMain.GEOMETRIA__Evaporator__RE = 28 Or frmMain.GEOMETRIA__Evaporator__RE = 29 Or frmMain.GEOMETRIA__Evaporator__RE = 30 Then
            radioAL14.Enabled = True
        Else
            radioAL14.Enabled = False
        End If
        ' Restores codes 1-11 onto RadioButton1-11. Checked is set even when the button was
        ' disabled above, so a stored type that no longer fits stays selected and is written back
        ' on OK. Codes 27-30 are also restored here, onto radioAP12_2, radioAP20, radioAL14 and
        ' radioAP15_2 as in Button1_Click. Codes 21-26 are restored only inside the pitch-21 block.
        If frmMain.ALETTE__Evaporator__RE = 1 Then
            RadioButton1.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 2 Then
            RadioButton2.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 3 Then
            RadioButton3.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 4 Then
            RadioButton4.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 5 Then
            RadioButton5.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 6 Then
            RadioButton6.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 7 Then
            RadioButton7.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 8 Then
            RadioButton8.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 9 Then
            RadioButton9.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 10 Then
            RadioButton10.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 11 Then
            RadioButton11.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 27 Then
            radioAP12_2.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 28 Then
            radioAP20.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 29 Then
            radioAL14.Checked = True
        ElseIf frmMain.ALETTE__Evaporator__RE = 30 Then
            radioAP15_2.Checked = True
        End If
        ' Both checkboxes are restored whatever their Enabled state, so the stored flags
        ' round-trip through the dialog even when the user cannot change them.
        chkTurboFin.Checked = frmMain.TurboFin_Evaporator
        chkRippleEdge.Checked = frmMain.RippleEdgeFin_Evaporator

        ' Pitch 21 overrides everything set above for RadioButton1-11 by disabling all eleven. Any
        ' Checked value restored earlier is kept.
        If frmMain.PASSO__Evaporator__RE = 21 Then
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            RadioButton4.Enabled = False
            RadioButton5.Enabled = False
            RadioButton6.Enabled = False
            RadioButton7.Enabled = False
            RadioButton8.Enabled = False
            RadioButton9.Enabled = False
            RadioButton10.Enabled = False
            RadioButton11.Enabled = False

            ' Each step of free pitch drops the thinnest remaining type, and the rest are enabled
            ' only when REcalcAllFinsTypes is set. For example, a free pitch of 6 leaves AL-.18,
            ' AL-.20, AL-.23 and AL-.25. Above 12 all six are disabled.
            If frmMain.PASSO_LIBERO__Evaporator__RE <= 3.5 Then
                ' The free-pitch bounds are inclusive upper limits tested in rising order. For
                ' example, a free pitch of 10.5 fails the tests at 3.5, 5, 7 and 10 and lands in
                ' the 11 branch, leaving only RadioButton25 and 26 to follow the flag.
                RadioButton21.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton22.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton23.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton24.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton25.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton26.Enabled = regCtl.REcalcAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__Evaporator__RE <= 5 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton23.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton24.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton25.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton26.Enabled = regCtl.REcalcAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__Evaporator__RE <= 7 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton24.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton25.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton26.Enabled = regCtl.REcalcAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__Evaporator__RE <= 10 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton25.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton26.Enabled = regCtl.REcalcAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__Evaporator__RE <= 11 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = False
                RadioButton25.Enabled = regCtl.REcalcAllFinsTypes
                RadioButton26.Enabled = regCtl.REcalcAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__Evaporator__RE <= 12 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = False
                RadioButton25.Enabled = False
                RadioButton26.Enabled = regCtl.REcalcAllFinsTypes
            Else
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = False
                RadioButton25.Enabled = False
                RadioButton26.Enabled = False
            End If
            ' Codes 21-26 are restored only while the pitch is 21. With any other pitch, a stored
            ' code in that range leaves no button checked by Load.
            If frmMain.ALETTE__Evaporator__RE = 21 Then
                RadioButton21.Checked = True
            ElseIf frmMain.ALETTE__Evaporator__RE = 22 Then
                RadioButton22.Checked = True
            ElseIf frmMain.ALETTE__Evaporator__RE = 23 Then
                RadioButton23.Checked = True
            ElseIf frmMain.ALETTE__Evaporator__RE = 24 Then
                RadioButton24.Checked = True
            ElseIf frmMain.ALETTE__Evaporator__RE = 25 Then
                RadioButton25.Checked = True
            ElseIf frmMain.ALETTE__Evaporator__RE = 26 Then
                RadioButton26.Checked = True
            End If
        Else
            ' Outside pitch 21 all six are disabled, even when REcalcAllFinsTypes is set.
            RadioButton21.Enabled = False
            RadioButton22.Enabled = False
            RadioButton23.Enabled = False
            RadioButton24.Enabled = False
            RadioButton25.Enabled = False
            RadioButton26.Enabled = False
        End If


        ' DpiLabel runs on the first Load of this instance only, so a later Load does not apply
        ' the label adjustment a second time.
        If loadedFormDpi Then
        Else
            loadedFormDpi = True
            DpiLabel(Me)
        End If
    End Sub
    ''' <summary>
    ''' Declared after Load, but field initializers run when the form is constructed, so the flag is
    ''' False before the first Load regardless of where it sits in the file.
    ''' </summary>
    Dim loadedFormDpi As Boolean = False
    ''' <summary>
    ''' Takes the first checked control in a fixed order and stores its code: RadioButton1-11 give
    ''' 1-11, RadioButton21-26 give 21-26, and the four named AP/AL buttons give 27-30. These are
    ''' the same codes Load maps back. If nothing is checked, ALETTE__Evaporator__RE keeps its
    ''' previous value.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If RadioButton1.Checked Then
            frmMain.ALETTE__Evaporator__RE = 1
        ElseIf RadioButton2.Checked Then
            frmMain.ALETTE__Evaporator__RE = 2
        ElseIf RadioButton3.Checked Then
            frmMain.ALETTE__Evaporator__RE = 3
        ElseIf RadioButton4.Checked Then
            frmMain.ALETTE__Evaporator__RE = 4
        ElseIf RadioButton5.Checked Then
            frmMain.ALETTE__Evaporator__RE = 5
        ElseIf RadioButton6.Checked Then
            frmMain.ALETTE__Evaporator__RE = 6
        ElseIf RadioButton7.Checked Then
            frmMain.ALETTE__Evaporator__RE = 7
        ElseIf RadioButton8.Checked Then
            frmMain.ALETTE__Evaporator__RE = 8
        ElseIf RadioButton9.Checked Then
            frmMain.ALETTE__Evaporator__RE = 9
        ElseIf RadioButton10.Checked Then
            frmMain.ALETTE__Evaporator__RE = 10
        ElseIf RadioButton11.Checked Then
            frmMain.ALETTE__Evaporator__RE = 11

        ElseIf RadioButton21.Checked Then
            frmMain.ALETTE__Evaporator__RE = 21
        ElseIf RadioButton22.Checked Then
            frmMain.ALETTE__Evaporator__RE = 22
        ElseIf RadioButton23.Checked Then
            frmMain.ALETTE__Evaporator__RE = 23
        ElseIf RadioButton24.Checked Then
            frmMain.ALETTE__Evaporator__RE = 24
        ElseIf RadioButton25.Checked Then
            frmMain.ALETTE__Evaporator__RE = 25
        ElseIf RadioButton26.Checked Then
            frmMain.ALETTE__Evaporator__RE = 26
        ElseIf radioAP12_2.Checked Then
            frmMain.ALETTE__Evaporator__RE = 27
        ElseIf radioAP20.Checked Then
            frmMain.ALETTE__Evaporator__RE = 28
        ElseIf radioAL14.Checked Then
            frmMain.ALETTE__Evaporator__RE = 29
        ElseIf radioAP15_2.Checked Then
            frmMain.ALETTE__Evaporator__RE = 30
        End If
        ' Both flags are written every time OK is pressed, including when their checkboxes are
        ' disabled. In that case they simply hold the values Load restored.
        frmMain.TurboFin_Evaporator = chkTurboFin.Checked
        frmMain.RippleEdgeFin_Evaporator = chkRippleEdge.Checked
        ' The result is passed back only through the frmMain fields set above; closing the form
        ' returns nothing to the caller.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows one or two message boxes. Each line holds a fin name and a range separated by a tab,
    ''' and lines are split with vbCr.
    ''' </summary>
    Private Sub INFO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INFO.Click
        ' With the flag set, only the eleven-entry table is shown.
        If regCtl.REcalcAllFinsTypes Then
            ShowMessage("AL-.10" & vbTab & "16-30" & vbCr & "AL-.11" & vbTab & "16-32" & vbCr & _
                                "AL-.12" & vbTab & "18-40" & vbCr & "AL-.15" & vbTab & "20-50" & vbCr & "AL-.18" & vbTab & "21-58" & vbCr & _
                                "AP-.10" & vbTab & "16-30" & vbCr & "AP-.12" & vbTab & "16-32" & vbCr & "AP-.15" & vbTab & "20-35" & vbCr & _
                                "AI-.10" & vbTab & "16-30" & vbCr & "CU-.10" & vbTab & "16-32" & vbCr & "CS-.10" & vbTab & "16-32")
        Else
            ' Without the flag, the same eleven-entry table appears first.
            ShowMessage("AL-.10" & vbTab & "16-30" & vbCr & "AL-.11" & vbTab & "16-32" & vbCr & _
                                "AL-.12" & vbTab & "18-40" & vbCr & "AL-.15" & vbTab & "20-50" & vbCr & "AL-.18" & vbTab & "21-58" & vbCr & _
                                "AP-.10" & vbTab & "16-30" & vbCr & "AP-.12" & vbTab & "16-32" & vbCr & "AP-.15" & vbTab & "20-35" & vbCr & _
                                "AI-.10" & vbTab & "16-30" & vbCr & "CU-.10" & vbTab & "16-32" & vbCr & "CS-.10" & vbTab & "16-32")
            ' A second box follows, listing six AL thicknesses from .12 to .25, each with its own
            ' range starting at 16.
            ShowMessage("AL-.12" & vbTab & "16-35" & vbCr & "AL-.15" & vbTab & "16-50" & vbCr & "AL-.18" & vbTab & "16-70" & vbCr & "AL-.20" & vbTab & "16-100" & vbCr & "AL-.23" & vbTab & "16-110" & vbCr & "AL-.25" & vbTab & "16-120")
        End If
    End Sub
End Class
