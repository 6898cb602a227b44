' Turns the results of a cooling-coil calculation, already shown in this form's text boxes and
' labels, into a printable result. Button105_Click reads those controls, formats each quantity
' with its unit, and writes a tab-separated plain-text report into TextBox191. Its captions come
' from ListBox4 at a language offset or, when that table entry is empty, from fixed English text.
' It then calls Store__FILE and builds a DimResult with the print header data. It fills that
' result's text with either the text__STAMPA__RE lines or the TextBox191 report, fills its caption
' and value labels unless REcalcModPrint is set, copies 51 entries of ListBox2 into its list, and
' passes it to AddDimResult. The calculation must run first, since an empty TextBox230 stops the
' handler with a prompt.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is recomputed here: every figure comes from controls and module variables the
    ''' calculation has already filled. Any label passed to CDbl or CInt, or used in a numeric
    ''' comparison, must hold a number readable in the current culture, or the handler throws before
    ''' AddDimResult is reached.
    ''' </summary>
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click

        ' When DEFINIZIONE_ARIA__DUE__RE is outside 0 to 2 this stays Nothing; string
        ' concatenation then treats it as empty, while the Trim call in the translated branch
        ' raises NullReferenceException.
        Dim strAirDefinition As String
        Dim batteria As String
        Dim raffMaterialeTubi As String
        Dim raffMaterialeAlette As String
        Dim RRafBatteriaTesto As String
        Dim raffTubi1 As String
        Dim raffAlette1 As String
        Dim raffTubi4 As String
        Dim raffAlette4 As String
        Dim RRafGasCadutaPRessione As String
        Dim VRafGas As String
        Dim VRafGasPortata As String
        Dim raffTubi2 As String
        Dim raffAlette2 As String
        Dim raffTubi3 As String
        Dim raffAlette3 As String
        Dim VRafGasVelocità As String
        Dim VRafGasCadutaPressioneTesto As String
        Dim VRafGasTemp As String
        Dim VRafGasUmidità As String
        Dim VRafGasCadutaPressione As String
        Dim VRafGasAcqua As String
        Dim VRafGasAcquaCondensata As String
        Dim VRafGasSHF As String
        Dim VRafFluidoInternoTemp As String
        Dim VRafFluidoInternoCadutaPressione As String
        Dim VRafFluidoInterno As String
        Dim VRafFluidoInternoPortata As String
        Dim VRafFluidoInternoVelocità As String
        ' Throughout, the RRaf strings are captions and the matching VRaf strings are their
        ' values; each pair ends up in one caption label and one value label of the result.
        Dim RRafResa As String
        Dim VRafResa As String
        Dim RRafFattoreSicurezza As String
        Dim VRafFattoreSicurezza As String
        Dim RRafFattoreFouling As String
        Dim VRafFattoreFouling As String
        Dim RRafAltezzaSlm As String
        Dim VRafAltezzaSlm As String
        Dim RRafNomeFluido As String
        Dim VRafNomeFluido As String
        Dim RRafCaloreSpecifico As String
        Dim VRafCaloreSpecifico As String
        Dim RRafPesoSpecifico As String
        Dim VRafPesoSpecifico As String
        Dim RRafViscosità As String
        Dim VRafViscosità As String
        Dim RRafConduttività As String
        Dim VRafConduttività As String
        Dim strHeadingBatteria As String
        Dim strHeadingTubeMaterial As String
        Dim strHeadingFinMaterial As String
        Dim strHeadingExternalGas As String
        Dim strHeadingExternalGasFlow As String
        Dim strHeadingInternalGas As String
        Dim strHeadingInternalGasFlow As String
        Dim strHeadingInternalGasVelocity As String
        Dim strHeadingInternalGasTemp As String
        Dim strHeadingInternalGasPressureDrop As String
        Dim strHeadingExternalGasVelocity As String
        Dim strHeadingExternalGasTemp As String
        Dim strHeadingSHF As String
        Dim strHeadingExternalGasHumidity As String
        Dim strHeadingExternalGasWater As String
        Dim strHeadingCondensedWater As String
        ' Built once near the end; every later step writes into this object before it is handed to
        ' AddDimResult.
        Dim results As DimResult

        ' Only the values 0, 1 and 2 assign strAirDefinition. The trailing spaces pad it to eight
        ' characters for the tab layout, and they are trimmed wherever it goes into a label.
        If DEFINIZIONE_ARIA__DUE__RE = 0 Then
            strAirDefinition = "Air     " 'AIR
        Else
            If DEFINIZIONE_ARIA__DUE__RE = 1 Then strAirDefinition = "Air Std." ' AIR_STD
            If DEFINIZIONE_ARIA__DUE__RE = 2 Then strAirDefinition = "Air Std " ' AIR_STD_ENG
        End If

        ' TextBox230 supplies the coil code shown as batteria and in the report header; an empty
        ' box is taken as no calculation yet, so the handler leaves before building, storing or
        ' adding anything.
        If TextBox230.Text = "" Then
            SharedFunctions.ShowMessage("Press Calc to get data and then Print")
            Exit Sub
        End If


        ' These are the English fallback captions. strHeadingExternalGasWater,
        ' strHeadingCondensedWater, strHeadingSHF and the optional-row captions stay empty here, so
        ' those label rows are blank when the language table is missing.
        strHeadingBatteria = "Cooling Coil: " & GardetroEstCode() & " "
        strHeadingTubeMaterial = "Tube Material:"
        strHeadingFinMaterial = "Fin  Material:"
        strHeadingExternalGas = "External Gas:"
        strHeadingExternalGasFlow = "Flow Rate"
        strHeadingExternalGasVelocity = "Velocity"
        strHeadingExternalGasTemp = "Inlet and Outlet Temp."
        strHeadingExternalGasHumidity = "Inlet and Outlet Rel. Humidity"
        strHeadingExternalGasWater = ""  ' Inlet and Outlet Water Contents
        strHeadingCondensedWater = ""  ' Condensed Water
        strHeadingSHF = ""   ' Sensible Heat Factor
        RRafGasCadutaPRessione = "Pressure Drop"
        strHeadingInternalGas = "Internal Fluid:"
        strHeadingInternalGasFlow = "Flow Rate"
        strHeadingInternalGasVelocity = "Velocity"
        strHeadingInternalGasTemp = "Inlet and Outlet Temp."
        strHeadingInternalGasPressureDrop = "Pressure Drop"
        RRafResa = "CAPACITY:"
        RRafFattoreSicurezza = "" ' Safety Factor
        RRafFattoreFouling = "" ' Fouling Factor
        RRafAltezzaSlm = ""
        RRafNomeFluido = ""
        RRafCaloreSpecifico = ""
        RRafPesoSpecifico = ""
        RRafViscosità = ""
        RRafConduttività = ""

        ' batteria is the only value string filled before the language check, so it reaches
        ' lblBatteriaVal in both branches.
        batteria = TextBox230.Text
        ' Every other value starts empty so that, when the language table is missing, the result
        ' labels show captions beside blank values and no later Trim call meets Nothing.
        raffMaterialeTubi = ""
        raffMaterialeAlette = ""
        raffTubi1 = ""
        raffTubi2 = ""
        raffTubi3 = ""
        raffAlette1 = ""
        raffAlette2 = ""
        raffAlette3 = ""
        raffTubi4 = ""
        raffAlette4 = ""
        VRafGas = ""
        VRafGasPortata = ""
        VRafGasVelocità = ""
        VRafGasTemp = ""
        VRafGasUmidità = ""
        VRafGasAcqua = ""
        VRafGasAcquaCondensata = ""
        VRafGasSHF = ""
        VRafGasCadutaPressione = ""
        VRafFluidoInterno = ""
        VRafFluidoInternoPortata = ""
        VRafFluidoInternoVelocità = ""
        VRafFluidoInternoTemp = ""
        VRafFluidoInternoCadutaPressione = ""
        VRafResa = ""
        VRafFattoreSicurezza = ""
        VRafFattoreFouling = ""
        VRafAltezzaSlm = ""
        VRafNomeFluido = ""
        VRafCaloreSpecifico = ""
        VRafPesoSpecifico = ""
        VRafViscosità = ""
        VRafConduttività = ""

        ' LANGUAGEb__FILE is an offset added to fixed bases spaced ten apart in ListBox4; with an
        ' offset of 2, the Flow Rate caption at base 1120 is read from item 1122.
        Dim currentTabB_USED As Integer = LANGUAGEb__FILE

        ' Only the coil caption item is tested; when it is non-empty, every other caption read
        ' below, including the optional safety, fouling, altitude and fluid captions, is taken
        ' from the same table without further checks.
        If ListBox4.Items(1020 + currentTabB_USED) <> "" Then

            strHeadingBatteria = ListBox4.Items(1020 + currentTabB_USED) '"Cooling Coil"
            strHeadingTubeMaterial = ListBox4.Items(1050 + currentTabB_USED) '"Tube Material"
            strHeadingFinMaterial = ListBox4.Items(1060 + currentTabB_USED) '"Fin Material"
            strHeadingExternalGas = ListBox4.Items(1110 + currentTabB_USED) '"External Gas"
            strHeadingExternalGasFlow = ListBox4.Items(1120 + currentTabB_USED) '"Flow Rate"
            strHeadingExternalGasVelocity = ListBox4.Items(1130 + currentTabB_USED) '"Velocity"
            strHeadingExternalGasTemp = ListBox4.Items(1140 + currentTabB_USED) '"Inlet and Outlet Temp."
            strHeadingExternalGasHumidity = ListBox4.Items(1150 + currentTabB_USED) '"Inlet and Outlet Rel. Humidity"
            strHeadingExternalGasWater = ListBox4.Items(1160 + currentTabB_USED) '"Inlet and Outlet Water Contents"
            strHeadingCondensedWater = ListBox4.Items(1170 + currentTabB_USED) '"Condensed Water"
            strHeadingSHF = ListBox4.Items(1180 + currentTabB_USED) '"Sensible Heat Factor"
            RRafGasCadutaPRessione = ListBox4.Items(1190 + currentTabB_USED) '"Pressure drop"
            strHeadingInternalGas = ListBox4.Items(1210 + currentTabB_USED) '"Internal Fluid"
            ' The internal-fluid captions reuse the external-gas items 1120, 1130, 1140 and 1190,
            ' so one translation serves both sections.
            strHeadingInternalGasFlow = ListBox4.Items(1120 + currentTabB_USED) '"Flow Rate"
            strHeadingInternalGasVelocity = ListBox4.Items(1130 + currentTabB_USED)
            strHeadingInternalGasTemp = ListBox4.Items(1140 + currentTabB_USED)
            strHeadingInternalGasPressureDrop = ListBox4.Items(1190 + currentTabB_USED) '"Pressure Drop"
            RRafResa = ListBox4.Items(1310 + currentTabB_USED) '"CAPACITY:"
            ' The tube and fin rows form a grid that fills lblTubiVal0-4 and lblAletteVal0-4:
            ' material, caption, surface, caption, then volume for tubes and weight for fins.
            raffMaterialeTubi = TextBox225.Text.Trim()
            raffMaterialeAlette = TextBox223.Text.Trim
            raffTubi1 = ListBox4.Items(1070 + currentTabB_USED).Trim()
            raffAlette1 = ListBox4.Items(1080 + currentTabB_USED).Trim()
            ' Rounding to one decimal through String.Format and converting back with CDbl drops
            ' trailing zeros: a label reading 12.50 prints as 12.5, and 3.04 becomes 3.0 and then
            ' prints as 3.
            raffTubi2 = CDbl(String.Format("{0:F1}", CDbl(Label336.Text))) & " m2"
            raffAlette2 = Label337.Text & " m2"
            raffTubi3 = ListBox4.Items(1090 + currentTabB_USED).Trim()
            raffAlette3 = ListBox4.Items(1100 + currentTabB_USED).Trim()
            ' Volume and weight are rounded to one decimal in the same way, while the fin surface
            ' from Label337 is used exactly as the label shows it.
            raffTubi4 = CDbl(String.Format("{0:F1}", CDbl(Label330.Text))) & " dm3"
            raffAlette4 = CDbl(String.Format("{0:F1}", CDbl(Label332.Text))) & " kg"
            ' VRafGas holds the external air type and its pressure in kPa.
            VRafGas = strAirDefinition.Trim() & " / " & CDbl(String.Format("{0:F2}", CDbl(Label349.Text))) & " kPa"
            ' The m3/h figure multiplies the label text by 3600 and rounds with CInt, so 0.55 m3/s
            ' gives 1980 m3/h. The embedded vbTab survives the later Trim, which removes only
            ' outer whitespace.
            VRafGasPortata = CDbl(String.Format("{0:F2}", CDbl(Label521.Text))) & " m3/s = " & vbTab & CInt(Label521.Text * 3600) & " m3/h " & Label522.Text.Trim() & " kg/s"
            VRafGasVelocità = Label271.Text.Trim() & " m/s"
            VRafGasTemp = CDbl(String.Format("{0:F1}", CDbl(Label270.Text))) & " °C −> " & CDbl(String.Format("{0:F1}", CDbl(Label268.Text))) & " °C"
            VRafGasUmidità = CDbl(String.Format("{0:F1}", CDbl(Label269.Text))) & " % −> " & CDbl(String.Format("{0:F1}", CDbl(Label267.Text))) & " %"
            VRafGasAcqua = Label525.Text.Trim() & " g/kg −> " & Label526.Text.Trim() & " g/kg"
            VRafGasAcquaCondensata = Label354.Text.Trim() & " g/s"
            VRafGasSHF = Label355.Text.Trim
            ' The external pressure drop is rounded to whole pascals, then HandleDryData receives
            ' this string together with the text of the matching _Dry label.
            VRafGasCadutaPressione = CDbl(String.Format("{0:F0}", CDbl(lblRaffreddanteAriaPerditaDiCarico.Text))) & " Pa"
            HandleDryData(VRafGasCadutaPressione, lblRaffreddanteAriaPerditaDiCarico_Dry.Text)
            VRafFluidoInterno = TextBox220.Text.Trim
            ' For the label, liquid flow goes through GetFormatForTwoSignificantDigits, while the
            ' text report below formats the same l/s value with F2; the l/h figure is 3600 times
            ' it, so 0.25 l/s gives 900 l/h.
            VRafFluidoInternoPortata = GetFormatForTwoSignificantDigits(Label523.Text) & " l/s = " & CInt(Label523.Text * 3600) & " l/h " & GetFormatForTwoSignificantDigits(Label524.Text.Trim()) & " kg/s"
            VRafFluidoInternoVelocità = Label288.Text.Trim() & " m/s"
            VRafFluidoInternoTemp = CDbl(String.Format("{0:F1}", CDbl(Label291.Text))) & " °C −> " & CDbl(String.Format("{0:F1}", CDbl(Label290.Text))) & " °C"
            VRafFluidoInternoCadutaPressione = CDbl(String.Format("{0:F1}", CDbl(Label287.Text))) & " kPa"
            ' Item 1350 follows the capacity in the same place where the English report writes its
            ' fixed calculation-method phrase.
            VRafResa = Label304.Text & " kW " & ListBox4.Items(1350 + currentTabB_USED)
            ' This second pressure-drop string uses a tab before Pa to line up with the report
            ' columns, and it is passed through HandleDryData in the same way as the label
            ' version.
            VRafGasCadutaPressioneTesto = CDbl(String.Format("{0:F0}", CDbl(lblRaffreddanteAriaPerditaDiCarico.Text))) & vbTab & "Pa"
            HandleDryData(VRafGasCadutaPressioneTesto, lblRaffreddanteAriaPerditaDiCarico_Dry.Text)

            ' RRafBatteriaTesto carries the "Cooling Coil" caption that heads the plain-text report.
            RRafBatteriaTesto = ListBox4.Items(1020 + currentTabB_USED)


            ' The translated report repeats the label formatting, but with tabs between number and
            ' unit, one quantity per line, and blank lines between the coil, external gas,
            ' internal fluid and capacity blocks.
            TextBox191.Text = RRafBatteriaTesto & vbTab & TextBox230.Text & vbCrLf & vbCrLf &
                ListBox4.Items(1050 + currentTabB_USED) & vbTab & TextBox225.Text & vbTab & vbTab & ListBox4.Items(1070 + currentTabB_USED) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label336.Text))) & vbTab & "m2" & vbTab & ListBox4.Items(1090 + currentTabB_USED) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label330.Text))) & vbTab & "dm3" & vbCrLf &
                ListBox4.Items(1060 + currentTabB_USED) & vbTab & TextBox223.Text & vbTab & vbTab & ListBox4.Items(1080 + currentTabB_USED) & vbTab & Label337.Text & vbTab & "m2" & vbTab & ListBox4.Items(1100 + currentTabB_USED) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label332.Text))) & vbTab & "kg" & vbCrLf & vbCrLf &
                ListBox4.Items(1110 + currentTabB_USED) & vbTab & strAirDefinition & vbTab & "/" & vbTab & CDbl(String.Format("{0:F2}", CDbl(Label349.Text))) & vbTab & "kPa" & vbCrLf &
                ListBox4.Items(1120 + currentTabB_USED) & vbTab & CDbl(String.Format("{0:F2}", CDbl(Label521.Text))) & vbTab & "m3/s  " & vbTab & "=" & vbTab & CInt(Label521.Text * 3600) & vbTab & "m3/h" & vbTab & Label522.Text & vbTab & "kg/s" & vbCrLf &
                ListBox4.Items(1130 + currentTabB_USED) & vbTab & Label271.Text & vbTab & "m/s" & vbCrLf &
                ListBox4.Items(1140 + currentTabB_USED) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label270.Text))) & vbTab & "°C" & vbTab & "−>" & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label268.Text))) & vbTab & "°C" & vbCrLf &
                ListBox4.Items(1150 + currentTabB_USED) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label269.Text))) & vbTab & "%" & vbTab & "−>" & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label267.Text))) & vbTab & "%" & vbCrLf &
                ListBox4.Items(1160 + currentTabB_USED) & vbTab & Label525.Text & vbTab & "g/kg" & vbTab & "−>" & vbTab & Label526.Text & vbTab & "g/kg" & vbCrLf &
                ListBox4.Items(1170 + currentTabB_USED) & vbTab & Label354.Text & vbTab & "g/s" & vbCrLf &
                ListBox4.Items(1180 + currentTabB_USED) & vbTab & Label355.Text & vbCrLf &
                ListBox4.Items(1190 + currentTabB_USED) & vbTab & VRafGasCadutaPressioneTesto & vbCrLf & vbCrLf &
                ListBox4.Items(1210 + currentTabB_USED) & vbTab & TextBox220.Text & vbCrLf &
                ListBox4.Items(1120 + currentTabB_USED) & vbTab & CDbl(String.Format("{0:F2}", CDbl(Label523.Text))) & vbTab & "l/s  " & vbTab & "=" & vbTab & CInt(Label523.Text * 3600) & vbTab & "l/h" & vbTab & Label524.Text & vbTab & "kg/s" & vbCrLf &
                ListBox4.Items(1130 + currentTabB_USED) & vbTab & Label288.Text & vbTab & "m/s" & vbCrLf &
                ListBox4.Items(1140 + currentTabB_USED) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label291.Text))) & vbTab & "°C" & vbTab & "−>" & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label290.Text))) & vbTab & "°C" & vbCrLf &
                ListBox4.Items(1190 + currentTabB_USED) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label287.Text))) & vbTab & "kPa" & vbCrLf & vbCrLf &
                ListBox4.Items(1310 + currentTabB_USED) & vbTab & Label304.Text & vbTab & "kW" & vbTab & ListBox4.Items(1350 + currentTabB_USED)
            ' Safety factor, fouling factor and altitude rows appear in both the report and the
            ' labels only when nonzero. The label text is converted to a number for the
            ' comparison, so 0 and 0.0 both skip the row, while empty text throws
            ' InvalidCastException.
            If Label348.Text <> 0 Then
                TextBox191.Text = TextBox191.Text & vbCrLf & ListBox4.Items(1320 + currentTabB_USED) & vbTab & Label348.Text & vbTab & "%"
                RRafFattoreSicurezza = ListBox4.Items(1320 + currentTabB_USED)
                VRafFattoreSicurezza = Label348.Text.Trim & " %"
            End If
            If Label343.Text <> 0 Then
                ' The fouling factor is shown in units of 10^-4 m2°K/W, so a label value of 2
                ' stands for 0.0002 m2°K/W.
                TextBox191.Text = TextBox191.Text & vbCrLf & ListBox4.Items(1330 + currentTabB_USED) & vbTab & Label343.Text & vbTab & "*10^-4" & vbTab & "m2°K/W"
                RRafFattoreFouling = ListBox4.Items(1330 + currentTabB_USED)
                VRafFattoreFouling = Label343.Text.Trim & " *10^-4 m2°K/W"
            End If
            If ALTEZZA_slm__DUE__RE <> 0 Then
                ' CInt rounds the altitude to whole metres, with halves going to the nearest even
                ' number: 150.6 m prints as 151 and 150.5 as 150.
                TextBox191.Text = TextBox191.Text & vbCrLf & ListBox4.Items(1340 + currentTabB_USED) & vbTab & CInt(ALTEZZA_slm__DUE__RE) & vbTab & "m"
                RRafAltezzaSlm = ListBox4.Items(1340 + currentTabB_USED)
                VRafAltezzaSlm = CInt(ALTEZZA_slm__DUE__RE) & " m"
            End If

            ' A fluid code of 1 leaves out the fluid-property block. Any other code prints the
            ' name, specific heat, viscosity, specific weight and conductivity, each with its
            ' caption read from items 1600 to 1640.
            If FLUIDO__DUE__RE <> 1 Then
                RRafNomeFluido = ListBox4.Items(1600 + currentTabB_USED)
                VRafNomeFluido = FLUID_NAME__DUE__RE.Trim()
                RRafCaloreSpecifico = ListBox4.Items(1610 + currentTabB_USED)
                ' Specific heat and specific weight are rounded to whole numbers, and viscosity
                ' and conductivity to two decimals; 4186.4 J/kg k therefore prints as 4186.
                VRafCaloreSpecifico = CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_HEAD__DUE__RE))) & " J/kg k"
                RRafViscosità = ListBox4.Items(1630 + currentTabB_USED)
                VRafViscosità = CDbl(String.Format("{0:F2}", CDbl(FLUID_VISCOSITY__DUE__RE))) & " mPa s"
                RRafPesoSpecifico = ListBox4.Items(1620 + currentTabB_USED)
                VRafPesoSpecifico = CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_WEIGHT__DUE__RE))) & " kg/m3"
                RRafConduttività = ListBox4.Items(1640 + currentTabB_USED)
                VRafConduttività = CDbl(String.Format("{0:F2}", CDbl(FLUID_CONDUCTIVITY__DUE__RE))) & " W/m k"

                ' The report puts the properties two to a line: specific heat beside viscosity,
                ' and specific weight beside conductivity.
                TextBox191.Text = TextBox191.Text & vbCrLf & vbCrLf & ListBox4.Items(1600 + currentTabB_USED) & vbTab & vbTab & vbTab & FLUID_NAME__DUE__RE &
                vbCrLf & ListBox4.Items(1610 + currentTabB_USED) & vbTab & vbTab & CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_HEAD__DUE__RE))) & vbTab & "J/kg k" &
                vbTab & vbTab & ListBox4.Items(1630 + currentTabB_USED) & vbTab & CDbl(String.Format("{0:F2}", CDbl(FLUID_VISCOSITY__DUE__RE))) & vbTab & "mPa s" &
                vbCrLf & ListBox4.Items(1620 + currentTabB_USED) & vbTab & vbTab & CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_WEIGHT__DUE__RE))) & vbTab & "kg/m3" &
                vbTab & vbTab & ListBox4.Items(1640 + currentTabB_USED) & vbTab & CDbl(String.Format("{0:F2}", CDbl(FLUID_CONDUCTIVITY__DUE__RE))) & vbTab & "W/m k"

            End If
        Else
            ' Without the language table, the report uses fixed English captions and mostly the
            ' raw label text, so only the flow rates and fluid properties are reformatted. The air
            ' pressure drop is printed without the HandleDryData step, and the result label values
            ' stay empty in this branch.
            TextBox191.Text = "Cooling Coil: " & GardetroEstCode() & "     " & vbTab & TextBox230.Text &
                vbCrLf & vbCrLf & "Tube Material:" & vbTab & TextBox225.Text & vbTab & vbTab & "Ext. Surface:" & vbTab & Label336.Text & vbTab & "m2" & vbTab & "Volume:" & vbTab & Label330.Text & vbTab & "dm3" &
                vbCrLf & "Fin  Material:" & vbTab & TextBox223.Text & vbTab & vbTab & "Int. Surface:" & vbTab & Label337.Text & vbTab & "m2" & vbTab & "Weight:  " & vbTab & Label332.Text & vbTab & "kg" &
                vbCrLf & vbCrLf & "External Gas:" & vbTab & vbTab & vbTab & strAirDefinition & vbTab & "/" & vbTab & Label349.Text & vbTab & "kPa" &
                vbCrLf & "    Flow Rate" & vbTab & vbTab & vbTab & CDbl(String.Format("{0:F2}", CDbl(Label521.Text))) & vbTab & "m3/s  " & vbTab & "=" & vbTab & CInt(Label521.Text * 3600) & vbTab & "m3/h" & vbTab & Label522.Text & vbTab & "kg/s" &
                vbCrLf & "    Velocity" & vbTab & vbTab & vbTab & Label271.Text & vbTab & "m/s" &
                vbCrLf & "    Inlet and Outlet Temp.        " & vbTab & Label270.Text & vbTab & "°C" & vbTab & "−>" & vbTab & Label268.Text & vbTab & "°C" &
                vbCrLf & "    Inlet and Outlet Rel. Humidity" & vbTab & Label269.Text & vbTab & "%" & vbTab & "−>" & vbTab & Label267.Text & vbTab & "%" &
                vbCrLf & "    Inlet and Outlet Water Cont." & vbTab & Label525.Text & vbTab & " g/kg" & vbTab & "−>" & vbTab & Label526.Text & vbTab & "g/kg" &
                vbCrLf & "    Condensed Water    " & vbTab & vbTab & Label354.Text & vbTab & " g/s" &
                vbCrLf & "    Sensible Heat Factor " & vbTab & vbTab & Label355.Text &
                vbCrLf & "    Pressure Drop        " & vbTab & vbTab & lblRaffreddanteAriaPerditaDiCarico.Text & vbTab & "Pa" &
                vbCrLf & vbCrLf & "Internal Fluid:" & vbTab & vbTab & vbTab & TextBox220.Text &
                vbCrLf & "    Flow Rate" & vbTab & vbTab & vbTab & GetFormatForTwoSignificantDigits(Label523.Text) & vbTab & "l/s  " & vbTab & "=" & vbTab & CInt(Label523.Text * 3600) & vbTab & "l/h" & vbTab & GetFormatForTwoSignificantDigits(Label524.Text) & vbTab & "kg/s" &
                vbCrLf & "    Velocity" & vbTab & vbTab & vbTab & Label288.Text & vbTab & "m/s" &
                vbCrLf & "    Inlet and Outlet Temp.        " & vbTab & Label291.Text & vbTab & "°C" & vbTab & "−>" & vbTab & Label290.Text & vbTab & "°C" &
                vbCrLf & "    Pressure Drop        " & vbTab & vbTab & Label287.Text & vbTab & "kPa" &
                vbCrLf & vbCrLf & "CAPACITY:" & vbTab & vbTab & vbTab & Label304.Text & vbTab & "kW" & vbTab & "CounterFlow Calculation"
            ' These optional rows use the same nonzero tests as the translated branch, but only
            ' the report changes; the caption and value strings for the labels remain empty.
            If Label348.Text <> 0 Then TextBox191.Text = TextBox191.Text & vbCrLf & "    Safety Factor" & vbTab & vbTab & vbTab & Label348.Text & vbTab & "%"
            If Label343.Text <> 0 Then TextBox191.Text = TextBox191.Text & vbCrLf & "    Fouling Factor     " & vbTab & vbTab & Label343.Text & vbTab & "*10^-4" & vbTab & "m2°K/W"
            If ALTEZZA_slm__DUE__RE <> 0 Then TextBox191.Text = TextBox191.Text & vbCrLf & "    Above Sea Level    " & vbTab & vbTab & CInt(ALTEZZA_slm__DUE__RE) & vbTab & "m"
            If FLUIDO__DUE__RE <> 1 Then
                TextBox191.Text = TextBox191.Text & vbCrLf & vbCrLf & "Fluid Name:" & vbTab & vbTab & vbTab & FLUID_NAME__DUE__RE &
                vbCrLf & "    Specific Heat           " & vbTab & vbTab & CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_HEAD__DUE__RE))) & vbTab & "J/kg k" &
                vbTab & vbTab & "Viscosity         " & vbTab & CDbl(String.Format("{0:F2}", CDbl(FLUID_VISCOSITY__DUE__RE))) & vbTab & "mPa s" &
                vbCrLf & "    Specific Weight         " & vbTab & vbTab & CDbl(String.Format("{0:F0}", CDbl(FLUID_SPEC_WEIGHT__DUE__RE))) & vbTab & "kg/m3" &
                vbTab & vbTab & "Conductivity      " & vbTab & CDbl(String.Format("{0:F2}", CDbl(FLUID_CONDUCTIVITY__DUE__RE))) & vbTab & "W/m k"
            End If
        End If


        ' The DimResult header captions use LANGUAGE__FILE, an offset separate from the
        ' LANGUAGEb__FILE offset that selected the report captions above.
        Dim currentTab_USED As Integer = LANGUAGE__FILE


        ' Store__FILE runs before the DimResult is built, so the REcounter__FILE value passed
        ' below, plus one, is whatever it holds after this call.
        Store__FILE()

        ' The caption items are passed in the order 1400 to 1440, then 1460 before 1450; the
        ' constructor's parameter order decides which header field each one fills.
        results = New DimResult(
            operator__STAMPA__RE, client__STAMPA__RE, attention_of__STAMPA__RE,
            your_rif__STAMPA__RE, our_rif__STAMPA__RE, REcounter__FILE + 1, '16-02-2009
            DRAWING_PONTE, CODE_PONTE, ListBox4.Items(1400 + currentTab_USED),
            ListBox4.Items(1410 + currentTab_USED), ListBox4.Items(1420 + currentTab_USED),
            ListBox4.Items(1430 + currentTab_USED), ListBox4.Items(1440 + currentTab_USED),
            ListBox4.Items(1460 + currentTab_USED), ListBox4.Items(1450 + currentTab_USED), Me, GlobalVars.regCtl.REcalcModPrint, frmMonorec.FILE_STAMPA_REC, currentTab, TextBox230.Text, "Code", header__STAMPA__RE, trailer__STAMPA__RE)

        ' With stored print lines and REcalcModPrint set, each line is appended with its own CRLF
        ' to whatever txtText holds after construction, and the report built above is not used for
        ' the text.
        If text__STAMPA__RE.Count > 0 And GlobalVars.regCtl.REcalcModPrint Then
            Dim stampa__RE As String
            stampa__RE = ""

            For Each stampa__RE In text__STAMPA__RE

                results.txtText.Text &= stampa__RE & vbCrLf

            Next
        Else
            ' Otherwise the text is replaced outright by the report from TextBox191.
            results.txtText.Text = TextBox191.Text
        End If

        ' The caption and value labels are filled only outside REcalcModPrint mode; in that mode
        ' they keep whatever the DimResult constructor gave them.
        If Not GlobalVars.regCtl.REcalcModPrint Then


            ' Every caption is trimmed so that padding in language-table entries or the fallback
            ' strings does not shift the labels.
            results.lblBatteria.Text = strHeadingBatteria.Trim
            results.lblMaterialeTubi.Text = strHeadingTubeMaterial.Trim
            results.lblMaterialeAlette.Text = strHeadingFinMaterial.Trim
            results.lblRafGas.Text = strHeadingExternalGas.Trim
            results.lblRafGasPortata.Text = strHeadingExternalGasFlow.Trim
            results.lblRafGasVelocità.Text = strHeadingExternalGasVelocity.Trim
            results.lblRafGasTemp.Text = strHeadingExternalGasTemp.Trim
            results.lblRafGasUmidità.Text = strHeadingExternalGasHumidity.Trim
            results.lblRafGasCadutaPressione.Text = RRafGasCadutaPRessione.Trim
            results.lblRafFluidoInterno.Text = strHeadingInternalGas.Trim
            results.lblRafFluidoInternoPortata.Text = strHeadingInternalGasFlow.Trim
            results.lblRafFluidoInternoVelocità.Text = strHeadingInternalGasVelocity.Trim
            results.lblRafFluidoInternoTemp.Text = strHeadingInternalGasTemp.Trim
            results.lblRafFluidoInternoCadutaPRessione.Text = strHeadingInternalGasPressureDrop.Trim
            results.lblRafResa.Text = RRafResa.Trim
            results.lblRafFattoreSicurezza.Text = RRafFattoreSicurezza.Trim
            results.lblRafFattoreFouling.Text = RRafFattoreFouling.Trim
            results.lblRafAltezzaSlm.Text = RRafAltezzaSlm.Trim
            results.lblRafNomeFluido.Text = RRafNomeFluido.Trim
            results.lblRafCaloreSpecifico.Text = RRafCaloreSpecifico.Trim
            results.lblRafPesoSpecifico.Text = RRafPesoSpecifico.Trim
            results.lblRafViscosità.Text = RRafViscosità.Trim
            results.lblRafConduttività.Text = RRafConduttività.Trim

            ' Values sit beside their captions. In the English fallback branch, every value string
            ' here is empty except batteria, though the SHF value may still gain the breakdown
            ' below.
            results.lblBatteriaVal.Text = batteria.Trim
            results.lblTubiVal0.Text = raffMaterialeTubi.Trim
            results.lblAletteVal0.Text = raffMaterialeAlette.Trim
            results.lblTubiVal1.Text = raffTubi1.Trim
            results.lblAletteVal1.Text = raffAlette1.Trim
            results.lblTubiVal2.Text = raffTubi2.Trim
            results.lblAletteVal2.Text = raffAlette2.Trim
            results.lblTubiVal3.Text = raffTubi3.Trim
            results.lblAletteVal3.Text = raffAlette3.Trim
            results.lblTubiVal4.Text = raffTubi4.Trim
            results.lblAletteVal4.Text = raffAlette4.Trim
            results.lblRafGasVal.Text = VRafGas.Trim
            results.lblRafGasPortataVal.Text = VRafGasPortata.Trim
            results.lblRafGasVelocitàVal.Text = VRafGasVelocità.Trim
            results.lblRafGasUmiditàVal.Text = VRafGasUmidità.Trim
            results.lblRafGasCadutaPressioneVal.Text = VRafGasCadutaPressione.Trim
            results.lblRafGasTempVal.Text = VRafGasTemp.Trim
            results.lblRafGasAcqua.Text = strHeadingExternalGasWater.Trim()
            results.lblRafGasAcquaVal.Text = VRafGasAcqua
            results.lblRafGasAcquaCondensata.Text = strHeadingCondensedWater.Trim()
            results.lblRafGasAcquaCondensataVal.Text = VRafGasAcquaCondensata

            results.lblRafGasSHF.Text = strHeadingSHF.Trim()
            results.lblRafGasSHFVal.Text = VRafGasSHF
            ' When vDorvoVex is set, the capacity in Label304 is split using the factor in
            ' Label355, held in Ql. The sensible part is the factor times the capacity, and the
            ' rest is (1 - factor) times the capacity, so 10 kW and 0.7 give Qs 7 kW and Ql 3 kW.
            ' A non-numeric label makes the conversion throw, and the empty Catch then leaves the
            ' SHF text without the split.
            If vDorvoVex Then
                Try
                    Dim Qt As Double = Label304.Text
                    Dim Ql As Double = Label355.Text
                    Dim Qs As Double = Ql * Qt
                    Dim Qsl As Double = (1 - Ql) * Qt
                    results.lblRafGasSHFVal.Text &= " (Qs: " & Qs.ToString("#,##0.##") & "kW - Ql:" & Qsl.ToString("#,##0.##") & "kW)"
                Catch ex As Exception

                End Try
            End If

            results.lblRafFluidoInternoVal.Text = VRafFluidoInterno.Trim
            results.lblRafFluidoInternoPortataVal.Text = VRafFluidoInternoPortata.Trim
            results.lblRafFluidoInternoVelocitàVal.Text = VRafFluidoInternoVelocità.Trim
            results.lblRafFluidoInternoTempVal.Text = VRafFluidoInternoTemp.Trim
            results.lblRafFluidoInternoCadutaPressioneVal.Text = VRafFluidoInternoCadutaPressione.Trim

            results.lblRafResaVal.Text = VRafResa.Trim
            results.lblRafFattoreSicurezzaVal.Text = VRafFattoreSicurezza.Trim
            results.lblRafFattoreFoulingVal.Text = VRafFattoreFouling.Trim

            results.lblRafAltezzaSlmVal.Text = VRafAltezzaSlm.Trim
            results.lblRafNomeFluido.Text = RRafNomeFluido.Trim
            results.lblRafNomeFluidoVal.Text = VRafNomeFluido.Trim

            results.lblRafCaloreSpecifico.Text = RRafCaloreSpecifico.Trim
            results.lblRafCaloreSpecificoVal.Text = VRafCaloreSpecifico.Trim
            results.lblRafPesoSpecifico.Text = RRafPesoSpecifico.Trim
            results.lblRafPesospecificoVal.Text = VRafPesoSpecifico.Trim
            results.lblRafViscosità.Text = RRafViscosità.Trim
            results.lblRafViscositàVal.Text = VRafViscosità.Trim
            results.lblRafConduttività.Text = RRafConduttività.Trim
            results.lblRafConduttivitàVal.Text = VRafConduttività.Trim
        End If


        ' The list is rebuilt with 51 placeholder entries, indices 0 to 50, so the loop below can
        ' assign by index.
        results.list.Clear()
        For i As Integer = 0 To 50
            results.list.Add("*")
        Next


        ' Each of the 51 slots is overwritten from ListBox2, which must therefore hold at least 51
        ' items or the indexer throws ArgumentOutOfRangeException.
        For i As Integer = 0 To 50

            results.list(i) = ListBox2.Items(i)

        Next

        ' The result is handed on only after every field this handler sets is in place.
        AddDimResult(results)

    End Sub
End Class
