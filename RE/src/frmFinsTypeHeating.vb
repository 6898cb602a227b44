''' <summary>
''' Lets the user choose a heater fin type and two fin options, reading and writing shared values on
''' frmMain. On Load, GEOMETRIA__RE and PASSO__RE decide which fin-type radio buttons are enabled.
''' The stored ALETTE__RE code then selects the matching button, and TurboFin_Heater and
''' RippleEdgeFin_Heater fill the two check boxes. Button1 writes the chosen code and the check box
''' states back to frmMain and closes the form, so frmMain changes only when it is clicked.
''' GlobalVars.regCtl.ZenreVanAllFinsTypes fixes the form size, gates the extra buttons 21 to 26,
''' and chooses which tables INFO shows. The code-to-button mapping in Load and in Button1_Click
''' must stay the same.
''' </summary>
Public Class frmFinsTypeHeating

    ''' <summary>
    ''' Load works in three stages: it enables buttons from GEOMETRIA__RE and PASSO__RE, restores
    ''' the stored selection and options, then handles PASSO__RE = 21. The order matters because
    ''' each later stage overwrites Enabled values set by an earlier one.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Ripple edge availability depends only on the geometry code, as decided by
        ' SharedFunctions.AllowRippleEdge.
        chkRippleEdge.Enabled = SharedFunctions.AllowRippleEdge(frmMain.GEOMETRIA__RE)

        ' Both branches pin the form to a single size. With ZenreVanAllFinsTypes, the designer's
        ' MaximumSize becomes the fixed size; otherwise the MinimumSize does. Size is assigned
        ' after the limits so that it matches them.
        If GlobalVars.regCtl.ZenreVanAllFinsTypes Then
            Me.MinimumSize = Me.MaximumSize
            Me.Size = Me.MinimumSize
        Else
            Me.MaximumSize = Me.MinimumSize
            Me.Size = Me.MinimumSize
        End If

        ' Only geometries 1, 2, 9, 3 and 31 change RadioButton1 to RadioButton11 in this block.
        ' For any other GEOMETRIA__RE, those buttons keep their designer enabled state unless
        ' PASSO__RE is 21.
        If (frmMain.GEOMETRIA__RE = 1) Or (frmMain.GEOMETRIA__RE = 2) Or (frmMain.GEOMETRIA__RE = 9) Then
            ' For these geometries, PASSO__RE values 1 through 8 give the same result: every
            ' button but RadioButton2 is enabled. A PASSO__RE matched by no branch, such as 0, 16
            ' or 21, leaves the eleven buttons untouched here.
            If frmMain.PASSO__RE = 1 Then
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
            ElseIf frmMain.PASSO__RE = 2 Then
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
            ElseIf frmMain.PASSO__RE = 3 Then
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
            ElseIf (frmMain.PASSO__RE >= 4) And (frmMain.PASSO__RE <= 8) Then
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
            ElseIf frmMain.PASSO__RE = 9 Then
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
            ElseIf frmMain.PASSO__RE = 10 Then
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
            ElseIf frmMain.PASSO__RE = 11 Then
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
            ElseIf (frmMain.PASSO__RE = 12) Or (frmMain.PASSO__RE = 13) Then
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
            ElseIf (frmMain.PASSO__RE = 14) Or (frmMain.PASSO__RE = 15) Then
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
        ElseIf (frmMain.GEOMETRIA__RE = 3) Or (frmMain.GEOMETRIA__RE = 31) Then
            ' For geometry 3 or 31, every PASSO__RE below 9 gives the same pattern: RadioButton2,
            ' 4, 5, 7, 9 and 10 are enabled and the rest disabled. Unlike geometries 1, 2 and 9,
            ' this chain has an open top branch, so large values still set a pattern.
            If frmMain.PASSO__RE < 3 Then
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
            ElseIf frmMain.PASSO__RE = 3 Then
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
            ElseIf (frmMain.PASSO__RE > 3) And (frmMain.PASSO__RE < 9) Then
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
            ElseIf frmMain.PASSO__RE = 9 Then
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
            ElseIf (frmMain.PASSO__RE >= 10) And (frmMain.PASSO__RE < 14) Then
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
            ElseIf frmMain.PASSO__RE >= 14 Then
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

        ' The turbo fin option is unavailable for geometries 11, 12, 20 and 21 and available for
        ' every other code.
        If (frmMain.GEOMETRIA__RE = 11) Or (frmMain.GEOMETRIA__RE = 12) Or (frmMain.GEOMETRIA__RE = 20) Or (frmMain.GEOMETRIA__RE = 21) Then
            chkTurboFin.Enabled = False
        Else
            chkTurboFin.Enabled = True
        End If

        ' radioAL14 is offered only for geometries 23 to 30 inclusive.
        If ((frmMain.GEOMETRIA__RE >= 23) And (frmMain.GEOMETRIA__RE <= 30)) Then
            radioAL14.Enabled = True
        Else
            radioAL14.Enabled = False
        End If

        ' The two buttons share one rule: geometry 11, 12 or 16 to 19 inclusive.
        If (frmMain.GEOMETRIA__RE = 11) Or (frmMain.GEOMETRIA__RE = 12) Or ((frmMain.GEOMETRIA__RE >= 16) And (frmMain.GEOMETRIA__RE <= 19)) Then
            radioAP12_2.Enabled = True
            radioAP20.Enabled = True
        Else
            radioAP12_2.Enabled = False
            radioAP20.Enabled = False
        End If

        ' radioAP15_2 is offered only for geometries 20 and 21, which are the same pair that
        ' disables the turbo fin option.
        If (frmMain.GEOMETRIA__RE = 20) Or (frmMain.GEOMETRIA__RE = 21) Then
            radioAP15_2.Enabled = True
        Else
            radioAP15_2.Enabled = False
        End If

        ' Restores the stored fin code: codes 1 to 11 map to RadioButton1 to RadioButton11, and
        ' codes 27 to 30 to the four named buttons. Checked is set whether or not the button was
        ' enabled above, so code 2 with geometry 1 shows RadioButton2 selected but greyed out. A
        ' code not listed, such as 0 or 15, checks nothing here.
        If frmMain.ALETTE__RE = 1 Then
            RadioButton1.Checked = True
        ElseIf frmMain.ALETTE__RE = 2 Then
            RadioButton2.Checked = True
        ElseIf frmMain.ALETTE__RE = 3 Then
            RadioButton3.Checked = True
        ElseIf frmMain.ALETTE__RE = 4 Then
            RadioButton4.Checked = True
        ElseIf frmMain.ALETTE__RE = 5 Then
            RadioButton5.Checked = True
        ElseIf frmMain.ALETTE__RE = 6 Then
            RadioButton6.Checked = True
        ElseIf frmMain.ALETTE__RE = 7 Then
            RadioButton7.Checked = True
        ElseIf frmMain.ALETTE__RE = 8 Then
            RadioButton8.Checked = True
        ElseIf frmMain.ALETTE__RE = 9 Then
            RadioButton9.Checked = True
        ElseIf frmMain.ALETTE__RE = 10 Then
            RadioButton10.Checked = True
        ElseIf frmMain.ALETTE__RE = 11 Then
            RadioButton11.Checked = True
        ElseIf frmMain.ALETTE__RE = 27 Then
            radioAP12_2.Checked = True
        ElseIf frmMain.ALETTE__RE = 28 Then
            radioAP20.Checked = True
        ElseIf frmMain.ALETTE__RE = 29 Then
            radioAL14.Checked = True
        ElseIf frmMain.ALETTE__RE = 30 Then
            radioAP15_2.Checked = True
        End If

        ' The check boxes are restored after their Enabled state is set, so a stored True can
        ' appear on a disabled box.
        chkTurboFin.Checked = frmMain.TurboFin_Heater
        chkRippleEdge.Checked = frmMain.RippleEdgeFin_Heater

        ' PASSO__RE = 21 overrides every earlier Enabled value for RadioButton1 to 11, whatever
        ' the geometry, and moves the choice to the RadioButton21 to 26 group.
        If frmMain.PASSO__RE = 21 Then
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
            ' The PASSO_LIBERO__RE thresholds turn off the thinner sheets first. For example, 6.0
            ' falls in the "<= 7" step, which leaves AL-.18 (RadioButton23) and the three
            ' right-hand buttons. Each kept button is still enabled only when ZenreVanAllFinsTypes
            ' is True.
            If frmMain.PASSO_LIBERO__RE <= 3.5 Then
                RadioButton21.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton22.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton23.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton24.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton25.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton26.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__RE <= 5 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton23.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton24.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton25.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton26.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__RE <= 7 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton24.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton25.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton26.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__RE <= 10 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton25.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton26.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__RE <= 11 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = False
                RadioButton25.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
                RadioButton26.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
            ElseIf frmMain.PASSO_LIBERO__RE <= 12 Then
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = False
                RadioButton25.Enabled = False
                RadioButton26.Enabled = GlobalVars.regCtl.ZenreVanAllFinsTypes
            Else
                ' Above 12 none of the six can be chosen, so with PASSO__RE = 21 and a large
                ' PASSO_LIBERO__RE, every fin-type button in both groups is disabled.
                RadioButton21.Enabled = False
                RadioButton22.Enabled = False
                RadioButton23.Enabled = False
                RadioButton24.Enabled = False
                RadioButton25.Enabled = False
                RadioButton26.Enabled = False
            End If
            ' Codes 21 to 26 are restored only on this path. With any other PASSO__RE, a stored
            ' code from 21 to 26 leaves no button checked.
            If frmMain.ALETTE__RE = 21 Then
                RadioButton21.Checked = True
            ElseIf frmMain.ALETTE__RE = 22 Then
                RadioButton22.Checked = True
            ElseIf frmMain.ALETTE__RE = 23 Then
                RadioButton23.Checked = True
            ElseIf frmMain.ALETTE__RE = 24 Then
                RadioButton24.Checked = True
            ElseIf frmMain.ALETTE__RE = 25 Then
                RadioButton25.Checked = True
            ElseIf frmMain.ALETTE__RE = 26 Then
                RadioButton26.Checked = True
            End If

        Else
            ' With any PASSO__RE other than 21, the six extra buttons are disabled whatever
            ' ZenreVanAllFinsTypes holds.
            RadioButton21.Enabled = False
            RadioButton22.Enabled = False
            RadioButton23.Enabled = False
            RadioButton24.Enabled = False
            RadioButton25.Enabled = False
            RadioButton26.Enabled = False
        End If

        ' Globals.DpiLabel runs at most once per form instance. The guard comes after all the
        ' state setup, so a repeated Load still refreshes the buttons and check boxes.
        If loadedFormDpi Then Return
        loadedFormDpi = True
        Globals.DpiLabel(Me)
    End Sub

    ''' <summary>
    ''' Set by the Load handler after the first DPI adjustment; it starts False for each new
    ''' instance.
    ''' </summary>
    Private loadedFormDpi As Boolean = False

    ''' <summary>
    ''' Buttons are tested in a fixed order and the first checked one wins; if none is checked,
    ''' ALETTE__RE keeps its old value. For example, a stored code 24 with PASSO__RE = 5 shows no
    ''' selection on Load, and clicking here keeps 24.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each button writes the same code that Load uses to check it, so adding a fin type means
        ' updating both chains with the same number.
        If RadioButton1.Checked Then
            frmMain.ALETTE__RE = 1
        ElseIf RadioButton2.Checked Then
            frmMain.ALETTE__RE = 2
        ElseIf RadioButton3.Checked Then
            frmMain.ALETTE__RE = 3
        ElseIf RadioButton4.Checked Then
            frmMain.ALETTE__RE = 4
        ElseIf RadioButton5.Checked Then
            frmMain.ALETTE__RE = 5
        ElseIf RadioButton6.Checked Then
            frmMain.ALETTE__RE = 6
        ElseIf RadioButton7.Checked Then
            frmMain.ALETTE__RE = 7
        ElseIf RadioButton8.Checked Then
            frmMain.ALETTE__RE = 8
        ElseIf RadioButton9.Checked Then
            frmMain.ALETTE__RE = 9
        ElseIf RadioButton10.Checked Then
            frmMain.ALETTE__RE = 10
        ElseIf RadioButton11.Checked Then
            frmMain.ALETTE__RE = 11
        ElseIf RadioButton21.Checked Then
            frmMain.ALETTE__RE = 21
        ElseIf RadioButton22.Checked Then
            frmMain.ALETTE__RE = 22
        ElseIf RadioButton23.Checked Then
            frmMain.ALETTE__RE = 23
        ElseIf RadioButton24.Checked Then
            frmMain.ALETTE__RE = 24
        ElseIf RadioButton25.Checked Then
            frmMain.ALETTE__RE = 25
        ElseIf RadioButton26.Checked Then
            frmMain.ALETTE__RE = 26
        ElseIf radioAP12_2.Checked Then
            frmMain.ALETTE__RE = 27
        ElseIf radioAP20.Checked Then
            frmMain.ALETTE__RE = 28
        ElseIf radioAL14.Checked Then
            frmMain.ALETTE__RE = 29
        ElseIf radioAP15_2.Checked Then
            frmMain.ALETTE__RE = 30
        End If

        ' Both check box states are written back even when the box is disabled.
        frmMain.TurboFin_Heater = chkTurboFin.Checked
        frmMain.RippleEdgeFin_Heater = chkRippleEdge.Checked
        ' Only this handler writes to frmMain, so closing the form any other way leaves ALETTE__RE
        ' and both heater options unchanged.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds each table as lines of a fin name, a tab and a range string, with vbCr between lines,
    ''' and passes it to SharedFunctions.ShowMessage.
    ''' </summary>
    Private Sub INFO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INFO.Click
        ' With ZenreVanAllFinsTypes set, only the first table is shown. Otherwise the same table
        ' is shown and then a second message listing six AL entries.
        If GlobalVars.regCtl.ZenreVanAllFinsTypes Then
            SharedFunctions.ShowMessage("AL-.10" + vbTab + "16-30" + vbCr + _
                "AL-.11" + vbTab + "16-32" + vbCr + _
                "AL-.12" + vbTab + "18-40" + vbCr + _
                "AL-.15" + vbTab + "20-50" + vbCr + _
                "AL-.18" + vbTab + "21-58" + vbCr + _
                "AP-.10" + vbTab + "16-30" + vbCr + _
                "AP-.12" + vbTab + "16-32" + vbCr + _
                "AP-.15" + vbTab + "20-35" + vbCr + _
                "AI-.10" + vbTab + "16-30" + vbCr + _
                "CU-.10" + vbTab + "16-32" + vbCr + _
                "CS-.10" + vbTab + "16-32")
        Else
            SharedFunctions.ShowMessage("AL-.10" + vbTab + "16-30" + vbCr + _
                "AL-.11" + vbTab + "16-32" + vbCr + _
                "AL-.12" + vbTab + "18-40" + vbCr + _
                "AL-.15" + vbTab + "20-50" + vbCr + _
                "AL-.18" + vbTab + "21-58" + vbCr + _
                "AP-.10" + vbTab + "16-30" + vbCr + _
                "AP-.12" + vbTab + "16-32" + vbCr + _
                "AP-.15" + vbTab + "20-35" + vbCr + _
                "AI-.10" + vbTab + "16-30" + vbCr + _
                "CU-.10" + vbTab + "16-32" + vbCr + _
                "CS-.10" + vbTab + "16-32")
            ' This second message follows the first only on the False path and lists six entries,
            ' the same count as RadioButton21 to RadioButton26.
            SharedFunctions.ShowMessage("AL-.12" + vbTab + "16-35" + vbCr + _
                "AL-.15" + vbTab + "16-50" + vbCr + _
                "AL-.18" + vbTab + "16-70" + vbCr + _
                "AL-.20" + vbTab + "16-100" + vbCr + _
                "AL-.23" + vbTab + "16-110" + vbCr + _
                "AL-.25" + vbTab + "16-120")
        End If
    End Sub
End Class
