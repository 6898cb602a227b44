' Builds the heating-coil result sheet when Button102 is clicked. It reads the calculated values
' already shown in the form's labels and text boxes and formats them into a tab-aligned plain-text
' sheet in TextBox191. It then hands that text, plus a set of per-field heading and value strings,
' to a new DimResult. Heading texts come from ListBox4, where each item sits at a base index plus
' a language number; when the localized coil heading is empty, fixed English text is used instead.
' The results must already be on screen before printing, and the finished DimResult is passed to
' AddDimResult.
Imports System.Math
Imports RegistrationControl

Partial Public Class frmMain

#Region "Definizioni"
    ''' <summary>
    ''' Print handler. It reads only what the form already displays and adds just unit conversion
    ''' and rounding, so the sheet reflects whatever the labels hold at click time.
    ''' </summary>
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click

        '============CALCOLI=============

        Dim strAirDefinition As String

        ' Maps the air-definition setting to the text shown after the external gas heading. Only
        ' 0, 1 and 2 are mapped, and all three texts are eight characters wide, which keeps the
        ' untrimmed plain-text columns aligned.
        If DEFINIZIONE_ARIA__RE = 0 Then
            strAirDefinition = "Air     "
        ElseIf DEFINIZIONE_ARIA__RE = 1 Then
            strAirDefinition = "Air Std."
        ElseIf DEFINIZIONE_ARIA__RE = 2 Then
            strAirDefinition = "Air Std "
        End If

        ' TextBox210 holds the coil code shown after a calculation. An empty code stops the
        ' handler before any text is built or any DimResult is created.
        If TextBox210.Text = "" Then
            SharedFunctions.ShowMessage("Press Calc to get data and then Print")
            Return
        End If
#End Region

#Region "Variables"
        ' Headings and values for the labelled sheet. Headings start as English defaults and
        ' values start empty. Only the localized branch fills the values, and they reach the
        ' DimResult labels only when REcalcModPrint is off.
        Dim strHeadingBatteria As String
        Dim strHeadingTubeMaterial As String
        Dim strHeadingFinMaterial As String
        Dim strHeadingExternalGas As String
        Dim strHeadingExternalGasFlow As String
        Dim strHeadingExternalGasVelocity As String
        Dim strHeadingExternalGasTemp As String
        Dim strHeadingExternalGasHumidity As String
        Dim strHeadingExternalGasPressureDrop As String
        Dim strHeadingInternalGas As String
        Dim strHeadingInternalGasFlow As String
        Dim strHeadingInternalGasVelocity As String
        Dim strHeadingInternalGasTemp As String
        Dim strHeadingInternalGasPressureDrop As String
        Dim strHeadingSpace As String
        Dim strHeadingFatDec As String
        Dim strHeadingFoulDec As String
        Dim strHeadingEarth As String
        Dim BatteriaGardetro As String
        Dim GardetroTubeText As String
        Dim GardetroFinText As String
        Dim GardetroTubeVal1 As String
        Dim GardetroFinVal1 As String
        Dim GardetroTubeVal2 As String
        Dim GardetroFinVal2 As String
        Dim GardetroTubeVal3 As String
        Dim GardetroFinVal3 As String
        Dim GardetroTubeVal4 As String
        Dim GardetroFinVal4 As String
        Dim GardetroGasVal As String
        Dim GardetroGasFlowVal As String
        Dim GardetroGasVelocityVal As String
        Dim GardetroGasTempVal As String
        Dim GardetroGasHumidityVal As String
        Dim GardetroGasPressureVal As String
        Dim GardetroFluidInterVal As String
        Dim GardetroFluidInterFlowVal As String
        Dim GardetroFluidInterVelocityVal As String
        Dim GardetroFluidInterTempVal As String
        Dim GardetroFluidInterPressureVal As String
        Dim GardetroCapacityVal As String
        Dim GardetroSafetyVal As String
        Dim GardetroFoulVal As String
        Dim GardetroEarthVal As String
        Dim GardetroDensityText As String
        Dim GardetroDensityVal As String
        Dim SpecificFluidName As String
        Dim SpecificFluidHeatVal As String
        Dim SpecificFluidWeightText As String
        Dim SpecificFluidWeightVal As String
        Dim SpecificFluidViscosityText As String
        Dim SpecificFluidViscosityVal As String
        Dim SpecificFluidConductivityText As String
        Dim SpecificFluidConductivityVal As String

#End Region

        ' English defaults, kept when the localized coil heading is empty. The safety, fouling,
        ' altitude and fluid headings start empty, so their labels stay blank unless the matching
        ' condition below holds.
        strHeadingBatteria = "Heating Coil: " & GardetroEstCode() & " "
        strHeadingTubeMaterial = "Tube Material:"
        strHeadingFinMaterial = "Fin  Material:"
        strHeadingExternalGas = "External Gas:"
        strHeadingExternalGasFlow = "Flow Rate"
        strHeadingExternalGasVelocity = "Velocity"
        strHeadingExternalGasTemp = "Inlet and Outlet Temp."
        strHeadingExternalGasHumidity = "Inlet and Outlet Rel. Humidity"
        strHeadingExternalGasPressureDrop = "Pressure Drop"
        strHeadingInternalGas = "Internal Fluid:"
        strHeadingInternalGasFlow = "Flow Rate"
        strHeadingInternalGasVelocity = "Velocity"
        strHeadingInternalGasTemp = "Inlet and Outlet Temp."
        strHeadingInternalGasPressureDrop = "Pressure Drop"
        strHeadingSpace = "CAPACITY:"
        strHeadingFatDec = ""
        strHeadingFoulDec = ""
        strHeadingEarth = ""
        GardetroDensityText = ""
        SpecificFluidName = ""
        SpecificFluidWeightText = ""
        SpecificFluidViscosityText = ""
        SpecificFluidConductivityText = ""
        ' The coil code is copied before the branch, so the labelled sheet shows it in both
        ' languages.
        BatteriaGardetro = TextBox210.Text
        GardetroTubeText = ""
        GardetroFinText = ""
        GardetroTubeVal1 = ""
        GardetroTubeVal2 = ""
        GardetroTubeVal3 = ""
        GardetroFinVal1 = ""
        GardetroFinVal2 = ""
        GardetroFinVal3 = ""
        GardetroTubeVal4 = ""
        GardetroFinVal4 = ""
        GardetroGasVal = ""
        GardetroGasFlowVal = ""
        GardetroGasVelocityVal = ""
        GardetroGasTempVal = ""
        GardetroGasHumidityVal = ""
        GardetroGasPressureVal = ""
        GardetroFluidInterVal = ""
        GardetroFluidInterFlowVal = ""
        GardetroFluidInterVelocityVal = ""
        GardetroFluidInterTempVal = ""
        GardetroFluidInterPressureVal = ""
        GardetroCapacityVal = ""
        GardetroSafetyVal = ""
        GardetroFoulVal = ""
        GardetroEarthVal = ""
        GardetroDensityVal = ""
        SpecificFluidHeatVal = ""
        SpecificFluidWeightVal = ""
        SpecificFluidViscosityVal = ""
        SpecificFluidConductivityVal = ""

        ' Language used for the sheet texts. The DimResult column titles later use LANGUAGE__FILE
        ' instead, so the two can differ.
        Dim lang As Integer = LANGUAGEb__FILE

        ' Each text sits at a base index plus lang, and the bases are ten apart. For lang 2 the
        ' coil heading is item 1012 and the tube material heading is item 1052. A non-empty coil
        ' heading selects the localized branch.
        If ListBox4.Items(1010 + lang) <> "" Then

#Region "Language 0"

            strHeadingBatteria = ListBox4.Items(1010 + lang)
            strHeadingTubeMaterial = ListBox4.Items(1050 + lang)
            strHeadingFinMaterial = ListBox4.Items(1060 + lang)
            strHeadingExternalGas = ListBox4.Items(1110 + lang)
            strHeadingExternalGasFlow = ListBox4.Items(1120 + lang)
            strHeadingExternalGasVelocity = ListBox4.Items(1130 + lang)
            strHeadingExternalGasTemp = ListBox4.Items(1140 + lang)
            strHeadingExternalGasHumidity = ListBox4.Items(1150 + lang)
            strHeadingExternalGasPressureDrop = ListBox4.Items(1190 + lang)
            strHeadingInternalGas = ListBox4.Items(1210 + lang)
            ' The internal fluid rows reuse the external gas row headings at 1120, 1130, 1140 and
            ' 1190; only the section title at 1210 is separate.
            strHeadingInternalGasFlow = ListBox4.Items(1120 + lang)
            strHeadingInternalGasVelocity = ListBox4.Items(1130 + lang)
            strHeadingInternalGasTemp = ListBox4.Items(1140 + lang)
            strHeadingInternalGasPressureDrop = ListBox4.Items(1190 + lang)
            strHeadingSpace = ListBox4.Items(1310 + lang)
            GardetroTubeText = TextBox202.Text.Trim
            GardetroFinText = TextBox208.Text.Trim
            GardetroTubeVal1 = ListBox4.Items(1070 + lang).Trim
            GardetroFinVal1 = ListBox4.Items(1080 + lang).Trim
            ' Formatting to F1 and parsing back with CDbl rounds the value, and concatenating the
            ' Double drops trailing zeros. For example, 12.04 becomes "12.0", then 12, and prints
            ' "12 m2", while 12.46 prints "12.5 m2". Format and parse both use the current
            ' culture, so the decimal separator stays consistent.
            GardetroTubeVal2 = CDbl(String.Format("{0:F1}", CDbl(Label236.Text))) & " m2"
            GardetroFinVal2 = CDbl(String.Format("{0:F2}", CDbl(Label237.Text))) & " m2"
            GardetroTubeVal3 = ListBox4.Items(1090 + lang).Trim
            GardetroFinVal3 = ListBox4.Items(1100 + lang).Trim
            GardetroTubeVal4 = CDbl(String.Format("{0:F1}", CDbl(Label242.Text))) & " dm3"
            GardetroFinVal4 = CDbl(String.Format("{0:F1}", CDbl(Label243.Text))) & " kg"
            GardetroGasVal = strAirDefinition.Trim & " / " & CDbl(String.Format("{0:F2}", CDbl(Label255.Text))) & " kPa"
            ' Volume flow is shown in m3/s and multiplied by 3600 for m3/h. CInt rounds to a whole
            ' number, so 1.2345 m3/s gives 4444 m3/h. The kg/s figure from Label85 is printed as
            ' displayed.
            GardetroGasFlowVal = CDbl(String.Format("{0:F2}", CDbl(Label84.Text))) & " m3/s = " & vbTab & CInt(CDbl(Label84.Text) * 3600) & " m3/h " & Label85.Text.Trim & " kg/s"
            GardetroGasVelocityVal = Label191.Text & " m/s"
            GardetroGasTempVal = CDbl(String.Format("{0:F1}", CDbl(Label192.Text))) & " °C −> " & CDbl(String.Format("{0:F1}", CDbl(Label194.Text))) & " °C"
            GardetroGasHumidityVal = CDbl(String.Format("{0:F1}", CDbl(Label193.Text))) & " % −> " & CDbl(String.Format("{0:F1}", CDbl(Label195.Text))) & " %"
            ' F0 rounds the pressure drop to whole pascals, so 123.6 prints "124 Pa".
            GardetroGasPressureVal = CDbl(String.Format("{0:F0}", CDbl(lblRiscaldanteAriaPerditaDiCarico.Text))) & " Pa"
            ' HandleDryData receives the formatted pressure text together with the dry-condition
            ' label text. It is called again for the tab-separated copy below, so both outputs go
            ' through the same step.
            HandleDryData(GardetroGasPressureVal, lblRiscaldanteAriaPerditaDiCarico_Dry.Text)
            GardetroFluidInterVal = TextBox201.Text.Trim
            ' Liquid flow is converted from l/s to l/h the same way as the gas flow, so 0.5 l/s
            ' gives 1800 l/h. The l/s and kg/s figures pass through
            ' GetFormatForTwoSignificantDigits.
            GardetroFluidInterFlowVal = GetFormatForTwoSignificantDigits(Label150.Text) & " l/s = " & CInt(CDbl(Label150.Text) * 3600) & " l/h " & GetFormatForTwoSignificantDigits(Label251.Text.Trim) & " kg/s"
            GardetroFluidInterVelocityVal = Label210.Text.Trim & " m/s"
            GardetroFluidInterTempVal = CDbl(String.Format("{0:F1}", CDbl(Label213.Text))) & " °C −> " & CDbl(String.Format("{0:F1}", CDbl(Label212.Text))) & " °C"
            GardetroFluidInterPressureVal = CDbl(String.Format("{0:F1}", CDbl(Label198.Text))) & " kPa"
            ' Item 1350 is appended after the kW figure, in the place where the English branch
            ' prints its fixed calculation note.
            GardetroCapacityVal = Label219.Text.Trim & " kW " & ListBox4.Items(1350 + lang)

            ' The plain-text sheet takes the raw heading from item 1010 rather than
            ' strHeadingBatteria. When vBelritia or vFendavia is set, the text "Gardetro Est" in
            ' it is replaced by eight spaces, and the labelled sheet heading is left unchanged.
            Dim printText As String = ListBox4.Items(1010 + lang)
            If vBelritia Or vFendavia Then
                printText = printText.Replace("Gardetro Est", "        ")
            End If

            ' Same value as GardetroGasPressureVal, but with a tab before the unit to fit the tab
            ' columns.
            Dim gasPressure As String = CDbl(String.Format("{0:F0}", CDbl(lblRiscaldanteAriaPerditaDiCarico.Text))) & vbTab & "Pa"
            HandleDryData(gasPressure, lblRiscaldanteAriaPerditaDiCarico_Dry.Text)

            ' Builds the plain-text sheet with one row per quantity: the heading, then each value
            ' and unit in its own tab column. Blank lines separate the coil, external gas,
            ' internal fluid and capacity sections. Values use the same format-and-parse rounding
            ' as the labelled strings, except that here the liquid flow uses F2 instead of
            ' GetFormatForTwoSignificantDigits.
            TextBox191.Text = (
                   printText & vbTab & TextBox210.Text & vbCrLf & vbCrLf &
                   ListBox4.Items(1050 + lang) & vbTab & TextBox202.Text & vbTab & vbTab & ListBox4.Items(1070 + lang) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label236.Text))) & vbTab & "m2" & vbTab & ListBox4.Items(1090 + lang) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label242.Text))) & vbTab & "dm3" & vbCrLf &
                   ListBox4.Items(1060 + lang) & vbTab & TextBox208.Text & vbTab & vbTab & ListBox4.Items(1080 + lang) & vbTab & CDbl(String.Format("{0:F2}", CDbl(Label237.Text))) & vbTab & "m2" & vbTab & ListBox4.Items(1100 + lang) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label243.Text))) & vbTab & "kg" & vbCrLf &
                   vbCrLf &
                   ListBox4.Items(1110 + lang) & vbTab & strAirDefinition & vbTab & "/" & vbTab & CDbl(String.Format("{0:F2}", CDbl(Label255.Text))) & vbTab & "kPa" & vbCrLf &
                   ListBox4.Items(1120 + lang) & vbTab & CDbl(String.Format("{0:F2}", CDbl(Label84.Text))) & vbTab & "m3/s  " & vbTab & "=" & vbTab & CInt(CDbl(Label84.Text) * 3600) & vbTab & "m3/h" & vbTab & Label85.Text & vbTab & "kg/s" & vbCrLf &
                   ListBox4.Items(1130 + lang) & vbTab & Label191.Text & vbTab & "m/s" & vbCrLf &
                   ListBox4.Items(1140 + lang) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label192.Text))) & vbTab & "°C" & vbTab & "−>" & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label194.Text))) & vbTab & "°C" & vbCrLf &
                   ListBox4.Items(1150 + lang) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label193.Text))) & vbTab & "%" & vbTab & "−>" & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label195.Text))) & vbTab & "%" & vbCrLf &
                   ListBox4.Items(1190 + lang) & vbTab & gasPressure & vbCrLf &
                   vbCrLf &
                   ListBox4.Items(1210 + lang) & vbTab & TextBox201.Text & vbCrLf &
                   ListBox4.Items(1120 + lang) & vbTab & CDbl(String.Format("{0:F2}", CDbl(Label150.Text))) & vbTab & "l/s  " & vbTab & "=" & vbTab & CInt(CDbl(Label150.Text) * 3600) & vbTab & "l/h" & vbTab & Label251.Text & vbTab & "kg/s" & vbCrLf &
                   ListBox4.Items(1130 + lang) & vbTab & Label210.Text & vbTab & "m/s" & vbCrLf &
                   ListBox4.Items(1140 + lang) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label213.Text))) & vbTab & "°C" & vbTab & "−>" & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label212.Text))) & vbTab & "°C" & vbCrLf &
                   ListBox4.Items(1190 + lang) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label198.Text))) & vbTab & "kPa" & vbCrLf &
                   vbCrLf &
                   ListBox4.Items(1310 + lang) & vbTab & Label219.Text & vbTab & "kW" & vbTab & ListBox4.Items(1350 + lang))

            ' A Double used as an If condition is True when nonzero. The safety factor row and its
            ' labelled heading and value therefore appear only for a nonzero factor; "0" omits
            ' them. CDbl needs Label254 to hold a number.
            If CDbl(Label254.Text) Then
                TextBox191.Text = TextBox191.Text & vbCrLf & ListBox4.Items(1320 + lang) & vbTab & Label254.Text & vbTab & "%"
                strHeadingFatDec = ListBox4.Items(1320 + lang)
                GardetroSafetyVal = Label254.Text.Trim & " %"
            End If
            ' The fouling factor follows the same nonzero rule and is printed with its 10^-4
            ' m2°K/W scale.
            If CDbl(Label249.Text) Then
                TextBox191.Text = TextBox191.Text & vbCrLf & ListBox4.Items(1330 + lang) & vbTab & Label249.Text & vbTab & "*10^-4" & vbTab & "m2°K/W"
                strHeadingFoulDec = ListBox4.Items(1330 + lang)
                GardetroFoulVal = Label249.Text.Trim & "*10^-4 m2°K/W"
            End If
            ' The altitude row appears only for a nonzero altitude. CInt rounds to whole metres
            ' using banker's rounding, so 152.5 prints 152 and 153.5 prints 154.
            If ALTEZZA_slm__RE Then
                TextBox191.Text = TextBox191.Text & vbCrLf & ListBox4.Items(1340 + lang) & vbTab & CInt(ALTEZZA_slm__RE) & vbTab & "m"
                strHeadingEarth = ListBox4.Items(1340 + lang)
                GardetroEarthVal = CInt(ALTEZZA_slm__RE) & " m"
            End If
            ' Fluid properties are added only when FLUIDO__RE is not 1. For fluid 1 the sheet ends
            ' after the optional factor rows, and the labelled fluid fields stay empty.
            If FLUIDO__RE <> 1 Then

                ' GardetroDensityText carries the fluid-name heading (entry 1600), and
                ' GardetroDensityVal carries the fluid name.
                GardetroDensityText = ListBox4.Items(1600 + lang)
                GardetroDensityVal = FLUID_NAME__RE.Trim

                SpecificFluidName = ListBox4.Items(1610 + lang)
                ' Specific heat and specific weight are rounded to whole units with F0; viscosity
                ' and conductivity are rounded to two decimals. For example, 4186.4 prints "4186
                ' J/kg k" and 1.005 prints as 1 or 1.01 depending on the Double's binary value.
                SpecificFluidHeatVal = CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_HEAD__RE))) & " J/kg k"

                SpecificFluidViscosityText = ListBox4.Items(1630 + lang)
                SpecificFluidViscosityVal = CDbl(String.Format("{0:F2}", CDbl(FLUID_VISCOSITY__RE))) & " mPa s"

                SpecificFluidWeightText = ListBox4.Items(1620 + lang)
                SpecificFluidWeightVal = CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_WEIGHT__RE))) & " kg/m3"


                SpecificFluidConductivityText = ListBox4.Items(1640 + lang)
                SpecificFluidConductivityVal = CDbl(String.Format("{0:F2}", CDbl(FLUID_CONDUCTIVITY__RE))) & " W/m k"

                ' The fluid block follows a blank line. The name is on one row, then two rows each
                ' hold two heading-value-unit groups side by side, in the same order as the
                ' labelled strings above.
                TextBox191.Text = TextBox191.Text & vbCrLf & vbCrLf & ListBox4.Items(1600 + lang) & vbTab & vbTab & vbTab & FLUID_NAME__RE & vbCrLf & ListBox4.Items(1610 + lang) & vbTab & vbTab & CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_HEAD__RE))) & vbTab & "J/kg k" & vbTab & vbTab & ListBox4.Items(1630 + lang) & vbTab & CDbl(String.Format("{0:F2}", CDbl(FLUID_VISCOSITY__RE))) & vbTab & "mPa s" & vbCrLf & ListBox4.Items(1620 + lang) & vbTab & vbTab & CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_WEIGHT__RE))) & vbTab & "kg/m3" & vbTab & vbTab & ListBox4.Items(1640 + lang) & vbTab & CDbl(String.Format("{0:F2}", CDbl(FLUID_CONDUCTIVITY__RE))) & vbTab & "W/m k"

            End If

#End Region

        Else

#Region "Language 1"

            ' The English branch prints most label texts as they are. Only the flow rates are
            ' reformatted. The Gardetro* values stay empty here, so the labelled sheet only shows
            ' the default headings and the coil code.
            TextBox191.Text =
                "Heating Coil: " & GardetroEstCode() & "     " & vbTab & TextBox210.Text & vbCrLf & vbCrLf & _
                "Tube Material:" & vbTab & TextBox202.Text & vbTab & vbTab & "Ext. Surface:" & vbTab & Label236.Text & vbTab & "m2" & vbTab & "Volume:" & vbTab & Label242.Text & vbTab & "dm3" & vbCrLf & _
                "Fin  Material:" & vbTab & TextBox208.Text & vbTab & vbTab & "Int. Surface:" & vbTab & Label237.Text & vbTab & _
                    "m2" & vbTab & "Weight:  " & vbTab & Label243.Text & vbTab & "kg" & vbCrLf & vbCrLf & _
                    "External Gas:" & vbTab & vbTab & vbTab & strAirDefinition & vbTab & "/" & vbTab & Label255.Text & vbTab & "kPa" & vbCrLf & _
                    "    Flow Rate" & vbTab & vbTab & vbTab & CDbl(String.Format("{0:F2}", CDbl(Label84.Text))) & vbTab & "m3/s  " & vbTab & "=" & vbTab & CInt(CDbl(Label84.Text) * 3600) & vbTab & "m3/h" & vbTab & Label85.Text & vbTab & "kg/s" & vbCrLf & _
                    "    Velocity" & vbTab & vbTab & vbTab & Label191.Text & vbTab & "m/s" & vbCrLf & _
                    "    Inlet and Outlet Temp.        " & vbTab & Label192.Text & vbTab & "°C" & vbTab & "−>" & vbTab & Label194.Text & vbTab & "°C" & vbCrLf & _
                    "    Inlet and Outlet Rel. Humidity" & vbTab & Label193.Text & vbTab & "%" & vbTab & "−>" & vbTab & Label195.Text & vbTab & "%" & vbCrLf & _
                    "    Pressure Drop      " & vbTab & vbTab & lblRiscaldanteAriaPerditaDiCarico.Text & vbTab & "Pa" & vbCrLf & _
                    vbCrLf & _
                    "Internal Fluid:" & vbTab & vbTab & vbTab & TextBox201.Text & vbCrLf & _
                    "    Flow Rate" & vbTab & vbTab & vbTab & GetFormatForTwoSignificantDigits(Label150.Text) & vbTab & "l/s  " & vbTab & "=" & vbTab & CInt(CDbl(Label150.Text) * 3600) & vbTab & "l/h" & vbTab & GetFormatForTwoSignificantDigits(Label251.Text) & vbTab & "kg/s" & vbCrLf & _
                    "    Velocity" & vbTab & vbTab & vbTab & Label210.Text & vbTab & "m/s" & vbCrLf & _
                    "    Inlet and Outlet Temp.        " & vbTab & Label213.Text & vbTab & "°C" & vbTab & "−>" & vbTab & Label212.Text & vbTab & "°C" & vbCrLf & _
                    "    Pressure Drop      " & vbTab & vbTab & Label198.Text & vbTab & "kPa" & vbCrLf & _
                    vbCrLf & _
                    "CAPACITY:" & vbTab & vbTab & vbTab & Label219.Text & vbTab & "kW" & vbTab & "CounterFlow Calculation"


            ' The optional rows use the same nonzero tests and the same FLUIDO__RE check as the
            ' localized branch, but with fixed English headings.
            If CDbl(Label254.Text) Then TextBox191.Text &= vbCrLf & "    Safety Factor" & vbTab & vbTab & vbTab & Label254.Text & vbTab & "%"
            If CDbl(Label249.Text) Then TextBox191.Text &= vbCrLf & "    Fouling Factor     " & vbTab & vbTab & Label249.Text & vbTab & "*10^-4" & vbTab & "m2°K/W"
            If ALTEZZA_slm__RE Then TextBox191.Text &= vbCrLf & "    Above Sea Level    " & vbTab & vbTab & CInt(ALTEZZA_slm__RE) & vbTab & "m"
            If FLUIDO__RE <> 1 Then
                TextBox191.Text = TextBox191.Text & vbCrLf & vbCrLf & "Fluid Name:" & vbTab & vbTab & vbTab & FLUID_NAME__RE &
                    vbCrLf & "    Specific Heat           " & vbTab & vbTab & CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_HEAD__RE))) & vbTab & "J/kg k" & vbTab & vbTab & "Viscosity         " & vbTab & CDbl(String.Format("{0:F2}", CDbl(FLUID_VISCOSITY__RE))) & vbTab & "mPa s" &
                    vbCrLf & "    Specific Weight         " & vbTab & vbTab & CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_WEIGHT__RE))) & vbTab & "kg/m3" & vbTab & vbTab & "Conductivity      " & vbTab & CDbl(String.Format("{0:F2}", CDbl(FLUID_CONDUCTIVITY__RE))) & vbTab & "W/m k"
            End If

#End Region

        End If

        ' Column titles for the DimResult come from items 1400 to 1460 in the LANGUAGE__FILE
        ' language, not the sheet language.
        Dim printLang As Integer = LANGUAGE__FILE
        ' Store__FILE is called before the DimResult is constructed, so the constructor sees
        ' REcounter__FILE and the print fields as they are after that call.
        Store__FILE()

        ' The new result is numbered one past REcounter__FILE. Items 1460 and 1450 are passed in
        ' that order. The coil code from TextBox210 and the literal "Code" are passed alongside
        ' the print header and trailer.
        Dim r As DimResult = New DimResult(operator__STAMPA__RE, client__STAMPA__RE, attention_of__STAMPA__RE, your_rif__STAMPA__RE, our_rif__STAMPA__RE, REcounter__FILE + 1, DRAWING_PONTE, CODE_PONTE, ListBox4.Items(1400 + printLang), ListBox4.Items(1410 + printLang), ListBox4.Items(1420 + printLang), ListBox4.Items(1430 + printLang), ListBox4.Items(1440 + printLang), ListBox4.Items(1460 + printLang), ListBox4.Items(1450 + printLang), Me, GlobalVars.regCtl.REcalcModPrint, frmMonorec.FILE_STAMPA_REC, currentTab, TextBox210.Text, "Code", header__STAMPA__RE, trailer__STAMPA__RE)

        ' Stored print rows are used only when text__STAMPA__RE has rows and REcalcModPrint is on;
        ' otherwise the TextBox191 sheet replaces txtText. And evaluates both operands, not just
        ' the first.
        If text__STAMPA__RE.Count > 0 And GlobalVars.regCtl.REcalcModPrint Then
            Dim toPrintOneRow As String = ""

            ' Each stored row is appended with its own CRLF to whatever txtText already holds, so
            ' the text ends with a line break.
            For Each toPrintOneRow In text__STAMPA__RE
                r.txtText.Text += toPrintOneRow & vbCrLf
            Next
        Else
            r.txtText.Text = TextBox191.Text
        End If

        ' With REcalcModPrint off, each heading and value string is trimmed and copied into the
        ' DimResult's fixed labels. Optional strings left empty leave their labels blank.
        If Not GlobalVars.regCtl.REcalcModPrint Then
            r.lblBatteria.Text = strHeadingBatteria.Trim
            r.lblMaterialeTubi.Text = strHeadingTubeMaterial.Trim
            r.lblMaterialeAlette.Text = strHeadingFinMaterial.Trim
            r.lblRisGas.Text = strHeadingExternalGas.Trim
            r.lblRisGasPortata.Text = strHeadingExternalGasFlow.Trim
            r.lblRisGasVelocità.Text = strHeadingExternalGasVelocity.Trim
            r.lblRisGasTemp.Text = strHeadingExternalGasTemp.Trim
            r.lblRisGasUmidità.Text = strHeadingExternalGasHumidity.Trim
            r.lblRisGasCadutaPressione.Text = strHeadingExternalGasPressureDrop.Trim
            r.lblRisFluidoInterno.Text = strHeadingInternalGas.Trim
            r.lblRisFluidoInternoPortata.Text = strHeadingInternalGasFlow.Trim
            r.lblRisFluidoInternoVelocità.Text = strHeadingInternalGasVelocity.Trim
            r.lblRisFluidoInternoTemp.Text = strHeadingInternalGasTemp.Trim
            r.lblRisFluidoInternoCadutaPressione.Text = strHeadingInternalGasPressureDrop.Trim
            r.lblRisResa.Text = strHeadingSpace.Trim
            r.lblRisFattoreSicurezza.Text = strHeadingFatDec.Trim
            r.lblRisFattoreFouling.Text = strHeadingFoulDec.Trim
            r.lblRisAltezzaSlm.Text = strHeadingEarth.Trim
            r.lblRisNomeFluido.Text = GardetroDensityText.Trim

            r.lblRisFluidoCaloreSpec.Text = SpecificFluidName.Trim
            r.lblRisFluidoPesoSpec.Text = SpecificFluidWeightText.Trim
            r.lblRisFluidoViscosità.Text = SpecificFluidViscosityText.Trim
            r.lblRisFluidoConduttività.Text = SpecificFluidConductivityText.Trim


            ' The value labels mirror the headings above. The tube and fin columns pair by suffix
            ' 0 to 4: material, surface heading, surface, volume or weight heading, volume or
            ' weight.
            r.lblBatteriaVal.Text = BatteriaGardetro.Trim
            r.lblTubiVal0.Text = GardetroTubeText.Trim
            r.lblAletteVal0.Text = GardetroFinText.Trim
            r.lblTubiVal1.Text = GardetroTubeVal1.Trim
            r.lblAletteVal1.Text = GardetroFinVal1.Trim
            r.lblTubiVal2.Text = GardetroTubeVal2.Trim
            r.lblAletteVal2.Text = GardetroFinVal2.Trim
            r.lblTubiVal3.Text = GardetroTubeVal3.Trim
            r.lblAletteVal3.Text = GardetroFinVal3.Trim
            r.lblTubiVal4.Text = GardetroTubeVal4.Trim
            r.lblAletteVal4.Text = GardetroFinVal4.Trim
            r.lblRisGasVal.Text = GardetroGasVal.Trim
            r.lblRisGasPortataVal.Text = GardetroGasFlowVal.Trim
            r.lblRisgasVelocitàVal.Text = GardetroGasVelocityVal.Trim
            r.lblRisGasUmiditàVal.Text = GardetroGasHumidityVal.Trim
            r.lblRisGasCadutaPressioneVal.Text = GardetroGasPressureVal.Trim
            r.lblRisGasTempVal.Text = GardetroGasTempVal.Trim
            r.lblRisFluidoInternoVal.Text = GardetroFluidInterVal.Trim
            r.lblRisFluidoInternoPortataVal.Text = GardetroFluidInterFlowVal.Trim
            r.lblRisFluidoInternoVelocitàVal.Text = GardetroFluidInterVelocityVal.Trim
            r.lblRisFluidoInternoTempVal.Text = GardetroFluidInterTempVal.Trim
            r.lblRisFluidoInternoCadutaPressioneVal.Text = GardetroFluidInterPressureVal.Trim
            r.lblRisResaVal.Text = GardetroCapacityVal.Trim
            r.lblRisFattoreSicurezzaVal.Text = GardetroSafetyVal.Trim
            r.lblRisFattoreFoulingVal.Text = GardetroFoulVal.Trim
            r.lblRisAltezzaSlmVal.Text = GardetroEarthVal.Trim
            r.lblRisNomeFluido.Text = GardetroDensityText.Trim
            r.lblRisNomeFluidoVal.Text = GardetroDensityVal.Trim
            r.lblRisFluidoCaloreSpec.Text = SpecificFluidName.Trim
            r.lblRisFluidoCaloreSpecVal.Text = SpecificFluidHeatVal.Trim
            r.lblRisFluidoPesoSpec.Text = SpecificFluidWeightText.Trim
            r.lblRisFluidoPesoSpecVal.Text = SpecificFluidWeightVal.Trim
            r.lblRisFluidoViscosità.Text = SpecificFluidViscosityText.Trim
            r.lblRisFluidoViscositàVal.Text = SpecificFluidViscosityVal.Trim
            r.lblRisFluidoConduttività.Text = SpecificFluidConductivityText.Trim
            r.lblRisFluidoConduttivitàVal.Text = SpecificFluidConductivityVal.Trim
        End If


        ' r.list is rebuilt with 51 entries. It is first filled with "*" so that indexes 0 to 50
        ' exist, then each entry is overwritten by the ListBox2 item at the same index. ListBox2
        ' must therefore hold at least 51 items.
        r.list.Clear()
        For I As Integer = 0 To 50
            r.list.Add("*")
        Next
        For x As Integer = 0 To 50
            r.list(x) = ListBox2.Items(x)
        Next
        ' AddDimResult runs last, so it receives the result with its text, labels and list already
        ' set.
        AddDimResult(r)


    End Sub

End Class
