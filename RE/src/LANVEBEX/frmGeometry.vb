' Lets the user pick a fin and tube geometry for the coil being edited, and writes the choice back
' to shared fields on frmMain. On Load, the form reveals the extra geometry options that regCtl
' flags allow. It then locks its size to the wide or narrow bound, depending on whether any of
' those options appeared, and checks the radio button that matches the integer geometry code
' stored on frmMain for the current ActualCoilType. On OK it runs the inverse mapping: it writes
' the code back into the field for that coil type, derives the dependent tube, pitch, free-pitch
' and fin codes and the TurboFin and ripple-edge flags from the same selection, and closes. The
' code-to-button tables in Form3_Load and btnOK_Click must stay mirror images, and ActualCoilType
' must not change between the two handlers, or the selection is read from one coil's field and
' written to another's.
Imports RE
Namespace Global.LANVEBEX
''' <summary>
''' Holds no geometry state of its own: both the starting selection and the result live in frmMain
''' fields, so each opening of the dialog starts from whatever the last OK left there.
''' </summary>
Public Class frmGeometry
    ''' <summary>
    ''' Set at the end of the first Load so that Globals.DpiLabel runs only once per instance, even
    ''' if Load runs again; nothing resets it.
    ''' </summary>
    Private loadedFormDpi As Boolean = False

    ''' <summary>
    ''' Runs in a fixed order: reveal optional options, lock the form size, restore the stored
    ''' selection, and last, only on the first run, the DPI step.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Becomes True as soon as any optional option below is revealed; its only use is to choose
        ' which size bound the form is locked to.
        Dim addWidth As Boolean = False

        ' Each block reveals the buttons tied to one regCtl flag. Buttons without a block here,
        ' such as radioS2208, radioS2210, radioS3012 and radioL3512, are never touched by Load, so
        ' their visibility comes from the designer.
        If regCtl.ZenreVanEnableS3512 Then 'Enable con ZenreVanEnableRadioButtonXXXXXX=true/false
            radioS3512.Show()
            addWidth = True
        End If

        If regCtl.ZenreVanEnableS223 Then 'Enable con ZenreVanEnableRadioButtonXXXXXX=true/false
            ' One flag reveals eight buttons together; on OK these eight store codes 23 to 30 and
            ' all share the same derived tube setting.
            radioS2203.Show()
            radio52017.Show()
            radio51916.Show()
            radio51816.Show()
            radio52522.Show()
            radio52512.Show()
            radio52525.Show()
            radio51913.Show()
            addWidth = True
        End If

        If regCtl.ZenreVanEnableS227 Then 'Enable con ZenreVanEnableRadioButtonXXXXXX=true/false
            radioS2207.Show()
            addWidth = True
        End If

        If regCtl.ZenreVanEnableL3510 Then 'Enable con ZenreVanEnableRadioButtonXXXXXX=true/false
            radioL3510.Show()
            addWidth = True
        End If

        If regCtl.ZenreVanEnableL3012_0 Then 'Enable con ZenreVanEnableRadioButtonXXXXXX=true/false
            radioL3012_0.Show()
            addWidth = True
        End If

        ' The flag name does not match the button it reveals: ZenreVanEnableS4016 governs
        ' radioS3616, which stores code 16.
        If regCtl.ZenreVanEnableS4016 Then 'Enable con ZenreVanEnableRadioButtonXXXXXX=true/false
            radioS3616.Show()
            addWidth = True
        End If

        If regCtl.ZenreVanEnableS6016 Then 'Enable con ZenreVanEnableRadioButtonXXXXXX=true/false
            radioS6016.Show()
            addWidth = True
        End If

        If regCtl.ZenreVanEnableL5016 Then 'Enable con ZenreVanEnableRadioButtonXXXXXX=true/false
            radioL5016.Show()
            addWidth = True
        End If

        If regCtl.ZenreVanEnableS5016 Then 'Enable con ZenreVanEnableRadioButtonXXXXXX=true/false
            radioS5016.Show()
            addWidth = True
        End If

        If regCtl.ZenreVanEnableS3516 Then 'Enable con ZenreVanEnableRadioButtonXXXXXX=true/false
            radioS3516.Show()
            addWidth = True
        End If

        If regCtl.ZenreVanEnableL3516 Then 'Enable con ZenreVanEnableRadioButtonXXXXXX=true/false
            radioL3516.Show()
            addWidth = True
        End If

        ' Locks the window to a single size: the wide bound when any optional option is shown, the
        ' narrow bound otherwise. For example, with MinimumSize 300x200 and MaximumSize 500x200,
        ' one enabled flag gives a fixed 500x200 window and no flags gives a fixed 300x200 one.
        If addWidth Then
            ' MinimumSize is raised before Size is assigned, so the new Size already lies within
            ' both bounds when it is set.
            Me.MinimumSize = Me.MaximumSize
            Me.Size = Me.MinimumSize
        Else
            ' Here MaximumSize is lowered to the minimum instead, so the window cannot be dragged
            ' wider than its narrow size.
            Me.MaximumSize = Me.MinimumSize
            Me.Size = Me.MinimumSize
        End If

        ' Chooses which frmMain code to restore. HEATING reads GEOMETRIA__RE, COOLING reads
        ' GEOMETRIA__DUE__RE, CONDENSING reads GEOMETRIA__Condenser__RE, and every other coil type
        ' falls through to GEOMETRIA__Evaporator__RE.
        If ActualCoilType = COIL_TYPE.HEATING Then
            ' Code-to-button table: 1 S2208, 2 S2210, 3 S3012, 4 S2207, 9 L3510, 11 S3512, 12
            ' L3512, 16 S3616, 17 S6016, 18 L5016, 19 S5016, 20 S3516, 21 L3516, 23 S2203, 24
            ' 52017, 25 51916, 26 51816, 27 52522, 28 52512, 29 52525, 30 51913, 31 L3012_0. A
            ' code outside this list checks nothing and leaves the designer's default. Checked is
            ' set whether or not the flag blocks above revealed that button.
            If frmMain.GEOMETRIA__RE = 1 Then
                radioS2208.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 2 Then
                radioS2210.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 3 Then
                radioS3012.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 11 Then
                radioS3512.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 12 Then
                radioL3512.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 23 Then
                radioS2203.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 4 Then
                radioS2207.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 9 Then
                radioL3510.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 31 Then
                radioL3012_0.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 16 Then
                radioS3616.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 17 Then
                radioS6016.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 18 Then
                radioL5016.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 19 Then
                radioS5016.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 20 Then
                radioS3516.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 21 Then
                radioL3516.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 24 Then
                radio52017.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 25 Then
                radio51916.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 26 Then
                radio51816.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 27 Then
                radio52522.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 28 Then
                radio52512.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 29 Then
                radio52525.Checked = True
            ElseIf frmMain.GEOMETRIA__RE = 30 Then
                radio51913.Checked = True
            End If
        ElseIf ActualCoilType = COIL_TYPE.COOLING Then
            ' Same table as the heating branch, read from the cooler's field; all four branches
            ' must stay identical except for the field they read.
            If frmMain.GEOMETRIA__DUE__RE = 1 Then
                radioS2208.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 2 Then
                radioS2210.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 3 Then
                radioS3012.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 11 Then
                radioS3512.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 12 Then
                radioL3512.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 23 Then
                radioS2203.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 4 Then
                radioS2207.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 9 Then
                radioL3510.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 31 Then
                radioL3012_0.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 16 Then
                radioS3616.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 17 Then
                radioS6016.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 18 Then
                radioL5016.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 19 Then
                radioS5016.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 20 Then
                radioS3516.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 21 Then
                radioL3516.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 24 Then
                radio52017.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 25 Then
                radio51916.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 26 Then
                radio51816.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 27 Then
                radio52522.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 28 Then
                radio52512.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 29 Then
                radio52525.Checked = True
            ElseIf frmMain.GEOMETRIA__DUE__RE = 30 Then
                radio51913.Checked = True
            End If
        ElseIf ActualCoilType = COIL_TYPE.CONDENSING Then
            ' Condenser copy of the same table; adding a geometry means adding one ElseIf here and
            ' in each of the other three branches.
            If frmMain.GEOMETRIA__Condenser__RE = 1 Then
                radioS2208.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 2 Then
                radioS2210.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 3 Then
                radioS3012.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 11 Then
                radioS3512.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 12 Then
                radioL3512.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 23 Then
                radioS2203.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 4 Then
                radioS2207.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 9 Then
                radioL3510.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 31 Then
                radioL3012_0.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 16 Then
                radioS3616.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 17 Then
                radioS6016.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 18 Then
                radioL5016.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 19 Then
                radioS5016.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 20 Then
                radioS3516.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 21 Then
                radioL3516.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 24 Then
                radio52017.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 25 Then
                radio51916.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 26 Then
                radio51816.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 27 Then
                radio52522.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 28 Then
                radio52512.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 29 Then
                radio52525.Checked = True
            ElseIf frmMain.GEOMETRIA__Condenser__RE = 30 Then
                radio51913.Checked = True
            End If
        Else
            ' Evaporator copy, reached for any ActualCoilType that is not HEATING, COOLING or
            ' CONDENSING.
            If frmMain.GEOMETRIA__Evaporator__RE = 1 Then
                radioS2208.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 2 Then
                radioS2210.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 3 Then
                radioS3012.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 11 Then
                radioS3512.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 12 Then
                radioL3512.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 23 Then
                radioS2203.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 4 Then
                radioS2207.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 9 Then
                radioL3510.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 31 Then
                radioL3012_0.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 16 Then
                radioS3616.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 17 Then
                radioS6016.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 18 Then
                radioL5016.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 19 Then
                radioS5016.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 20 Then
                radioS3516.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 21 Then
                radioL3516.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 24 Then
                radio52017.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 25 Then
                radio51916.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 26 Then
                radio51816.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 27 Then
                radio52522.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 28 Then
                radio52512.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 29 Then
                radio52525.Checked = True
            ElseIf frmMain.GEOMETRIA__Evaporator__RE = 30 Then
                radio51913.Checked = True
            End If
        End If
        ' Placed after the selection code so that a repeated Load still restores the stored
        ' geometry and skips only the DPI step.
        If loadedFormDpi Then Exit Sub
        loadedFormDpi = True

        ' Runs once per instance, after the window size is fixed and the selection made.
        Globals.DpiLabel(Me)
    End Sub

    ''' <summary>
    ''' Commits the selection for the current coil type only; the fields of the other three coil
    ''' types are left unchanged. Each branch makes two passes over the buttons: the first stores
    ''' the geometry code, the second sets the tube, pitch and fin codes that follow from it.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Uses the same ActualCoilType split as Form3_Load, so the code returns to the field it
        ' was read from as long as the type has not changed while the dialog was open.
        If ActualCoilType = COIL_TYPE.HEATING Then
            ' Inverse of the Load table. If no button is checked, the stored code keeps its
            ' previous value.
            If radioS2208.Checked = True Then
                ' Codes are not in button order (S2207 is 4, L3510 is 9, L3012_0 is 31), so any
                ' new button needs a code unused in all eight tables of this form.
                frmMain.GEOMETRIA__RE = 1
            ElseIf radioS2210.Checked = True Then
                frmMain.GEOMETRIA__RE = 2
            ElseIf radioS3012.Checked = True Then
                frmMain.GEOMETRIA__RE = 3
            ElseIf radioS3512.Checked = True Then
                frmMain.GEOMETRIA__RE = 11
            ElseIf radioL3512.Checked = True Then
                frmMain.GEOMETRIA__RE = 12
            ElseIf radioS2203.Checked = True Then
                frmMain.GEOMETRIA__RE = 23
            ElseIf radioS2207.Checked = True Then
                frmMain.GEOMETRIA__RE = 4
            ElseIf radioL3510.Checked = True Then
                frmMain.GEOMETRIA__RE = 9
            ElseIf radioL3012_0.Checked = True Then
                frmMain.GEOMETRIA__RE = 31
            ElseIf radioS3616.Checked = True Then
                frmMain.GEOMETRIA__RE = 16
            ElseIf radioS6016.Checked = True Then
                frmMain.GEOMETRIA__RE = 17
            ElseIf radioL5016.Checked = True Then
                frmMain.GEOMETRIA__RE = 18
            ElseIf radioS5016.Checked = True Then
                frmMain.GEOMETRIA__RE = 19
            ElseIf radioS3516.Checked = True Then
                frmMain.GEOMETRIA__RE = 20
            ElseIf radioL3516.Checked = True Then
                frmMain.GEOMETRIA__RE = 21
            ElseIf radio52017.Checked = True Then
                frmMain.GEOMETRIA__RE = 24
            ElseIf radio51916.Checked = True Then
                frmMain.GEOMETRIA__RE = 25
            ElseIf radio51816.Checked = True Then
                frmMain.GEOMETRIA__RE = 26
            ElseIf radio52522.Checked = True Then
                frmMain.GEOMETRIA__RE = 27
            ElseIf radio52512.Checked = True Then
                frmMain.GEOMETRIA__RE = 28
            ElseIf radio52525.Checked = True Then
                frmMain.GEOMETRIA__RE = 29
            ElseIf radio51913.Checked = True Then
                ' Last entry of an ElseIf chain: the first checked button in list order decides
                ' the code.
                frmMain.GEOMETRIA__RE = 30
            End If
            'Initialize fin pattern for R.E. Heater
            If radioS2208.Checked = True Then
                ' Derived heater settings by selection. S2208 gives TUBI 1, PASSO 4, ALETTE 1.
                ' S3012 and L3012_0 give TUBI 3, PASSO 4, ALETTE 2. The six buttons with codes 16
                ' to 21 give TUBI 3, PASSO 21, PASSO_LIBERO 8, ALETTE 24. S3512 and L3512 give
                ' TUBI 11 with the same 21, 8 and 24. S2203 and the seven radio5 buttons give TUBI
                ' 7, PASSO 4, ALETTE 1. S2207 gives TUBI 27, PASSO 4, ALETTE 1.
                frmMain.TUBI__RE = 1 '1.11mm - Heater
                frmMain.PASSO__RE = 4
                frmMain.ALETTE__RE = 1
                ' Every matched branch in this chain clears TurboFin_Heater, so committing any
                ' geometry here turns the turbo fin off; nothing in this form turns it back on.
                frmMain.TurboFin_Heater = False
            ElseIf radioS2210.Checked = True Then
                ' The tube code depends on regCtl.ZenreVanPers. Its text is lowercased and
                ' compared against a fixed prefix, giving TUBI 1 on a match and TUBI 2 otherwise.
                ' PASSO and ALETTE do not depend on this test.
                If regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") Then
                    frmMain.TUBI__RE = 1 '1.11mm - Heater
                Else
                    frmMain.TUBI__RE = 2 '1.47mm - Heater
                End If
                frmMain.PASSO__RE = 4
                frmMain.ALETTE__RE = 1
                frmMain.TurboFin_Heater = False
            ElseIf radioL3510.Checked = True Then
                If regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") Then
                    frmMain.TUBI__RE = 1 '1.11mm - Heater
                Else
                    frmMain.TUBI__RE = 2 '1.47mm - Heater
                End If
                frmMain.PASSO__RE = 4

                frmMain.PASSO__RE = 21
                ' PASSO_LIBERO__RE is written only in branches that end with PASSO__RE at 21;
                ' branches with PASSO 4 leave the previous free-pitch value in place.
                frmMain.PASSO_LIBERO__RE = 8
                frmMain.ALETTE__RE = 1
                frmMain.TurboFin_Heater = False
            ElseIf radioS3012.Checked Or radioL3012_0.Checked Then '3.12mm - Heater
                ' S3012 and L3012_0 store different geometry codes, 3 and 31, but receive
                ' identical derived settings.
                frmMain.TUBI__RE = 3
                frmMain.PASSO__RE = 4
                frmMain.ALETTE__RE = 2
                frmMain.TurboFin_Heater = False
            ElseIf radioS3616.Checked Or radioS6016.Checked Or radioL5016.Checked Or radioS5016.Checked Or radioS3516.Checked Or radioL3516.Checked Then '3.25mm - Heater
                ' Six geometries, codes 16 to 21, collapse into one derived set here.
                frmMain.TUBI__RE = 3
                frmMain.PASSO__RE = 21
                frmMain.PASSO_LIBERO__RE = 8
                ' ALETTE 24 accompanies PASSO 21 in every branch except L3510, which keeps ALETTE
                ' 1.
                frmMain.ALETTE__RE = 24
                frmMain.TurboFin_Heater = False
            ElseIf radioS3512.Checked Then '3.5mm - Heater
                ' S3512 and L3512 receive the same values and differ only in the geometry code
                ' written above, 11 versus 12.
                frmMain.TUBI__RE = 11
                frmMain.PASSO__RE = 21
                frmMain.PASSO_LIBERO__RE = 8
                frmMain.ALETTE__RE = 24
                frmMain.TurboFin_Heater = False
            ElseIf radioL3512.Checked Then '3.5mm - Heater
                frmMain.TUBI__RE = 11
                frmMain.PASSO__RE = 21
                frmMain.PASSO_LIBERO__RE = 8
                frmMain.ALETTE__RE = 24
                frmMain.TurboFin_Heater = False
            ElseIf radioS2203.Checked Or radio52017.Checked Or radio51916.Checked Or radio51816.Checked Or radio52522.Checked Or radio52512.Checked Or radio52525.Checked Or radio51913.Checked Then '2.54mm - Heater
                ' Covers S2203 (code 23) and the seven radio5 buttons (codes 24 to 30); all eight
                ' get TUBI 7.
                frmMain.TUBI__RE = 7
                frmMain.PASSO__RE = 4
                frmMain.ALETTE__RE = 1
                frmMain.TurboFin_Heater = False
            ElseIf radioS2207.Checked Then '1.75mm - Heater
                ' S2207 stores geometry code 4 but tube code 27, so tube codes do not follow
                ' geometry codes.
                frmMain.TUBI__RE = 27
                frmMain.PASSO__RE = 4
                frmMain.ALETTE__RE = 1
                frmMain.TurboFin_Heater = False
            End If
            ' Tested against the code just written, or against the old code if no button was
            ' checked. A geometry that AllowRippleEdge rejects forces ripple-edge off; an accepted
            ' one leaves the flag as it was, because it is never switched on here.
            If Not AllowRippleEdge(frmMain.GEOMETRIA__RE) Then
                frmMain.RippleEdgeFin_Heater = False
            End If
        ElseIf ActualCoilType = COIL_TYPE.COOLING Then
            ' Cooler branch: the same inverse table, written to GEOMETRIA__DUE__RE, followed by
            ' the __DUE__RE derived fields.
            If radioS2208.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 1
            ElseIf radioS2210.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 2
            ElseIf radioS3012.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 3
            ElseIf radioS3512.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 11
            ElseIf radioL3512.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 12
            ElseIf radioS2203.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 23
            ElseIf radioS2207.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 4
            ElseIf radioL3510.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 9
            ElseIf radioL3012_0.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 31
            ElseIf radioS3616.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 16
            ElseIf radioS6016.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 17
            ElseIf radioL5016.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 18
            ElseIf radioS5016.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 19
            ElseIf radioS3516.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 20
            ElseIf radioL3516.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 21
            ElseIf radio52017.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 24
            ElseIf radio51916.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 25
            ElseIf radio51816.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 26
            ElseIf radio52522.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 27
            ElseIf radio52512.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 28
            ElseIf radio52525.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 29
            ElseIf radio51913.Checked = True Then
                frmMain.GEOMETRIA__DUE__RE = 30
            End If
            'Initialize fin pattern for R.E. Cooler
            If radioS2208.Checked = True Then
                ' Same derived values as the heater block, written to the __DUE__RE fields and to
                ' TurboFin_Cooler.
                frmMain.TUBI__DUE__RE = 1 '1.11mm - Cooler
                frmMain.PASSO__DUE__RE = 4
                frmMain.ALETTE__DUE__RE = 1
                frmMain.TurboFin_Cooler = False
            ElseIf radioS2210.Checked = True Then
                ' Same prefix test on regCtl.ZenreVanPers as in the heater block; it appears eight
                ' times in this handler, and a change to it must be made in every copy.
                If regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") Then
                    frmMain.TUBI__DUE__RE = 1 '1.11mm - Cooler
                Else
                    frmMain.TUBI__DUE__RE = 2 '1.47mm - Cooler
                End If
                frmMain.PASSO__DUE__RE = 4
                frmMain.ALETTE__DUE__RE = 1
                frmMain.TurboFin_Cooler = False
            ElseIf radioL3510.Checked = True Then
                If regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") Then
                    frmMain.TUBI__DUE__RE = 1 '1.11mm - Cooler
                Else
                    frmMain.TUBI__DUE__RE = 2 '1.47mm - Cooler
                End If
                ' For L3510 the cooler gets PASSO 21 and PASSO_LIBERO 8, the same final values the
                ' heater ends with.
                frmMain.PASSO__DUE__RE = 21
                frmMain.PASSO_LIBERO__DUE__RE = 8
                frmMain.ALETTE__DUE__RE = 1
                frmMain.TurboFin_Cooler = False
            ElseIf radioS3012.Checked Or radioL3012_0.Checked Then '3.12mm - Cooler
                frmMain.TUBI__DUE__RE = 3
                frmMain.PASSO__DUE__RE = 4
                frmMain.ALETTE__DUE__RE = 2
                frmMain.TurboFin_Cooler = False
            ElseIf radioS3616.Checked Or radioS6016.Checked Or radioL5016.Checked Or radioS5016.Checked Or radioS3516.Checked Or radioL3516.Checked Then '3.25mm - Cooler
                frmMain.TUBI__DUE__RE = 3
                frmMain.PASSO__DUE__RE = 21
                frmMain.PASSO_LIBERO__DUE__RE = 8
                frmMain.ALETTE__DUE__RE = 24
                frmMain.TurboFin_Cooler = False
            ElseIf radioS3512.Checked Then '3.5mm - Cooler
                frmMain.TUBI__DUE__RE = 11
                frmMain.PASSO__DUE__RE = 21
                frmMain.PASSO_LIBERO__DUE__RE = 8
                frmMain.ALETTE__DUE__RE = 24
                frmMain.TurboFin_Cooler = False
            ElseIf radioL3512.Checked Then '3.5mm - Cooler
                frmMain.TUBI__DUE__RE = 11
                frmMain.PASSO__DUE__RE = 21
                frmMain.PASSO_LIBERO__DUE__RE = 8
                frmMain.ALETTE__DUE__RE = 24
                frmMain.TurboFin_Cooler = False
            ElseIf radioS2203.Checked Or radio52017.Checked Or radio51916.Checked Or radio51816.Checked Or radio52522.Checked Or radio52512.Checked Or radio52525.Checked Or radio51913.Checked Then '2.54mm - Cooler
                frmMain.TUBI__DUE__RE = 7
                frmMain.PASSO__DUE__RE = 4
                frmMain.ALETTE__DUE__RE = 1
                ' As in the other coil blocks, every match clears the turbo-fin flag for this
                ' coil.
                frmMain.TurboFin_Cooler = False
            ElseIf radioS2207.Checked Then '1.75mm - Cooler
                frmMain.TUBI__DUE__RE = 27
                frmMain.PASSO__DUE__RE = 4
                frmMain.ALETTE__DUE__RE = 1
                frmMain.TurboFin_Cooler = False
            End If
            ' Ripple-edge on the cooler is cleared only when AllowRippleEdge rejects the cooler's
            ' code.
            If Not AllowRippleEdge(frmMain.GEOMETRIA__DUE__RE) Then
                frmMain.RippleEdgeFin_Cooler = False
            End If
        ElseIf ActualCoilType = COIL_TYPE.CONDENSING Then
            ' Condenser branch, writing the same codes to the __Condenser__RE fields.
            If radioS2208.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 1
            ElseIf radioS2210.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 2
            ElseIf radioS3012.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 3
            ElseIf radioS3512.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 11
            ElseIf radioL3512.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 12
            ElseIf radioS2203.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 23
            ElseIf radioS2207.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 4
            ElseIf radioL3510.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 9
            ElseIf radioL3012_0.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 31
            ElseIf radioS3616.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 16
            ElseIf radioS6016.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 17
            ElseIf radioL5016.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 18
            ElseIf radioS5016.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 19
            ElseIf radioS3516.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 20
            ElseIf radioL3516.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 21
            ElseIf radio52017.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 24
            ElseIf radio51916.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 25
            ElseIf radio51816.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 26
            ElseIf radio52522.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 27
            ElseIf radio52512.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 28
            ElseIf radio52525.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 29
            ElseIf radio51913.Checked = True Then
                frmMain.GEOMETRIA__Condenser__RE = 30
            End If
            'Initialize fin pattern for R.E. Condenser
            If radioS2208.Checked = True Then
                ' Derived values match the heater and cooler tables; only the target fields and
                ' TurboFin_Condenser differ.
                frmMain.TUBI__Condenser__RE = 1 '1.11mm - Condenser
                frmMain.PASSO__Condenser__RE = 4
                frmMain.ALETTE__Condenser__RE = 1
                frmMain.TurboFin_Condenser = False
            ElseIf radioS2210.Checked = True Then
                If regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") Then
                    frmMain.TUBI__Condenser__RE = 1 '1.11mm - Condenser
                Else
                    frmMain.TUBI__Condenser__RE = 2 '1.47mm - Condenser
                End If
                frmMain.PASSO__Condenser__RE = 4
                frmMain.ALETTE__Condenser__RE = 1
                frmMain.TurboFin_Condenser = False
            ElseIf radioL3510.Checked = True Then
                If regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") Then
                    frmMain.TUBI__Condenser__RE = 1 '1.11mm - Condenser
                Else
                    frmMain.TUBI__Condenser__RE = 2 '1.47mm - Condenser
                End If
                frmMain.PASSO__Condenser__RE = 21
                frmMain.PASSO_LIBERO__Condenser__RE = 8
                frmMain.ALETTE__Condenser__RE = 1
                frmMain.TurboFin_Condenser = False
            ElseIf radioS3012.Checked Or radioL3012_0.Checked Then '3.12mm - Condenser
                frmMain.TUBI__Condenser__RE = 3
                frmMain.PASSO__Condenser__RE = 4
                frmMain.ALETTE__Condenser__RE = 2
                frmMain.TurboFin_Condenser = False
            ElseIf radioS3616.Checked Or radioS6016.Checked Or radioL5016.Checked Or radioS5016.Checked Or radioS3516.Checked Or radioL3516.Checked Then '3.25mm - Condenser
                frmMain.TUBI__Condenser__RE = 3
                frmMain.PASSO__Condenser__RE = 21
                frmMain.PASSO_LIBERO__Condenser__RE = 8
                frmMain.ALETTE__Condenser__RE = 24
                frmMain.TurboFin_Condenser = False
            ElseIf radioS3512.Checked Then '3.5mm - Condenser
                frmMain.TUBI__Condenser__RE = 11
                frmMain.PASSO__Condenser__RE = 21
                frmMain.PASSO_LIBERO__Condenser__RE = 8
                frmMain.ALETTE__Condenser__RE = 24
                frmMain.TurboFin_Condenser = False
            ElseIf radioL3512.Checked Then '3.5mm - Condenser
                frmMain.TUBI__Condenser__RE = 11
                frmMain.PASSO__Condenser__RE = 21
                frmMain.PASSO_LIBERO__Condenser__RE = 8
                frmMain.ALETTE__Condenser__RE = 24
                frmMain.TurboFin_Condenser = False
            ElseIf radioS2203.Checked Or radio52017.Checked Or radio51916.Checked Or radio51816.Checked Or radio52522.Checked Or radio52512.Checked Or radio52525.Checked Or radio51913.Checked Then '2.54mm - Condenser
                frmMain.TUBI__Condenser__RE = 7
                frmMain.PASSO__Condenser__RE = 4
                frmMain.ALETTE__Condenser__RE = 1
                frmMain.TurboFin_Condenser = False
            ElseIf radioS2207.Checked Then '1.75mm - Condenser
                frmMain.TUBI__Condenser__RE = 27
                frmMain.PASSO__Condenser__RE = 4
                frmMain.ALETTE__Condenser__RE = 1
                frmMain.TurboFin_Condenser = False
            End If
            ' Same ripple-edge rule, applied to the condenser's code.
            If Not AllowRippleEdge(frmMain.GEOMETRIA__Condenser__RE) Then
                frmMain.RippleEdgeFin_Condenser = False
            End If

        Else
            ' Evaporator branch, also the fallback for any other coil type. Testing Checked
            ' without = True behaves the same as the explicit comparisons in the other branches.
            If radioS2208.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 1
            ElseIf radioS2210.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 2
            ElseIf radioS3012.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 3
            ElseIf radioS3512.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 11
            ElseIf radioL3512.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 12
            ElseIf radioS2203.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 23
            ElseIf radioS2207.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 4
            ElseIf radioL3510.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 9
            ElseIf radioL3012_0.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 31
            ElseIf radioS3616.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 16
            ElseIf radioS6016.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 17
            ElseIf radioL5016.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 18
            ElseIf radioS5016.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 19
            ElseIf radioS3516.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 20
            ElseIf radioL3516.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 21
            ElseIf radio52017.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 24
            ElseIf radio51916.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 25
            ElseIf radio51816.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 26
            ElseIf radio52522.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 27
            ElseIf radio52512.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 28
            ElseIf radio52525.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 29
            ElseIf radio51913.Checked Then
                frmMain.GEOMETRIA__Evaporator__RE = 30
            End If
            'Initialize fin pattern for R.E. Evaporator
            If radioS2208.Checked = True Then
                ' Evaporator copy of the derived-settings table, with the same prefix-dependent
                ' tube code for S2210 and L3510.
                frmMain.TUBI__Evaporator__RE = 1 '1.11mm - Evaporator
                frmMain.PASSO__Evaporator__RE = 4
                frmMain.ALETTE__Evaporator__RE = 1
                frmMain.TurboFin_Evaporator = False
            ElseIf radioS2210.Checked = True Then
                If regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") Then
                    frmMain.TUBI__Evaporator__RE = 1 '1.11mm - Evaporator
                Else
                    frmMain.TUBI__Evaporator__RE = 2 '1.47mm - Evaporator
                End If
                frmMain.PASSO__Evaporator__RE = 4
                frmMain.ALETTE__Evaporator__RE = 1
                frmMain.TurboFin_Evaporator = False
            ElseIf radioL3510.Checked = True Then
                If regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") Then
                    frmMain.TUBI__Evaporator__RE = 1 '1.11mm - Evaporator
                Else
                    frmMain.TUBI__Evaporator__RE = 2 '1.47mm - Evaporator
                End If
                frmMain.PASSO__Evaporator__RE = 21
                frmMain.PASSO_LIBERO__Evaporator__RE = 8
                frmMain.ALETTE__Evaporator__RE = 1
                frmMain.TurboFin_Evaporator = False
            ElseIf radioS3012.Checked Or radioL3012_0.Checked Then '3.12mm - Evaporator
                frmMain.TUBI__Evaporator__RE = 3
                frmMain.PASSO__Evaporator__RE = 4
                frmMain.ALETTE__Evaporator__RE = 2
                frmMain.TurboFin_Evaporator = False
            ElseIf radioS3616.Checked Or radioS6016.Checked Or radioL5016.Checked Or radioS5016.Checked Or radioS3516.Checked Or radioL3516.Checked Then '3.25mm - Evaporator
                frmMain.TUBI__Evaporator__RE = 3
                frmMain.PASSO__Evaporator__RE = 21
                frmMain.PASSO_LIBERO__Evaporator__RE = 8
                frmMain.ALETTE__Evaporator__RE = 24
                frmMain.TurboFin_Evaporator = False
            ElseIf radioS3512.Checked Then '3.5mm - Evaporator
                frmMain.TUBI__Evaporator__RE = 11
                frmMain.PASSO__Evaporator__RE = 21
                frmMain.PASSO_LIBERO__Evaporator__RE = 8
                frmMain.ALETTE__Evaporator__RE = 24
                frmMain.TurboFin_Evaporator = False
            ElseIf radioL3512.Checked Then '3.5mm - Evaporator
                frmMain.TUBI__Evaporator__RE = 11
                frmMain.PASSO__Evaporator__RE = 21
                frmMain.PASSO_LIBERO__Evaporator__RE = 8
                frmMain.ALETTE__Evaporator__RE = 24
                frmMain.TurboFin_Evaporator = False
            ElseIf radioS2203.Checked Or radio52017.Checked Or radio51916.Checked Or radio51816.Checked Or radio52522.Checked Or radio52512.Checked Or radio52525.Checked Or radio51913.Checked Then '2.54mm - Evaporator
                frmMain.TUBI__Evaporator__RE = 7
                frmMain.PASSO__Evaporator__RE = 4
                frmMain.ALETTE__Evaporator__RE = 1
                frmMain.TurboFin_Evaporator = False
            ElseIf radioS2207.Checked Then '1.75mm - Evaporator
                frmMain.TUBI__Evaporator__RE = 27
                frmMain.PASSO__Evaporator__RE = 4
                frmMain.ALETTE__Evaporator__RE = 1
                frmMain.TurboFin_Evaporator = False
            End If
            ' Last step before closing; it reads the evaporator code stored just above.
            If Not AllowRippleEdge(frmMain.GEOMETRIA__Evaporator__RE) Then
                frmMain.RippleEdgeFin_Evaporator = False
            End If
        End If
        ' Closes after all writes, so frmMain already holds the new values when the dialog goes
        ' away.
        Me.Close()
    End Sub

End Class
End Namespace
