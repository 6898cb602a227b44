''' <summary>
''' Lets the user choose an evaporator tube type from radio buttons and stores the choice as a
''' numeric code in frmMain.TUBI__Evaporator__RE. On load, frmMain.GEOMETRIA__Evaporator__RE decides
''' which buttons are enabled. The button matching the current tube code is then checked, and the
''' GlobalVars.regCtl flags ZenreVanAllTubesTypes and ZenreVanTechOffice widen or narrow the enabled
''' set. Button1 turns the checked button back into its code and closes the form. The code-to-button
''' pairs in the load handler and in Button1_Click must stay in step, because a code read on load is
''' only written back if the same button maps to it on the way out.
''' </summary>
Public Class frmTubeTypeEvaporating

    ''' <summary>
    ''' Set on the first Load so that DpiLabel runs only once for this form instance.
    ''' </summary>
    Dim loadedFormDpi As Boolean = False

    Private Sub Form24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both branches make MinimumSize equal to MaximumSize, which fixes the form size: with
        ' ZenreVanAllTubesTypes on it takes the designer's maximum size, otherwise the minimum
        ' size.
        If GlobalVars.regCtl.ZenreVanAllTubesTypes = True Then
            Me.MinimumSize = Me.MaximumSize
            Me.Size = Me.MinimumSize
        Else
            Me.MaximumSize = Me.MinimumSize
            Me.Size = Me.MinimumSize
        End If
        ' Start from a restrictive state: these buttons are switched off here and only re-enabled
        ' by the geometry branches below that need them, such as radioCU41 for geometry 1,
        ' radioCR35 for geometries 2 and 9 and radioInox50 for 16 to 21.
        Me.radioCU27.Enabled = False
        Me.radioCU41.Enabled = False
        Me.radioCU40.Enabled = False

        ' radioAL60 and radioAL80 need both flags, but most geometry branches later force one or
        ' both off. This value survives only where no branch overrides it, e.g. radioAL80 for
        ' geometries 3, 11 and 12 and radioAL60 for geometries 2 and 9.
        Me.radioAL60.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes And GlobalVars.regCtl.ZenreVanTechOffice
        Me.radioAL80.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes And GlobalVars.regCtl.ZenreVanTechOffice
        Me.radioInox50.Enabled = False
        Me.radioCU23.Enabled = False
        Me.radioCR21.Enabled = False
        Me.radioCR23.Enabled = False
        Me.radioCR35.Enabled = False

        ' First of two independent geometry chains; this one handles 1, 2, 9, 3 and 16 to 21, and
        ' any other geometry value leaves these buttons as they were.
        If frmMain.GEOMETRIA__Evaporator__RE = 1 Then
            Me.RadioButton1.Enabled = True
            Me.RadioButton2.Enabled = False
            Me.RadioButton3.Enabled = False
            Me.radioCU50_1.Enabled = False
            Me.radioCR31.Enabled = False
            Me.radioCR33.Enabled = True
            Me.radioCR40.Enabled = False
            Me.radioCU41.Enabled = True
            Me.RadioButton6.Enabled = False
            radioAL60.Enabled = False
            radioAL80.Enabled = False

            ' RadioButton1 is checked as a default so geometry 1 always opens with a selection; a
            ' stored code of 5 or 22 then checks radioCR33 or radioCU41 instead.
            Me.RadioButton1.Checked = True
            If frmMain.TUBI__Evaporator__RE = 1 Then Me.RadioButton1.Checked = True
            If frmMain.TUBI__Evaporator__RE = 5 Then Me.radioCR33.Checked = True
            If frmMain.TUBI__Evaporator__RE = 22 Then Me.radioCU41.Checked = True

        ElseIf frmMain.GEOMETRIA__Evaporator__RE = 2 Or frmMain.GEOMETRIA__Evaporator__RE = 9 Then
            ' Which of RadioButton1 and RadioButton2 is offered depends on whether the lower-cased
            ' ZenreVanPers text starts with a fixed prefix; exactly one of the two ends up
            ' enabled.
            If GlobalVars.regCtl.ZenreVanPers.ToString.ToLower.StartsWith("daldenia") Then
                Me.RadioButton1.Enabled = True
                Me.RadioButton2.Enabled = False
            Else
                Me.RadioButton1.Enabled = False
                Me.RadioButton2.Enabled = True
            End If
            Me.RadioButton3.Enabled = True
            Me.radioCU50_1.Enabled = True
            Me.radioCR31.Enabled = False
            Me.radioCR33.Enabled = True
            Me.radioCR40.Enabled = True
            Me.RadioButton6.Enabled = False
            ' A button is checked whenever the stored code matches, even if it stays disabled:
            ' code 15 checks radioCR35, which is enabled only when ZenreVanAllTubesTypes is set.
            ' Button1_Click still reads a checked disabled button, so the stored code is kept. A
            ' code with no match leaves nothing checked by this branch.
            If frmMain.TUBI__Evaporator__RE = 1 Then Me.RadioButton1.Checked = True
            If frmMain.TUBI__Evaporator__RE = 2 Then Me.RadioButton2.Checked = True
            If frmMain.TUBI__Evaporator__RE = 3 Then Me.RadioButton3.Checked = True
            If frmMain.TUBI__Evaporator__RE = 4 Then Me.radioCU50_1.Checked = True
            If frmMain.TUBI__Evaporator__RE = 5 Then Me.radioCR33.Checked = True
            If frmMain.TUBI__Evaporator__RE = 15 Then Me.radioCR35.Checked = True
            If frmMain.TUBI__Evaporator__RE = 17 Then Me.radioAL60.Checked = True

            Me.radioAL80.Enabled = False
            Me.radioCR35.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes

        ElseIf frmMain.GEOMETRIA__Evaporator__RE = 3 Then
            Me.RadioButton1.Enabled = False
            Me.RadioButton2.Enabled = False
            Me.RadioButton3.Enabled = True
            Me.radioCU50_1.Enabled = True
            Me.radioCR31.Enabled = False
            Me.radioCR33.Enabled = False
            Me.radioCR40.Enabled = True
            Me.RadioButton6.Enabled = True
            Me.radioAL60.Enabled = False

            ' Example: geometry 3 with stored code 8 checks radioCR40, enabled just above, and
            ' pressing Button1 writes 8 back unchanged.
            If frmMain.TUBI__Evaporator__RE = 3 Then Me.RadioButton3.Checked = True
            If frmMain.TUBI__Evaporator__RE = 4 Then Me.radioCU50_1.Checked = True
            If frmMain.TUBI__Evaporator__RE = 6 Then Me.RadioButton6.Checked = True
            If frmMain.TUBI__Evaporator__RE = 8 Then Me.radioCR40.Checked = True
            If frmMain.TUBI__Evaporator__RE = 18 Then Me.radioAL80.Checked = True
        ElseIf frmMain.GEOMETRIA__Evaporator__RE = 16 Or frmMain.GEOMETRIA__Evaporator__RE = 17 Or frmMain.GEOMETRIA__Evaporator__RE = 18 Or frmMain.GEOMETRIA__Evaporator__RE = 19 Or frmMain.GEOMETRIA__Evaporator__RE = 20 Or frmMain.GEOMETRIA__Evaporator__RE = 21 Then
            Me.RadioButton1.Enabled = False
            Me.RadioButton2.Enabled = False
            Me.RadioButton3.Enabled = True
            Me.radioCU50_1.Enabled = True
            Me.radioCR31.Enabled = False
            Me.radioCR33.Enabled = False
            Me.radioCR40.Enabled = False
            Me.RadioButton6.Enabled = True
            Me.radioAL60.Enabled = False
            Me.radioAL80.Enabled = False
            ' radioInox50 is only enabled in this branch; geometry 12 can check it from code 19
            ' but never enables it.
            Me.radioInox50.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            If frmMain.TUBI__Evaporator__RE = 3 Then Me.RadioButton3.Checked = True
            If frmMain.TUBI__Evaporator__RE = 4 Then Me.radioCU50_1.Checked = True
            If frmMain.TUBI__Evaporator__RE = 6 Then Me.RadioButton6.Checked = True

        End If
        ' These buttons are switched off for every geometry before the second chain, which handles
        ' 11, 12, 23 to 30 and 4, re-enables the ones it uses.
        Me.RadioButton11.Enabled = False
        Me.RadioButton12.Enabled = False
        Me.RadioButton13.Enabled = False
        Me.radioCR32.Enabled = False
        Me.RadioButton16.Enabled = False
        Me.radioCU25.Enabled = False
        Me.radioCU70.Enabled = False

        ' Geometries 11 and 12 disable every button the first chain may have enabled and gate
        ' their own set on ZenreVanAllTubesTypes; 12 also maps codes 19 and 20.
        If frmMain.GEOMETRIA__Evaporator__RE = 11 Then
            Me.RadioButton1.Enabled = False
            Me.RadioButton2.Enabled = False
            Me.RadioButton3.Enabled = False
            Me.radioCU50_1.Enabled = False
            Me.radioCR31.Enabled = False
            Me.radioCR33.Enabled = False
            Me.radioCR40.Enabled = False
            Me.RadioButton6.Enabled = False
            Me.radioAL60.Enabled = False

            ' Code 18 checks radioAL80, which for this geometry is enabled only when both flags
            ' are set.
            If frmMain.TUBI__Evaporator__RE = 11 Then Me.RadioButton11.Checked = True
            If frmMain.TUBI__Evaporator__RE = 12 Then Me.RadioButton12.Checked = True
            If frmMain.TUBI__Evaporator__RE = 13 Then Me.RadioButton13.Checked = True
            If frmMain.TUBI__Evaporator__RE = 14 Then Me.radioCR32.Checked = True
            If frmMain.TUBI__Evaporator__RE = 15 Then Me.radioCR35.Checked = True
            If frmMain.TUBI__Evaporator__RE = 16 Then Me.RadioButton16.Checked = True
            If frmMain.TUBI__Evaporator__RE = 18 Then Me.radioAL80.Checked = True
            Me.RadioButton11.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.RadioButton12.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.RadioButton13.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.radioCR32.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.radioCR35.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.RadioButton16.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes

        ElseIf frmMain.GEOMETRIA__Evaporator__RE = 12 Then
            Me.RadioButton1.Enabled = False
            Me.RadioButton2.Enabled = False
            Me.RadioButton3.Enabled = False
            Me.radioCU50_1.Enabled = False
            Me.radioCR31.Enabled = False
            Me.radioCR33.Enabled = False
            Me.radioCR40.Enabled = False
            Me.RadioButton6.Enabled = False
            Me.radioAL60.Enabled = False

            If frmMain.TUBI__Evaporator__RE = 11 Then Me.RadioButton11.Checked = True
            If frmMain.TUBI__Evaporator__RE = 12 Then Me.RadioButton12.Checked = True
            If frmMain.TUBI__Evaporator__RE = 13 Then Me.RadioButton13.Checked = True
            If frmMain.TUBI__Evaporator__RE = 14 Then Me.radioCR32.Checked = True
            If frmMain.TUBI__Evaporator__RE = 15 Then Me.radioCR35.Checked = True
            If frmMain.TUBI__Evaporator__RE = 16 Then Me.RadioButton16.Checked = True
            If frmMain.TUBI__Evaporator__RE = 18 Then Me.radioAL80.Checked = True
            If frmMain.TUBI__Evaporator__RE = 19 Then Me.radioInox50.Checked = True
            If frmMain.TUBI__Evaporator__RE = 20 Then Me.radioCU70.Checked = True
            Me.radioCU70.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.RadioButton11.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.RadioButton12.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.RadioButton13.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.radioCR32.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.radioCR35.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.RadioButton16.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes

        ElseIf frmMain.GEOMETRIA__Evaporator__RE = 23 Or _
                frmMain.GEOMETRIA__Evaporator__RE = 24 Or _
                frmMain.GEOMETRIA__Evaporator__RE = 25 Or _
                frmMain.GEOMETRIA__Evaporator__RE = 26 Or _
                frmMain.GEOMETRIA__Evaporator__RE = 27 Or _
                frmMain.GEOMETRIA__Evaporator__RE = 28 Or _
                frmMain.GEOMETRIA__Evaporator__RE = 29 Or _
                frmMain.GEOMETRIA__Evaporator__RE = 30 Then

            Me.RadioButton1.Enabled = False
            Me.RadioButton2.Enabled = False
            Me.RadioButton3.Enabled = False
            Me.radioCU50_1.Enabled = False
            Me.radioCR31.Enabled = False
            Me.radioCR33.Enabled = False
            Me.radioCR40.Enabled = False
            Me.RadioButton6.Enabled = False
            Me.radioAL60.Enabled = False

            ' Code 4 checks radioCU50_1, a button shared with the first chain, and it is
            ' re-enabled below for these geometries.
            If frmMain.TUBI__Evaporator__RE = 7 Then Me.radioCU25.Checked = True
            If frmMain.TUBI__Evaporator__RE = 23 Then Me.radioCU23.Checked = True
            If frmMain.TUBI__Evaporator__RE = 24 Then Me.radioCR21.Checked = True
            If frmMain.TUBI__Evaporator__RE = 25 Then Me.radioCR23.Checked = True
            If frmMain.TUBI__Evaporator__RE = 4 Then Me.radioCU50_1.Checked = True
            If frmMain.TUBI__Evaporator__RE = 14 Then Me.radioCR32.Checked = True

            Me.radioCU25.Enabled = GlobalVars.regCtl.ZenreVanAllTubesTypes
            Me.radioAL80.Enabled = False
            ' For geometries 23 to 30 the buttons listed from here on end up enabled regardless of
            ' the flags.
            Me.radioCU23.Enabled = True
            Me.radioCR21.Enabled = True
            Me.radioCR23.Enabled = True
            Me.radioCU25.Enabled = True
            Me.radioCU50_1.Enabled = True
            Me.radioCR32.Enabled = True

        ElseIf frmMain.GEOMETRIA__Evaporator__RE = 4 Then
            Me.RadioButton1.Enabled = False
            Me.RadioButton2.Enabled = False
            Me.RadioButton3.Enabled = False
            Me.radioCU50_1.Enabled = False
            ' For geometry 4, radioCR31 and, further down, radioCU25 depend on ZenreVanTechOffice,
            ' while radioCU27, radioCR33 and radioCU40 are always offered. Example: stored code 26
            ' checks radioCU40, and Button1 writes 26 back.
            Me.radioCR31.Enabled = GlobalVars.regCtl.ZenreVanTechOffice
            Me.radioCU27.Enabled = True
            Me.radioCR33.Enabled = True
            Me.radioCU40.Enabled = True
            Me.radioCR40.Enabled = False
            Me.RadioButton6.Enabled = False
            Me.radioAL60.Enabled = False

            If frmMain.TUBI__Evaporator__RE = 7 Then Me.radioCU25.Checked = True
            If frmMain.TUBI__Evaporator__RE = 21 Then Me.radioCR31.Checked = True
            If frmMain.TUBI__Evaporator__RE = 26 Then Me.radioCU40.Checked = True
            If frmMain.TUBI__Evaporator__RE = 27 Then Me.radioCU27.Checked = True

            Me.radioCU25.Enabled = GlobalVars.regCtl.ZenreVanTechOffice
            Me.radioAL80.Enabled = False
        End If

        ' Only the first Load calls DpiLabel on the form; the flag keeps later Load events on the
        ' same instance from calling it again.
        If loadedFormDpi Then
        Else
            loadedFormDpi = True
            DpiLabel(Me)
        End If

    End Sub

    ''' <summary>
    ''' Translates the checked button into its numeric code in frmMain.TUBI__Evaporator__RE. The
    ''' tests run one after another, so if more than one button reads as checked the last matching
    ''' test wins, and if none is checked the stored code is left unchanged. Codes do not follow
    ''' button-name order, e.g. radioCR31 writes 21 and radioCR33 writes 5, so each pair must match
    ''' the load handler.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

        If RadioButton1.Checked = True Then frmMain.TUBI__Evaporator__RE = 1
        If RadioButton2.Checked = True Then frmMain.TUBI__Evaporator__RE = 2
        If RadioButton3.Checked = True Then frmMain.TUBI__Evaporator__RE = 3
        If radioCU50_1.Checked = True Then frmMain.TUBI__Evaporator__RE = 4
        If radioCR31.Checked = True Then frmMain.TUBI__Evaporator__RE = 21
        If radioCR33.Checked = True Then frmMain.TUBI__Evaporator__RE = 5
        If RadioButton6.Checked = True Then frmMain.TUBI__Evaporator__RE = 6
        If radioCU25.Checked = True Then frmMain.TUBI__Evaporator__RE = 7
        If radioCR40.Checked = True Then frmMain.TUBI__Evaporator__RE = 8
        If RadioButton11.Checked = True Then frmMain.TUBI__Evaporator__RE = 11
        If RadioButton12.Checked = True Then frmMain.TUBI__Evaporator__RE = 12
        If RadioButton13.Checked = True Then frmMain.TUBI__Evaporator__RE = 13
        If radioCR32.Checked = True Then frmMain.TUBI__Evaporator__RE = 14
        If radioCR35.Checked = True Then frmMain.TUBI__Evaporator__RE = 15
        If RadioButton16.Checked = True Then frmMain.TUBI__Evaporator__RE = 16
        If radioAL60.Checked = True Then frmMain.TUBI__Evaporator__RE = 17
        If radioAL80.Checked = True Then frmMain.TUBI__Evaporator__RE = 18
        If radioInox50.Checked = True Then frmMain.TUBI__Evaporator__RE = 19
        If radioCU70.Checked = True Then frmMain.TUBI__Evaporator__RE = 20
        If radioCU41.Checked = True Then frmMain.TUBI__Evaporator__RE = 22
        If radioCU23.Checked = True Then frmMain.TUBI__Evaporator__RE = 23
        If radioCR21.Checked = True Then frmMain.TUBI__Evaporator__RE = 24
        If radioCR23.Checked = True Then frmMain.TUBI__Evaporator__RE = 25
        If radioCU40.Checked = True Then frmMain.TUBI__Evaporator__RE = 26
        If radioCU27.Checked = True Then frmMain.TUBI__Evaporator__RE = 27

        ' The code is written before the form closes, so anything reading frmMain after this form
        ' closes sees the new value.
        Me.Close()
    End Sub
End Class
