''' <summary>
''' Input panel for the fluid side. Heating and cooling take water or a brine with inlet, outlet
''' temperature and flow rate; evaporating and condensing take a refrigerant with its evaporating or
''' condensing temperature, superheating and subcooling.
''' </summary>
Public Class FluidData
    Private loaded As Boolean = False
    ''' <summary>
    ''' Engine code of each refrigerant in cmbType, in item order (DllFunctions.GetFluid).
    ''' </summary>
    Public refrigerantCodes As New List(Of Integer)

    Public Sub Clean()
        ' Flow rate first: emptying the outlet temperature then unlocks an empty flow rate.
        txtFlowRate.Text = ""
        txtTOut.Text = ""
        txtTin.Text = ""
        txtTHotGas.Text = ""
        txtSubcooling.Text = ""
        Try
            ' If the lists are empty, the current selection stays.
            cmbType.SelectedIndex = 0
            cmbFlowRateUnit.SelectedItem = cmbFlowRateUnit.Items(0)
        Catch
        End Try
        lblResultTin.Text = ""
        lblResultTOut.Text = ""
        lblResultFlowRate.Text = ""
        lblResultVelocity.Text = ""
        lblResultPressureDrop.Text = ""
    End Sub

    Public Sub Prepare()
        ' The lists follow the coil type, which ActualCoilType holds on the first call only.
        If loaded Then Return
        loaded = True

        cmbType.Items.Clear()
        If ActualCoilType = COIL_TYPE.HEATING Or ActualCoilType = COIL_TYPE.COOLING Then
            ' Position + 1 is the engine code (frmFluidHeating), so the order must stay.
            cmbType.Items.AddRange(New Object() {"Water", "Ethylene glycol", "Propylene glycol", "Pekasol 50", "Pekasol L", "Glykosol", "Tyfoxit", "Tyfoxit F", "Hycool", "Other fluid"})
            If regCtl.REcalcEnableExperimentalFluids Then cmbType.Items.Add("Ethanol")
        Else
            ' frmFreon's list: same order, same options, same codes.
            AddRefrigerant(frmFreon.R22_ShortString, 4)
            AddRefrigerant(frmFreon.R32_ShortString, 20)
            AddRefrigerant(frmFreon.R123_ShortString, 5)
            AddRefrigerant(frmFreon.R134a_ShortString, 6)
            AddRefrigerant(frmFreon.R152a_ShortString, 7)
            If regCtl.REcalcEnableExperimentalFluids Then AddRefrigerant(frmFreon.R245fa_ShortString, 23) : AddRefrigerant(frmFreon.R290_ShortString, 12)
            AddRefrigerant(frmFreon.R404A_ShortString, 8)
            AddRefrigerant(frmFreon.R407C_ShortString, 9)
            If regCtl.REcalcEnableExperimentalFluids Then AddRefrigerant(frmFreon.R407F_ShortString, 18)
            AddRefrigerant(frmFreon.R410A_ShortString, 10)
            If regCtl.REcalcEnableExperimentalFluids Then
                AddRefrigerant(frmFreon.R417A_ShortString, 26)
                AddRefrigerant(frmFreon.R448A_ShortString, 16)
                AddRefrigerant(frmFreon.R449A_ShortString, 17)
                AddRefrigerant(frmFreon.R452A_ShortString, 22)
                AddRefrigerant(frmFreon.R455A_ShortString, 21)
            End If
            AddRefrigerant(frmFreon.R507A_ShortString, 11)
            If regCtl.REcalcEnableExperimentalFluids Then AddRefrigerant(frmFreon.R513A_ShortString, 24)
            If regCtl.REcalcEnableCO2 Then AddRefrigerant(frmFreon.R744_ShortString, 3)
            If regCtl.REcalcEnableNH3 Then AddRefrigerant(frmFreon.R717_ShortString, 2)
            AddRefrigerant(frmFreon.R718_ShortString, 1)
            If regCtl.REcalcEnableExperimentalFluids Then
                AddRefrigerant(frmFreon.R1233zdE_ShortString, 19)
                AddRefrigerant(frmFreon.R1234yf_ShortString, 15)
                AddRefrigerant(frmFreon.R1234zeE_ShortString, 25)
            End If

            ' Outlet temperature and flow rate of a refrigerant are results only. Disabled boxes
            ' also skip the outlet/flow check, and no TabStop means no value for the engine.
            lblTIn.Text = If(ActualCoilType = COIL_TYPE.EVAPORATING, "Evaporating temperature", "Condensing temperature")
            PrepareControl(txtTOut, False)
            PrepareControl(txtFlowRate, False)
            txtTOut.Enabled = False
            txtFlowRate.Enabled = False
            txtTOut.Visible = False
            txtFlowRate.Visible = False
            ' The engine gives a refrigerant's mass flow, shown in g/s.
            cmbFlowRateUnit.Items.Clear()
            cmbFlowRateUnit.Items.Add("g/s")
            pnlRefrigerant.Visible = True
        End If
        cmbType.SelectedIndex = 0
        cmbFlowRateUnit.SelectedIndex = 0
    End Sub

    Private Sub AddRefrigerant(ByVal name As String, ByVal code As Integer)
        cmbType.Items.Add(name)
        refrigerantCodes.Add(code)
    End Sub

    Private Sub txt_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtTin.Enter, txtTOut.Enter, txtFlowRate.Enter, txtTHotGas.Enter, txtSubcooling.Enter
        Try
            DirectCast(sender, TextBox).SelectAll()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtTOut_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtTOut.TextChanged
        ' Outlet temperature and flow rate exclude each other, as air flow rate and velocity do.
        PrepareControl(txtFlowRate, (txtTOut.Text = ""))
    End Sub
    Private Sub txtFlowRate_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtFlowRate.TextChanged
        PrepareControl(txtTOut, (txtFlowRate.Text = ""))
    End Sub

    Private loadedFormDpi As Boolean = False
    Private Sub FluidData_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If loadedFormDpi Then Return
        loadedFormDpi = True
        DpiLabel(Me)
    End Sub
End Class
