''' <summary>
''' Keeps a fin-spacing choice on frmMain in step with a set of radio buttons. On load, the button
''' matching frmMain.PASSO__RE is checked and radio14 is shown only for GEOMETRIA__RE 23 to 30. When
''' PASSO__RE is 21, the form switches to free entry: TextBox1 is filled from PASSO_LIBERO__RE and
''' the fixed buttons are disabled. Button1 then uses GEOMETRIA__RE and the checked button, or a
''' typed spacing, to write PASSO__RE, ALETTE__RE and PASSO_LIBERO__RE back before closing.
''' </summary>
Public Class frmFinsSpacingHeating
    Inherits frmFinsSpacingLayout
    ''' <summary>
    ''' Guards the DpiLabel call so it runs at most once for this instance, even if the Load handler
    ''' runs again.
    ''' </summary>
    Dim loadedFormDpi As Boolean = False

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' PASSO__RE 1 to 15 checks RadioButton1 to RadioButton15, and 16 checks radio14. Any other
        ' value, such as 21, checks nothing in this chain.
        If frmMain.PASSO__RE = 1 Then
            Me.RadioButton1.Checked = True
        ElseIf frmMain.PASSO__RE = 2 Then
            RadioButton2.Checked = True
        ElseIf frmMain.PASSO__RE = 3 Then
            RadioButton3.Checked = True
        ElseIf frmMain.PASSO__RE = 4 Then
            RadioButton4.Checked = True
        ElseIf frmMain.PASSO__RE = 5 Then
            RadioButton5.Checked = True
        ElseIf frmMain.PASSO__RE = 6 Then
            RadioButton6.Checked = True
        ElseIf frmMain.PASSO__RE = 7 Then
            RadioButton7.Checked = True
        ElseIf frmMain.PASSO__RE = 8 Then
            RadioButton8.Checked = True
        ElseIf frmMain.PASSO__RE = 9 Then
            RadioButton9.Checked = True
        ElseIf frmMain.PASSO__RE = 10 Then
            RadioButton10.Checked = True
        ElseIf frmMain.PASSO__RE = 11 Then
            RadioButton11.Checked = True
        ElseIf frmMain.PASSO__RE = 12 Then
            RadioButton12.Checked = True
        ElseIf frmMain.PASSO__RE = 13 Then
            RadioButton13.Checked = True
        ElseIf frmMain.PASSO__RE = 14 Then
            RadioButton14.Checked = True
        ElseIf frmMain.PASSO__RE = 15 Then
            RadioButton15.Checked = True
        ElseIf frmMain.PASSO__RE = 16 Then
            radio14.Checked = True
        End If

        ' radio14 is visible only for geometries 23 to 30, and these are also the only geometries
        ' whose Button1 branch reads it. For other geometries it is hidden even if step 16 just
        ' checked it.
        If (frmMain.GEOMETRIA__RE = 23 Or frmMain.GEOMETRIA__RE = 24 Or frmMain.GEOMETRIA__RE = 25 Or frmMain.GEOMETRIA__RE = 26 Or frmMain.GEOMETRIA__RE = 27 Or frmMain.GEOMETRIA__RE = 28 Or frmMain.GEOMETRIA__RE = 29 Or frmMain.GEOMETRIA__RE = 30) Then
            radio14.Visible = True
        Else
            radio14.Visible = False
        End If


        ' The free-entry controls start disabled and empty, so only the PASSO__RE = 21 branch
        ' below makes them usable.
        RadioButton21.Enabled = False
        TextBox1.Clear()
        TextBox1.ReadOnly = True

        ' In free mode the stored spacing is put in TextBox1 and RadioButton1 to RadioButton15 are
        ' disabled so a fixed step can't be picked. radio14 is not disabled here.
        If frmMain.PASSO__RE = 21 Then
            RadioButton21.Enabled = True
            RadioButton21.Checked = True
            TextBox1.Show()
            TextBox1.ReadOnly = False
            TextBox1.Text = frmMain.PASSO_LIBERO__RE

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
            RadioButton12.Enabled = False
            RadioButton13.Enabled = False
            RadioButton14.Enabled = False
            RadioButton15.Enabled = False

        End If


        ' DPI scaling is applied after the control states are set, and the flag keeps it from
        ' being applied twice.
        If loadedFormDpi Then
            Exit Sub
        End If
        loadedFormDpi = True
        DpiLabel(Me)


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' For geometries 1, 2, 4 and 23 to 30, buttons 1 to 8 give ALETTE__RE 1, buttons 9 to 11
        ' give 3, buttons 12 and 13 give 4, and buttons 14, 15 and radio14 give 5. If nothing is
        ' checked, frmMain keeps its previous values.
        If frmMain.GEOMETRIA__RE = 1 Or frmMain.GEOMETRIA__RE = 2 Or frmMain.GEOMETRIA__RE = 4 Or frmMain.GEOMETRIA__RE = 23 Or frmMain.GEOMETRIA__RE = 24 Or frmMain.GEOMETRIA__RE = 25 Or frmMain.GEOMETRIA__RE = 26 Or frmMain.GEOMETRIA__RE = 27 Or frmMain.GEOMETRIA__RE = 28 Or frmMain.GEOMETRIA__RE = 29 Or frmMain.GEOMETRIA__RE = 30 Then


            If RadioButton1.Checked Then
                frmMain.PASSO__RE = 1
                frmMain.ALETTE__RE = 1
            ElseIf RadioButton2.Checked Then
                frmMain.PASSO__RE = 2
                frmMain.ALETTE__RE = 1
            ElseIf RadioButton3.Checked Then
                frmMain.PASSO__RE = 3
                frmMain.ALETTE__RE = 1
            ElseIf RadioButton4.Checked Then
                frmMain.PASSO__RE = 4
                frmMain.ALETTE__RE = 1
            ElseIf RadioButton5.Checked Then
                frmMain.PASSO__RE = 5
                frmMain.ALETTE__RE = 1
            ElseIf RadioButton6.Checked Then
                frmMain.PASSO__RE = 6
                frmMain.ALETTE__RE = 1
            ElseIf RadioButton7.Checked Then
                frmMain.PASSO__RE = 7
                frmMain.ALETTE__RE = 1
            ElseIf RadioButton8.Checked Then
                frmMain.PASSO__RE = 8
                frmMain.ALETTE__RE = 1
            ElseIf RadioButton9.Checked Then
                frmMain.PASSO__RE = 9
                frmMain.ALETTE__RE = 3
            ElseIf RadioButton10.Checked Then
                frmMain.PASSO__RE = 10
                frmMain.ALETTE__RE = 3
            ElseIf RadioButton11.Checked Then
                frmMain.PASSO__RE = 11
                frmMain.ALETTE__RE = 3
            ElseIf RadioButton12.Checked Then
                frmMain.PASSO__RE = 12
                frmMain.ALETTE__RE = 4
            ElseIf RadioButton13.Checked Then
                frmMain.PASSO__RE = 13
                frmMain.ALETTE__RE = 4
            ElseIf RadioButton14.Checked Then
                frmMain.PASSO__RE = 14
                frmMain.ALETTE__RE = 5
            ElseIf RadioButton15.Checked Then
                frmMain.PASSO__RE = 15
                frmMain.ALETTE__RE = 5
            ElseIf radio14.Checked Then
                frmMain.PASSO__RE = 16
                frmMain.ALETTE__RE = 5


            End If

        ElseIf frmMain.GEOMETRIA__RE = 3 Or frmMain.GEOMETRIA__RE = 31 Then

            ' For geometries 3 and 31, buttons 1 to 9 give ALETTE__RE 2, buttons 10 to 13 give 4,
            ' and buttons 14 and 15 give 5. radio14 is not read here, so it leaves PASSO__RE
            ' unchanged.
            If RadioButton1.Checked Then
                frmMain.PASSO__RE = 1
                frmMain.ALETTE__RE = 2
            ElseIf RadioButton2.Checked Then
                frmMain.PASSO__RE = 2
                frmMain.ALETTE__RE = 2
            ElseIf RadioButton3.Checked Then
                frmMain.PASSO__RE = 3
                frmMain.ALETTE__RE = 2
            ElseIf RadioButton4.Checked Then
                frmMain.PASSO__RE = 4
                frmMain.ALETTE__RE = 2
            ElseIf RadioButton5.Checked Then
                frmMain.PASSO__RE = 5
                frmMain.ALETTE__RE = 2
            ElseIf RadioButton6.Checked Then
                frmMain.PASSO__RE = 6
                frmMain.ALETTE__RE = 2
            ElseIf RadioButton7.Checked Then
                frmMain.PASSO__RE = 7
                frmMain.ALETTE__RE = 2
            ElseIf RadioButton8.Checked Then
                frmMain.PASSO__RE = 8
                frmMain.ALETTE__RE = 2
            ElseIf RadioButton9.Checked Then
                frmMain.PASSO__RE = 9
                frmMain.ALETTE__RE = 2
            ElseIf RadioButton10.Checked Then
                frmMain.PASSO__RE = 10
                frmMain.ALETTE__RE = 4
            ElseIf RadioButton11.Checked Then
                frmMain.PASSO__RE = 11
                frmMain.ALETTE__RE = 4
            ElseIf RadioButton12.Checked Then
                frmMain.PASSO__RE = 12
                frmMain.ALETTE__RE = 4
            ElseIf RadioButton13.Checked Then
                frmMain.PASSO__RE = 13
                frmMain.ALETTE__RE = 4
            ElseIf RadioButton14.Checked Then
                frmMain.PASSO__RE = 14
                frmMain.ALETTE__RE = 5
            ElseIf RadioButton15.Checked Then
                frmMain.PASSO__RE = 15
                frmMain.ALETTE__RE = 5

            End If


        ElseIf frmMain.GEOMETRIA__RE = 9 Or frmMain.GEOMETRIA__RE = 11 Or frmMain.GEOMETRIA__RE = 12 Or frmMain.GEOMETRIA__RE = 16 Or frmMain.GEOMETRIA__RE = 17 Or frmMain.GEOMETRIA__RE = 18 Or frmMain.GEOMETRIA__RE = 19 Or frmMain.GEOMETRIA__RE = 20 Or frmMain.GEOMETRIA__RE = 21 Then

            ' For geometries 9, 11, 12 and 16 to 21, PASSO__RE becomes 21 only if RadioButton21 is
            ' checked, but the text box is parsed in either case. Because this assignment comes
            ' before validation, it stays even when the typed value is rejected below.
            If RadioButton21.Checked Then
                frmMain.PASSO__RE = 21
            End If

            Dim iErr As Boolean = False
            ' The method continues only if REInputNumerico leaves iErr True. Otherwise it exits,
            ' the form stays open and no spacing is stored.
            Dim spacing As Double = REInputNumerico(Me.TextBox1.Text, iErr, True)
            If Not iErr Then
                Exit Sub
            End If
            ' The accepted range includes both ends, 1.6 and 12.0. A value outside it shows a
            ' message and exits, leaving PASSO_LIBERO__RE and ALETTE__RE unchanged and the form
            ' open.
            If spacing < 1.6 Or spacing > 12.0 Then
                ShowMessage("Out of Range. Fin Spacing: 1.6-12.0")
                Exit Sub
            End If

            frmMain.PASSO_LIBERO__RE = spacing

            ' The spacing is sorted into bands with inclusive upper bounds. For example, 3.5 gives
            ' 21, 4.2 gives 22 and 10.5 gives 25. After the range check the final band always
            ' matches, so ALETTE__RE is always set here.
            If spacing <= 3.5 Then
                frmMain.ALETTE__RE = 21
            ElseIf spacing <= 5.0 Then
                frmMain.ALETTE__RE = 22
            ElseIf spacing <= 7.0 Then
                frmMain.ALETTE__RE = 23
            ElseIf spacing <= 10.0 Then
                frmMain.ALETTE__RE = 24
            ElseIf spacing <= 11.0 Then
                frmMain.ALETTE__RE = 25
            ElseIf spacing <= 12.0 Then
                frmMain.ALETTE__RE = 26
            End If

        End If

        ' The form closes for any geometry outside the three groups above too, and in that case
        ' frmMain is not changed.
        Me.Close()

    End Sub
End Class
