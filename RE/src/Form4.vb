''' <summary>
''' Lets the user pick a tube option for the current geometry and writes the choice back to frmMain.
''' On load, frmMain.GEOMETRIA__RE decides which radio buttons are enabled, and frmMain.TUBI__RE
''' decides which one starts checked. The regCtl flags unlock extra options and fix the form's size.
''' Button1 turns the checked button back into a numeric code in frmMain.TUBI__RE and closes the
''' form, so Load and Button1_Click must use the same button-to-code pairs.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' Set on the first Load so that DpiLabel runs at most once per instance of this form.
    ''' </summary>
    Dim loadedFormDpi As Boolean = False

    ''' <summary>
    ''' The order matters: a baseline of enabled states comes first, then per-geometry overrides,
    ''' then pre-checking from the stored code, and DPI handling comes last.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Setting both size limits to one value pins the form to a single size. With
        ' REcalcAllTubesTypes it takes the designer MaximumSize, otherwise the MinimumSize.
        If regCtl.REcalcAllTubesTypes Then

            Me.MinimumSize = Me.MaximumSize
            Me.Size = Me.MinimumSize
        Else
            Me.MaximumSize = Me.MinimumSize
            Me.Size = Me.MinimumSize
        End If

        ' Baseline states: a button that no matching Case touches keeps the state set here.
        radioCU27.Enabled = False
        radioCU41.Enabled = False
        radioCU40.Enabled = False
        ' AL60 and AL80 need both regCtl flags, but most geometry cases below switch them off
        ' again.
        radioAL60.Enabled = regCtl.REcalcAllTubesTypes And regCtl.REcalcTechOffice

        radioAL80.Enabled = regCtl.REcalcAllTubesTypes And regCtl.REcalcTechOffice
        radioInox50.Enabled = False

        radioCU23.Enabled = False
        radioCR21.Enabled = False
        radioCR23.Enabled = False
        radioCR35.Enabled = False

        ' The geometry codes in this Select and the one further down do not overlap, so at most
        ' one Case runs across both. For example, geometry 4 matches nothing here and is handled
        ' by Case 4 below.
        Select Case frmMain.GEOMETRIA__RE
            '++TRECCE
            Case 1
                RadioButton1.Enabled = True
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                radioCU50_1.Enabled = False
                radioCR31.Enabled = False
                radioCR33.Enabled = True
                radioCR40.Enabled = False
                radioCU41.Enabled = True
                RadioButton6.Enabled = False
                radioAL60.Enabled = False
                radioAL80.Enabled = False
                ' RadioButton1 is the default check. The next lines override it only for codes 5
                ' and 22, so any other stored code, e.g. 3, leaves RadioButton1 checked.
                RadioButton1.Checked = True
                If frmMain.TUBI__RE = 1 Then RadioButton1.Checked = True
                If frmMain.TUBI__RE = 5 Then radioCR33.Checked = True
                If frmMain.TUBI__RE = 22 Then radioCU41.Checked = True
                '++Aeroblocco + Finned 14
            Case 2, 9
                ' REcalcPers is lowercased before the prefix test, so exactly one of RadioButton1
                ' and RadioButton2 is enabled for these geometries.
                If regCtl.REcalcPers.ToString.ToLower.StartsWith("daldenia") Then
                    RadioButton1.Enabled = True
                    RadioButton2.Enabled = False
                Else
                    RadioButton1.Enabled = False
                    RadioButton2.Enabled = True
                End If
                RadioButton3.Enabled = True
                radioCU50_1.Enabled = True
                radioCR31.Enabled = False
                radioCR33.Enabled = True
                radioCR40.Enabled = True
                RadioButton6.Enabled = False

                ' Pre-checking does not look at Enabled. For example, code 2 checks RadioButton2
                ' even when the prefix rule above disabled it, and Button1 will still report 2.
                If frmMain.TUBI__RE = 1 Then RadioButton1.Checked = True
                If frmMain.TUBI__RE = 2 Then RadioButton2.Checked = True
                If frmMain.TUBI__RE = 3 Then RadioButton3.Checked = True
                If frmMain.TUBI__RE = 4 Then radioCU50_1.Checked = True
                If frmMain.TUBI__RE = 5 Then radioCR33.Checked = True
                If frmMain.TUBI__RE = 15 Then radioCR35.Checked = True
                If frmMain.TUBI__RE = 17 Then radioAL60.Checked = True
                radioAL80.Enabled = False
                radioCR35.Enabled = regCtl.REcalcAllTubesTypes
                '++3 punti
            Case 3
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = True
                radioCU50_1.Enabled = True
                radioCR31.Enabled = False
                radioCR33.Enabled = False
                radioCR40.Enabled = True
                RadioButton6.Enabled = True

                radioAL60.Enabled = False

                If frmMain.TUBI__RE = 3 Then RadioButton3.Checked = True
                If frmMain.TUBI__RE = 4 Then radioCU50_1.Checked = True
                If frmMain.TUBI__RE = 6 Then RadioButton6.Checked = True

                If frmMain.TUBI__RE = 8 Then radioCR40.Checked = True

                If frmMain.TUBI__RE = 18 Then radioAL80.Checked = True

                '++2 punti
            Case 16, 17, 18, 19, 20, 21
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = True
                radioCU50_1.Enabled = True
                radioCR31.Enabled = False
                radioCR33.Enabled = False
                radioCR40.Enabled = False
                RadioButton6.Enabled = True

                radioAL60.Enabled = False
                radioAL80.Enabled = False
                ' radioInox50 is enabled here only with REcalcAllTubesTypes. It is not pre-checked
                ' for these geometries, so a stored 19 leaves none of these buttons checked.
                radioInox50.Enabled = regCtl.REcalcAllTubesTypes

                If frmMain.TUBI__RE = 3 Then RadioButton3.Checked = True
                If frmMain.TUBI__RE = 4 Then radioCU50_1.Checked = True
                If frmMain.TUBI__RE = 6 Then RadioButton6.Checked = True

        End Select
        '+Finned
        RadioButton11.Enabled = False
        RadioButton12.Enabled = False
        RadioButton13.Enabled = False
        radioCR32.Enabled = False
        RadioButton16.Enabled = False
        radioCU25.Enabled = False
        radioCU70.Enabled = False
        Select Case frmMain.GEOMETRIA__RE
            '++Aeroblocco finned 22
            Case 11
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                radioCU50_1.Enabled = False
                radioCR31.Enabled = False
                radioCR33.Enabled = False
                radioCR40.Enabled = False
                RadioButton6.Enabled = False

                radioAL60.Enabled = False
                ' The stored code is checked first and the lock-out follows, so a saved choice
                ' still shows when REcalcAllTubesTypes is False.
                If frmMain.TUBI__RE = 11 Then RadioButton11.Checked = True
                If frmMain.TUBI__RE = 12 Then RadioButton12.Checked = True
                If frmMain.TUBI__RE = 13 Then RadioButton13.Checked = True
                If frmMain.TUBI__RE = 14 Then radioCR32.Checked = True
                If frmMain.TUBI__RE = 15 Then radioCR35.Checked = True
                If frmMain.TUBI__RE = 16 Then RadioButton16.Checked = True
                If frmMain.TUBI__RE = 18 Then radioAL80.Checked = True

                ' Each of these options depends only on REcalcAllTubesTypes, regardless of
                ' REcalcTechOffice.
                RadioButton11.Enabled = regCtl.REcalcAllTubesTypes
                RadioButton12.Enabled = regCtl.REcalcAllTubesTypes
                RadioButton13.Enabled = regCtl.REcalcAllTubesTypes
                radioCR32.Enabled = regCtl.REcalcAllTubesTypes
                radioCR35.Enabled = regCtl.REcalcAllTubesTypes
                RadioButton16.Enabled = regCtl.REcalcAllTubesTypes
                '++Zigzag Finned 25
            Case 12
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                radioCU50_1.Enabled = False
                radioCR31.Enabled = False
                radioCR33.Enabled = False
                radioCR40.Enabled = False
                RadioButton6.Enabled = False

                radioAL60.Enabled = False

                ' Geometry 12 accepts the same codes as geometry 11 plus 19 and 20. Only radioCU70
                ' gets an extra enable line here; radioInox50 keeps its baseline state.
                If frmMain.TUBI__RE = 11 Then RadioButton11.Checked = True
                If frmMain.TUBI__RE = 12 Then RadioButton12.Checked = True
                If frmMain.TUBI__RE = 13 Then RadioButton13.Checked = True
                If frmMain.TUBI__RE = 14 Then radioCR32.Checked = True
                If frmMain.TUBI__RE = 15 Then radioCR35.Checked = True
                If frmMain.TUBI__RE = 16 Then RadioButton16.Checked = True
                If frmMain.TUBI__RE = 18 Then radioAL80.Checked = True
                If frmMain.TUBI__RE = 19 Then radioInox50.Checked = True
                If frmMain.TUBI__RE = 20 Then radioCU70.Checked = True

                radioCU70.Enabled = regCtl.REcalcAllTubesTypes
                RadioButton11.Enabled = regCtl.REcalcAllTubesTypes
                RadioButton12.Enabled = regCtl.REcalcAllTubesTypes
                RadioButton13.Enabled = regCtl.REcalcAllTubesTypes
                radioCR32.Enabled = regCtl.REcalcAllTubesTypes
                radioCR35.Enabled = regCtl.REcalcAllTubesTypes
                RadioButton16.Enabled = regCtl.REcalcAllTubesTypes
            ' For these geometries, codes 7, 23, 24, 25, 4 and 14 select their buttons. The enable
            ' lines at the end of this Case run after the pre-checks and decide which of them the
            ' user can change.
            Case 23, 24, 25, 26, 27, 28, 29, 30
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                radioCU50_1.Enabled = False
                radioCR31.Enabled = False
                radioCR33.Enabled = False
                radioCR40.Enabled = False
                RadioButton6.Enabled = False
                radioAL60.Enabled = False
                If frmMain.TUBI__RE = 7 Then radioCU25.Checked = True
                If frmMain.TUBI__RE = 23 Then radioCU23.Checked = True
                If frmMain.TUBI__RE = 24 Then radioCR21.Checked = True
                If frmMain.TUBI__RE = 25 Then radioCR23.Checked = True
                If frmMain.TUBI__RE = 4 Then radioCU50_1.Checked = True
                If frmMain.TUBI__RE = 14 Then radioCR32.Checked = True
                radioCU25.Enabled = regCtl.REcalcAllTubesTypes
                radioAL80.Enabled = False

                radioCU23.Enabled = True
                radioCR21.Enabled = True
                radioCR23.Enabled = True
                radioCU25.Enabled = True

                radioCU50_1.Enabled = True
                radioCR32.Enabled = True
            ' Here radioCR31 and radioCU25 depend on REcalcTechOffice, while radioCU27, radioCR33
            ' and radioCU40 are always enabled. Code 21 maps to radioCR31 and code 7 to radioCU25.
            Case 4
                RadioButton1.Enabled = False
                RadioButton2.Enabled = False
                RadioButton3.Enabled = False
                radioCU50_1.Enabled = False
                radioCR31.Enabled = regCtl.REcalcTechOffice
                radioCU27.Enabled = True
                radioCR33.Enabled = True
                radioCU40.Enabled = True
                radioCR40.Enabled = False
                RadioButton6.Enabled = False

                radioAL60.Enabled = False
                If frmMain.TUBI__RE = 7 Then radioCU25.Checked = True
                If frmMain.TUBI__RE = 21 Then radioCR31.Checked = True
                If frmMain.TUBI__RE = 26 Then radioCU40.Checked = True
                If frmMain.TUBI__RE = 27 Then radioCU27.Checked = True
                radioCU25.Enabled = regCtl.REcalcTechOffice
                radioAL80.Enabled = False

        End Select

        ' A repeated Load on the same instance skips DpiLabel because the flag is already set.
        If loadedFormDpi Then
        Else
            loadedFormDpi = True
            Call DpiLabel(Me)
        End If
    End Sub

    ''' <summary>
    ''' Writes the code of the checked button into frmMain.TUBI__RE, then closes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The first checked button in this ElseIf order wins, whether or not it is enabled. If no
        ' button is checked, TUBI__RE keeps its previous value.
        If RadioButton1.Checked Then
            frmMain.TUBI__RE = 1
        ElseIf RadioButton2.Checked Then
            frmMain.TUBI__RE = 2
        ElseIf RadioButton3.Checked Then
            frmMain.TUBI__RE = 3
        ElseIf radioCU50_1.Checked Then
            frmMain.TUBI__RE = 4
        ElseIf radioCR31.Checked Then
            frmMain.TUBI__RE = 21
        ElseIf radioCR33.Checked Then
            frmMain.TUBI__RE = 5
        ElseIf RadioButton6.Checked Then
            frmMain.TUBI__RE = 6
        ElseIf radioCU25.Checked Then
            frmMain.TUBI__RE = 7
        ElseIf radioCR40.Checked Then
            frmMain.TUBI__RE = 8
        ElseIf RadioButton11.Checked Then
            frmMain.TUBI__RE = 11
        ElseIf RadioButton12.Checked Then
            frmMain.TUBI__RE = 12
        ElseIf RadioButton13.Checked Then
            frmMain.TUBI__RE = 13
        ElseIf radioCR32.Checked Then
            frmMain.TUBI__RE = 14
        ElseIf radioCR35.Checked Then
            frmMain.TUBI__RE = 15
        ElseIf RadioButton16.Checked Then
            frmMain.TUBI__RE = 16
        ElseIf radioAL60.Checked Then
            frmMain.TUBI__RE = 17
        ElseIf radioAL80.Checked Then
            frmMain.TUBI__RE = 18
        ElseIf radioInox50.Checked Then
            frmMain.TUBI__RE = 19
        ElseIf radioCU70.Checked Then
            frmMain.TUBI__RE = 20
        ElseIf radioCU41.Checked Then
            frmMain.TUBI__RE = 22
        ElseIf radioCU23.Checked Then
            frmMain.TUBI__RE = 23
        ElseIf radioCR21.Checked Then
            frmMain.TUBI__RE = 24
        ElseIf radioCR23.Checked Then
            frmMain.TUBI__RE = 25
        ElseIf radioCU40.Checked Then
            frmMain.TUBI__RE = 26
        ElseIf radioCU27.Checked Then
            frmMain.TUBI__RE = 27
        End If


        ' Close runs whether or not a code was written.
        Me.Close()
    End Sub

   
End Class
