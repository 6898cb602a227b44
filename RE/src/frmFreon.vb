''' <summary>
''' A dialog that lets the user choose a refrigerant and hands back its integer code. The caller
''' runs LoadFluid first, which fills the combo box with the long display strings and preselects the
''' entry for the passed code. Some entries appear only when switches on GlobalVars.regCtl allow
''' them. Pressing OK maps the selected string back to its code in _fluid, sets ok and closes. Plain
''' Escape closes with ok left False, so the caller should read ok after the dialog returns to tell
''' a confirmed choice from a cancel.
''' </summary>
Public Class frmFreon
    ''' <summary>
    ''' Fluid code read by the caller. It is 0 until LoadFluid copies in the incoming code, and OK
    ''' overwrites it only when the selection matches a known string.
    ''' </summary>
    Public _fluid As Integer = 0
    ''' <summary>
    ''' Becomes True only in btnOK_Click. Nothing here sets it back to False, so a reused instance
    ''' keeps True from an earlier OK.
    ''' </summary>
    Public ok As Boolean = False

    'List of Freons
    Public Const R22_LongString As String = "R22 (CHClF2 - Group 2)"
    ''' <summary>
    ''' Each long string is both the text shown in the combo box and the key btnOK_Click compares
    ''' against. Editing one changes what is displayed and what is matched, with no other change
    ''' needed.
    ''' </summary>
    Public Const R32_LongString As String = "R32 (CH2F2 - Group 1)"
    Public Const R123_LongString As String = "R123 (C2HCl2F3 - Group 1)"
    Public Const R134a_LongString As String = "R134a (C2H2F4 - Group 2)"
    Public Const R152a_LongString As String = "R152a (C2H4F2 - Group 1)"
    Public Const R245fa_LongString As String = "R245fa (C3H3F5 - Group 2)"
    Public Const R290_LongString As String = "R290 (C3H8 - Group 1)"
    Public Const R404A_LongString As String = "R404A (Mix - Group 2)"
    Public Const R407C_LongString As String = "R407C (Mix - Group 2)"
    Public Const R407F_LongString As String = "R407F (Mix - Group 2)"
    Public Const R410A_LongString As String = "R410A (Mix - Group 2)"
    Public Const R417A_LongString As String = "R417A (Mix - Group 2)"
    Public Const R448A_LongString As String = "R448A (Mix - Group 2)"
    Public Const R449A_LongString As String = "R449A (Mix - Group 2)"
    Public Const R452A_LongString As String = "R452A (Mix - Group 2)"
    Public Const R455A_LongString As String = "R455A (Mix - Group 1)"
    Public Const R507A_LongString As String = "R507A (Mix - Group 2)"
    Public Const R513A_LongString As String = "R513A (Mix - Group 2)"
    Public Const R744_LongString As String = "R744 (CO2 - Group 2)"
    Public Const R717_LongString As String = "R717 (NH3 - Group 1)"
    Public Const R718_LongString As String = "R718 (H2O - Group 2)"
    Public Const R1233zdE_LongString As String = "R1233zd(E) (C3H2ClF3 - Group 2)"
    Public Const R1234yf_LongString As String = "R1234yf (C3H2F4 - Group 1)"
    Public Const R1234zeE_LongString As String = "R1234ze(E) (C3H2F4 - Group 1)"

    ''' <summary>
    ''' These short forms pair each fluid name with its group number, for example "R22 / G2" for the
    ''' R22 entry above.
    ''' </summary>
    Public Const R22_ShortString As String = "R22 / G2"
    Public Const R32_ShortString As String = "R32 / G1"
    Public Const R123_ShortString As String = "R123 / G1"
    Public Const R134a_ShortString As String = "R134a / G2"
    Public Const R152a_ShortString As String = "R152a / G1"
    Public Const R245fa_ShortString As String = "R245fa / G2"
    Public Const R290_ShortString As String = "R290 / G1"
    Public Const R404A_ShortString As String = "R404A / G2"
    Public Const R407C_ShortString As String = "R407C / G2"
    Public Const R407F_ShortString As String = "R407F / G2"
    Public Const R410A_ShortString As String = "R410A / G2"
    Public Const R417A_ShortString As String = "R417A / G2"
    Public Const R448A_ShortString As String = "R448A / G2"
    Public Const R449A_ShortString As String = "R449A / G2"
    Public Const R452A_ShortString As String = "R452A / G2"
    Public Const R455A_ShortString As String = "R455A / G1"
    Public Const R507A_ShortString As String = "R507A / G2"
    Public Const R513A_ShortString As String = "R513A / G2"
    Public Const R744_ShortString As String = "R744 / G2"
    Public Const R717_ShortString As String = "R717 / G1"
    Public Const R718_ShortString As String = "R718 / G2"
    Public Const R1233zdE_ShortString As String = "R1233zd(E) / G2"
    Public Const R1234yf_ShortString As String = "R1234yf / G1"
    Public Const R1234zeE_ShortString As String = "R1234ze(E) / G1"

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Each If runs on its own, but the selected item can equal at most one constant, so at
        ' most one assignment takes effect. For example, choosing "R134a (C2H2F4 - Group 2)" gives
        ' _fluid = 6. With no selection, none match and _fluid keeps the code LoadFluid stored.
        If cmbFluid.SelectedItem = R22_LongString Then _fluid = 4
        If cmbFluid.SelectedItem = R32_LongString Then _fluid = 20
        If cmbFluid.SelectedItem = R123_LongString Then _fluid = 5
        If cmbFluid.SelectedItem = R134a_LongString Then _fluid = 6
        If cmbFluid.SelectedItem = R152a_LongString Then _fluid = 7
        If cmbFluid.SelectedItem = R245fa_LongString Then _fluid = 23
        If cmbFluid.SelectedItem = R290_LongString Then _fluid = 12
        If cmbFluid.SelectedItem = R404A_LongString Then _fluid = 8
        If cmbFluid.SelectedItem = R407C_LongString Then _fluid = 9
        If cmbFluid.SelectedItem = R407F_LongString Then _fluid = 18
        If cmbFluid.SelectedItem = R410A_LongString Then _fluid = 10
        If cmbFluid.SelectedItem = R417A_LongString Then _fluid = 26
        If cmbFluid.SelectedItem = R448A_LongString Then _fluid = 16
        If cmbFluid.SelectedItem = R449A_LongString Then _fluid = 17
        If cmbFluid.SelectedItem = R452A_LongString Then _fluid = 22
        If cmbFluid.SelectedItem = R455A_LongString Then _fluid = 21
        If cmbFluid.SelectedItem = R507A_LongString Then _fluid = 11
        If cmbFluid.SelectedItem = R513A_LongString Then _fluid = 24
        If cmbFluid.SelectedItem = R744_LongString Then _fluid = 3
        If cmbFluid.SelectedItem = R717_LongString Then _fluid = 2
        If cmbFluid.SelectedItem = R718_LongString Then _fluid = 1
        If cmbFluid.SelectedItem = R1233zdE_LongString Then _fluid = 19
        If cmbFluid.SelectedItem = R1234yf_LongString Then _fluid = 15
        If cmbFluid.SelectedItem = R1234zeE_LongString Then _fluid = 25

        ' Set before Close so the flag is already True when the caller's wait on the dialog ends.
        ok = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Call before showing the dialog. The fluid argument is the code to preselect and also becomes
    ''' the default result. fluidLabelTranslation is shown as the label text as given.
    ''' </summary>
    Public Sub LoadFluid(ByVal fluid As Integer, ByVal fluidLabelTranslation As String)
        _fluid = fluid
        lblFluid.Text = fluidLabelTranslation

        ' Clearing first means a repeated call rebuilds the list instead of appending duplicates.
        ' It also leaves SelectedIndex at -1 until a matching code is found.
        cmbFluid.Items.Clear()
        cmbFluid.Items.Add(R22_LongString)
        ' After each Add the new item is last, so Count - 1 is its index. Each code is therefore
        ' checked right after its own item is added. With experimental fluids off, R404A lands at
        ' index 5: R22, R32, R123, R134a and R152a come before it. With them on, R245fa and R290
        ' push it to index 7.
        If fluid = 4 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        cmbFluid.Items.Add(R32_LongString)
        If fluid = 20 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        cmbFluid.Items.Add(R123_LongString)
        If fluid = 5 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        cmbFluid.Items.Add(R134a_LongString)
        If fluid = 6 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        cmbFluid.Items.Add(R152a_LongString)
        If fluid = 7 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1

        ' Fluids behind this switch are left out entirely when it is off. If the incoming code
        ' names one of them, nothing gets selected. OK then falls through every comparison and
        ' returns the incoming code unchanged.
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R245fa_LongString)
            If fluid = 23 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If

        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R290_LongString)
            If fluid = 12 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If

        cmbFluid.Items.Add(R404A_LongString)
        If fluid = 8 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        cmbFluid.Items.Add(R407C_LongString)
        If fluid = 9 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R407F_LongString)
            If fluid = 18 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
        cmbFluid.Items.Add(R410A_LongString)
        If fluid = 10 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R417A_LongString)
            If fluid = 26 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R448A_LongString)
            If fluid = 16 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R449A_LongString)
            If fluid = 17 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R452A_LongString)
            If fluid = 22 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R455A_LongString)
            If fluid = 21 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
        cmbFluid.Items.Add(R507A_LongString)
        If fluid = 11 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R513A_LongString)
            If fluid = 24 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
        ' R744 has its own switch, separate from the experimental one, so it can be shown or
        ' hidden independently.
        If GlobalVars.regCtl.REcalcEnableCO2 = True Then
            cmbFluid.Items.Add(R744_LongString)
            If fluid = 3 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
        ' R717 likewise depends only on REcalcEnableNH3.
        If GlobalVars.regCtl.REcalcEnableNH3 = True Then
            cmbFluid.Items.Add(R717_LongString)
            If fluid = 2 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
        ' R718 is added unconditionally, like R22, R32, R123, R134a, R152a, R404A, R407C, R410A
        ' and R507A.
        cmbFluid.Items.Add(R718_LongString)
        If fluid = 1 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R1233zdE_LongString)
            If fluid = 19 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R1234yf_LongString)
            If fluid = 15 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
        If GlobalVars.regCtl.REcalcEnableExperimentalFluids = True Then
            cmbFluid.Items.Add(R1234zeE_LongString)
            If fluid = 25 Then cmbFluid.SelectedIndex = cmbFluid.Items.Count - 1
        End If
    End Sub

    ''' <summary>
    ''' Handles Escape at the form level so it works whichever control has focus. It applies only
    ''' with no modifier keys held, and closes without touching ok or _fluid. Returning True marks
    ''' the key as handled. Every other key, including Escape with a modifier, goes to the base
    ''' handler.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If Control.ModifierKeys = Keys.None And keyData = Keys.Escape Then
            Me.Close()
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
