''' <summary>
''' Holds the capacity, pressure-drop, safety, fouling, altitude and air-basis inputs for a coil
''' calculation, plus labels for the results. Prepare must run after airDataInstance is set.
''' Capacity and the outlet temperature on that AirData instance are linked, so each field's state
''' depends on whether the other is empty. Clean resets the inputs to per-coil-type defaults.
''' </summary>
Public Class CapacityData

    Private loaded As Boolean = False
    Private lastXOptionChecked As Boolean = False

    Public airDataInstance As AirData = Nothing

    Public Sub Clean()
        txtCapacity.Text = ""
        ' The max pressure drop default depends on ActualCoilType. Any other coil type leaves the
        ' field's current text unchanged.
        If ActualCoilType = COIL_TYPE.HEATING Then
            txtMaxPressureDrop.Text = HEATER_MAX_PRESSURE_DROP
        ElseIf ActualCoilType = COIL_TYPE.COOLING Then
            txtMaxPressureDrop.Text = COOLER_MAX_PRESSURE_DROP
        ElseIf ActualCoilType = COIL_TYPE.EVAPORATING Then
            txtMaxPressureDrop.Text = EVAPORATOR_MAX_PRESSURE_DROP
        ElseIf ActualCoilType = COIL_TYPE.CONDENSING Then
            txtMaxPressureDrop.Text = CONDENSER_MAX_PRESSURE_DROP
        End If
        txtSafetyFactor.Text = 0
        txtFoulingFactor.Text = 0
        txtAMSL.Text = 0
        ' Picks the last entry in the list. Once Prepare has filled it, this is "1.2", not the
        ' "1.2" default index used in Prepare.
        cmbAir.SelectedItem = cmbAir.Items(cmbAir.Items.Count - 1)
        lblResultAirPressureDrop.Text = ""
        lblResultCapacity.Text = ""
        lblResultCoilCode.Text = ""
        lblResultMaxCapacity.Text = ""
        lblResultSafetyFactor.Text = ""
    End Sub

    Public Sub Prepare()

        ' Capacity entry is tied to a project calculation with no outlet temperature entered. This
        ' runs on every call and needs airDataInstance to be non-Nothing.
        GUIFunctions.PrepareControl(txtCapacity, ActualCalcType = CALC_TYPE.PROJECT AndAlso airDataInstance.txtTOut.Text = "")

        ' The loaded flag keeps the combo from being refilled, which would otherwise reset the
        ' user's air selection.
        If (loaded) Then
            Return
        Else
            loaded = True

            cmbAir.Items.Clear()
            cmbAir.Items.Add("Inlet")
            cmbAir.Items.Add("Standard")
            cmbAir.Items.Add("1.2")
            cmbAir.SelectedItem = cmbAir.Items(2)

        End If
    End Sub

    Private Sub txt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCapacity.Enter
        Try
            Dim txt As TextBox = DirectCast(sender, TextBox)
            txt.SelectAll()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub picNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmAllInstance.ShowMainPage()
    End Sub

    Private loadedFormDpi As Boolean = False
    Private Sub CapacityData_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The flag ensures DPI scaling is applied only once, even if Load fires again.
        If loadedFormDpi Then
            Return
        Else
            loadedFormDpi = True
            DpiLabel(Me)
        End If
    End Sub


    Private Sub txtCapacity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCapacity.TextChanged
        With airDataInstance
            ' Mirrors Prepare: once a capacity is typed, the outlet temperature field is prepared
            ' as unavailable, and an empty capacity reopens it.
            GUIFunctions.PrepareControl(.txtTOut, txtCapacity.Text = "")
        End With
    End Sub

    Private Sub copyText(str As String)
        Try
            ' Both Nothing and "" take the else branch, which clears the clipboard. Any clipboard
            ' exception is ignored.
            If Not str Is Nothing And Not str = "" Then
                Clipboard.Clear()
                Clipboard.SetText(str)
            Else
                Clipboard.Clear()
                Clipboard.SetText("")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub picCopyCoilCode_Click(sender As Object, e As EventArgs) Handles picCopyCoilCode.Click
        copyText(lblResultCoilCode.Text)
    End Sub


End Class
