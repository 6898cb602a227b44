''' <summary>
''' Lets the user pick a tube type for the geometry stored in frmMain.GEOMETRIA__DUE__RE and writes
''' the choice back to frmMain.TUBI__DUE__RE as a numeric code. On load, the form fixes its size
''' from the REcalcAllTubesTypes flag and sets base enabled states. It then enables only the options
''' allowed for the current geometry and checks the radio that matches the stored tube code. Button1
''' reverses that mapping and closes the form. The two handlers share only those frmMain fields and
''' the GlobalVars.regCtl flags, so a new tube type needs the same code in the Load branches and in
''' the click chain.
''' </summary>
Public Class frmTubeTypeCooling

    ''' <summary>
    ''' Set on the first Load so that the DPI adjustment at the end of Form14_Load runs only once
    ''' for this form instance.
    ''' </summary>
    Private loadedFormDpi As Boolean = False

    ''' <summary>
    ''' Works in stages. First it sets the size and base states. Then a first chain handles
    ''' geometries 1, 2 or 9, 3, and 16 to 21. After a second group of radios is reset, an
    ''' independent second chain handles 11, 12, 23 to 30, and 4. The chains test disjoint values,
    ''' so at most one branch runs. For any other geometry only the base states apply and no radio
    ''' is checked here. Later assignments win, so a branch can re-enable an option the base block
    ''' turned off.
    ''' </summary>
    Private Sub Form14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both paths set MinimumSize and MaximumSize to the same value, so the form cannot be
        ' resized. With the flag it takes the designer's MaximumSize, otherwise its MinimumSize.
        If GlobalVars.regCtl.REcalcAllTubesTypes Then
            Me.MinimumSize = Me.MaximumSize
            Me.Size = Me.MinimumSize
        Else
            Me.MaximumSize = Me.MinimumSize
            Me.Size = Me.MinimumSize
        End If
        ' These are base states that any geometry branch below may override. radioAL60 and
        ' radioAL80 start enabled only when both REcalcAllTubesTypes and REcalcTechOffice are
        ' True.
        radioCU27.Enabled = False
        radioCU41.Enabled = False
        radioCU40.Enabled = False
        radioAL60.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes And GlobalVars.regCtl.REcalcTechOffice
        radioAL80.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes And GlobalVars.regCtl.REcalcTechOffice
        radioInox50.Enabled = False
        radioCU23.Enabled = False
        radioCR21.Enabled = False
        radioCR23.Enabled = False
        radioCR35.Enabled = False

        If frmMain.GEOMETRIA__DUE__RE = 1 Then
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
            ' RadioButton1 is checked first as a fallback, so any stored code other than 5 or 22
            ' leaves it selected. The If below then selects radioCR33 or radioCU41 instead.
            RadioButton1.Checked = True
            If frmMain.TUBI__DUE__RE = 1 Then
                RadioButton1.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 5 Then
                radioCR33.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 22 Then
                radioCU41.Checked = True
            End If

        ElseIf frmMain.GEOMETRIA__DUE__RE = 2 Or frmMain.GEOMETRIA__DUE__RE = 9 Then
            ' Exactly one of RadioButton1 and RadioButton2 is enabled. The choice depends on
            ' whether REcalcPers, lower-cased, begins with a fixed prefix.
            If GlobalVars.regCtl.REcalcPers.ToString.ToLower.StartsWith("daldenia") Then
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
            ' Code 17 selects radioAL60. In this branch its enabled state still comes from the
            ' base block, so it needs both flags.
            If frmMain.TUBI__DUE__RE = 1 Then
                RadioButton1.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 2 Then
                RadioButton2.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 3 Then
                RadioButton3.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 4 Then
                radioCU50_1.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 5 Then
                radioCR33.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 15 Then
                radioCR35.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 17 Then
                radioAL60.Checked = True
            End If
            radioAL80.Enabled = False
            ' These lines run after the selection, so a stored code 15 still checks radioCR35 even
            ' when REcalcAllTubesTypes leaves it disabled.
            radioCR35.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes

        ElseIf frmMain.GEOMETRIA__DUE__RE = 3 Then

            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = True
            radioCU50_1.Enabled = True
            radioCR31.Enabled = False
            radioCR33.Enabled = False
            radioCR40.Enabled = True
            RadioButton6.Enabled = False
            radioAL60.Enabled = False
            ' radioAL80 is not touched in this branch, so code 18 checks it with the enabled state
            ' from the base block.
            If frmMain.TUBI__DUE__RE = 3 Then
                RadioButton3.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 4 Then
                radioCU50_1.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 6 Then
                RadioButton6.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 8 Then
                radioCR40.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 18 Then
                radioAL80.Checked = True
            End If

        ElseIf frmMain.GEOMETRIA__DUE__RE = 16 Or
               frmMain.GEOMETRIA__DUE__RE = 17 Or
               frmMain.GEOMETRIA__DUE__RE = 18 Or
               frmMain.GEOMETRIA__DUE__RE = 19 Or
               frmMain.GEOMETRIA__DUE__RE = 20 Or
               frmMain.GEOMETRIA__DUE__RE = 21 Then

            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = True
            radioCU50_1.Enabled = True
            radioCR31.Enabled = False
            radioCR33.Enabled = False
            radioCR40.Enabled = False
            RadioButton6.Enabled = False
            radioAL60.Enabled = False
            radioAL80.Enabled = False
            ' radioInox50 follows REcalcAllTubesTypes here, but no stored code selects it in this
            ' branch. Code 19 is restored only under geometry 12.
            radioInox50.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            If frmMain.TUBI__DUE__RE = 3 Then
                RadioButton3.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 4 Then
                radioCU50_1.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 6 Then
                RadioButton6.Checked = True
            End If

        End If

        ' This reset runs for every geometry, including those handled by the first chain. That
        ' chain never enables these radios, so they stay disabled there.
        RadioButton11.Enabled = False
        RadioButton12.Enabled = False
        RadioButton13.Enabled = False
        radioCR32.Enabled = False
        RadioButton16.Enabled = False
        radioCU25.Enabled = False
        radioCU70.Enabled = False

        ' The first-group radios are disabled again here, although the first chain does not run
        ' for geometry 11. The second-group radios are enabled from REcalcAllTubesTypes only after
        ' the stored code picks a selection. radioAL80 keeps its base state.
        If frmMain.GEOMETRIA__DUE__RE = 11 Then
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            radioCU50_1.Enabled = False
            radioCR31.Enabled = False
            radioCR33.Enabled = False
            radioCR40.Enabled = False
            RadioButton6.Enabled = False
            radioAL60.Enabled = False
            If frmMain.TUBI__DUE__RE = 11 Then
                RadioButton11.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 12 Then
                RadioButton12.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 13 Then
                RadioButton13.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 14 Then
                radioCR32.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 15 Then
                radioCR35.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 16 Then
                RadioButton16.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 18 Then
                radioAL80.Checked = True
            End If
            RadioButton11.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            RadioButton12.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            RadioButton13.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            radioCR32.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            radioCR35.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            RadioButton16.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes

        ElseIf frmMain.GEOMETRIA__DUE__RE = 12 Then

            ' Works like geometry 11 and also restores codes 19 (radioInox50) and 20 (radioCU70).
            ' radioInox50 keeps its base disabled state, while radioCU70 follows
            ' REcalcAllTubesTypes.
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            radioCU50_1.Enabled = False
            radioCR31.Enabled = False
            radioCR33.Enabled = False
            radioCR40.Enabled = False
            RadioButton6.Enabled = False
            radioAL60.Enabled = False
            If frmMain.TUBI__DUE__RE = 11 Then
                RadioButton11.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 12 Then
                RadioButton12.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 13 Then
                RadioButton13.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 14 Then
                radioCR32.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 15 Then
                radioCR35.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 16 Then
                RadioButton16.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 18 Then
                radioAL80.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 19 Then
                radioInox50.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 20 Then
                radioCU70.Checked = True
            End If
            radioCU70.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            RadioButton11.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            RadioButton12.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            RadioButton13.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            radioCR32.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            radioCR35.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            RadioButton16.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes


        ElseIf frmMain.GEOMETRIA__DUE__RE = 23 Or
               frmMain.GEOMETRIA__DUE__RE = 24 Or
               frmMain.GEOMETRIA__DUE__RE = 25 Or
               frmMain.GEOMETRIA__DUE__RE = 26 Or
               frmMain.GEOMETRIA__DUE__RE = 27 Or
               frmMain.GEOMETRIA__DUE__RE = 28 Or
               frmMain.GEOMETRIA__DUE__RE = 29 Or
               frmMain.GEOMETRIA__DUE__RE = 30 Then
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            radioCU50_1.Enabled = False
            radioCR31.Enabled = False
            radioCR33.Enabled = False
            radioCR40.Enabled = False
            RadioButton6.Enabled = False
            radioAL60.Enabled = False
            ' Code 7 checks radioCU25 and enables radioCU40 according to the flag. For any other
            ' code, radioCU40 keeps the disabled state it got in the base block.
            If frmMain.TUBI__DUE__RE = 7 Then
                radioCU40.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
                radioCU25.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 23 Then
                radioCU23.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 24 Then
                radioCR21.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 25 Then
                radioCR23.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 4 Then
                radioCU50_1.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 14 Then
                radioCR32.Checked = True
            End If
            radioCU25.Enabled = GlobalVars.regCtl.REcalcAllTubesTypes
            radioAL80.Enabled = False
            radioCU23.Enabled = True
            radioCR21.Enabled = True
            radioCR23.Enabled = True
            ' This unconditional assignment comes after the flag-based one above, so radioCU25
            ' ends up enabled for these geometries whatever REcalcAllTubesTypes holds.
            radioCU25.Enabled = True
            radioCU50_1.Enabled = True
            radioCR32.Enabled = True
        ElseIf frmMain.GEOMETRIA__DUE__RE = 4 Then
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            radioCU50_1.Enabled = False
            ' radioCR31 depends on REcalcTechOffice, while radioCU27, radioCR33 and radioCU40 are
            ' enabled for every user.
            radioCR31.Enabled = GlobalVars.regCtl.REcalcTechOffice
            radioCU27.Enabled = True
            radioCR33.Enabled = True
            radioCU40.Enabled = True
            radioCR40.Enabled = False
            RadioButton6.Enabled = False
            radioAL60.Enabled = False

            If frmMain.TUBI__DUE__RE = 7 Then
                radioCU25.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 21 Then
                radioCR31.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 26 Then
                radioCU40.Checked = True
            ElseIf frmMain.TUBI__DUE__RE = 27 Then
                radioCU27.Checked = True
            End If
            ' radioCU25 is gated by REcalcTechOffice only after the selection, so a stored code 7
            ' checks it even when it ends up disabled.
            radioCU25.Enabled = GlobalVars.regCtl.REcalcTechOffice
            radioAL80.Enabled = False
        End If

        ' Globals.DpiLabel is called only on the first Load of this instance. A later Load on the
        ' same instance finds the flag already set and skips it.
        If loadedFormDpi Then

        Else
            loadedFormDpi = True
            Globals.DpiLabel(Me)
        End If

    End Sub

    ''' <summary>
    ''' Stores the code of the first checked radio in this fixed order, which is the inverse of the
    ''' Load mapping. For example, geometry 4 loaded with code 27 checks radioCU27, and clicking
    ''' stores 27 again. radioCU25 maps to 7 and radioCR31 to 21, the same pairs Load uses. If no
    ''' radio is checked, TUBI__DUE__RE keeps its previous value.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If RadioButton1.Checked Then
            frmMain.TUBI__DUE__RE = 1
        ElseIf RadioButton2.Checked Then
            frmMain.TUBI__DUE__RE = 2
        ElseIf RadioButton3.Checked Then
            frmMain.TUBI__DUE__RE = 3
        ElseIf radioCU50_1.Checked Then
            frmMain.TUBI__DUE__RE = 4
        ElseIf radioCR31.Checked Then
            frmMain.TUBI__DUE__RE = 21
        ElseIf radioCR33.Checked Then
            frmMain.TUBI__DUE__RE = 5
        ElseIf RadioButton6.Checked Then
            frmMain.TUBI__DUE__RE = 6
        ElseIf radioCU25.Checked Then
            frmMain.TUBI__DUE__RE = 7
        ElseIf radioCR40.Checked Then
            frmMain.TUBI__DUE__RE = 8
        ElseIf RadioButton11.Checked Then
            frmMain.TUBI__DUE__RE = 11
        ElseIf RadioButton12.Checked Then
            frmMain.TUBI__DUE__RE = 12
        ElseIf RadioButton13.Checked Then
            frmMain.TUBI__DUE__RE = 13
        ElseIf radioCR32.Checked Then
            frmMain.TUBI__DUE__RE = 14
        ElseIf radioCR35.Checked Then
            frmMain.TUBI__DUE__RE = 15
        ElseIf RadioButton16.Checked Then
            frmMain.TUBI__DUE__RE = 16
        ElseIf radioAL60.Checked Then
            frmMain.TUBI__DUE__RE = 17
        ElseIf radioAL80.Checked Then
            frmMain.TUBI__DUE__RE = 18
        ElseIf radioInox50.Checked Then
            frmMain.TUBI__DUE__RE = 19
        ElseIf radioCU70.Checked Then
            frmMain.TUBI__DUE__RE = 20
        ElseIf radioCU41.Checked Then
            frmMain.TUBI__DUE__RE = 22
        ElseIf radioCU23.Checked Then
            frmMain.TUBI__DUE__RE = 23
        ElseIf radioCR21.Checked Then
            frmMain.TUBI__DUE__RE = 24
        ElseIf radioCR23.Checked Then
            frmMain.TUBI__DUE__RE = 25
        ElseIf radioCU40.Checked Then
            frmMain.TUBI__DUE__RE = 26
        ElseIf radioCU27.Checked Then
            frmMain.TUBI__DUE__RE = 27
        End If
        ' The stored code is not checked against the geometry. The enabled states set in Load are
        ' the only limit on what can be chosen.
        Me.Close()
    End Sub

End Class
