' Lets the user pick the condenser fin type and the turbo and ripple-edge fin options, and keeps
' the result in shared fields on frmMain. On load it reads frmMain's geometry code, pitch code and
' free pitch, enables only the fin buttons that suit them, then checks the button that matches the
' stored fin code. The OK button turns the checked button back into the same numeric code and
' closes the form, so the load mapping and the click mapping must stay in step.
' GlobalVars.regCtl.REcalcAllFinsTypes changes the form size, whether the 21 to 26 fins can be
' offered, and what INFO shows.
Imports RE
Namespace Global.LANVEBEX
''' <summary>
''' Returns nothing to its caller: every result is written straight into frmMain's fields, so
''' whoever opens this form reads frmMain.ALETTE__Condenser__RE, TurboFin_Condenser and
''' RippleEdgeFin_Condenser afterwards.
''' </summary>
Public Class frmFinsTypeCondensing
    ''' <summary>
    ''' Instance flag that keeps the one-time DPI call at the end of Load from running twice on the
    ''' same form object.
    ''' </summary>
    Dim loadedFormDpi As Boolean = False

    ''' <summary>
    ''' Runs in stages: geometry and pitch tables set Enabled, then the stored fin code sets
    ''' Checked, then pitch 21 overrides the standard buttons. Later stages overwrite earlier ones,
    ''' so the order of the blocks matters.
    ''' </summary>
    Private Sub Form36_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Disabilito alettature "Ripple edge" se non applicabili in base alla geometria scelta
        chkRippleEdge.Enabled = AllowRippleEdge(frmMain.GEOMETRIA__Condenser__RE)

        ' Making MinimumSize equal to MaximumSize pins the form to one size. With the flag set, it
        ' is pinned to the larger designer size, which presumably shows the extra fin buttons.
        ' Without the flag, it is pinned to the smaller size.
        If GlobalVars.regCtl.REcalcAllFinsTypes Then
            ' MinimumSize must be set before Size. If not, Size would still be clamped by the old
            ' limits.
            Me.MinimumSize = Me.MaximumSize
            Me.Size = Me.MinimumSize
        Else
            Me.MaximumSize = Me.MinimumSize
            Me.Size = Me.MinimumSize
        End If

        ' For geometries 1, 2 and 9, pitches 1 through 8 give the same set: every standard button
        ' except RadioButton2. Higher pitches switch off more buttons. For example, pitch 10
        ' leaves only 3, 4, 5 and 8, and pitch 14 or 15 leaves only 5. Pitches not listed here,
        ' such as 0 or 16 to 21, leave the designer's Enabled states untouched.
        If frmMain.GEOMETRIA__Condenser__RE = 1 Or frmMain.GEOMETRIA__Condenser__RE = 2 Or frmMain.GEOMETRIA__Condenser__RE = 9 Then
            If frmMain.PASSO__Condenser__RE = 1 Then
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

            ElseIf frmMain.PASSO__Condenser__RE = 2 Then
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

            ElseIf frmMain.PASSO__Condenser__RE = 3 Then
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

            ElseIf frmMain.PASSO__Condenser__RE >= 4 And frmMain.PASSO__Condenser__RE <= 8 Then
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

            ElseIf frmMain.PASSO__Condenser__RE = 9 Then
                ' Pitch 9 differs from the 4 to 8 band only by switching off buttons 1, 6 and 9.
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

            ElseIf frmMain.PASSO__Condenser__RE = 10 Then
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

            ElseIf frmMain.PASSO__Condenser__RE = 11 Then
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

            ElseIf frmMain.PASSO__Condenser__RE = 12 Or frmMain.PASSO__Condenser__RE = 13 Then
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

            ElseIf frmMain.PASSO__Condenser__RE = 14 Or frmMain.PASSO__Condenser__RE = 15 Then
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

        ' Geometries 3 and 31 use a separate table in which RadioButton2 is offered and buttons 1,
        ' 3, 6, 8 and 11 are not. Every pitch below 9 gives the same set: 2, 4, 5, 7, 9 and 10.
        ' Pitch 9 drops button 9, pitches 10 to 13 leave 4 and 5, and 14 or above leaves only 5.
        ' Any other geometry keeps the designer's states for buttons 1 to 11.
        If frmMain.GEOMETRIA__Condenser__RE = 3 Or frmMain.GEOMETRIA__Condenser__RE = 31 Then
            If frmMain.PASSO__Condenser__RE < 3 Then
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

            ElseIf frmMain.PASSO__Condenser__RE = 3 Then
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

            ElseIf frmMain.PASSO__Condenser__RE > 3 And frmMain.PASSO__Condenser__RE < 9 Then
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

            ElseIf frmMain.PASSO__Condenser__RE = 9 Then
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

            ElseIf frmMain.PASSO__Condenser__RE >= 10 And frmMain.PASSO__Condenser__RE < 14 Then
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

            ElseIf frmMain.PASSO__Condenser__RE >= 14 Then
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

        ' radioAP12_2 and radioAP20 are offered only for geometries 11, 12 and 16 to 19. Every
        ' other geometry disables both, including the ones with no pitch table above.
        If frmMain.GEOMETRIA__Condenser__RE = 11 Or _
            frmMain.GEOMETRIA__Condenser__RE = 12 Or _
            frmMain.GEOMETRIA__Condenser__RE = 16 Or _
            frmMain.GEOMETRIA__Condenser__RE = 17 Or _
            frmMain.GEOMETRIA__Condenser__RE = 18 Or _
            frmMain.GEOMETRIA__Condenser__RE = 19 Then
            radioAP12_2.Enabled = True
            radioAP20.Enabled = True
        Else
            radioAP12_2.Enabled = False
            radioAP20.Enabled = False
        End If

        If frmMain.GEOMETRIA__Condenser__RE = 20 Or _
            frmMain.GEOMETRIA__Condenser__RE = 21 Then
            radioAP15_2.Enabled = True
        Else
            radioAP15_2.Enabled = False
        End If

        ' Geometries 11, 12, 20 and 21 lock the turbo checkbox. Its Checked value is not cleared
        ' here, so a box that is already ticked stays ticked while disabled.
        If frmMain.GEOMETRIA__Condenser__RE = 11 Or _
            frmMain.GEOMETRIA__Condenser__RE = 12 Or _
            frmMain.GEOMETRIA__Condenser__RE = 20 Or _
            frmMain.GEOMETRIA__Condenser__RE = 21 Then
            chkTurboFin.Enabled = False
        Else
            chkTurboFin.Enabled = True
        End If

        ' radioAL14 is offered only for geometry codes 23 to 30 inclusive.
        If frmMain.GEOMETRIA__Condenser__RE = 23 Or _
            frmMain.GEOMETRIA__Condenser__RE = 24 Or _
            frmMain.GEOMETRIA__Condenser__RE = 25 Or _
            frmMain.GEOMETRIA__Condenser__RE = 26 Or _
            frmMain.GEOMETRIA__Condenser__RE = 27 Or _
            frmMain.GEOMETRIA__Condenser__RE = 28 Or _
            frmMain.GEOMETRIA__Condenser__RE = 29 Or _
            frmMain.GEOMETRIA__Condenser__RE = 30 Then
            radioAL14.Enabled = True
        Else
            radioAL14.Enabled = False
        End If

        ' Maps the stored fin code to one button: 1 to 11 go to RadioButton1 to RadioButton11, and
        ' 27, 28, 29 and 30 go to radioAP12_2, radioAP20, radioAL14 and radioAP15_2. Checked is
        ' set even if the button was just disabled, so a stored code stays selected after a
        ' geometry change. A code with no match here, such as 0, leaves no button checked by this
        ' block.
        If frmMain.ALETTE__Condenser__RE = 1 Then
            RadioButton1.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 2 Then
            RadioButton2.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 3 Then
            RadioButton3.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 4 Then
            RadioButton4.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 5 Then
            RadioButton5.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 6 Then
            RadioButton6.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 7 Then
            RadioButton7.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 8 Then
            RadioButton8.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 9 Then
            RadioButton9.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 10 Then
            RadioButton10.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 11 Then
            RadioButton11.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 27 Then
            radioAP12_2.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 28 Then
            radioAP20.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 29 Then
            radioAL14.Checked = True
        ElseIf frmMain.ALETTE__Condenser__RE = 30 Then
            radioAP15_2.Checked = True
        End If
        ' These two lines copy the checkboxes into frmMain, not the other way round. Nothing here
        ' loads the checkboxes from frmMain, so opening the form overwrites frmMain's turbo and
        ' ripple-edge flags with whatever the boxes currently hold.
        frmMain.TurboFin_Condenser = chkTurboFin.Checked
        frmMain.RippleEdgeFin_Condenser = chkRippleEdge.Checked

        ' Pitch 21 is the only pitch that can offer RadioButton21 to RadioButton26. It also
        ' switches off every standard button, whatever the geometry tables above decided.
        If frmMain.PASSO__Condenser__RE = 21 Then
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
            ' Each free-pitch step drops the next thinnest fin. Example: free pitch 6 leaves
            ' AL-.18 to AL-.25 (RadioButton23 to 26), and only when REcalcAllFinsTypes is set.
            ' Above 12 all six are disabled.
            If frmMain.PASSO_LIBERO__Condenser__RE <= 3.5 Then
                RadioButton21.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton22.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton23.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton24.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton25.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton26.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__Condenser__RE <= 5 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton23.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton24.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton25.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton26.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__Condenser__RE <= 7 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton24.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton25.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton26.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__Condenser__RE <= 10 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton25.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton26.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__Condenser__RE <= 11 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = False
                RadioButton25.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
                RadioButton26.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__Condenser__RE <= 12 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = False
                RadioButton25.Enabled = False
                RadioButton26.Enabled = GlobalVars.regCtl.REcalcAllFinsTypes
            Else
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = False
                RadioButton25.Enabled = False
                RadioButton26.Enabled = False
            End If

            ' Values 21 to 26 are restored only inside this branch. With any other pitch a stored
            ' 21 to 26 checks no button, and OK then leaves the value unchanged unless the user
            ' picks one.
            If frmMain.ALETTE__Condenser__RE = 21 Then
                RadioButton21.Checked = True
            ElseIf frmMain.ALETTE__Condenser__RE = 22 Then
                RadioButton22.Checked = True
            ElseIf frmMain.ALETTE__Condenser__RE = 23 Then
                RadioButton23.Checked = True
            ElseIf frmMain.ALETTE__Condenser__RE = 24 Then
                RadioButton24.Checked = True
            ElseIf frmMain.ALETTE__Condenser__RE = 25 Then
                RadioButton25.Checked = True
            ElseIf frmMain.ALETTE__Condenser__RE = 26 Then
                RadioButton26.Checked = True
            End If
        Else
            ' Outside pitch 21, the extra fin buttons are always disabled, so they cannot be
            ' picked for any other pitch.
            RadioButton21.Enabled = False
            RadioButton22.Enabled = False
            RadioButton23.Enabled = False
            RadioButton24.Enabled = False
            RadioButton25.Enabled = False
            RadioButton26.Enabled = False
        End If

        ' The enable and check logic above runs on every Load. Only Globals.DpiLabel is limited to
        ' the first Load of this instance.
        If loadedFormDpi Then Return
        loadedFormDpi = True
        Globals.DpiLabel(Me)
    End Sub

    ''' <summary>
    ''' OK handler. It turns the checked button back into the numeric fin code, using the same
    ''' numbering that Load uses, then saves the two checkboxes. If no button is checked,
    ''' ALETTE__Condenser__RE keeps its previous value.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Standard buttons give codes 1 to 11 in button order. For example, RadioButton7 checked
        ' stores 7.
        If RadioButton1.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 1
        ElseIf RadioButton2.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 2
        ElseIf RadioButton3.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 3
        ElseIf RadioButton4.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 4
        ElseIf RadioButton5.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 5
        ElseIf RadioButton6.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 6
        ElseIf RadioButton7.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 7
        ElseIf RadioButton8.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 8
        ElseIf RadioButton9.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 9
        ElseIf RadioButton10.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 10
        ElseIf RadioButton11.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 11
        End If

        ' This chain runs after the first one and assigns last. So if a button here and a standard
        ' button were both checked, the code from this chain, 21 to 30, is what is stored.
        If RadioButton21.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 21
        ElseIf RadioButton22.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 22
        ElseIf RadioButton23.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 23
        ElseIf RadioButton24.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 24
        ElseIf RadioButton25.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 25
        ElseIf RadioButton26.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 26
        ElseIf radioAP12_2.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 27
        ElseIf radioAP20.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 28
        ElseIf radioAL14.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 29
        ElseIf radioAP15_2.Checked = True Then
            frmMain.ALETTE__Condenser__RE = 30

        End If
        ' Saved after the fin code so frmMain has all three values before the form closes. Closing
        ' is the only exit from this handler.
        frmMain.TurboFin_Condenser = chkTurboFin.Checked
        frmMain.RippleEdgeFin_Condenser = chkRippleEdge.Checked
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows reference lists through ShowMessage. With the flag set, one list of eleven fin entries
    ''' is shown. Without it, that same list is followed by a second message listing the six AL
    ''' entries from .12 to .25, so two messages appear one after the other.
    ''' </summary>
    Private Sub INFO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INFO.Click
        If GlobalVars.regCtl.REcalcAllFinsTypes Then
            ' Each line pairs a fin label and a range, separated by a tab. vbCr separates the
            ' lines.
            ShowMessage("AL-.10" & vbTab & "16-30" & vbCr _
                        & "AL-.11" & vbTab & "16-32" & vbCr _
                        & "AL-.12" & vbTab & "18-40" & vbCr _
                        & "AL-.15" & vbTab & "20-50" & vbCr _
                        & "AL-.18" & vbTab & "21-58" & vbCr _
                        & "AP-.10" & vbTab & "16-30" & vbCr _
                        & "AP-.12" & vbTab & "16-32" & vbCr _
                        & "AP-.15" & vbTab & "20-35" & vbCr _
                        & "AI-.10" & vbTab & "16-30" & vbCr _
                        & "CU-.10" & vbTab & "16-32" & vbCr _
                        & "CS-.10" & vbTab & "16-32")
        Else
            ShowMessage("AL-.10" & vbTab & "16-30" & vbCr _
                        & "AL-.11" & vbTab & "16-32" & vbCr _
                        & "AL-.12" & vbTab & "18-40" & vbCr _
                        & "AL-.15" & vbTab & "20-50" & vbCr _
                        & "AL-.18" & vbTab & "21-58" & vbCr _
                        & "AP-.10" & vbTab & "16-30" & vbCr _
                        & "AP-.12" & vbTab & "16-32" & vbCr _
                        & "AP-.15" & vbTab & "20-35" & vbCr _
                        & "AI-.10" & vbTab & "16-30" & vbCr _
                        & "CU-.10" & vbTab & "16-32" & vbCr _
                        & "CS-.10" & vbTab & "16-32")
            ' Shown only after the first message, because both ShowMessage calls run in sequence
            ' in this branch.
            ShowMessage("AL-.12" & vbTab & "16-35" & vbCr _
                        & "AL-.15" & vbTab & "16-50" & vbCr _
                        & "AL-.18" & vbTab & "16-70" & vbCr _
                        & "AL-.20" & vbTab & "16-100" & vbCr _
                        & "AL-.23" & vbTab & "16-110" & vbCr _
                        & "AL-.25" & vbTab & "16-120")
        End If
    End Sub

    Private Sub radioAP20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioAP20.CheckedChanged

    End Sub
End Class
End Namespace
