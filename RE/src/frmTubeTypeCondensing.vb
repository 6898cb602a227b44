''' <summary>
''' Lets the user pick a condenser tube type, stored as a numeric code in
''' frmMain.TUBI__Condenser__RE. Which choices are offered depends on
''' frmMain.GEOMETRIA__Condenser__RE and on flags in GlobalVars.regCtl. On Load the form fixes its
''' size and disables a baseline set of radio buttons. It then runs two separate If chains over the
''' geometry code, which enable the buttons that geometry allows and check the one matching the
''' stored tube code. Button1 turns the checked button back into a code, writes it to frmMain and
''' closes the form. The code-to-button table in Load and the button-to-code table in Button1_Click
''' are separate, so a new tube type needs an entry in both.
''' </summary>
Public Class frmTubeTypeCondensing

    ''' <summary>
    ''' Set on the first Load so that DpiLabel(Me) runs only once for each form instance; the enable
    ''' and check logic still runs again on every Load.
    ''' </summary>
    Dim loadedFormDpi As Boolean = False


    ''' <summary>
    ''' Rebuilds the Enabled and Checked state of the tube buttons from the current geometry and
    ''' tube codes. A button that the matching branch does not mention keeps the value the baseline
    ''' lines gave it.
    ''' </summary>
    Private Sub Form34_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' When ZenreVanAllTubesTypes is True the form is fixed at its designer MaximumSize,
        ' otherwise at its MinimumSize. Making both bounds equal stops the user resizing it either
        ' way.
        If GlobalVars.regCtl.ZenreVanAllTubesTypes = True Then
            Me.MinimumSize = Me.MaximumSize
            Me.Size = Me.MinimumSize
        Else
            Me.MaximumSize = Me.MinimumSize
            Me.Size = Me.MinimumSize
        End If

        ' Baseline: these buttons start disabled and only the geometry branches below enable them
        ' again. A geometry code that matches no branch leaves them disabled.
        radioCU27.Enabled = False
        radioCU41.Enabled = False
        ' radioAL60 and radioAL80 need both flags True. Most branches overwrite this, so it
        ' survives only where a branch leaves the button alone: radioAL60 for geometry 2 or 9, and
        ' radioAL80 for geometry 3, 11 and 12.
        radioAL60.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes And GlobalVars.regCtl.ZenreVanTechOffice
        radioAL80.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes And GlobalVars.regCtl.ZenreVanTechOffice
        radioInox50.Enabled = False
        radioCU23.Enabled = False
        radioCR21.Enabled = False
        radioCR23.Enabled = False
        radioCR35.Enabled = False

        ' RadioButton1 is checked first as a default, so the form opens with a selection even when
        ' the stored code is none of 1, 5 or 22.
        If frmMain.GEOMETRIA__Condenser__RE = 1 Then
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
            RadioButton1.Checked = True

            If frmMain.TUBI__Condenser__RE = 1 Then
                RadioButton1.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 5 Then
                radioCR33.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 22 Then
                radioCU41.Checked = True
            End If

        ElseIf frmMain.GEOMETRIA__Condenser__RE = 2 Or frmMain.GEOMETRIA__Condenser__RE = 9 Then


            ' ZenreVanPers is lower-cased before the test, so any casing of the "aircoil" prefix
            ' offers RadioButton1 instead of RadioButton2. This branch never enables both.
            If GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("aircoil") Then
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

            ' Codes 23 and 4 both select radioCU50_1. Button1 maps radioCU50_1 to 4, so opening
            ' the form with code 23 and pressing Button1 stores 4.
            If frmMain.TUBI__Condenser__RE = 1 Then
                RadioButton1.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 2 Then
                RadioButton2.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 3 Then
                RadioButton3.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 23 Then
                radioCU50_1.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 4 Then
                radioCU50_1.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 5 Then
                radioCR33.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 15 Then
                ' Setting Checked from code ignores Enabled, so a stored code can select a button
                ' that stays disabled. Here radioCR35 is checked before its Enabled is set from
                ' ZenreVanAllTubesTypes below, and Button1 will still write 15 back.
                radioCR35.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 17 Then
                radioAL60.Checked = True
            End If

            radioAL80.Enabled = False
            radioCR35.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes

        ElseIf frmMain.GEOMETRIA__Condenser__RE = 3 Then

            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = True
            radioCU50_1.Enabled = True
            radioCR31.Enabled = False
            radioCR33.Enabled = False
            radioCR40.Enabled = True
            RadioButton6.Enabled = True
            radioAL60.Enabled = False

            ' This branch has no default check, so a stored code other than 3, 4, 6, 8 or 18
            ' leaves this code path with no button checked.
            If frmMain.TUBI__Condenser__RE = 3 Then
                RadioButton3.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 4 Then
                radioCU50_1.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 6 Then
                RadioButton6.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 8 Then
                radioCR40.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 18 Then
                radioAL80.Checked = True
            End If

        ElseIf frmMain.GEOMETRIA__Condenser__RE = 16 Or frmMain.GEOMETRIA__Condenser__RE = 17 Or frmMain.GEOMETRIA__Condenser__RE = 18 Or frmMain.GEOMETRIA__Condenser__RE = 19 Or frmMain.GEOMETRIA__Condenser__RE = 20 Or frmMain.GEOMETRIA__Condenser__RE = 21 Then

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
            ' radioInox50 is enabled in this geometry group only, and only when
            ' ZenreVanAllTubesTypes is True. No tube code in this group checks it.
            radioInox50.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes

            If frmMain.TUBI__Condenser__RE = 3 Then
                RadioButton3.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 4 Then
                radioCU50_1.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 6 Then
                RadioButton6.Checked = True
            End If
        End If

        ' Second baseline, applied for every geometry. The If chain that follows is separate from
        ' the first one, so geometries 11, 12, 23 to 30 and 4 match nothing in the first chain and
        ' are handled only here.
        RadioButton11.Enabled = False
        RadioButton12.Enabled = False
        RadioButton13.Enabled = False
        radioCR32.Enabled = False
        RadioButton16.Enabled = False
        radioCU25.Enabled = False
        radioCU70.Enabled = False

        If frmMain.GEOMETRIA__Condenser__RE = 11 Then

            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            radioCU50_1.Enabled = False
            radioCR31.Enabled = False
            radioCR33.Enabled = False
            radioCR40.Enabled = False
            RadioButton6.Enabled = False
            radioAL60.Enabled = False

            ' The selection is made before the buttons are re-enabled, so the stored code is still
            ' shown when ZenreVanAllTubesTypes is False and the buttons stay disabled.
            If frmMain.TUBI__Condenser__RE = 11 Then
                RadioButton11.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 12 Then
                RadioButton12.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 13 Then
                RadioButton13.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 14 Then
                radioCR32.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 15 Then
                radioCR35.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 16 Then
                RadioButton16.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 18 Then
                radioAL80.Checked = True
            End If

            RadioButton11.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            RadioButton12.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            RadioButton13.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            radioCR32.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            radioCR35.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            RadioButton16.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes

        ElseIf frmMain.GEOMETRIA__Condenser__RE = 12 Then

            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            radioCU50_1.Enabled = False
            radioCR31.Enabled = False
            radioCR33.Enabled = False
            radioCR40.Enabled = False
            RadioButton6.Enabled = False
            radioAL60.Enabled = False

            If frmMain.TUBI__Condenser__RE = 11 Then
                RadioButton11.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 12 Then
                RadioButton12.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 13 Then
                RadioButton13.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 14 Then
                radioCR32.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 15 Then
                radioCR35.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 16 Then
                RadioButton16.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 18 Then
                radioAL80.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 19 Then
                radioInox50.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 20 Then
                radioCU70.Checked = True
            End If

            ' The same gating as geometry 11, with radioCU70 added. Code 19 can check radioInox50,
            ' but it stays disabled from the first baseline.
            radioCU70.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            RadioButton11.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            RadioButton12.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            RadioButton13.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            radioCR32.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            radioCR35.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            RadioButton16.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes


        ElseIf frmMain.GEOMETRIA__Condenser__RE = 23 Or frmMain.GEOMETRIA__Condenser__RE = 24 Or frmMain.GEOMETRIA__Condenser__RE = 25 Or frmMain.GEOMETRIA__Condenser__RE = 26 Or frmMain.GEOMETRIA__Condenser__RE = 27 Or frmMain.GEOMETRIA__Condenser__RE = 28 Or frmMain.GEOMETRIA__Condenser__RE = 29 Or frmMain.GEOMETRIA__Condenser__RE = 30 Then

            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            radioCU50_1.Enabled = False
            radioCR31.Enabled = False
            radioCR33.Enabled = False
            RadioButton6.Enabled = False
            radioCR40.Enabled = False
            radioAL60.Enabled = False

            ' Codes 7, 23, 24, 25, 4 and 14 map to the buttons enabled just below. Any other
            ' stored code leaves nothing checked here.
            If frmMain.TUBI__Condenser__RE = 7 Then
                radioCU25.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 23 Then
                radioCU23.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 24 Then
                radioCR21.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 25 Then
                radioCR23.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 4 Then
                radioCU50_1.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 7 Then
                radioCU25.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 14 Then
                radioCR32.Checked = True
            End If

            ' radioCU25 is set again to True a few lines down, so it ends enabled whatever
            ' ZenreVanAllTubesTypes holds.
            radioCU25.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            radioAL80.Enabled = False
            radioCU23.Enabled = True
            radioCR21.Enabled = True
            radioCR23.Enabled = True
            radioCU25.Enabled = True
            radioCU50_1.Enabled = True
            radioCR32.Enabled = True

        ElseIf frmMain.GEOMETRIA__Condenser__RE = 4 Then

            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            radioCU50_1.Enabled = False
            ' Geometry 4 gates radioCR31, and radioCU25 below, on ZenreVanTechOffice instead of
            ' ZenreVanAllTubesTypes. radioCU40 has its Enabled set only in this branch, so
            ' elsewhere it keeps its designer state.
            radioCR31.Enabled = GlobalVars.regCtl.ZenreVanTechOffice
            radioCU27.Enabled = True
            radioCR33.Enabled = True
            radioCU40.Enabled = True
            RadioButton6.Enabled = False
            radioCR40.Enabled = False
            radioAL60.Enabled = False

            If frmMain.TUBI__Condenser__RE = 7 Then
                radioCU25.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 21 Then
                radioCR31.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 26 Then
                radioCU40.Checked = True
            ElseIf frmMain.TUBI__Condenser__RE = 27 Then
                radioCU27.Checked = True
            End If

            radioCU25.Enabled = GlobalVars.regCtl.ZenreVanTechOffice
            radioAL80.Enabled = False

        End If


        ' The loadedFormDpi flag set here stops DpiLabel(Me) from running again on later Loads;
        ' the radio state above is set before it runs.
        If loadedFormDpi = True Then
            Exit Sub
        End If
        loadedFormDpi = True
        DpiLabel(Me)

    End Sub


    ''' <summary>
    ''' Tests the buttons in a fixed order and writes the code of the first one checked. The codes
    ''' do not follow button order: for example, radioCR31 gives 21 and radioCR33 gives 5. If no
    ''' button is checked, TUBI__Condenser__RE keeps its previous value.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If RadioButton1.Checked Then
            frmMain.TUBI__Condenser__RE = 1
        ElseIf RadioButton2.Checked Then
            frmMain.TUBI__Condenser__RE = 2
        ElseIf RadioButton3.Checked Then
            frmMain.TUBI__Condenser__RE = 3
        ElseIf radioCU50_1.Checked Then
            ' radioCU50_1 always writes 4, even when Load checked it because of code 23.
            frmMain.TUBI__Condenser__RE = 4
        ElseIf radioCR31.Checked Then
            frmMain.TUBI__Condenser__RE = 21
        ElseIf radioCR33.Checked Then
            frmMain.TUBI__Condenser__RE = 5
        ElseIf RadioButton6.Checked Then
            frmMain.TUBI__Condenser__RE = 6
        ElseIf radioCU25.Checked Then
            ' radioCU25 writes 7, the same code that both geometry 4 and geometries 23 to 30 read
            ' back into radioCU25.
            frmMain.TUBI__Condenser__RE = 7
        ElseIf radioCR40.Checked Then
            frmMain.TUBI__Condenser__RE = 8
        ElseIf RadioButton11.Checked Then
            frmMain.TUBI__Condenser__RE = 11
        ElseIf RadioButton12.Checked Then
            frmMain.TUBI__Condenser__RE = 12
        ElseIf RadioButton13.Checked Then
            frmMain.TUBI__Condenser__RE = 13
        ElseIf radioCR32.Checked Then
            frmMain.TUBI__Condenser__RE = 14
        ElseIf radioCR35.Checked Then
            frmMain.TUBI__Condenser__RE = 15
        ElseIf RadioButton16.Checked Then
            frmMain.TUBI__Condenser__RE = 16
        ElseIf radioAL60.Checked Then
            frmMain.TUBI__Condenser__RE = 17
        ElseIf radioAL80.Checked Then
            frmMain.TUBI__Condenser__RE = 18
        ElseIf radioInox50.Checked Then
            frmMain.TUBI__Condenser__RE = 19
        ElseIf radioCU70.Checked Then
            frmMain.TUBI__Condenser__RE = 20
        ElseIf radioCU41.Checked Then
            frmMain.TUBI__Condenser__RE = 22
        ElseIf radioCU23.Checked Then
            frmMain.TUBI__Condenser__RE = 23
        ElseIf radioCR21.Checked Then
            frmMain.TUBI__Condenser__RE = 24
        ElseIf radioCR23.Checked Then
            frmMain.TUBI__Condenser__RE = 25
        ElseIf radioCU40.Checked Then
            frmMain.TUBI__Condenser__RE = 26
        ElseIf radioCU27.Checked Then
            frmMain.TUBI__Condenser__RE = 27
        End If


        ' The form closes whether or not a code was written. A button checked while disabled still
        ' has its code written above.
        Me.Close()
    End Sub
End Class
