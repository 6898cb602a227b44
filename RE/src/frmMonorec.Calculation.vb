' Runs the heat recovery calculation for the frmMonorec form. The click handler checks the circuit
' inputs, spreads the S1 and E1 section settings over one array slot per piece (S1 pieces first,
' then E1 pieces), and passes everything to the native Recovery routine in one call. After the
' call it copies and frees the native code strings, shows the results of the first E1 piece and
' the first S1 piece in paired controls, and derives totals through GetVariousValues, Get_TFR and
' ICE. When RangeCalculation is set, it repeats the call for five S1 inlet temperatures, with
' circuits and total flow fixed to the first result, and fills the Range_ lists used for printing.
' Values declared outside the method, such as S1_NUMBEROFCIRCUITS, E1_NUMBEROFCIRCUITS and
' FILE_STAMPA_REC, are written here as side effects.
Option Explicit On
Imports System.Runtime.InteropServices

Partial Public Class frmMonorec
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every early Exit Sub in this handler comes before any output control is written, so a
    ''' rejected or failed run leaves the previous results on screen.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click    'RE*CALC/SLM


        Dim tmp_S1_SURFACE, tmp_S1_LENGTH, tmp_S1_HEIGHT As Double

        If status_CCC <> 0 Then
            ' In fixed-circuit mode (status_CCC nonzero) both circuit combos must be filled.
            ' Together, the three checks reject every case where either combo is empty, each with
            ' the same message.
            If cmbInNumberOfCircuits2.Text = "" And cmbInNumberOfCircuits1.Text <> "" Then Call SharedFunctions.ShowMessage("Specify Number of Circuits   ", "  REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Sub
            If cmbInNumberOfCircuits2.Text <> "" And cmbInNumberOfCircuits1.Text = "" Then Call SharedFunctions.ShowMessage("Specify Number of Circuits   ", "  REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Sub
            If cmbInNumberOfCircuits2.Text = "" And cmbInNumberOfCircuits1.Text = "" Then Call SharedFunctions.ShowMessage("Specify Number of Circuits   ", "  REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) : Exit Sub
        End If

        ' A missing input stops the calculation.
        If Not input_S1() Then Exit Sub
        ' Both input checks run before the piece counts are read, so a failed check leaves the
        ' circuit counts and FILE_STAMPA_REC untouched by this handler.
        If Not input_E1() Then Exit Sub

        ' The combo text converts implicitly to Integer. Text that is not a number throws
        ' InvalidCastException here, and nothing in this handler catches it.
        Dim nr_pezzi_secA As Integer = cmbNrPiecesS.Text
        Dim nr_pezzi_secB As Integer = cmbNrPiecesE.Text
        ' Every per-piece array below is declared with upper bound i_tot_pezzi, so it has one more
        ' slot than there are pieces. Only indices 0 to i_tot_pezzi - 1 are filled. Example: 2 S1
        ' pieces and 1 E1 piece give i_tot_pezzi 3 and arrays of 4 elements.
        Dim i_tot_pezzi As Integer = nr_pezzi_secA + nr_pezzi_secB
        Dim i_selezione As Integer

        ' Two flags pick one of four routine types, and FILE_STAMPA_REC records the same choice as
        ' 0 to 3. Example: status_CCC 1 with a nonzero FLUID_FLOWRATE_DEF gives FILE_STAMPA_REC 3
        ' and FIXEDCIRCUITS_SPECIFIEDFLOWRATE.
        If status_CCC = 0 Then
            If FLUID_FLOWRATE_DEF = 0 Then
                FILE_STAMPA_REC = 0
                i_selezione = ZenreVanDeclarations.RECOVERYROUTINETYPE.UNFIXEDCIRCUITS_UNSPECIFIEDFLOWRATE
            Else
                FILE_STAMPA_REC = 1
                i_selezione = ZenreVanDeclarations.RECOVERYROUTINETYPE.UNFIXEDCIRCUITS_SPECIFIEDFLOWRATE
            End If
            ' With unfixed circuits, the counts go to the routine as zero.
            S1_NUMBEROFCIRCUITS = 0
            E1_NUMBEROFCIRCUITS = 0
        Else
            If FLUID_FLOWRATE_DEF = 0 Then
                FILE_STAMPA_REC = 2
                i_selezione = ZenreVanDeclarations.RECOVERYROUTINETYPE.FIXEDCIRCUITS_UNSPECIFIEDFLOWRATE
            Else
                FILE_STAMPA_REC = 3
                i_selezione = ZenreVanDeclarations.RECOVERYROUTINETYPE.FIXEDCIRCUITS_SPECIFIEDFLOWRATE
            End If
            ' S1 reads combo 2 and E1 reads combo 1. The results are written back the same way
            ' further down: combo 1 gets the first E1 piece's circuits and combo 2 the first S1
            ' piece's.
            S1_NUMBEROFCIRCUITS = cmbInNumberOfCircuits2.Text
            E1_NUMBEROFCIRCUITS = cmbInNumberOfCircuits1.Text
        End If

        Dim winter As Integer = 0
        ' Index 0 sets winter = 1, which gives supply pieces calc_type 1 and exhaust pieces 0. Any
        ' other index swaps them.
        If (ComboBox7.SelectedIndex = 0) Then
            winter = 1
        End If

        ' The fluid type, second fluid value and altitude come from the __RE settings. The
        ' altitude passes through Globals.GetAMSLForDLLCall at each Recovery call.
        Dim FLUIDO_TYPE As Integer = FLUIDO__RE
        Dim FLUIDO_SPEC_bis As Double = FLUIDO_bis__RE
        Dim amsl = ALTEZZA_slm__RE
        '--------------------------------------------------------------------------------------------------------
        '------------------------------- Write Geometry ---------------------------------------------------------
        Dim calc_type(i_tot_pezzi) As Integer
        ' Input arrays, all indexed by piece: S1 pieces first, then E1 pieces.
        Dim geometry(i_tot_pezzi) As Integer
        Dim finspacing(i_tot_pezzi) As Integer
        Dim nr_circuiti(i_tot_pezzi) As Integer
        Dim foulingFactor(i_tot_pezzi) As Double
        Dim safety_factor_percent(i_tot_pezzi) As Double
        Dim airFlowRate(i_tot_pezzi) As Double
        Dim airInletTemperature(i_tot_pezzi) As Double
        Dim airInletHumidity(i_tot_pezzi) As Double
        ' Starts as the user's flow rate. Range runs replace it with the total computed by the
        ' first run.
        Dim totalFluidFlowRate As Double = FLUID_FLOWRATE_DEF
        Dim lim_length_mm(i_tot_pezzi) As Double
        Dim lim_height_mm(i_tot_pezzi) As Double
        Dim nr_rows_user(i_tot_pezzi) As Integer

        Dim limit_dp_pa As Double = FLUID_PRESSUREDROP_DEF
        Dim airProperties As Double = 2

        Dim fluid_name As String = vbNullString

        Dim fluid_cal_kcalkgC As Double = 0
        Dim fluid_spec_weight_kgmc As Double = 0
        Dim fluid_kinem_visc As Double = 0
        Dim fluid_therm_cond As Double = 0


        ' The custom fluid properties are filled only when FLUIDO_TYPE is 10. Otherwise the name
        ' and the four properties go to Recovery at their initial values. The viscosity is scaled
        ' by 0.001, so 1.5 becomes 0.0015.
        If FLUIDO_TYPE = 10 Then
            fluid_name = FLUIDO_NOME__RE
            fluid_cal_kcalkgC = FLUIDO_CAL_SPEC__RE
            fluid_spec_weight_kgmc = FLUIDO_PES_SPEC__RE
            fluid_kinem_visc = FLUIDO_VISC__RE * 0.001
            fluid_therm_cond = FLUIDO_COND__RE
        End If

        ' Both timeouts are read from outside settings and passed unchanged to every Recovery
        ' call.
        Dim timeoutms As Integer = REcalcTimeoutMS
        Dim rec_timeoutms As Integer = REcoveryTimeoutMS

        ' Output arrays, indexed like the inputs. The code below reads results from them after
        ' each Recovery call.
        Dim rsAirFlowRate(i_tot_pezzi) As Double
        Dim air_tubes_vel_mpers(i_tot_pezzi) As Double
        Dim rsAirInletTemperature(i_tot_pezzi) As Double
        Dim rsAirInletHumidity(i_tot_pezzi) As Double
        Dim rsAirOutletTemperature(i_tot_pezzi) As Double
        Dim rsAirOutletHumidity(i_tot_pezzi) As Double
        Dim air_fins_press_drop_pa(i_tot_pezzi) As Double
        Dim rsSHF(i_tot_pezzi) As Double
        Dim rsH2O(i_tot_pezzi) As Double
        Dim liquid_intemp(i_tot_pezzi) As Double
        Dim liquid_outtemp(i_tot_pezzi) As Double
        Dim rsFluidFlowRate(i_tot_pezzi) As Double
        Dim liquid_velocity_mpers(i_tot_pezzi) As Double
        Dim rsFluidPressureDrop(i_tot_pezzi) As Double
        Dim rsNomCapacity(i_tot_pezzi) As Double
        Dim rsMaxCapacity(i_tot_pezzi) As Double
        Dim rsLength(i_tot_pezzi) As Double
        Dim rsHeight(i_tot_pezzi) As Double
        Dim rows_nr(i_tot_pezzi) As Double
        Dim circuits_num(i_tot_pezzi) As Double
        Dim rsPrimarySurface(i_tot_pezzi) As Double
        Dim rsSecondarySurface(i_tot_pezzi) As Double
        Dim rsVolume(i_tot_pezzi) As Double
        Dim rsWeight(i_tot_pezzi) As Double
        Dim airPressure(i_tot_pezzi) As Double
        Dim headerPressureDrop(i_tot_pezzi) As Double
        Dim airMassFlowRate(i_tot_pezzi) As Double
        Dim fluidMassFlowRate(i_tot_pezzi) As Double
        Dim airInletWater(i_tot_pezzi) As Double
        Dim airOutletWater(i_tot_pezzi) As Double
        Dim massPercentualVapourInAir(i_tot_pezzi) As Double
        Dim Reynolds(i_tot_pezzi) As Double

        ' Recovery sets these to native arrays of string pointers, one per piece. Each pointer,
        ' and then the array itself, is released with Marshal.FreeCoTaskMem after reading.
        Dim codePtr As IntPtr = IntPtr.Zero
        Dim fluidNamePtr As IntPtr = IntPtr.Zero

        Dim OfferNr As String = regCtl.REcoveryPassword
        Dim Res1 As Boolean = False

        Dim codes() As String
        ReDim codes(i_tot_pezzi)
        Dim fluidNames() As String
        ReDim fluidNames(i_tot_pezzi)

        ' Scratch buffer, reused for both pointer arrays after every call.
        Dim pName() As IntPtr

        Dim lErrDLL As Integer
        Dim lWarningOnValue As Integer

        Dim ii As Integer

        ' S1 pieces take the S1 settings. When status_FT is 1, the length limit comes from S1___LT
        ' instead of S1_LENGTH. status_FT is also passed to Recovery itself.
        For ii = 0 To nr_pezzi_secA - 1
            calc_type(ii) = 1
            If winter = 0 Then calc_type(ii) = 0
            geometry(ii) = S1_GEOMETRY
            finspacing(ii) = S1_FINSPACING
            nr_circuiti(ii) = S1_NUMBEROFCIRCUITS
            foulingFactor(ii) = 0
            safety_factor_percent(ii) = FATTORE_SICUREZZA__RE_S1
            airFlowRate(ii) = S1_AIR_FLOWRATE
            airInletTemperature(ii) = S1_AIR_INLETTEMP
            airInletHumidity(ii) = S1_AIR_HUMIDITYIN
            If status_FT = 1 Then
                lim_length_mm(ii) = S1___LT
            Else
                lim_length_mm(ii) = S1_LENGTH
            End If
            lim_height_mm(ii) = S1_HEIGHT
            nr_rows_user(ii) = S1_NUMBEROFROWS
        Next
        ' E1 pieces follow from index nr_pezzi_secA. With 2 S1 pieces and 2 E1 pieces they fill
        ' slots 2 and 3, using E1___LT or E1_LENGTH by the same status_FT rule.
        For ii = nr_pezzi_secA To nr_pezzi_secA + nr_pezzi_secB - 1
            calc_type(ii) = 0
            If winter = 0 Then calc_type(ii) = 1
            geometry(ii) = E1_GEOMETRY
            finspacing(ii) = E1_FINSPACING
            nr_circuiti(ii) = E1_NUMBEROFCIRCUITS
            foulingFactor(ii) = 0
            safety_factor_percent(ii) = FATTORE_SICUREZZA__RE_E1
            airFlowRate(ii) = E1_AIR_FLOWRATE
            airInletTemperature(ii) = E1_AIR_INLETTEMP
            airInletHumidity(ii) = E1_AIR_HUMIDITYIN
            If status_FT = 1 Then
                lim_length_mm(ii) = E1___LT
            Else
                lim_length_mm(ii) = E1_LENGTH
            End If
            lim_height_mm(ii) = E1_HEIGHT
            nr_rows_user(ii) = E1_NUMBEROFROWS
        Next

        ' One call sizes all pieces together. The return code is checked next, and
        ' lWarningOnValue, codePtr and fluidNamePtr are read after it.
        Dim err_dll As Integer = Recovery(winter, i_tot_pezzi, _
                        i_selezione, FLUIDO_TYPE, FLUIDO_SPEC_bis, Globals.GetAMSLForDLLCall(amsl), calc_type, geometry, finspacing, nr_circuiti, foulingFactor, _
                        safety_factor_percent, airFlowRate, airInletTemperature, airInletHumidity, totalFluidFlowRate, status_FT, _
                        lim_length_mm, lim_height_mm, nr_rows_user, limit_dp_pa, airProperties, fluid_name, _
                        fluid_cal_kcalkgC, fluid_spec_weight_kgmc, fluid_kinem_visc, fluid_therm_cond, timeoutms, rec_timeoutms, rsAirFlowRate, air_tubes_vel_mpers, rsAirInletTemperature, rsAirInletHumidity, _
                        rsAirOutletTemperature, rsAirOutletHumidity, air_fins_press_drop_pa, rsSHF, rsH2O, liquid_intemp, liquid_outtemp, rsFluidFlowRate, _
                        liquid_velocity_mpers, rsFluidPressureDrop, rsNomCapacity, rsMaxCapacity, rsLength, rsHeight, rows_nr, circuits_num, rsPrimarySurface, _
                        rsSecondarySurface, rsVolume, rsWeight, airPressure, headerPressureDrop, airMassFlowRate, fluidMassFlowRate, airInletWater, airOutletWater, massPercentualVapourInAir, Reynolds, OfferNr, Res1, codePtr, fluidNamePtr, lErrDLL, lWarningOnValue, LC_3)

        ' A failing code ends the handler here, before the native strings are read or any output
        ' control is written.
        If Not CheckReturnValue(err_dll, False, False) Then Exit Sub

        ' Warnings are reported but do not stop the run.
        CheckWarningsValue(lWarningOnValue, False)

        ' Sized i_tot_pezzi + 1, while Marshal.Copy fills only the first i_tot_pezzi slots.
        ReDim pName(i_tot_pezzi)

        Try
            ' codePtr points to i_tot_pezzi native string pointers. Each string is copied into
            ' codes before its block is freed, and the pointer array is freed last. If anything
            ' throws, the remaining slots of codes stay Nothing.
            Marshal.Copy(codePtr, pName, 0, i_tot_pezzi)

            For ii = 0 To i_tot_pezzi - 1
                codes(ii) = Marshal.PtrToStringAnsi(pName(ii))
                Marshal.FreeCoTaskMem(pName(ii))
            Next

            Marshal.FreeCoTaskMem(codePtr)
        Catch ex As Exception
        End Try

        ' The fluid-name pointers follow the same copy-then-free order as the code pointers.
        Try
            Marshal.Copy(fluidNamePtr, pName, 0, i_tot_pezzi)

            For ii = 0 To i_tot_pezzi - 1
                fluidNames(ii) = Marshal.PtrToStringAnsi(pName(ii))
                Marshal.FreeCoTaskMem(pName(ii))
            Next

            Marshal.FreeCoTaskMem(fluidNamePtr)
        Catch ex As Exception
        End Try


        Dim pan As Integer
        Dim pan_second As Integer

        ' Only two pieces are shown: pan is the first E1 piece and pan_second the first S1 piece.
        ' Controls ending in 1 show pan and those ending in 2 show pan_second, matching how the
        ' circuit combos were read.
        pan = nr_pezzi_secA
        pan_second = 0

        txtOutTemp1.Text = Math.Round(rsAirOutletTemperature(pan), 2, MidpointRounding.AwayFromZero)
        txtOutTemp2.Text = Math.Round(rsAirOutletTemperature(pan_second), 2, MidpointRounding.AwayFromZero)
        ' Humidity is scaled by 100 and rounded to a whole number, away from zero, so 0.455 shows
        ' 46.
        txtOutHumidity1.Text = Math.Round(rsAirOutletHumidity(pan) * 100, 0, MidpointRounding.AwayFromZero)
        txtOutHumidity2.Text = Math.Round(rsAirOutletHumidity(pan_second) * 100, 0, MidpointRounding.AwayFromZero)
        txtOutVelocity1.Text = Math.Round(air_tubes_vel_mpers(pan), 1, MidpointRounding.AwayFromZero)
        txtOutVelocity2.Text = Math.Round(air_tubes_vel_mpers(pan_second), 1, MidpointRounding.AwayFromZero)
        txtOutPressureDrop1.Text = Math.Round(air_fins_press_drop_pa(pan), 1, MidpointRounding.AwayFromZero)
        txtOutPressureDrop2.Text = Math.Round(air_fins_press_drop_pa(pan_second), 1, MidpointRounding.AwayFromZero)
        ' Capacity and fluid pressure drop are divided by 1000 and kept to one decimal, so 12345
        ' shows 12.3.
        txtFluidOutCapacity1.Text = Math.Round(rsNomCapacity(pan) / 1000, 1, MidpointRounding.AwayFromZero)
        txtFluidOutCapacity2.Text = Math.Round(rsNomCapacity(pan_second) / 1000, 1, MidpointRounding.AwayFromZero)
        txtFluidOutPressureDrop1.Text = Math.Round(rsFluidPressureDrop(pan) / 1000, 1, MidpointRounding.AwayFromZero)
        txtFluidOutPressureDrop2.Text = Math.Round(rsFluidPressureDrop(pan_second) / 1000, 1, MidpointRounding.AwayFromZero)
        txtFluidOutVelocity1.Text = Math.Round(liquid_velocity_mpers(pan), 2, MidpointRounding.AwayFromZero)
        txtFluidOutVelocity2.Text = Math.Round(liquid_velocity_mpers(pan_second), 2, MidpointRounding.AwayFromZero)
        txtFluidOutTemp1.Text = Math.Round(liquid_outtemp(pan), 2, MidpointRounding.AwayFromZero)
        txtFluidOutTemp2.Text = Math.Round(liquid_outtemp(pan_second), 2, MidpointRounding.AwayFromZero)
        txtFluidInTemp1.Text = Math.Round(liquid_intemp(pan), 2, MidpointRounding.AwayFromZero)
        txtFluidInTemp2.Text = Math.Round(liquid_intemp(pan_second), 2, MidpointRounding.AwayFromZero)
        txtFluidOutTemp1.Text = Math.Round(liquid_outtemp(pan), 2, MidpointRounding.AwayFromZero)
        txtFluidOutTemp2.Text = Math.Round(liquid_outtemp(pan_second), 2, MidpointRounding.AwayFromZero)
        ' The inlet and outlet flow boxes show the same computed flow, multiplied by 1000 and kept
        ' to three decimals, so 0.0025 shows 2.5.
        txtFluidInFlowRate1.Text = Math.Round(rsFluidFlowRate(pan) * 1000, 3, MidpointRounding.AwayFromZero)
        txtFluidInFlowRate2.Text = Math.Round(rsFluidFlowRate(pan_second) * 1000, 3, MidpointRounding.AwayFromZero)
        txtFluidOutFlowRate1.Text = Math.Round(rsFluidFlowRate(pan) * 1000, 3, MidpointRounding.AwayFromZero)
        txtFluidOutFlowRate2.Text = Math.Round(rsFluidFlowRate(pan_second) * 1000, 3, MidpointRounding.AwayFromZero)
        txtFluidOutReynolds1.Text = "Re  =  " & Math.Round(Reynolds(pan), 0, MidpointRounding.AwayFromZero)
        txtFluidOutReynolds2.Text = "Re  =  " & Math.Round(Reynolds(pan_second), 0, MidpointRounding.AwayFromZero)
        ' Total tubes passed to the dimension routine. Example: lim_height_mm 600 with RowStep 25
        ' gives 24.
        Dim totalTubes As Double = lim_height_mm(pan) / RowStep(geometry(pan))
        ' The three tmp_ variables are read after this call as its results. The call for the S1
        ' piece below reuses them, so the E1 values must be written to the controls first.
        RecoveryExternalDimensions(geometry(pan), rsLength(pan) * 1000, totalTubes,
                                    rows_nr(pan), circuits_num(pan),
                                    tmp_S1_LENGTH, tmp_S1_HEIGHT, tmp_S1_SURFACE)
        TextBox81.Text = rsLength(pan) * 1000
        TextBox83.Text = rsLength(pan_second) * 1000
        TextBox82.Text = rsHeight(pan) * 1000
        TextBox84.Text = rsHeight(pan_second) * 1000
        ' Formatting with F0 and converting back through CDbl rounds to a whole number, so 12.6
        ' shows 13. CDbl parses in the current culture, the same culture String.Format used.
        lblOutVolume1.Text = CDbl(String.Format("{0:F0}", rsVolume(pan)))
        lblOutVolume2.Text = CDbl(String.Format("{0:F0}", rsVolume(pan_second)))
        lblOutWeight1.Text = CDbl(String.Format("{0:F0}", rsWeight(pan)))
        lblOutWeight2.Text = CDbl(String.Format("{0:F0}", rsWeight(pan_second)))
        ' Condensed water is multiplied by 1000 and kept to two decimals in the same way.
        lblAirCondensedWater.Text = CDbl(String.Format("{0:F2}", rsH2O(pan) * 1000))
        Label79.Text = CDbl(String.Format("{0:F2}", rsH2O(pan_second) * 1000))
        rchOutTotalLength1.Text = Math.Round(tmp_S1_LENGTH, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."
        rchOutTotalHeight1.Text = Math.Round(tmp_S1_HEIGHT, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."
        rchOutTotalSurface1.Text = Math.Round(tmp_S1_SURFACE, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."
        totalTubes = lim_height_mm(pan_second) / RowStep(geometry(pan_second))
        RecoveryExternalDimensions(geometry(pan_second), rsLength(pan_second) * 1000, totalTubes,
                                    rows_nr(pan_second), circuits_num(pan_second),
                                    tmp_S1_LENGTH, tmp_S1_HEIGHT, tmp_S1_SURFACE)
        rchOutTotalLength2.Text = Math.Round(tmp_S1_LENGTH, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."
        rchOutTotalHeight2.Text = Math.Round(tmp_S1_HEIGHT, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."
        rchOutTotalSurface2.Text = Math.Round(tmp_S1_SURFACE, 0, MidpointRounding.AwayFromZero) & vbTab & "O. D."

        ' Writing the computed circuits back into the input combos means a following fixed-circuit
        ' run starts from these counts.
        cmbInNumberOfCircuits1.Text = circuits_num(pan)
        cmbInNumberOfCircuits2.Text = circuits_num(pan_second)
        txtOutNumberOfCircuits1.Text = circuits_num(pan)
        txtOutNumberOfCircuits2.Text = circuits_num(pan_second)

        ' Mid$ is 1-based. Characters 1 to 13 form the first part and characters 15 to the end the
        ' last part, so character 14 appears in neither. A 30-character code gives a 16-character
        ' last part.
        txtOutCodeFirstPart1.Text = Mid$(codes(pan), 1, 13)
        txtOutCodeFirstPart2.Text = Mid$(codes(pan_second), 1, 13)
        txtOutCodeLastPart1.Text = Mid$(codes(pan), 15, Len(codes(pan)) - 14)
        txtOutCodeLastPart2.Text = Mid$(codes(pan_second), 15, Len(codes(pan_second)) - 14)


        ' Substring is 0-based, so characters 21 to 24 of the first E1 code are read as an integer
        ' and divided by 1000. The code must have at least 24 characters. Example: rsH2O 0.003 and
        ' digits 0600 give 3 / 0.6 = 5.
        Dim recommendedFinSpacing As Double = rsH2O(pan) * 1000 / (CInt(codes(pan).Substring(20, 4)) / 1000)

        check_passo_alette_consigliato(recommendedFinSpacing)

        ' Characters 26-27 over 10 give the fin spacing, e.g. "25" shows 2.5. The comparison below
        ' converts the text back to a number, and recommendedFinSpacing is shown in brackets only
        ' when the spacing is below it.
        txtOutFinSpacing1.Text = (CInt(codes(pan).Substring(25, 2))) / 10
        If txtOutFinSpacing1.Text < recommendedFinSpacing Then
            ' CStr follows the current culture, so a comma is replaced to show a dot as the
            ' decimal separator, e.g. "2,5" becomes "2.5".
            lblOutAirCondensedWater.Text = "( " & CStr(recommendedFinSpacing).Replace(",", ".") & " )"
        Else
            lblOutAirCondensedWater.Text = ""
        End If
        ' The second piece's fin spacing gets the same dot-separator conversion but no
        ' recommended-spacing check.
        txtOutFinSpacing2.Text = ((CInt(codes(pan_second).Substring(25, 2))) / 10).ToString.Replace(",", ".")

        ' Outputs of GetVariousValues, which receives the per-piece result arrays together with
        ' pan and pan_second.
        Dim total_capacity As Double = 0
        Dim total_pressure_drop As Double = 0
        Dim etares As Double = 0
        Dim hr As Double = 0
        Dim ifa As Double = 0
        Dim EGA1 As Double = 0
        Dim NHR1 As Double = 0

        Call GetVariousValues(i_tot_pezzi, pan, pan_second,
                              rsNomCapacity, rsFluidPressureDrop, rsFluidFlowRate, air_fins_press_drop_pa, rsAirFlowRate, rsAirOutletTemperature, rsAirInletTemperature,
                              total_capacity, total_pressure_drop, etares, hr, ifa, EGA1, NHR1)
        lblTotalCapacity.Text = total_capacity
        lblETA.Text = etares
        ' Get_TFR receives the computed flows and nr_pezzi_secA. Its result is shown scaled by
        ' 1000 and is later reused as the fixed total flow for range runs.
        Dim TFR As Double = Get_TFR(rsFluidFlowRate, nr_pezzi_secA)
        lblTFR.Text = Math.Round(TFR * 1000, 3, MidpointRounding.AwayFromZero)
        lblTPD.Text = Math.Round(total_pressure_drop, 1, MidpointRounding.AwayFromZero)
        ' ICE shows "X" when any piece's mean fluid temperature is below -1.
        lblFrost.Text = ICE(liquid_intemp, liquid_outtemp)
        lblHR.Text = hr
        lblIFA.Text = ifa
        lblEGA.Text = EGA1
        lblNHR.Text = NHR1


        ''' RANGE CALCULATION -------------------------
        Range_Calculated_ForPrint = False
        If RangeCalculation Then

            ' Range runs reuse the first result: mode 3, the computed total flow as
            ' totalFluidFlowRate and the computed circuit counts. Only the supply inlet temperature
            ' changes between runs.
            i_selezione = ZenreVanDeclarations.RECOVERYROUTINETYPE.FIXEDCIRCUITS_SPECIFIEDFLOWRATE

            totalFluidFlowRate = TFR

            ' The first run's computed circuits become inputs, which the fixed-circuit mode needs.
            For ii = 0 To i_tot_pezzi - 1
                nr_circuiti(ii) = circuits_num(ii)
            Next


            ' The lists are rebuilt on every calculation. Each temperature in Range_AST adds
            ' exactly one entry to every other list, with zeros or an empty string when its run
            ' fails. So index k in any list belongs to Range_AST(k).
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

            ' Builds five temperatures on a 5-degree grid, starting at the multiple of 5 at or
            ' below the first S1 inlet temperature and skipping that temperature itself. Example:
            ' 12 gives 10, 15, 20, 25, 30; 10 starts at 5 and gives 5, 15, 20, 25, 30; -3 gives
            ' -5, 0, 5, 10, 15.
            Dim first_value As Double = Math.Floor(airInletTemperature(0) / 5) * 5
            If first_value = airInletTemperature(0) Then first_value -= 5

            For ii = 0 To 4
                If first_value = airInletTemperature(0) Then first_value += 5
                Range_AST.Add(first_value)
                first_value += 5
            Next

            For Each AST_single As Double In Range_AST

                ' Only S1 pieces change inlet temperature, and E1 pieces keep theirs. The array is
                ' overwritten in place, so after the loop it holds the last range value.
                For ii = 0 To nr_pezzi_secA - 1
                    airInletTemperature(ii) = AST_single
                Next

                ' Same call and arrays as the first run. Its outputs overwrite the first run's
                ' results, which stay on screen because the controls were already filled.
                err_dll = Recovery(winter, i_tot_pezzi, _
                        i_selezione, FLUIDO_TYPE, FLUIDO_SPEC_bis, Globals.GetAMSLForDLLCall(amsl), calc_type, geometry, finspacing, nr_circuiti, foulingFactor, _
                        safety_factor_percent, airFlowRate, airInletTemperature, airInletHumidity, totalFluidFlowRate, status_FT, _
                        lim_length_mm, lim_height_mm, nr_rows_user, limit_dp_pa, airProperties, fluid_name, _
                        fluid_cal_kcalkgC, fluid_spec_weight_kgmc, fluid_kinem_visc, fluid_therm_cond, timeoutms, rec_timeoutms, rsAirFlowRate, air_tubes_vel_mpers, rsAirInletTemperature, rsAirInletHumidity, _
                        rsAirOutletTemperature, rsAirOutletHumidity, air_fins_press_drop_pa, rsSHF, rsH2O, liquid_intemp, liquid_outtemp, rsFluidFlowRate, _
                        liquid_velocity_mpers, rsFluidPressureDrop, rsNomCapacity, rsMaxCapacity, rsLength, rsHeight, rows_nr, circuits_num, rsPrimarySurface, _
                        rsSecondarySurface, rsVolume, rsWeight, airPressure, headerPressureDrop, airMassFlowRate, fluidMassFlowRate, airInletWater, airOutletWater, massPercentualVapourInAir, Reynolds, OfferNr, Res1, codePtr, fluidNamePtr, lErrDLL, lWarningOnValue, LC_3)


                ' The error code is stored before the check, so failed temperatures stay visible
                ' in Range_Result.
                Range_Result.Add(err_dll)

                ' On failure, the other lists get placeholders and GoTo skips the rest of this
                ' iteration.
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

                ' Range runs release the native strings without copying them, since only numeric
                ' results are kept.
                Try
                    Marshal.Copy(codePtr, pName, 0, i_tot_pezzi)

                    For ii = 0 To i_tot_pezzi - 1
                        Marshal.FreeCoTaskMem(pName(ii))
                    Next

                    Marshal.FreeCoTaskMem(codePtr)
                Catch ex As Exception
                End Try

                Try
                    Marshal.Copy(fluidNamePtr, pName, 0, i_tot_pezzi)

                    For ii = 0 To i_tot_pezzi - 1
                        Marshal.FreeCoTaskMem(pName(ii))
                    Next

                    Marshal.FreeCoTaskMem(fluidNamePtr)
                Catch ex As Exception
                End Try

                ' Rounded the same way as lblTFR.
                Dim RangeFR As Double = Get_TFR(rsFluidFlowRate, nr_pezzi_secA)
                Range_TFR.Add(Math.Round(RangeFR * 1000, 3, MidpointRounding.AwayFromZero))


                ' Reuses the accumulators from the first run. Their new values are copied into the
                ' lists right after.
                Call GetVariousValues(i_tot_pezzi, pan, pan_second, _
                                      rsNomCapacity, rsFluidPressureDrop, rsFluidFlowRate, air_fins_press_drop_pa, rsAirFlowRate, rsAirOutletTemperature, rsAirInletTemperature, _
                                      total_capacity, total_pressure_drop, etares, hr, ifa, EGA1, NHR1)
                Range_TPD.Add(Math.Round(total_pressure_drop, 1, MidpointRounding.AwayFromZero))
                Range_ETA.Add(etares)
                Range_ICE.Add(ICE(liquid_intemp, liquid_outtemp))
                Range_IFA.Add(ifa)
                Range_EGA.Add(EGA1)
                Range_HR.Add(hr)
                Range_NHR.Add(NHR1)

NextValueInRange:

            Next

            ' Set only after all five temperatures are processed. The flag was cleared before the
            ' range block, so it stays False when RangeCalculation is off.
            Range_Calculated_ForPrint = True


        End If


    End Sub

    ''' <summary>
    ''' Returns "X" as soon as one index has a mean of inlet and outlet temperature below -1, and an
    ''' empty string otherwise. Example: -3 and 0 give -1.5 and "X"; -2 and 0 give exactly -1, which
    ''' does not count. The outlet array must be at least as long as the inlet array, because the
    ''' loop runs over the inlet length.
    ''' </summary>
    Private Function ICE(ByVal rsFluidInletTemperature() As Double, ByVal rsFluidOutletTemperature() As Double) As String

        Dim i As Integer, TM As Double
        Dim frost As Boolean

        frost = False

        For i = 0 To rsFluidInletTemperature.Length - 1
            TM = (rsFluidInletTemperature(i) + rsFluidOutletTemperature(i)) / 2

            If TM < -1 Then
                frost = True
                Exit For
            End If
        Next i

        If frost = True Then Return ("X") Else Return ("")

    End Function

End Class
