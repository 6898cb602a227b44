Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cooling coil calculation (mode 2): the heating handler
    ''' (frmMain.HeatingCalculationAndCoolingPresets.vb) on the __DUE__RE family, with the cooling
    ''' boxes and the cooling result labels.
    ''' </summary>
    Private Sub btnCalcCoolingCoil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalcCoolingCoil.Click
        ' Presets run first so that the geometry fields and text boxes they write are the values
        ' read below.
        MilazoPreCalcCooling()
        DorvoVexPreCalcCooling()
        MivaDexPreCalcCooling()

        ' Cleared at the start of every pass, including the nested search passes below, which
        ' re-enter this handler.
        DRAWING_PONTE = 0

        ' Nested search calls and reloads of a saved case pass Nothing as sender.
        If sender IsNot Nothing Then
            text__STAMPA__RE.Clear()
        End If

        ' When validation fails the handler stops here, before the DLL call, and the result labels
        ' keep whatever the previous run wrote.
        If Not RECheckMyInputDUE() Then
            Exit Sub
        End If

        Dim nCircCooling As Integer
        ' Case code handed to the DLL. It stays 1 unless rows and air outlet are both given (then
        ' 2 or 3), and it is forced to 999 on any search or reload pass.
        nCircCooling = 1

        Dim PortAir, TinAir, RHinAir, iLength, iHeight, iNCircuits As Double
        Dim PortAcqua, TinAcqua, ToutAcqua As Double
        Dim iCapacity, iNRows, _EffettoCapiilare, _PreDistance As Double
        Dim oSHF, oCondensedWater, PressureDrop, oFluidMassFlowRate As Double
        Dim oAirHumidityOut, oPrimarySurface, oWeight, oSecondarySurface, PesoSpecificoFluido, CalorSpecificoFLuido As Double
        Dim oAirPressure, oInsideVolume As Double
        Dim iTOut As Double
        Dim Npassata, oInletWaterOnAir, oOutletWaterOnAir As Double
        Dim FluidName As String
        Dim oAirVelocity, oAirTin, oAirHumidityIn, oAirTOut, RHoutAria, HumRatioInAria, HumRatioOutAria, oFluidTOut As Double
        Dim oCapacity, oMaxCapacity, oAirMassFlowRate As Double

        Dim H5 As Integer
        Dim VisFluida, FlowRateFLUID, FlowRateAIR, ConducFluida As Double
        Dim oReynolds As Double
        Dim ReynoldsFluid As Double
        Dim Cp_WATER, WATERDEN, VISC_WATER, CONDUCT As Double

        Dim ATTIVA_LICENZA As String
        Dim oFluidVelocity, oNRows, oLength, oHeight, oFluidTin, oNCircuits, oHeader As Double
        Dim iDllwarnings As Integer
        Dim iCalcDry As Integer
        Dim oDryAirPressureDrop As Double
        Dim FaceVelocity As String
        Dim xstr0, xstr1 As String
        Dim iProduct As Integer

        ' Air flow from TextBox215 (velocity) × length × height × 1e-6 or from TextBox216.
        If TextBox216.Text = "" Then
            ' The 1e-6 turns length × height in millimetres into square metres. For example, 2.5
            ' m/s over 1000 × 500 gives 2.5 × 1000 × 500 × 1e-6 = 1.25 m³/s. If both TextBox215
            ' and TextBox216 hold text, neither branch runs and PortAir stays 0.
            PortAir = TextBox215.Text * TextBox228.Text * TextBox227.Text * 10 ^ -6
        End If
        If TextBox215.Text = "" Then
            ' Flag 0 takes the figure as entered per second. Flag 1 takes it per hour and divides
            ' by 3600, so 4500 becomes 1.25.
            If PORTATA2_m3h__DUE__RE = 0 Then
                PortAir = TextBox216.Text
            ElseIf PORTATA2_m3h__DUE__RE = 1 Then
                PortAir = TextBox216.Text / 3600
            End If
        End If
        TinAir = TextBox214.Text
        ' Entered as a percentage and passed as a fraction, so 50 becomes 0.5.
        RHinAir = TextBox213.Text / 100
        ' An empty outlet box leaves iTOut at 0; the same holds for ToutAcqua and for the other
        ' optional boxes read below.
        If TextBox212.Text <> "" Then iTOut = TextBox212.Text
        TinAcqua = TextBox219.Text
        If TextBox218.Text <> "" Then ToutAcqua = TextBox218.Text

        If TextBox217.Text <> "" Then
            If PORTATA1_lh__DUE__RE = 0 Then
                ' The 0.001 turns litres into cubic metres, and flag 1 also divides by 3600 from
                ' per hour. For example, 1800 l/h gives 1800 × 0.001 / 3600 = 0.0005.
                PortAcqua = TextBox217.Text * 0.001
            ElseIf PORTATA1_lh__DUE__RE = 1 Then
                PortAcqua = TextBox217.Text * 0.001 / 3600
            End If
        End If

        ' Multiplied by 1000 (12.5 becomes 12500); the capacities returned by the DLL are divided
        ' by 1000 again for display.
        If TextBox221.Text <> "" Then iCapacity = TextBox221.Text * 1000

        iLength = TextBox228.Text
        iHeight = TextBox227.Text
        If txtNRows_Cooling.Text <> "" Then iNRows = txtNRows_Cooling.Text
        ' The literal words "Same" and "Opp." leave iNCircuits at 0, so the DLL receives no
        ' circuit count.
        If TextBox222.Text <> "Same" And TextBox222.Text <> "Opp." Then iNCircuits = TextBox222.Text
        H5 = ComboBox21.SelectedIndex
        FluidName = FLUIDO_NOME__DUE__RE
        CalorSpecificoFLuido = FLUIDO_CAL_SPEC__DUE__RE
        PesoSpecificoFluido = FLUIDO_PES_SPEC__DUE__RE
        ' Scaled by 0.001 for the DLL; the viscosity the DLL returns is multiplied by 1000 before
        ' it is stored back in FLUID_VISCOSITY__DUE__RE.
        VisFluida = FLUIDO_VISC__DUE__RE * 0.001
        ConducFluida = FLUIDO_COND__DUE__RE

        ' Rows and air outlet given: 2 with the fluid outlet also given, 3 without it.
        If txtNRows_Cooling.Text <> "" And TextBox212.Text <> "" Then
            If TextBox218.Text <> "" Then
                nCircCooling = 2
            Else
                nCircCooling = 3
            End If
        End If

        ReynoldsFluid = 0
        oReynolds = 0
        ATTIVA_LICENZA = GlobalVars.regCtl.REcalcPassword
        oDryAirPressureDrop = 0

        ' A nonzero result asks the DLL for a dry-coil air pressure drop, which is shown in
        ' brackets at the end only when it is not negative.
        iCalcDry = GetCalculateDryData()

        ' Mode 2 check of the selected fluid and tube codes; a failure ends the handler before any
        ' search or DLL call.
        If Not Check(2, FLUIDO__DUE__RE, TUBI__DUE__RE) Then Exit Sub


        ' DorvoVex product search, as for heating: no rows given, each cooling product is tried
        ' until one passes with a fluid pressure drop within MAX_dp1_DUE__RE.
        Dim pFlagRE As Boolean
        ' pFlagRE is True only in a nested search pass, and in the outer call while its loop runs.
        ' A pass with it set returns right after the DLL call, without showing anything.
        pFlagRE = False
        ' vResetFlag set means this is the final reload after a search, so the search block is
        ' skipped and the selected product is simply calculated.
        If vResetFlag = True Then
        Else
            If vDorvoVex = True Then
                ' vFlagCalc False means no search is under way. When it is True, this call is one
                ' of the nested passes and only marks itself through the Else branch.
                If vFlagCalc = False Then
                    If iNRows = 0 Then
                        If MessageBox.Show("Iterate over DorvoVex products?", "Attention", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                            ' Clearing the box makes every nested pass, which re-reads it, run
                            ' with iCapacity 0. The outer call's own value is never used, because
                            ' it exits after the search.
                            If iCapacity <> 0 Then
                                TextBox221.Text = ""
                            End If

                            vFlagCalc = True
                            pFlagRE = True
                            ' Index 0 is never tried. Each nested pass reruns the whole handler
                            ' with the newly selected product. If no product passes, the loop ends
                            ' with the last product selected, and the final reload uses it.
                            For iProduct = 1 To cmbDorvoVexCooling.Items.Count - 1
                                cmbDorvoVexCooling.SelectedIndex = iProduct
                                Call btnCalcCoolingCoil_Click(Nothing, Nothing)
                                ' x and _CADUTA_PRESS1 are fields, so here they hold the nested
                                ' pass's DLL return code and fluid pressure drop. The first
                                ' product that both succeeds and stays within MAX_dp1_DUE__RE ends
                                ' the loop.
                                If CheckReturnValue(x, False, True) And _CADUTA_PRESS1 <= MAX_dp1_DUE__RE Then Exit For
                            Next

                            If iProduct >= cmbDorvoVexCooling.Items.Count Then iProduct = cmbDorvoVexCooling.Items.Count - 1

                            pFlagRE = False

                            ' The reload pass sees vResetFlag, recalculates the selected product
                            ' with case code 999 and fills the labels. It then clears both flags,
                            ' so the next click starts with no search state.
                            vResetFlag = True
                            Call btnCalcCoolingCoil_Click(Nothing, Nothing)
                            ' The reload has already shown the results, so the outer call does
                            ' nothing more.
                            Exit Sub
                        End If
                    End If
                Else
                    pFlagRE = True
                End If
            End If

        End If

        ' Zeroed before each call; the DLL fills this field and the search loop reads it after
        ' each nested pass.
        _CADUTA_PRESS1 = 0

        If vResetFlag Or pFlagRE Then
            ' 999 is sent on both nested search passes and the final reload, whatever the rows and
            ' outlet boxes say.
            nCircCooling = 999
        End If

        ' Mode 2 = cooling (DllFunctions.GetMode).
        x = REcalcFunctions.DLL(2, GEOMETRIA__DUE__RE, TUBI__DUE__RE, PASSO__DUE__RE, PASSO_LIBERO__DUE__RE, ALETTE__DUE__RE, If(RippleEdgeFin_Cooler, 1, 0), If(TurboFin_Cooler, 1, 0), FLUIDO__DUE__RE, FLUIDO_bis__DUE__RE, COLLETTORE__DUE__RE, COLLETTORE_dd__DUE__RE, CIRCUITI__DUE__RE, CInt(TUBI_SALTATI__DUE__RE), MAX_dp1_DUE__RE, Globals.GetAMSLForDLLCall(ALTEZZA_slm__DUE__RE), FATTORE_SPORCAMENTO__DUE__RE, FATTORE_SICUREZZA__DUE__RE, PortAir, 2.5#, TinAir, RHinAir, iTOut, TinAcqua, ToutAcqua, _EffettoCapiilare, _PreDistance, 0.0#, PortAcqua, 0.0#, iCapacity, iLength, iHeight, iNRows, iNCircuits, H5, FLUID_PERC_DEHUMIDIFICATION / 100, FlowRateAIR, oAirVelocity, oAirTin, oAirHumidityIn, oAirTOut, oAirHumidityOut, PressureDrop, oSHF, oCondensedWater, oFluidTin, oFluidTOut, HumRatioInAria, HumRatioOutAria, RHoutAria, FlowRateFLUID, oFluidVelocity, _CADUTA_PRESS1, oCapacity, oMaxCapacity, oLength, oHeight, oNRows, oNCircuits, oPrimarySurface, oSecondarySurface, oInsideVolume, oWeight, oAirPressure, oHeader, oAirMassFlowRate, oFluidMassFlowRate, oInletWaterOnAir, oOutletWaterOnAir, Npassata, xstr0, xstr1, ReynoldsFluid, ATTIVA_LICENZA, DEFINIZIONE_ARIA__DUE__RE, FluidName, CalorSpecificoFLuido, PesoSpecificoFluido, VisFluida, ConducFluida, nCircCooling, Globals.REcalcTimeoutMS, oReynolds, iDllwarnings, Cp_WATER, WATERDEN, VISC_WATER, CONDUCT, GlobalVars.regCtl.RecalcCheckInput, iCalcDry, oDryAirPressureDrop, 0.0#, 0.0#)
        If vResetFlag Then vFlagCalc = False : vResetFlag = False
        ' Nested passes stop here, leaving x and _CADUTA_PRESS1 for the loop without checking or
        ' displaying them. All other calls reset vFlagCalc and go on to show results.
        If pFlagRE = False Then vFlagCalc = False Else Exit Sub

        ' A failed return code stops the handler, so no label is overwritten with partial outputs.
        If CheckReturnValue(x, False, False) = False Then
            Exit Sub
        End If
        CheckWarningsValue(iDllwarnings, False)

        ' With no maximum capacity returned, the label shows the computed capacity instead.
        If oMaxCapacity = 0 Then oMaxCapacity = oCapacity
        ' The DLL gives the liquid flow in cubic metres per second, and this turns it into litres.
        ' For example, 0.0005 becomes 0.5, and flag 1 shows 0.5 × 3600 = 1800.
        FlowRateFLUID *= 1000
        Label303.Text = ToTwoDigits(oMaxCapacity * 0.001)
        If PORTATA2_m3h__DUE__RE = 0 Then
            Label272.Text = ToTwoDigits(FlowRateAIR)
        ElseIf PORTATA2_m3h__DUE__RE = 1 Then
            ' The per-hour figure is rounded to whole units; for example, 1.25 × 3600 shows 4500.
            Label272.Text = CDbl(String.Format("{0:F0}", FlowRateAIR * 3600))
        End If
        Label271.Text = ToTwoDigits(oAirVelocity)
        Label270.Text = ToTwoDigits(oAirTin)

        Label269.Text = ToTwoDigits(oAirHumidityIn * 100)
        Label268.Text = ToTwoDigits(oAirTOut)
        Label267.Text = ToTwoDigits(oAirHumidityOut * 100)
        lblRaffreddanteAriaPerditaDiCarico.Text = ToTwoDigits(PressureDrop)
        ' Sensible heat factor, and the condensed water in g/s.
        Label355.Text = ToTwoDigits(oSHF)
        Label354.Text = ToTwoDigits(oCondensedWater * 1000)
        Label291.Text = ToTwoDigits(oFluidTin)
        Label290.Text = ToTwoDigits(oFluidTOut)

        If PORTATA1_lh__DUE__RE = 0 Then
            Label289.Text = ToTwoSignificantDigits(FlowRateFLUID)
        ElseIf PORTATA1_lh__DUE__RE = 1 Then
            Label289.Text = CDbl(String.Format("{0:F0}", FlowRateFLUID * 3600))
        End If

        Label288.Text = ToTwoDigits(oFluidVelocity)
        ' Divided by 1000 for display only; the search compares the unscaled field against
        ' MAX_dp1_DUE__RE.
        Label287.Text = ToTwoDigits(_CADUTA_PRESS1 * 0.001)
        Label304.Text = ToTwoDigits(oCapacity * 0.001)
        ' Length and height come back in metres and are shown in millimetres, e.g. 0.8 shows 800.
        Label313.Text = ToTwoDigits(oLength * 1000)
        Label312.Text = ToTwoDigits(oHeight * 1000)
        ' Rows are shown with three decimals rather than through ToTwoDigits.
        Label311.Text = CDbl(String.Format("{0:F3}", oNRows))
        FaceVelocity = TextBox224.Text
        ' The face velocity shown is the text of TextBox224, not a DLL output. Dots become commas
        ' before ToTwoDigits reads it.
        FaceVelocity = FaceVelocity.Replace(".", ",")
        Label329.Text = ToTwoDigits(FaceVelocity)

        Label310.Text = ToTwoDigits(oNCircuits)
        Label309.Text = ToTwoDigits(oHeader * 0.001)
        Label337.Text = ToTwoDigits(oPrimarySurface)
        Label336.Text = ToTwoDigits(oSecondarySurface)
        Label330.Text = ToTwoDigits(oInsideVolume)
        Label332.Text = ToTwoDigits(oWeight)
        Label349.Text = ToTwoDigits(oAirPressure * 0.001)
        ' The safety factor is kept as a fraction and shown ×100; the fouling factor is shown
        ' ×10000.
        Label348.Text = ToTwoDigits(FATTORE_SICUREZZA__DUE__RE * 100)
        Label343.Text = ToTwoDigits(FATTORE_SPORCAMENTO__DUE__RE * 10000)

        ' Summary text written by the DLL.
        TextBox230.Text = xstr0

        ' Written unformatted, unlike the other labels.
        Label521.Text = FlowRateAIR
        Label522.Text = ToTwoDigits(oAirMassFlowRate)
        Label523.Text = ToTwoSignificantDigits(FlowRateFLUID)
        Label524.Text = ToTwoSignificantDigits(oFluidMassFlowRate)
        ' Water contents of the inlet and outlet air in g/kg.
        Label525.Text = ToTwoDigits(oInletWaterOnAir * 1000)
        Label526.Text = ToTwoDigits(oOutletWaterOnAir * 1000)

        ' Fluid code 10 keeps the user-defined name; any other code takes the name the DLL
        ' returned in xstr1.
        If FLUIDO__DUE__RE = 10 Then FLUID_NAME__DUE__RE = FLUIDO_NOME__DUE__RE Else FLUID_NAME__DUE__RE = xstr1

        ' Fluid properties returned by the DLL are stored back into the __DUE__RE fields, so later
        ' runs and other forms read the DLL's values.
        FLUID_SPEC_HEAD__DUE__RE = Cp_WATER
        FLUID_SPEC_WEIGHT__DUE__RE = WATERDEN
        FLUID_VISCOSITY__DUE__RE = VISC_WATER * 1000
        FLUID_CONDUCTIVITY__DUE__RE = CONDUCT
        ' The bracketed dry pressure drop appears only when the dry calculation was requested and
        ' the DLL returned a value of zero or more.
        If iCalcDry = 0 Or oDryAirPressureDrop < 0 Then
            lblRaffreddanteAriaPerditaDiCarico_Dry.Text = ""
        Else
            lblRaffreddanteAriaPerditaDiCarico_Dry.Text = "(" & ToTwoDigits(oDryAirPressureDrop) & ")"
        End If
        ' The Reynolds number is shown rounded to a whole number.
        Me.lblReynoldsCooler.Text = CDbl(String.Format("{0:F0}", oReynolds))
    End Sub

    ''' <summary>
    ''' Condensing coil calculation (mode 3): the evaporating handler
    ''' (frmMain.EvaporatingCalculation.vb) on the __Condenser__RE family, with the condenser boxes
    ''' and the condenser result labels.
    ''' </summary>
    Private Sub btnCalcCondensingCoil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcCondensingCoil.Click
        ' Reset at the start of each run, as in the cooling handler; this handler has no product
        ' search and never calls itself.
        DRAWING_PONTE = 0

        ' INPUT DATA
        Dim _DP_Max, _AirFlow, _Tin1, _UIN, _Tin2, _Ref1, _Ref2 As Double
        Dim _Superheat, _Subcooling, _Power, _Length, _Height, _NRows, _Circuits As Double
        Dim _TCond As Double
        Dim _Arrangement As Integer
        Dim _Password As String
        Dim _OutExtra, _Reynolds As Double
        Dim _CalcDry As Integer
        Dim _DP_Dry As Double
        Dim _str_err As String
        Dim _DLLReturn As Long
        Dim _MsgTrans As String
        Dim warnings_ As Integer
        Dim _OutText, _OutText2 As String

        ' OUTPUT DATA
        Dim _Out533, _Out532, _Out531, _Out530, _Out529, _Out528, _DP_Air, _SHF, _CondensedWater As Double
        Dim _Spare1, _Spare2, _Out513, _Out509, _Out514, _FluidFlow1, _Spare3, _Out511, _Out500, _Out499 As Double
        Dim _Out482, _Out481, _Out480, _Out479, _Out461, _Out460, _Out454, _Out456, _Out473, _Out478 As Double
        Dim _Out559, _FluidFlow2, _WaterIn, _WaterOut, _VaporFraction As Double
        Dim _Spare4, _Spare5, _Spare6, _Spare7 As Double

        If sender IsNot Nothing Then
            text__STAMPA__RE.Clear()
        End If

        ' A validation failure ends the run before any DLL call.
        If RECheckMyInputQUA() = False Then Exit Sub

        ' Fluid pressure drop ceiling, later lowered to MAX_dp1__Condenser__RE if that is smaller.
        ' A setting of 200000 therefore still sends 175000, and 150000 sends 150000.
        _DP_Max = 175000

        ' Air flow from TextBox267 (velocity) × length × height × 0.000001 or from TextBox268.
        If TextBox268.Text = "" Then _AirFlow = CDbl(TextBox267.Text) * CDbl(TextBox257.Text) * CDbl(TextBox256.Text) * 0.000001
        If TextBox267.Text = "" Then
            If PORTATA2_m3h__Condenser__RE = 0 Then
                _AirFlow = CDbl(TextBox268.Text)
            ElseIf PORTATA2_m3h__Condenser__RE = 1 Then
                _AirFlow = CDbl(TextBox268.Text) / 3600
            End If
        End If

        _Tin1 = CDbl(TextBox266.Text)
        ' The humidity percentage becomes a fraction. An empty TextBox264 on the next line leaves
        ' _Tin2 at 0.
        _UIN = CDbl(TextBox265.Text) / 100
        If TextBox264.Text <> "" Then _Tin2 = CDbl(TextBox264.Text)
        ' Superheat and subcooling come from the form fields, not from text boxes.
        _Superheat = T1_D_SURR__Condenser__RE
        _Subcooling = T1_D_SOTT__Condenser__RE
        ' The condensing (dew) temperature of this coil is also the plant's condensing temperature.
        _TCond = CDbl(TextBox262.Text)
        ' Multiplied by 1000 (e.g. 20 becomes 20000); the DLL outputs are scaled back by 0.001 for
        ' display.
        If TextBox259.Text <> "" Then _Power = CDbl(TextBox259.Text) * 1000
        _Length = CDbl(TextBox257.Text)
        _Height = CDbl(TextBox256.Text)
        If txtNRows_Condensing.Text <> "" Then _NRows = CDbl(txtNRows_Condensing.Text)
        ' "Same" and "Opp." leave _Circuits at 0, as in the cooling handler.
        If TextBox251.Text <> "Same" And TextBox251.Text <> "Opp." Then _Circuits = CDbl(TextBox251.Text)
        _Arrangement = ComboBox23.SelectedIndex
        _OutExtra = 0
        _Password = GlobalVars.regCtl.REcalcPassword
        _Reynolds = 0

        ' The smaller of the fixed ceiling and the configured limit wins.
        _DP_Max = System.Math.Min(_DP_Max, MAX_dp1__Condenser__RE)

        _DP_Dry = 0

        _CalcDry = GetCalculateDryData()

        ' Mode 3 check of the fluid and tube codes.
        If Not Check(3, FLUIDO__Condenser__RE, TUBI__Condenser__RE) Then
            Exit Sub
        End If

        'WATER LIMITATION
        If FLUIDO__Condenser__RE = 3 Then
            ' Fluid code 3 is limited to 30 for the condensing temperature: 35 stops with a
            ' message, and exactly 30 is allowed.
            If _TCond > 30 Then
                MsgBox("Out of range [Tfluid > 30]")
                Exit Sub
            End If
        End If

        _MsgTrans = ""
        ' Mode 3 = condensing (DllFunctions.GetMode).
        _DLLReturn = REcalcFunctions.DLL(3,
                      GEOMETRIA__Condenser__RE,
                      TUBI__Condenser__RE,
                      PASSO__Condenser__RE,
                      PASSO_LIBERO__Condenser__RE,
                      ALETTE__Condenser__RE,
                      If(RippleEdgeFin_Condenser, 1, 0),
                      If(TurboFin_Condenser, 1, 0),
                      FLUIDO__Condenser__RE,
                      0,
                      COLLETTORE_dd_evap__Condenser__RE,
                      COLLETTORE_dd_cond__Condenser__RE,
                      CIRCUITI__Condenser__RE,
                      CInt(TUBI_SALTATI__Condenser__RE),
                      _DP_Max,
                      Globals.GetAMSLForDLLCall(ALTEZZA_slm__Condenser__RE),
                      FATTORE_SPORCAMENTO__Condenser__RE,
                      FATTORE_SICUREZZA__Condenser__RE,
                      _AirFlow,
                      2.5,
                      _Tin1,
                      _UIN,
                      _Tin2,
                      _Ref1,
                      _Ref2,
                      _Superheat,
                      _Subcooling,
                      _TCond,
                      0,
                      _TCond,
                      _Power,
                      _Length,
                      _Height,
                      _NRows,
                      _Circuits,
                      _Arrangement,
                      FLUID_PERC_DEHUMIDIFICATION / 100,
                      _Out533,
                      _Out532,
                      _Out531,
                      _Out530,
                      _Out529,
                      _Out528,
                      _DP_Air,
                      _SHF,
                      _CondensedWater,
                      _Out513,
                      _Spare2,
                      _Spare1,
                      _Out509,
                      _Out514,
                      _FluidFlow1,
                      _Spare3,
                      _Out511,
                      _Out500,
                      _Out499,
                      _Out482,
                      _Out481,
                      _Out480,
                      _Out479,
                      _Out461,
                      _Out460,
                      _Out454,
                      _Out456,
                      _Out473,
                      _Out478,
                      _Out559,
                      _FluidFlow2,
                      _WaterIn,
                      _WaterOut,
                      _VaporFraction,
                      _OutText,
                      _OutText2,
                      _OutExtra,
                      _Password,
                      DEFINIZIONE_ARIA__Condenser__RE,
                      _MsgTrans,
                      0,
                      0,
                      0,
                      0,
                      1,
                      Globals.REcalcTimeoutMS,
                      _Reynolds,
                      warnings_,
                      _Spare4,
                      _Spare5,
                      _Spare6,
                      _Spare7,
                      CInt(GlobalVars.regCtl.RecalcCheckInput),
                      _CalcDry,
                      _DP_Dry,
                      0,
                      0)
        ' The Long return code is converted to Integer for the check; a failure leaves the labels
        ' unchanged.
        If Not REcalcFunctions.CheckReturnValue(CInt(_DLLReturn), False, False) Then
            Exit Sub
        End If
        REcalcFunctions.CheckWarningsValue(warnings_, False)

        ' Scaled by 0.001 before it is both shown and copied nowhere else.
        _Out511 *= 0.001

        ' The same fallback as cooling: with no maximum capacity, the computed one is shown.
        If _Out499 = 0 Then _Out499 = _Out500
        ' Turns cubic metres per second into litres per second, as for cooling.
        _FluidFlow1 *= 1000

        Label499.Text = ToTwoDigits(_Out499 * 0.001)
        If PORTATA2_m3h__Condenser__RE = 0 Then
            Label533.Text = ToTwoDigits(_Out533)
        ElseIf PORTATA2_m3h__Condenser__RE = 1 Then
            Label533.Text = CDbl(String.Format("{0:F0}", _Out533 * 3600))
        End If
        Label532.Text = ToTwoDigits(_Out532)
        Label531.Text = ToTwoDigits(_Out531)
        Label530.Text = ToTwoDigits(_Out530 * 100)
        Label529.Text = ToTwoDigits(_Out529)
        Label528.Text = ToTwoDigits(_Out528 * 100)
        lblCondensanteAriaPerditaDiCarico.Text = ToTwoDigits(_DP_Air)
        ' The refrigerant enters as hot gas: its inlet temperature is the hot gas temperature.
        Label513.Text = ToTwoDigits(_Out513)
        Label509.Text = ToTwoDigits(_Out509)
        If PORTATA1_lh__Condenser__RE = 0 Then
            Label512.Text = ToTwoSignificantDigits(_FluidFlow1)
        ElseIf PORTATA1_lh__Condenser__RE = 1 Then
            ' With the per-hour flag, the label shows the DLL's second flow output directly
            ' instead of converting _FluidFlow1.
            Label512.Text = ToTwoSignificantDigits(_FluidFlow2)
        End If
        Label514.Text = ToTwoDigits(_Out514)
        Label511.Text = ToTwoDigits(_Out511)
        Label564.Text = ToTwoDigits(_OutExtra)

        Label500.Text = ToTwoDigits(_Out500 * 0.001)
        Label482.Text = ToTwoDigits(_Out482 * 1000)
        Label481.Text = ToTwoDigits(_Out481 * 1000)
        ' Shown with no decimals.
        Label480.Text = String.Format("{0:F0}", _Out480)

        ' The text of TextBox253 is displayed, not a DLL output; dots become commas before
        ' conversion.
        _str_err = TextBox253.Text
        _str_err = _str_err.Replace(".", ",")
        Label498.Text = ToTwoDigits(CDbl(_str_err))

        Label479.Text = ToTwoDigits(_Out479)
        Label478.Text = ToTwoDigits(_Out478 * 0.001)
        Label461.Text = ToTwoDigits(_Out461)
        Label460.Text = ToTwoDigits(_Out460)
        Label454.Text = ToTwoDigits(_Out454)
        Label456.Text = ToTwoDigits(_Out456)
        Label473.Text = ToTwoDigits(_Out473 * 0.001)
        Label472.Text = ToTwoDigits(FATTORE_SICUREZZA__Condenser__RE * 100)
        Label467.Text = ToTwoDigits(FATTORE_SPORCAMENTO__Condenser__RE * 10000)

        'Summary
        TextBox250.Text = _OutText

        ' Written unformatted.
        Label558.Text = _Out533
        Label559.Text = ToTwoDigits(_Out559)
        Label560.Text = ToTwoSignificantDigits(_FluidFlow1)
        Label561.Text = ToTwoSignificantDigits(_FluidFlow2)

        ' As for cooling, the bracketed dry pressure drop appears only when requested and not
        ' negative.
        If (_CalcDry = 0 Or _DP_Dry < 0) Then
            lblCondensanteAriaPerditaDiCarico_Dry.Text = ""
        Else
            lblCondensanteAriaPerditaDiCarico_Dry.Text = "(" + CStr(ToTwoDigits(_DP_Dry)) + ")"
        End If
        ' The Reynolds number is shown rounded to a whole number.
        lblReynolsCondensator.Text = CDbl(String.Format("{0:F0}", _Reynolds))
    End Sub

End Class
