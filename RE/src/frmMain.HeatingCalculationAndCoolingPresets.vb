' Runs the heating-coil rating from the form's inputs through REcalcFunctions.DLL and fills the
' result labels, and holds three sets of cooling presets that write fixed geometry into shared
' fields and cooling text boxes. The click handler applies the heating presets, validates input,
' converts the typed flows to per-second volumes, calls the kernel once and formats its outputs.
' With DorvoVex presets active it can run a product search instead: it calls itself for each entry
' of cmbDorvoVexHeating, stops at the first one that passes CheckReturnValue within
' MAX_dp1_UNO__RE, and ends with one more call that shows that product. The search is coordinated
' through the fields vFlagCalc, vResetFlag, x and _CADUTA_PRESS1, which the nested calls set and
' the outer call reads.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Public Shared DRAWING_PONTE As Integer
    Public Shared CODE_PONTE As String = ""
    ''' <summary>
    ''' The FLUID_* fields are outputs, filled after a successful heating run from the kernel's
    ''' fluid properties and name. The FLUIDO_* fields below are the inputs passed to the kernel.
    ''' </summary>
    Public Shared FLUID_NAME__RE As String
    Public Shared FLUID_SPEC_HEAD__RE As Double
    Public Shared FLUID_SPEC_WEIGHT__RE As Double
    Public Shared FLUID_VISCOSITY__RE As Double
    Public Shared FLUID_CONDUCTIVITY__RE As Double
    ''' <summary>
    ''' Each flag gates one family of presets: a cooling PreCalc routine below changes nothing
    ''' unless its flag is True and its combo has an entry past index 0 selected.
    ''' </summary>
    Dim vMilazo As Boolean
    Public vDorvoVex As Boolean
    Dim vMivaDex As Boolean
    Public Shared FLUIDO_NOME__RE As String
    Public Shared FLUIDO_CAL_SPEC__RE As Double
    Public Shared FLUIDO_PES_SPEC__RE As Double
    Public Shared FLUIDO_VISC__RE As Double
    Public Shared FLUIDO_COND__RE As Double
    ''' <summary>
    ''' Search state: vFlagCalc is True while the DorvoVex loop runs nested calls, and vResetFlag
    ''' marks the closing call that shows the chosen product. Both are cleared right after that
    ''' call's kernel run.
    ''' </summary>
    Dim vFlagCalc As Boolean
    Dim vResetFlag As Boolean
    ''' <summary>
    ''' Fluid-side pressure drop written by the kernel. It is a field rather than a local so the
    ''' search loop can test the value left by each nested call. It is shown in Label198 divided by
    ''' 1000.
    ''' </summary>
    Dim _CADUTA_PRESS1 As Double
    ''' <summary>
    ''' Kernel return code, kept as a field for the same reason, so the search loop can judge each
    ''' nested call's result with CheckReturnValue.
    ''' </summary>
    Dim x As Long

    Friend WithEvents cmbDorvoVexCooling As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' The heating presets are applied before the input check and before the text boxes are read,
    ''' so both see whatever the presets have written.
    ''' </summary>
    Private Sub btnCalcHeatingCoil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalcHeatingCoil.Click
        MilazoPreCalcHeating()
        DorvoVexPreCalcHeating()
        MivaDexPreCalcHeating()

        DRAWING_PONTE = 0

        ' A Nothing sender marks a nested call from the product search. Those calls skip clearing
        ' text__STAMPA__RE, so only a user click resets it.
        If sender IsNot Nothing Then
            text__STAMPA__RE.Clear()
        End If

        If Not RECheckMyInputUNO() Then
            Exit Sub
        End If

        Dim nCircHeating As Integer
        nCircHeating = 1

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
        Dim PortAirDry As Double
        Dim iCalcDry As Integer
        Dim oDryAirPressureDrop, DryHeatPressDrop As Double
        Dim FaceVelocity As String
        Dim xstr0, xstr1 As String
        Dim iProduct As Integer

        ' Air flow either comes from face velocity times face area or is typed directly. With
        ' TextBox192 empty, TextBox193 is multiplied by TextBox205, TextBox204 and 10^-6, e.g. 2.5
        ' × 1000 × 500 × 10^-6 = 1.25.
        If TextBox192.Text = "" Then
            PortAir = TextBox193.Text * TextBox205.Text * TextBox204.Text * 10 ^ -6
        End If
        ' With TextBox193 empty the typed flow is used, divided by 3600 when PORTATA2_m3h__RE is
        ' 1, so 7200 becomes 2. If both boxes are filled, neither branch runs and PortAir stays 0.
        If TextBox193.Text = "" Then
            If PORTATA2_m3h__RE = 0 Then
                PortAir = TextBox192.Text
            ElseIf PORTATA2_m3h__RE = 1 Then
                PortAir = TextBox192.Text / 3600
            End If
        End If
        TinAir = TextBox194.Text
        RHinAir = TextBox195.Text / 100
        ' iTOut and ToutAcqua stay 0 when their boxes are blank, and those same blanks decide
        ' nCircHeating below.
        If TextBox196.Text <> "" Then iTOut = TextBox196.Text
        TinAcqua = TextBox200.Text
        If TextBox199.Text <> "" Then ToutAcqua = TextBox199.Text

        ' Fluid flow is scaled by 0.001, and also divided by 3600 when PORTATA1_lh__RE is 1, so
        ' 3600 gives 0.001. The display code at the end reverses both steps.
        If TextBox198.Text <> "" Then
            If PORTATA1_lh__RE = 0 Then
                PortAcqua = TextBox198.Text * 0.001
            ElseIf PORTATA1_lh__RE = 1 Then
                PortAcqua = TextBox198.Text * 0.001 / 3600
            End If
        End If

        ' Capacity is passed multiplied by 1000, the same factor the capacity outputs are divided
        ' by for display. A blank box leaves it at 0.
        If TextBox197.Text <> "" Then iCapacity = TextBox197.Text * 1000

        iLength = TextBox205.Text
        iHeight = TextBox204.Text
        If txtNRows_Heating.Text <> "" Then iNRows = txtNRows_Heating.Text
        ' The text values "Same" and "Opp." leave iNCircuits at 0.
        If TextBox207.Text <> "Same" And TextBox207.Text <> "Opp." Then iNCircuits = TextBox207.Text
        ' H5 is the raw SelectedIndex, so it is −1 when nothing is selected, and it is passed to
        ' the kernel unchanged.
        H5 = ComboBox20.SelectedIndex
        FluidName = FLUIDO_NOME__RE
        CalorSpecificoFLuido = FLUIDO_CAL_SPEC__RE
        PesoSpecificoFluido = FLUIDO_PES_SPEC__RE
        ' Multiplied by 0.001 for the call; the returned viscosity is multiplied by 1000 again
        ' when stored in FLUID_VISCOSITY__RE for display.
        VisFluida = FLUIDO_VISC__RE * 0.001
        ConducFluida = FLUIDO_COND__RE

        ' Calculation mode is 1 by default. It is 2 when rows, TextBox196 and TextBox199 are all
        ' filled, and 3 when rows and TextBox196 are filled but TextBox199 is blank.
        If txtNRows_Heating.Text <> "" And TextBox196.Text <> "" Then
            If TextBox199.Text <> "" Then
                nCircHeating = 2
            Else
                nCircHeating = 3
            End If
        End If

        ReynoldsFluid = 0
        oReynolds = 0
        ATTIVA_LICENZA = GlobalVars.regCtl.REcalcPassword
        oDryAirPressureDrop = 0

        ' iCalcDry is sent to the kernel and is also used at the end to decide whether the dry
        ' pressure drop is shown.
        iCalcDry = GetCalculateDryData()

        ' Check must pass for the selected fluid and tube before either the search or the kernel
        ' call can run.
        If Not Check(1, FLUIDO__RE, TUBI__RE) Then Exit Sub


        ' pFlagRE is True when this call is one step of the product search and must stop right
        ' after the kernel call.
        Dim pFlagRE As Boolean
        pFlagRE = False
        If vResetFlag = True Then
        Else

            ' The product search is offered only for DorvoVex presets, only when no search is
            ' running (vFlagCalc False), and only when txtNRows_Heating is empty or zero.
            If vDorvoVex = True Then
                If vFlagCalc = False Then
                    If iNRows = 0 Then
                        If MessageBox.Show("Iterate over DorvoVex products?", "Attention", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                            ' Blanking the box keeps iCapacity at 0 in every nested run, because the
                            ' TextBox197 read above fills it only when the text is non-empty.
                            If iCapacity <> 0 Then
                                TextBox197.Text = ""
                            End If

                            ' Set before the loop because otherwise each nested call would reach
                            ' the MessageBox again and start a loop of its own.
                            vFlagCalc = True
                            pFlagRE = True ' exit the routine
                            ' Starts at index 1, so entry 0 is never tried.
                            For iProduct = 1 To cmbDorvoVexHeating.Items.Count - 1
                                cmbDorvoVexHeating.SelectedIndex = iProduct
                                ' In this nested call vFlagCalc is already True, so it takes the
                                ' Else branch that sets pFlagRE, runs the kernel with nCircHeating =
                                ' 999 and exits before touching any label.
                                Call btnCalcHeatingCoil_Click(Nothing, Nothing)
                                ' The loop stops at the first product whose return code passes
                                ' CheckReturnValue with these arguments and whose _CADUTA_PRESS1
                                ' is within MAX_dp1_UNO__RE. If none passes, the last entry stays
                                ' selected.
                                If CheckReturnValue(x, False, True) And _CADUTA_PRESS1 <= MAX_dp1_UNO__RE Then Exit For
                            Next

                            ' Without an Exit For, the loop counter ends at Items.Count, one past
                            ' the last index, so it is pulled back to Count − 1. With 6 entries it
                            ' ends at 5.
                            If iProduct >= cmbDorvoVexHeating.Items.Count Then iProduct = cmbDorvoVexHeating.Items.Count - 1

                            pFlagRE = False ' enable the calculation, only if last DorvoVex product

                            ' The closing run starts with vResetFlag set, so it skips the prompt,
                            ' still passes 999 to the kernel, then clears both flags right after
                            ' the kernel call and fills the labels for the product left selected.
                            vResetFlag = True
                            Call btnCalcHeatingCoil_Click(Nothing, Nothing)
                            ' Exit Sub keeps this outer call from running the kernel a second time
                            ' after the closing call has already filled the labels.
                            Exit Sub
                        End If
                    End If
                Else
                    pFlagRE = True
                End If
            End If

        End If

        ' Cleared before every kernel call, so the search loop's test never sees the previous
        ' product's drop.
        _CADUTA_PRESS1 = 0

        If vResetFlag Or pFlagRE Then
            ' The 1/2/3 mode chosen above is overridden during a product search and during its
            ' closing run.
            nCircHeating = 999
        End If

        ' The kernel returns a status code in x and writes its results into the variables listed
        ' after the inputs. 2.5 and the literal zeros are fixed arguments, and the
        ' dehumidification percentage is passed as a fraction.
        x = REcalcFunctions.DLL(1, GEOMETRIA__RE, TUBI__RE, PASSO__RE, PASSO_LIBERO__RE, ALETTE__RE, If(RippleEdgeFin_Heater, 1, 0), If(TurboFin_Heater, 1, 0), FLUIDO__RE, FLUIDO_bis__RE, COLLETTORE__RE, COLLETTORE_dd__RE, CIRCUITI__RE, TUBI_SALTATI__RE, MAX_dp1_UNO__RE, Globals.GetAMSLForDLLCall(ALTEZZA_slm__RE), FATTORE_SPORCAMENTO__RE, FATTORE_SICUREZZA__RE, PortAir, 2.5#, TinAir, RHinAir, iTOut, TinAcqua, ToutAcqua, _EffettoCapiilare, _PreDistance, 0.0#, PortAcqua, 0.0#, iCapacity, iLength, iHeight, iNRows, iNCircuits, H5, FLUID_PERC_DEHUMIDIFICATION / 100, FlowRateAIR, oAirVelocity, oAirTin, oAirHumidityIn, oAirTOut, oAirHumidityOut, PressureDrop, oSHF, oCondensedWater, oFluidTin, oFluidTOut, HumRatioInAria, HumRatioOutAria, RHoutAria, FlowRateFLUID, oFluidVelocity, _CADUTA_PRESS1, oCapacity, oMaxCapacity, oLength, oHeight, oNRows, oNCircuits, oPrimarySurface, oSecondarySurface, oInsideVolume, oWeight, oAirPressure, oHeader, oAirMassFlowRate, oFluidMassFlowRate, oInletWaterOnAir, oOutletWaterOnAir, Npassata, xstr0, xstr1, ReynoldsFluid, ATTIVA_LICENZA, DEFINIZIONE_ARIA__RE, FluidName, CalorSpecificoFLuido, PesoSpecificoFluido, VisFluida, ConducFluida, nCircHeating, Globals.REcalcTimeoutMS, oReynolds, iDllwarnings, Cp_WATER, WATERDEN, VISC_WATER, CONDUCT, GlobalVars.regCtl.RecalcCheckInput, iCalcDry, oDryAirPressureDrop, 0.0#, 0.0#)
        ' Clearing both flags here, before the pFlagRE test, lets the closing search call go on to
        ' fill the labels.
        If vResetFlag Then vFlagCalc = False : vResetFlag = False
        ' Search steps leave here with vFlagCalc still True, so the next nested call stays in
        ' search mode. A plain run resets the flag.
        If pFlagRE = False Then vFlagCalc = False Else Exit Sub

        ' When this returns False the routine stops before any label changes, so the previous
        ' results stay on screen.
        If CheckReturnValue(x, False, False) = False Then
            Exit Sub
        End If
        CheckWarningsValue(iDllwarnings, False)

        ' When the kernel returns 0 for the maximum capacity, the nominal capacity is shown
        ' instead.
        If oMaxCapacity = 0 Then oMaxCapacity = oCapacity
        ' Scaled by 1000 to undo the 0.001 input factor. With PORTATA1_lh__RE = 1 the display also
        ' multiplies by 3600, e.g. 0.001 → 1 → 3600.
        FlowRateFLUID *= 1000
        ' Capacities are divided by 1000 for display, mirroring the ×1000 applied to iCapacity on
        ' input.
        Label218.Text = ToTwoDigits(oMaxCapacity * 0.001)
        If PORTATA2_m3h__RE = 0 Then
            Label197.Text = ToTwoDigits(FlowRateAIR)
        ElseIf PORTATA2_m3h__RE = 1 Then
            ' In per-hour mode the flow is rounded to a whole number by formatting it with F0 and
            ' converting the text back to Double.
            Label197.Text = CDbl(String.Format("{0:F0}", FlowRateAIR * 3600))
        End If
        Label191.Text = ToTwoDigits(oAirVelocity)
        Label192.Text = ToTwoDigits(oAirTin)

        ' Humidities come back as fractions and are shown as percentages, just as RHinAir was
        ' divided by 100 on input.
        Label193.Text = ToTwoDigits(oAirHumidityIn * 100)
        Label194.Text = ToTwoDigits(oAirTOut)
        Label195.Text = ToTwoDigits(oAirHumidityOut * 100)
        lblRiscaldanteAriaPerditaDiCarico.Text = ToTwoDigits(PressureDrop)
        Label213.Text = ToTwoDigits(oFluidTin)
        Label212.Text = ToTwoDigits(oFluidTOut)

        If PORTATA1_lh__RE = 0 Then
            Label211.Text = ToTwoSignificantDigits(FlowRateFLUID)
        ElseIf PORTATA1_lh__RE = 1 Then
            Label211.Text = CDbl(String.Format("{0:F0}", FlowRateFLUID * 3600))
        End If

        Label210.Text = ToTwoDigits(oFluidVelocity)
        Label198.Text = ToTwoDigits(_CADUTA_PRESS1 * 0.001)
        Label219.Text = ToTwoDigits(oCapacity * 0.001)
        Label261.Text = ToTwoDigits(oLength * 1000)
        Label262.Text = ToTwoDigits(oHeight * 1000)
        Label263.Text = CDbl(String.Format("{0:F3}", oNRows))
        ' Face velocity is shown straight from the input box TextBox209, not from a kernel output.
        ' Its dot is swapped for a comma before ToTwoDigits receives it.
        FaceVelocity = TextBox209.Text
        FaceVelocity = FaceVelocity.Replace(".", ",")
        Label264.Text = ToTwoDigits(FaceVelocity)

        Label265.Text = ToTwoDigits(oNCircuits)
        Label266.Text = ToTwoDigits(oHeader * 0.001)
        Label237.Text = ToTwoDigits(oPrimarySurface)
        Label236.Text = ToTwoDigits(oSecondarySurface)
        Label242.Text = ToTwoDigits(oInsideVolume)
        Label243.Text = ToTwoDigits(oWeight)
        Label255.Text = ToTwoDigits(oAirPressure * 0.001)
        ' The safety factor is shown ×100 and the fouling factor ×10000; both come from the shared
        ' settings, not from the kernel.
        Label254.Text = ToTwoDigits(FATTORE_SICUREZZA__RE * 100)
        Label249.Text = ToTwoDigits(FATTORE_SPORCAMENTO__RE * 10000)

        TextBox210.Text = xstr0

        ' Label84 gets the raw air flow with no rounding, unlike Label197.
        Label84.Text = FlowRateAIR
        Label85.Text = ToTwoDigits(oAirMassFlowRate)
        Label150.Text = ToTwoSignificantDigits(FlowRateFLUID)
        Label251.Text = ToTwoSignificantDigits(oFluidMassFlowRate)

        ' When FLUIDO__RE is 10 the name held in FLUIDO_NOME__RE is kept. Otherwise the name the
        ' kernel returned in xstr1 is used.
        If FLUIDO__RE = 10 Then FLUID_NAME__RE = FLUIDO_NOME__RE Else FLUID_NAME__RE = xstr1

        FLUID_SPEC_HEAD__RE = Cp_WATER
        FLUID_SPEC_WEIGHT__RE = WATERDEN
        FLUID_VISCOSITY__RE = VISC_WATER * 1000
        FLUID_CONDUCTIVITY__RE = CONDUCT
        ' The dry value is shown in brackets only when the dry calculation is enabled and
        ' oDryAirPressureDrop is not negative.
        If iCalcDry = 0 Or oDryAirPressureDrop < 0 Then
            lblRiscaldanteAriaPerditaDiCarico_Dry.Text = ""
        Else
            lblRiscaldanteAriaPerditaDiCarico_Dry.Text = "(" & ToTwoDigits(oDryAirPressureDrop) & ")"
        End If
        ' The Reynolds number is rounded to a whole number via F0 formatting.
        Me.lblReynoldsHeater.Text = CDbl(String.Format("{0:F0}", oReynolds))
    End Sub

    ''' <summary>
    ''' Applies one of seven fixed geometries chosen in cmbMilazoCooling: index 0 leaves everything
    ''' untouched, and index n selects Case n − 1. The values overwrite the cooling text boxes and
    ''' the shared __DUE__ fields, replacing anything typed there. An index past the last Case sets
    ''' only GEOMETRIA__DUE__RE and TUBI__DUE__RE.
    ''' </summary>
    Private Sub MilazoPreCalcCooling()
        If vMilazo = True And cmbMilazoCooling.SelectedIndex > 0 Then
            ' Every preset fixes GEOMETRIA__DUE__RE = 2. TUBI__DUE__RE is 1 here and in DorvoVex,
            ' and 2 in MivaDex.
            GEOMETRIA__DUE__RE = 2
            TUBI__DUE__RE = 1

            ' TextBox227/228 take 950/870 in Cases 0–3 and 800/670 in Cases 4–6.
            ' TUBI_SALTATI__DUE__RE and COLLETTORE__DUE__RE are the same in every case.
            Select Case cmbMilazoCooling.SelectedIndex - 1
                Case 0 'Î¦13x0,5
                    ALETTE__DUE__RE = 1
                    TextBox227.Text = "950"
                    txtNRows_Cooling.Text = "4"
                    TextBox228.Text = "870"
                    PASSO__DUE__RE = 3
                    TextBox222.Text = "22"
                    TUBI_SALTATI__DUE__RE = 0
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 6
                Case 1 'Î¦16x06
                    ALETTE__DUE__RE = 3
                    TextBox227.Text = "950"
                    txtNRows_Cooling.Text = "2"
                    TextBox228.Text = "870"
                    PASSO__DUE__RE = 8
                    TextBox222.Text = "13"
                    TUBI_SALTATI__DUE__RE = 0
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 6
                Case 2 'Î¦16x06
                    ALETTE__DUE__RE = 1
                    TextBox227.Text = "950"
                    txtNRows_Cooling.Text = "2"
                    TextBox228.Text = "870"
                    PASSO__DUE__RE = 4
                    TextBox222.Text = "13"
                    TUBI_SALTATI__DUE__RE = 0
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 6
                Case 3 'Î¦22x08
                    ALETTE__DUE__RE = 4
                    TextBox227.Text = "950"
                    txtNRows_Cooling.Text = "6"
                    TextBox228.Text = "870"
                    PASSO__DUE__RE = 6
                    TextBox222.Text = "28"
                    TUBI_SALTATI__DUE__RE = 0
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 7
                Case 4 'Î¦22x08
                    ALETTE__DUE__RE = 3
                    TextBox227.Text = "800"
                    txtNRows_Cooling.Text = "2"
                    TextBox228.Text = "670"
                    PASSO__DUE__RE = 10
                    TextBox222.Text = "8"
                    TUBI_SALTATI__DUE__RE = 0
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 5
                Case 5 'Î¦22x08
                    ALETTE__DUE__RE = 1
                    TextBox227.Text = "800"
                    txtNRows_Cooling.Text = "2"
                    TextBox228.Text = "670"
                    PASSO__DUE__RE = 4
                    TextBox222.Text = "8"
                    TUBI_SALTATI__DUE__RE = 0
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 5
                Case 6 'Î¦22x08
                    ALETTE__DUE__RE = 1
                    TextBox227.Text = "800"
                    txtNRows_Cooling.Text = "4"
                    TextBox228.Text = "670"
                    PASSO__DUE__RE = 4
                    TextBox222.Text = "14"
                    TUBI_SALTATI__DUE__RE = 0
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 5
            End Select
        End If
        Dim ratio As Integer
    End Sub

    ''' <summary>
    ''' Follows the Milazo pattern for cmbDorvoVexCooling with six cases, and also sets ComboBox21.
    ''' </summary>
    Private Sub DorvoVexPreCalcCooling()
        If vDorvoVex = True And cmbDorvoVexCooling.SelectedIndex > 0 Then
            GEOMETRIA__DUE__RE = 2
            TUBI__DUE__RE = 1
            ' "1/3" is the default for every DorvoVex preset. Only Case 3 replaces it with "T".
            ComboBox21.Text = "1/3"

            ' Cases 3–5 reuse the TextBox227/228 sizes of Cases 0–2 but switch to ALETTE 9, three
            ' rows and TUBI_SALTATI 5. Case 5 also raises TextBox222 from 5 to 7.
            Select Case cmbDorvoVexCooling.SelectedIndex - 1
                Case 0 'Î¦14x0,5 C.160
                    ALETTE__DUE__RE = 1
                    TextBox227.Text = "225"
                    txtNRows_Cooling.Text = "2"
                    TextBox228.Text = "195"
                    PASSO__DUE__RE = 3
                    TextBox222.Text = "2"
                    TUBI_SALTATI__DUE__RE = 2
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 1
                Case 1 'Î¦16x05 C.130S
                    ALETTE__DUE__RE = 1
                    TextBox227.Text = "325"
                    txtNRows_Cooling.Text = "2"
                    TextBox228.Text = "280"
                    PASSO__DUE__RE = 3
                    TextBox222.Text = "3"
                    TUBI_SALTATI__DUE__RE = 2
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 3
                Case 2 'Î¦16x05 C.220S
                    ALETTE__DUE__RE = 1
                    TextBox227.Text = "475"
                    txtNRows_Cooling.Text = "2"
                    TextBox228.Text = "445"
                    PASSO__DUE__RE = 3
                    TextBox222.Text = "5"
                    TUBI_SALTATI__DUE__RE = 2
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 3
                Case 3 'Î¦14x0,5 C.160
                    ComboBox21.Text = "T"
                    ALETTE__DUE__RE = 9
                    TextBox227.Text = "225"
                    txtNRows_Cooling.Text = "3"
                    TextBox228.Text = "195"
                    PASSO__DUE__RE = 3
                    TextBox222.Text = "2"
                    TUBI_SALTATI__DUE__RE = 5
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 1
                Case 4 'Î¦16x05 C.130S
                    ALETTE__DUE__RE = 9
                    TextBox227.Text = "325"
                    txtNRows_Cooling.Text = "3"
                    TextBox228.Text = "280"
                    PASSO__DUE__RE = 3
                    TextBox222.Text = "3"
                    TUBI_SALTATI__DUE__RE = 5
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 3
                Case 5 'Î¦16x05 C.220S
                    ALETTE__DUE__RE = 9
                    TextBox227.Text = "475"
                    txtNRows_Cooling.Text = "3"
                    TextBox228.Text = "445"
                    PASSO__DUE__RE = 3
                    TextBox222.Text = "7"
                    TUBI_SALTATI__DUE__RE = 5
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 3
            End Select
        End If
        Dim ratio As Integer
    End Sub

    ''' <summary>
    ''' Three presets for cmbMivaDexCooling, using the same selection rule as the other two
    ''' routines.
    ''' </summary>
    Private Sub MivaDexPreCalcCooling()
        If vMivaDex = True And cmbMivaDexCooling.SelectedIndex > 0 Then
            GEOMETRIA__DUE__RE = 2
            TUBI__DUE__RE = 2
            Select Case cmbMivaDexCooling.SelectedIndex - 1
                Case 0
                    ALETTE__DUE__RE = 4
                    TextBox227.Text = "250"
                    txtNRows_Cooling.Text = "4"
                    TextBox228.Text = "1740"
                    PASSO__DUE__RE = 11
                    TextBox222.Text = "6"
                    TUBI_SALTATI__DUE__RE = 0
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 4
                ' Identical to Case 0 except that TextBox228 is 740 instead of 1740.
                Case 1
                    ALETTE__DUE__RE = 4
                    TextBox227.Text = "250"
                    txtNRows_Cooling.Text = "4"
                    TextBox228.Text = "740"
                    PASSO__DUE__RE = 11
                    TextBox222.Text = "6"
                    TUBI_SALTATI__DUE__RE = 0
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 4
                ' Keeps the TextBox227, row and TextBox228 values of Case 0 but changes ALETTE,
                ' PASSO, TextBox222 and COLLETTORE_dd.
                Case 2
                    ALETTE__DUE__RE = 1
                    TextBox227.Text = "250"
                    txtNRows_Cooling.Text = "4"
                    TextBox228.Text = "1740"
                    PASSO__DUE__RE = 7
                    TextBox222.Text = "9"
                    TUBI_SALTATI__DUE__RE = 0
                    COLLETTORE__DUE__RE = 1
                    COLLETTORE_dd__DUE__RE = 3
            End Select

        End If
        Dim ratio As Integer
    End Sub

End Class
