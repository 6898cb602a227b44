Option Explicit On
Imports System.Runtime.InteropServices

Partial Public Class frmMonorec
    Inherits System.Windows.Forms.Form

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click    'RE*CALC/SLM


        Dim tmp_S1_AIR_FLOWRATE, tmp_S1_LENGTH, tmp_S1_HEIGHT As Double

        ' When circuits are user-specified, both circuit counts must be entered. An empty box in
        ' either position stops the calculation before any input is read.
        If status_CCC <> 0 Then
            If cmbInNumberOfCircuits2.Text = "" And cmbInNumberOfCircuits1.Text <> "" Then Call SharedFunctions.ShowMessage("Specify Number of Circuits   ", "  REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Sub
            If cmbInNumberOfCircuits2.Text <> "" And cmbInNumberOfCircuits1.Text = "" Then Call SharedFunctions.ShowMessage("Specify Number of Circuits   ", "  REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Sub
            If cmbInNumberOfCircuits2.Text = "" And cmbInNumberOfCircuits1.Text = "" Then Call SharedFunctions.ShowMessage("Specify Number of Circuits   ", "  REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Sub
        End If

        ' A missing input stops the calculation.
        If Not input_S1() Then Exit Sub
        If Not input_E1() Then Exit Sub

        ' Implicit conversion from the combo text; non-numeric text throws InvalidCastException.
        Dim nr_pezzi_secA As Integer = cmbNrPiecesS.Text
        Dim nr_pezzi_secB As Integer = cmbNrPiecesE.Text
        ' The arrays below are declared with upper bound i_tot_pezzi, so each holds i_tot_pezzi +
        ' 1 elements. Only indexes 0 to i_tot_pezzi - 1 are filled. Example: 2 supply and 1
        ' exhaust piece give 4 elements, of which indexes 0 to 2 are used.
        Dim i_tot_pezzi As Integer = nr_pezzi_secA + nr_pezzi_secB
        Dim i_selezione As Integer

        ' i_selezione and FILE_STAMPA_REC take 0-3: 2 is added when circuits are user-specified
        ' and 1 when FLUID_FLOWRATE_DEF is non-zero. Without user circuits both counts are passed
        ' as 0.
        If status_CCC = 0 Then
            If FLUID_FLOWRATE_DEF = 0 Then
                FILE_STAMPA_REC = 0
                i_selezione = 0
            Else
                FILE_STAMPA_REC = 1
                i_selezione = 1
            End If
            S1_NUMBEROFCIRCUITS = 0
            E1_NUMBEROFCIRCUITS = 0
        Else
            If FLUID_FLOWRATE_DEF = 0 Then
                FILE_STAMPA_REC = 2
                i_selezione = 2
            Else
                FILE_STAMPA_REC = 3
                i_selezione = 3
            End If
            S1_NUMBEROFCIRCUITS = cmbInNumberOfCircuits2.Text
            E1_NUMBEROFCIRCUITS = cmbInNumberOfCircuits1.Text
        End If

        Dim REcalc As Integer = 0
        ' Index 0 sets REcalc = 1, which gives supply pieces calc_type 1 and exhaust pieces 0. Any
        ' other index swaps them.
        If (ComboBox7.SelectedIndex = 0) Then
            REcalc = 1
        End If

        Dim FLUIDO_TYPE As Integer = FLUIDO__RE
        Dim FLUIDO_SPEC_bis As Double = FLUIDO_bis__RE
        Dim amsl = ALTEZZA_slm__RE
        '--------------------------------------------------------------------------------------------------------
        '------------------------------- Write Geometry ---------------------------------------------------------
        Dim calc_type(i_tot_pezzi) As Integer
        Dim geometry(i_tot_pezzi) As Integer
        Dim finspacing(i_tot_pezzi) As Integer
        Dim nr_circuiti(i_tot_pezzi) As Integer
        Dim staggering(i_tot_pezzi) As Double
        Dim safety_factor_percent(i_tot_pezzi) As Double
        Dim fluid_flow_lpm(i_tot_pezzi) As Double
        Dim fluid_intemp(i_tot_pezzi) As Double
        Dim fluid_RH_in(i_tot_pezzi) As Double
        Dim tol_perc_en As Double = FLUID_FLOWRATE_DEF
        Dim lim_length_mm(i_tot_pezzi) As Double
        Dim lim_height_mm(i_tot_pezzi) As Double
        Dim nr_rows_user(i_tot_pezzi) As Integer

        Dim limit_dp_pa As Double = FLUID_PRESSUREDROP_DEF
        Dim reg_db As Double = 2

        Dim fluid_name As String = vbNullString

        Dim fluid_cal_kcalkgC As Double = 0
        Dim fluid_spec_weight_kgmc As Double = 0
        Dim fluid_kinem_visc As Double = 0
        Dim fluid_therm_cond As Double = 0


        ' Custom fluid properties are passed only for fluid type 10; otherwise the zero and empty
        ' defaults go to the engine. Viscosity is scaled by 0.001, e.g. 1.2 becomes 0.0012.
        If FLUIDO_TYPE = 10 Then
            fluid_name = FLUIDO_NOME__RE
            fluid_cal_kcalkgC = FLUIDO_CAL_SPEC__RE
            fluid_spec_weight_kgmc = FLUIDO_PES_SPEC__RE
            fluid_kinem_visc = FLUIDO_VISC__RE * 0.001
            fluid_therm_cond = FLUIDO_COND__RE
        End If

        Dim timeoutms As Integer = REcalcTimeoutMS
        Dim rec_timeoutms As Integer = REcoveryTimeoutMS

        Dim fluid_flow_mpers(i_tot_pezzi) As Double
        Dim air_tubes_vel_mpers(i_tot_pezzi) As Double
        Dim air_fins_vel_mpers(i_tot_pezzi) As Double
        Dim tot_HX_load_w(i_tot_pezzi) As Double
        Dim fluid_outtemp(i_tot_pezzi) As Double
        Dim fluid_RH_out(i_tot_pezzi) As Double
        Dim air_fins_press_drop_pa(i_tot_pezzi) As Double
        Dim mean_air_dew_point(i_tot_pezzi) As Double
        Dim cond_water_mass_lph(i_tot_pezzi) As Double
        Dim liquid_intemp(i_tot_pezzi) As Double
        Dim liquid_outtemp(i_tot_pezzi) As Double
        Dim liquid_flow_lph(i_tot_pezzi) As Double
        Dim liquid_velocity_mpers(i_tot_pezzi) As Double
        Dim liquid_press_drops_bar(i_tot_pezzi) As Double
        Dim liquid_spec_cap_whkg(i_tot_pezzi) As Double
        Dim air_quantity_kgph(i_tot_pezzi) As Double
        Dim air_quantity_kgmc(i_tot_pezzi) As Double
        Dim dext_mm(i_tot_pezzi) As Double
        Dim rows_nr(i_tot_pezzi) As Double
        Dim circuits_num(i_tot_pezzi) As Double
        Dim air_tubes_press_drop_pa(i_tot_pezzi) As Double
        Dim HX_depth_mm(i_tot_pezzi) As Double
        Dim TN_PRO(i_tot_pezzi) As Double
        Dim TL_DI(i_tot_pezzi) As Double
        Dim NT_TN(i_tot_pezzi) As Double
        Dim NL(i_tot_pezzi) As Double
        Dim too_low_outlet_temp(i_tot_pezzi) As Double
        Dim AS_NOM(i_tot_pezzi) As Double
        Dim DI(i_tot_pezzi) As Double
        Dim HR(i_tot_pezzi) As Double
        Dim IFA(i_tot_pezzi) As Double
        Dim Reynolds(i_tot_pezzi) As Double

        Dim d_w_press As IntPtr = IntPtr.Zero
        Dim d_p_pa_press As IntPtr = IntPtr.Zero

        Dim OfferNr As String = regCtl.REcoveryPassword
        Dim Res1 As Boolean = False

        Dim d_w_s() As String
        ReDim d_w_s(i_tot_pezzi)
        Dim d_p_pa_s() As String
        ReDim d_p_pa_s(i_tot_pezzi)

        Dim pName() As IntPtr

        Dim lErrDLL As Integer
        Dim lWarningOnValue As Integer

        Dim ii As Integer

        For ii = 0 To nr_pezzi_secA - 1
            calc_type(ii) = 1
            If REcalc = 0 Then calc_type(ii) = 0
            geometry(ii) = S1_GEOMETRY
            finspacing(ii) = S1_FINSPACING
            nr_circuiti(ii) = S1_NUMBEROFCIRCUITS
            staggering(ii) = 0
            safety_factor_percent(ii) = FATTORE_SICUREZZA__RE_S1
            fluid_flow_lpm(ii) = S1_AIR_FLOWRATE
            fluid_intemp(ii) = S1_AIR_INLETTEMP
            fluid_RH_in(ii) = S1_AIR_HUMIDITYIN
            ' With status_FT = 1 the length limit comes from S1___LT instead of S1_LENGTH; the
            ' exhaust loop does the same with E1___LT.
            If status_FT = 1 Then
                lim_length_mm(ii) = S1___LT
            Else
                lim_length_mm(ii) = S1_LENGTH
            End If
            lim_height_mm(ii) = S1_HEIGHT
            nr_rows_user(ii) = S1_NUMBEROFROWS
        Next
        For ii = nr_pezzi_secA To nr_pezzi_secA + nr_pezzi_secB - 1
            calc_type(ii) = 0
            If REcalc = 0 Then calc_type(ii) = 1
            geometry(ii) = E1_GEOMETRY
            finspacing(ii) = E1_FINSPACING
            nr_circuiti(ii) = E1_NUMBEROFCIRCUITS
            staggering(ii) = 0
            safety_factor_percent(ii) = FATTORE_SICUREZZA__RE_E1
            fluid_flow_lpm(ii) = E1_AIR_FLOWRATE
            fluid_intemp(ii) = E1_AIR_INLETTEMP
            fluid_RH_in(ii) = E1_AIR_HUMIDITYIN
            If status_FT = 1 Then
                lim_length_mm(ii) = E1___LT
            Else
                lim_length_mm(ii) = E1_LENGTH
            End If
            lim_height_mm(ii) = E1_HEIGHT
            nr_rows_user(ii) = E1_NUMBEROFROWS
        Next

        Dim err_dll As Integer = Recovery(REcalc, i_tot_pezzi, _
                        i_selezione, FLUIDO_TYPE, FLUIDO_SPEC_bis, Globals.GetAMSLForDLLCall(amsl), calc_type, geometry, finspacing, nr_circuiti, staggering, _
                        safety_factor_percent, fluid_flow_lpm, fluid_intemp, fluid_RH_in, tol_perc_en, status_FT, _
                        lim_length_mm, lim_height_mm, nr_rows_user, limit_dp_pa, reg_db, fluid_name, _
                        fluid_cal_kcalkgC, fluid_spec_weight_kgmc, fluid_kinem_visc, fluid_therm_cond, timeoutms, rec_timeoutms, fluid_flow_mpers, air_tubes_vel_mpers, air_fins_vel_mpers, tot_HX_load_w, _
                        fluid_outtemp, fluid_RH_out, air_fins_press_drop_pa, mean_air_dew_point, cond_water_mass_lph, liquid_intemp, liquid_outtemp, liquid_flow_lph, _
                        liquid_velocity_mpers, liquid_press_drops_bar, liquid_spec_cap_whkg, air_quantity_kgph, air_quantity_kgmc, dext_mm, rows_nr, circuits_num, air_tubes_press_drop_pa, _
                        HX_depth_mm, TN_PRO, TL_DI, NT_TN, NL, too_low_outlet_temp, AS_NOM, DI, HR, IFA, Reynolds, OfferNr, Res1, d_w_press, d_p_pa_press, lErrDLL, lWarningOnValue, LC_3)

        ' On an error code the method stops before any result is shown; warnings below do not stop
        ' it.
        If Not CheckReturnValue(err_dll, False, False) Then Exit Sub

        CheckWarningsValue(lWarningOnValue, False)

        ReDim pName(i_tot_pezzi)

        Try
            ' d_w_press points to i_tot_pezzi native string pointers. Each string is copied into
            ' d_w_s before its block is freed, and the pointer array is freed last. If anything
            ' throws, the remaining slots of d_w_s stay Nothing.
            Marshal.Copy(d_w_press, pName, 0, i_tot_pezzi)

            For ii = 0 To i_tot_pezzi - 1
                d_w_s(ii) = Marshal.PtrToStringAnsi(pName(ii))
                Marshal.FreeCoTaskMem(pName(ii))
            Next

            Marshal.FreeCoTaskMem(d_w_press)
        Catch ex As Exception
        End Try

        Try
            Marshal.Copy(d_p_pa_press, pName, 0, i_tot_pezzi)

            For ii = 0 To i_tot_pezzi - 1
                d_p_pa_s(ii) = Marshal.PtrToStringAnsi(pName(ii))
                Marshal.FreeCoTaskMem(pName(ii))
            Next

            Marshal.FreeCoTaskMem(d_p_pa_press)
        Catch ex As Exception
        End Try


        Dim pan As Integer
        Dim pan_second As Integer

        ' Supply pieces fill indexes 0 to nr_pezzi_secA - 1 and exhaust pieces follow them. So pan
        ' is the first exhaust piece and pan_second the first supply piece. This matches the
        ' inputs, where circuits box 1 feeds E1 and box 2 feeds S1.
        pan = nr_pezzi_secA
        pan_second = 0

        txtOutTemp1.Text = Math.Round(fluid_outtemp(pan), 2, MidpointRounding.AwayFromZero)
        txtOutTemp2.Text = Math.Round(fluid_outtemp(pan_second), 2, MidpointRounding.AwayFromZero)
        txtOutHumidity1.Text = Math.Round(fluid_RH_out(pan) * 100, 0, MidpointRounding.AwayFromZero)
        txtOutHumidity2.Text = Math.Round(fluid_RH_out(pan_second) * 100, 0, MidpointRounding.AwayFromZero)
        txtOutVelocity1.Text = Math.Round(air_tubes_vel_mpers(pan), 1, MidpointRounding.AwayFromZero)
        txtOutVelocity2.Text = Math.Round(air_tubes_vel_mpers(pan_second), 1, MidpointRounding.AwayFromZero)
        txtOutPressureDrop1.Text = Math.Round(air_fins_press_drop_pa(pan), 1, MidpointRounding.AwayFromZero)
        txtOutPressureDrop2.Text = Math.Round(air_fins_press_drop_pa(pan_second), 1, MidpointRounding.AwayFromZero)
        txtFluidOutCapacity1.Text = Math.Round(liquid_spec_cap_whkg(pan) / 1000, 1, MidpointRounding.AwayFromZero)
        txtFluidOutCapacity2.Text = Math.Round(liquid_spec_cap_whkg(pan_second) / 1000, 1, MidpointRounding.AwayFromZero)
        txtFluidOutPressureDrop1.Text = Math.Round(liquid_press_drops_bar(pan) / 1000, 1, MidpointRounding.AwayFromZero)
        txtFluidOutPressureDrop2.Text = Math.Round(liquid_press_drops_bar(pan_second) / 1000, 1, MidpointRounding.AwayFromZero)
        txtFluidOutVelocity1.Text = Math.Round(liquid_velocity_mpers(pan), 2, MidpointRounding.AwayFromZero)
        txtFluidOutVelocity2.Text = Math.Round(liquid_velocity_mpers(pan_second), 2, MidpointRounding.AwayFromZero)
        txtFluidOutTemp1.Text = Math.Round(liquid_outtemp(pan), 2, MidpointRounding.AwayFromZero)
        txtFluidOutTemp2.Text = Math.Round(liquid_outtemp(pan_second), 2, MidpointRounding.AwayFromZero)
        txtFluidInTemp1.Text = Math.Round(liquid_intemp(pan), 2, MidpointRounding.AwayFromZero)
        txtFluidInTemp2.Text = Math.Round(liquid_intemp(pan_second), 2, MidpointRounding.AwayFromZero)
        txtFluidOutTemp1.Text = Math.Round(liquid_outtemp(pan), 2, MidpointRounding.AwayFromZero)
        txtFluidOutTemp2.Text = Math.Round(liquid_outtemp(pan_second), 2, MidpointRounding.AwayFromZero)
        txtFluidInFlowRate1.Text = Math.Round(liquid_flow_lph(pan) * 1000, 3, MidpointRounding.AwayFromZero)
        txtFluidInFlowRate2.Text = Math.Round(liquid_flow_lph(pan_second) * 1000, 3, MidpointRounding.AwayFromZero)
        txtFluidOutFlowRate1.Text = Math.Round(liquid_flow_lph(pan) * 1000, 3, MidpointRounding.AwayFromZero)
        txtFluidOutFlowRate2.Text = Math.Round(liquid_flow_lph(pan_second) * 1000, 3, MidpointRounding.AwayFromZero)
        txtFluidOutReynolds1.Text = "Re  =  " & Math.Round(Reynolds(pan), 0, MidpointRounding.AwayFromZero)
        txtFluidOutReynolds2.Text = "Re  =  " & Math.Round(Reynolds(pan_second), 0, MidpointRounding.AwayFromZero)
        ' Depth passed to the dimension routine. Example: lim_height_mm 600 with RowStep 25 gives
        ' 24.
        Dim HX_depth_mm_tmp As Double = lim_height_mm(pan) / RowStep(geometry(pan))
        RecoveryExternalDimensions(geometry(pan), air_quantity_kgmc(pan) * 1000, HX_depth_mm_tmp,
                                    rows_nr(pan), circuits_num(pan),
                                    tmp_S1_LENGTH, tmp_S1_HEIGHT, tmp_S1_AIR_FLOWRATE)
        TextBox81.Text = air_quantity_kgmc(pan) * 1000
        TextBox83.Text = air_quantity_kgmc(pan_second) * 1000
        TextBox82.Text = dext_mm(pan) * 1000
        TextBox84.Text = dext_mm(pan_second) * 1000
        ' Formats to zero decimals and parses back, e.g. 12.6 gives 13.
        lblOutVolume1.Text = CDbl(String.Format("{0:F0}", TN_PRO(pan)))
        lblOutVolume2.Text = CDbl(String.Format("{0:F0}", TN_PRO(pan_second)))
        lblOutWeight1.Text = CDbl(String.Format("{0:F0}", TL_DI(pan)))
        lblOutWeight2.Text = CDbl(String.Format("{0:F0}", TL_DI(pan_second)))
        lblAirCondensedWater.Text = CDbl(String.Format("{0:F2}", cond_water_mass_lph(pan) * 1000))
        Label79.Text = CDbl(String.Format("{0:F2}", cond_water_mass_lph(pan_second) * 1000))
        rchOutTotalLength1.Text = Math.Round(tmp_S1_LENGTH, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."
        rchOutTotalHeight1.Text = Math.Round(tmp_S1_HEIGHT, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."
        rchOutTotalSurface1.Text = Math.Round(tmp_S1_AIR_FLOWRATE, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."
        ' The tmp_S1_ locals are shared by both dimension calls, so the first piece's labels must
        ' be filled before this second call.
        HX_depth_mm_tmp = lim_height_mm(pan_second) / RowStep(geometry(pan_second))
        RecoveryExternalDimensions(geometry(pan_second), air_quantity_kgmc(pan_second) * 1000, HX_depth_mm_tmp,
                                    rows_nr(pan_second), circuits_num(pan_second),
                                    tmp_S1_LENGTH, tmp_S1_HEIGHT, tmp_S1_AIR_FLOWRATE)
        rchOutTotalLength2.Text = Math.Round(tmp_S1_LENGTH, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."
        rchOutTotalHeight2.Text = Math.Round(tmp_S1_HEIGHT, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."
        rchOutTotalSurface2.Text = Math.Round(tmp_S1_AIR_FLOWRATE, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."

        ' Computed circuit counts are written back into the input boxes, so a later run with
        ' user-specified circuits starts from them.
        cmbInNumberOfCircuits1.Text = circuits_num(pan)
        cmbInNumberOfCircuits2.Text = circuits_num(pan_second)
        txtOutNumberOfCircuits1.Text = circuits_num(pan)
        txtOutNumberOfCircuits2.Text = circuits_num(pan_second)

        ' The first part is characters 1-13 and the last part is characters 15 onward, so
        ' character 14 is dropped. Substring below is zero-based: Substring(20, 4) reads
        ' characters 21-24 and Substring(25, 2) reads characters 26-27.
        txtOutCodeFirstPart1.Text = Mid$(d_w_s(pan), 1, 13)
        txtOutCodeFirstPart2.Text = Mid$(d_w_s(pan_second), 1, 13)
        txtOutCodeLastPart1.Text = Mid$(d_w_s(pan), 15, Len(d_w_s(pan)) - 14)
        txtOutCodeLastPart2.Text = Mid$(d_w_s(pan_second), 15, Len(d_w_s(pan_second)) - 14)


        ' Condensed water times 1000, divided by characters 21-24 read as a number over 1000.
        ' Example: 0.45 and "1500" give 450 / 1.5 = 300.
        Dim pippo As Double = cond_water_mass_lph(pan) * 1000 / (CInt(d_w_s(pan).Substring(20, 4)) / 1000)

        check_passo_alette_consigliato(pippo)

        ' Characters 26-27 over 10 give the fin spacing, e.g. "25" shows 2.5. The comparison below
        ' converts the text back to a number, and pippo is shown in brackets only when the spacing
        ' is below it.
        txtOutFinSpacing1.Text = (CInt(d_w_s(pan).Substring(25, 2))) / 10
        If txtOutFinSpacing1.Text < pippo Then
            ' Replace forces a dot decimal separator whatever the current culture.
            lblOutAirCondensedWater.Text = "( " & CStr(pippo).Replace(",", ".") & " )"
        Else
            lblOutAirCondensedWater.Text = ""
        End If
        txtOutFinSpacing2.Text = ((CInt(d_w_s(pan_second).Substring(25, 2))) / 10).ToString.Replace(",", ".")

        Dim total_capacity As Double = 0
        Dim total_pressure_drop As Double = 0
        Dim etares As Double = 0
        Dim sumflow As Double = 0
        Dim MeanDP As Double = 0
        Dim EGA1 As Double = 0
        Dim NHR1 As Double = 0

        Call GetVariousValues(i_tot_pezzi, pan, pan_second,
                              liquid_spec_cap_whkg, liquid_press_drops_bar, liquid_flow_lph, air_fins_press_drop_pa, fluid_flow_mpers, fluid_outtemp, air_fins_vel_mpers,
                              total_capacity, total_pressure_drop, etares, sumflow, MeanDP, EGA1, NHR1)
        lblTotalCapacity.Text = total_capacity
        lblETA.Text = etares
        Dim TFR As Double = Get_TFR(liquid_flow_lph, nr_pezzi_secA)
        lblTFR.Text = Math.Round(TFR * 1000, 3, MidpointRounding.AwayFromZero)
        lblTPD.Text = Math.Round(total_pressure_drop, 1, MidpointRounding.AwayFromZero)
        lblFrost.Text = ICE(liquid_intemp, liquid_outtemp)
        lblHR.Text = sumflow
        lblIFA.Text = MeanDP
        lblEGA.Text = EGA1
        lblNHR.Text = NHR1


        ''' RANGE CALCULATION -------------------------
        Range_Calculated_ForPrint = False
        If RangeCalculation Then

            ' Range runs reuse the first result: mode 3, the computed total flow as tol_perc_en
            ' and the computed circuit counts. Only the supply inlet temperature changes between
            ' runs.
            i_selezione = 3

            tol_perc_en = TFR

            For ii = 0 To i_tot_pezzi - 1
                nr_circuiti(ii) = circuits_num(ii)
            Next


            Range_AST = New List(Of Double)
            Range_Result = New List(Of Integer)
            Range_ETA = New List(Of Double)
            Range_ICE = New List(Of String)
            Range_TFR = New List(Of Double)
            Range_TPD = New List(Of Double)
            Range_IFA = New List(Of Double)
            Range_EGA = New List(Of Double)
            Range_NHR = New List(Of Double)
            Range_HR = New List(Of Double)

            ' Builds five multiples of 5 around the supply inlet temperature of piece 0 and never
            ' includes that temperature itself. Example: 12 gives 10, 15, 20, 25, 30; 10 gives 5,
            ' 15, 20, 25, 30; -3 gives -5, 0, 5, 10, 15.
            Dim first_value As Double = Math.Floor(fluid_intemp(0) / 5) * 5
            If first_value = fluid_intemp(0) Then first_value -= 5

            For ii = 0 To 4
                If first_value = fluid_intemp(0) Then first_value += 5
                Range_AST.Add(first_value)
                first_value += 5
            Next

            For Each AST_single As Double In Range_AST

                ' Only supply pieces get the new temperature, and exhaust inlets stay as entered.
                ' After the loop the supply entries keep the last range value.
                For ii = 0 To nr_pezzi_secA - 1
                    fluid_intemp(ii) = AST_single
                Next

                err_dll = Recovery(REcalc, i_tot_pezzi, _
                        i_selezione, FLUIDO_TYPE, FLUIDO_SPEC_bis, Globals.GetAMSLForDLLCall(amsl), calc_type, geometry, finspacing, nr_circuiti, staggering, _
                        safety_factor_percent, fluid_flow_lpm, fluid_intemp, fluid_RH_in, tol_perc_en, status_FT, _
                        lim_length_mm, lim_height_mm, nr_rows_user, limit_dp_pa, reg_db, fluid_name, _
                        fluid_cal_kcalkgC, fluid_spec_weight_kgmc, fluid_kinem_visc, fluid_therm_cond, timeoutms, rec_timeoutms, fluid_flow_mpers, air_tubes_vel_mpers, air_fins_vel_mpers, tot_HX_load_w, _
                        fluid_outtemp, fluid_RH_out, air_fins_press_drop_pa, mean_air_dew_point, cond_water_mass_lph, liquid_intemp, liquid_outtemp, liquid_flow_lph, _
                        liquid_velocity_mpers, liquid_press_drops_bar, liquid_spec_cap_whkg, air_quantity_kgph, air_quantity_kgmc, dext_mm, rows_nr, circuits_num, air_tubes_press_drop_pa, _
                        HX_depth_mm, TN_PRO, TL_DI, NT_TN, NL, too_low_outlet_temp, AS_NOM, DI, HR, IFA, Reynolds, OfferNr, Res1, d_w_press, d_p_pa_press, lErrDLL, lWarningOnValue, LC_3)


                Range_Result.Add(err_dll)

                ' On failure every list still gets a placeholder, so all Range_ lists stay aligned
                ' with Range_AST at one entry per temperature. Range_Result keeps the code that
                ' tells real entries from placeholders.
                If Not CheckReturnValue(err_dll, False, True) Then
                    Range_ETA.Add(0)
                    Range_ICE.Add("")
                    Range_TFR.Add(0)
                    Range_TPD.Add(0)
                    Range_IFA.Add(0)
                    Range_EGA.Add(0)
                    Range_NHR.Add(0)
                    Range_HR.Add(0)
                    GoTo NextValueInRange
                End If

                ' The range runs do not read the code strings; they only free them so each call's
                ' native allocations are released.
                Try
                    Marshal.Copy(d_w_press, pName, 0, i_tot_pezzi)

                    For ii = 0 To i_tot_pezzi - 1
                        Marshal.FreeCoTaskMem(pName(ii))
                    Next

                    Marshal.FreeCoTaskMem(d_w_press)
                Catch ex As Exception
                End Try

                Try
                    Marshal.Copy(d_p_pa_press, pName, 0, i_tot_pezzi)

                    For ii = 0 To i_tot_pezzi - 1
                        Marshal.FreeCoTaskMem(pName(ii))
                    Next

                    Marshal.FreeCoTaskMem(d_p_pa_press)
                Catch ex As Exception
                End Try

                Dim RangeFR As Double = Get_TFR(liquid_flow_lph, nr_pezzi_secA)
                Range_TFR.Add(Math.Round(RangeFR * 1000, 3, MidpointRounding.AwayFromZero))


                Call GetVariousValues(i_tot_pezzi, pan, pan_second, _
                                      liquid_spec_cap_whkg, liquid_press_drops_bar, liquid_flow_lph, air_fins_press_drop_pa, fluid_flow_mpers, fluid_outtemp, air_fins_vel_mpers, _
                                      total_capacity, total_pressure_drop, etares, sumflow, MeanDP, EGA1, NHR1)
                Range_TPD.Add(Math.Round(total_pressure_drop, 1, MidpointRounding.AwayFromZero))
                Range_ETA.Add(etares)
                Range_ICE.Add(ICE(liquid_intemp, liquid_outtemp))
                Range_IFA.Add(MeanDP)
                Range_EGA.Add(EGA1)
                Range_HR.Add(sumflow)
                Range_NHR.Add(NHR1)

NextValueInRange:

            Next

            ' Set only after all five temperatures are processed. It is cleared before the block,
            ' so with RangeCalculation off it stays False.
            Range_Calculated_ForPrint = True


        End If


    End Sub

    ''' <summary>
    ''' Returns "X" when any piece's mean fluid temperature, (inlet + outlet) / 2, is below -1, else
    ''' "". Example: -4 in and 1 out give -1.5, so "X". It walks every element, including the last
    ''' one the form's loops never fill.
    ''' </summary>
    Private Function ICE(ByVal rsFluidInletTemperature() As Double, ByVal rsFluidOutletTemperature() As Double) As String

        Dim i As Integer, TM As Double
        Dim ING As Boolean

        ING = False

        For i = 0 To rsFluidInletTemperature.Length - 1
            TM = (rsFluidInletTemperature(i) + rsFluidOutletTemperature(i)) / 2

            If TM < -1 Then
                ING = True
                Exit For
            End If
        Next i

        If ING = True Then Return ("X") Else Return ("")

    End Function

End Class
