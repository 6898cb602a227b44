''' <summary>
''' Holds the air-side inputs and result labels of a form. Prepare sets the outlet temperature field
''' by the current calculation type on every call, and picks the first flow-rate unit only once.
''' Clean empties inputs and results. Flow rate and velocity drive PrepareControl for each other,
''' and outlet temperature drives the capacity field of capacityDataInstance, which must be assigned
''' before that text changes.
''' </summary>
Public Class AirData
    Private loaded As Boolean = False
    Private lastXOptionChecked As Boolean = False
    Public capacityDataInstance As CapacityData = Nothing

    Public Sub Clean()
        txtFlowRate.Text = ""
        Try
            ' Items(0) throws if the list is empty; the empty Catch then leaves the selection as
            ' it was.
            cmbFlowRateUnit.SelectedItem = cmbFlowRateUnit.Items(0)
        Catch
        End Try
        txtVelocity.Text = ""
        txtTin.Text = ""
        txtHumidityIn.Text = ""
        txtTOut.Text = ""
        lblResultCondensedWater.Text = ""
        lblResultFlowRate.Text = ""
        lblResultHumidityIn.Text = ""
        lblResultHumidityOut.Text = ""
        lblResultPressureDrop.Text = ""
        lblResultSHF.Text = ""
        lblResultTin.Text = ""
        lblResultTOut.Text = ""
        lblResultVelocity.Text = ""
    End Sub

    Public Sub Prepare()
        ' This runs before the loaded guard, so it follows a calculation type change on every
        ' call.
        PrepareControl(txtTOut, (ActualCalcType = CALC_TYPE.PROJECT))

        If loaded Then Return
        loaded = True

        cmbFlowRateUnit.Text = CStr(cmbFlowRateUnit.Items(0))
    End Sub

    Private Sub txt_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtFlowRate.Enter, txtHumidityIn.Enter, txtTin.Enter, txtTOut.Enter, txtVelocity.Enter
        Try
            Dim t As TextBox = DirectCast(sender, TextBox)
            t.SelectAll()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtFlowRate_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtFlowRate.TextChanged
        PrepareControl(txtVelocity, (txtFlowRate.Text = ""))
    End Sub
    Private Sub txtVelocity_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtVelocity.TextChanged
        PrepareControl(txtFlowRate, (txtVelocity.Text = ""))
    End Sub
    Private Sub txtTin_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtTin.TextChanged

    End Sub
    Private Sub txtHumidityIn_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtHumidityIn.TextChanged
    End Sub
    Private loadedFormDpi As Boolean = False
    Private Sub AirData_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' The flag keeps DpiLabel from running again if Load fires more than once.
        If loadedFormDpi Then Return
        loadedFormDpi = True
        DpiLabel(Me)
    End Sub

    Private Sub txtTOut_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTOut.TextChanged
        ' capacityDataInstance starts as Nothing, so this throws until it is assigned.
        PrepareControl(capacityDataInstance.txtCapacity, (txtTOut.Text = ""))
    End Sub
End Class
