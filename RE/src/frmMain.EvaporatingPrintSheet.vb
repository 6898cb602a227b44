' Builds the printable evaporating-coil result sheet from values that an earlier calculation has
' already placed on the form's labels and text boxes. Clicking Button108 first checks that a coil
' code exists. It then composes a tab-separated summary in TextBox191, using captions read from
' ListBox4 at indexes shifted by a language offset, or fixed English captions when the localized
' coil caption is empty. The same figures are also kept as caption/value string pairs. A DimResult
' is then constructed and given either the stored print lines or the summary as its body. Unless
' ZenreVanModPrint is set, it is also filled with the caption/value pairs; it is loaded with 51
' entries from ListBox2 and passed to AddDimResult.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Web
Imports System.Drawing.Printing
Imports System.Net.NetworkInformation

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything runs synchronously in the handler. A label with empty or non-numeric text,
    ''' wherever CDbl, CInt or the implicit multiply is applied, raises a conversion exception, and
    ''' the sheet is then never passed to AddDimResult.
    ''' </summary>
    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click

        Dim strAirDefinition As String
        ' All three air captions are eight characters long, so the tab-aligned summary keeps its
        ' columns whichever one is chosen. A value other than 0, 1 or 2 leaves the variable
        ' Nothing.
        If DEFINIZIONE_ARIA__Evaporator__RE = 0 Then
            strAirDefinition = "Air     "
        ElseIf DEFINIZIONE_ARIA__Evaporator__RE = 1 Then
            strAirDefinition = "Air Std."
        ElseIf DEFINIZIONE_ARIA__Evaporator__RE = 2 Then
            strAirDefinition = "Air Std "
        End If

        '' stampa_ev   

        If TextBox231.Text = "" Then
            ' An empty coil code in TextBox231 is taken to mean nothing has been calculated yet,
            ' so only this message appears and no sheet is built.
            SharedFunctions.ShowMessage("Press Calc to get data and then Print")
        Else


            ' These English defaults reach the document labels only when the localized branch is
            ' skipped. Several of the R... captions below start empty, so their labels stay blank
            ' unless an optional row is added later.
            Dim strHeadingBatteria As String = "Evaporating Coil: " & GardetroEstCode() & " "
            Dim strHeadingTubeMaterial As String = "Tube Material:"
            Dim strHeadingFinMaterial As String = "Fin  Material:"
            Dim strHeadingExternalGas As String = "External Gas:"
            Dim strHeadingExternalGasFlow As String = "Flow Rate"
            Dim strHeadingExternalGasVelocity As String = "Velocity"
            Dim strHeadingExternalGasTemp As String = "Inlet and Outlet Temp."
            Dim strHeadingExternalGasHumidity As String = "Inlet and Outlet Rel. Humidity"
            Dim strHeadingExternalGasWater As String = ""
            Dim strHeadingCondensedWater As String = ""
            Dim strHeadingSHF As String = ""
            Dim strHeadingExternalGasPressureDrop As String = "Pressure Drop"
            Dim strHeadingInternalGas As String = "Internal Fluid:"
            Dim strHeadingInternalGasFlow As String = "Flow Rate"
            Dim REvFluidoInternoTempCond As String = "Condensing Temp."
            Dim REvTitoloVapore As String = "Hot Gas Temp."
            Dim REvFluidoTempEvaporazione As String = "Hot Gas Temp."
            Dim strHeadingInternalGasPressureDrop As String = "Pressure Drop"
            Dim REvTempSottoraffreddamento As String = ""
            Dim REvResa As String = "CAPACITY:"
            Dim REvFattoreSicurezza As String = ""
            Dim REvTempSurriscaldamento As String = ""
            Dim VEvFattoreFouling As String = ""
            Dim REvAltezzaSlm As String = ""
            Dim REvFattoreFouling As String = ""

            Dim STR48_e5 As String = ""

            ' The coil code captured here becomes the document's coil value label.
            Dim batteria = TextBox231.Text
            Dim evMaterialeTubi As String = ""
            Dim evMaterialeAlette As String = ""
            Dim evTubi1 As String = ""
            Dim evAlette1 As String = ""
            Dim evTubi2 As String = ""
            Dim evAlette2 As String = ""
            Dim evTubi3 As String = ""
            Dim evAlette3 As String = ""
            Dim evTubi4 As String = ""
            Dim evAlette4 As String = ""
            Dim VEvGas As String = ""
            Dim VEvGasPortata As String = ""
            Dim VEvGasVelocità As String = ""
            Dim VEvGasTemp As String = ""
            Dim VEvGasUmidità As String = ""
            Dim VEvGasAcqua As String = ""
            Dim VEvGasAcquaCondensata As String = ""
            Dim VEvGasSHF As String = ""
            Dim VEvGasCadutaPressione As String = ""
            Dim VEvFluidoInterno As String = ""
            Dim VEvResa As String = ""

            Dim VEvFluidoInternoPortata As String = ""
            Dim VEvFluidoInternoTempCond As String = ""
            Dim VEvTempSottoraffreddamento As String = ""
            Dim VEvTitoloVapore As String = ""
            Dim VEvFluidoTempEvaporazione As String = ""
            Dim VEvTempSurriscaldamento As String = ""

            Dim VEvFluidoInternoCadutaPressione As String = ""

            Dim VEvAltezzaSlm As String = ""

            Dim STR92 As String = ""

            Dim VEvFattoreSicurezza As String = ""


            '' modifica 7 SETTEMBRE 2012
            Dim APP_Y As Integer
            ' APP_Y shifts every ListBox4 caption index. For example, with APP_Y = 2 the
            ' tube-material caption comes from item 1052. APP_Y is reassigned before the DimResult
            ' captions are read.
            APP_Y = LANGUAGEb__FILE
            '******************************************************************************************************************
            '******************************************************************************************************************
            '******************************************************************************************************************
            ''''************  INITIAL VALUES *************
            '
            '
            '************  INITIAL VALUES *************
            '******************************************************************************************************************
            '******************************************************************************************************************
            '******************************************************************************************************************
            If ListBox4.Items(1030 + APP_Y) <> "" Then
                ' A non-empty caption at the coil-heading slot selects this localized branch.
                ' Otherwise the fixed English layout in the Else part is used.
                strHeadingBatteria = ListBox4.Items(1030 + APP_Y)
                strHeadingTubeMaterial = ListBox4.Items(1050 + APP_Y)
                strHeadingFinMaterial = ListBox4.Items(1060 + APP_Y)

                strHeadingExternalGas = ListBox4.Items(1110 + APP_Y)
                strHeadingExternalGasFlow = ListBox4.Items(1120 + APP_Y)
                strHeadingExternalGasVelocity = ListBox4.Items(1130 + APP_Y)
                strHeadingExternalGasTemp = ListBox4.Items(1140 + APP_Y)
                strHeadingExternalGasHumidity = ListBox4.Items(1150 + APP_Y)
                strHeadingExternalGasWater = ListBox4.Items(1160 + APP_Y)
                strHeadingCondensedWater = ListBox4.Items(1170 + APP_Y)
                strHeadingSHF = ListBox4.Items(1180 + APP_Y)
                strHeadingExternalGasPressureDrop = ListBox4.Items(1190 + APP_Y)

                strHeadingInternalGas = ListBox4.Items(1210 + APP_Y)

                ' The internal-flow caption reuses slot 1120, the same caption that the external
                ' flow uses.
                strHeadingInternalGasFlow = ListBox4.Items(1120 + APP_Y)

                REvFluidoInternoTempCond = ListBox4.Items(1220 + APP_Y)

                REvTempSottoraffreddamento = ListBox4.Items(1260 + APP_Y)
                REvTitoloVapore = ListBox4.Items(1230 + APP_Y)
                REvTempSurriscaldamento = ListBox4.Items(1270 + APP_Y)

                REvFluidoTempEvaporazione = ListBox4.Items(1240 + APP_Y)
                strHeadingInternalGasPressureDrop = ListBox4.Items(1190 + APP_Y)
                REvResa = ListBox4.Items(1310 + APP_Y)

                ' Material values come from the text boxes, trimmed. In the fallback branch they
                ' stay empty.
                evMaterialeTubi = TextBox235.Text.Trim
                evMaterialeAlette = TextBox233.Text.Trim

                evTubi1 = ListBox4.Items(1070 + APP_Y).Trim
                evAlette1 = ListBox4.Items(1080 + APP_Y).Trim
                '
                evTubi2 = CType((String.Format("{0:F1}", CDbl(Label366.Text))), Double) & " m2"
                ' The internal surface uses Label367 text as it is, without the rounding applied
                ' to the other coil figures.
                evAlette2 = Label367.Text.Trim & " m2"
                ' Slots 1090 and 1100 sit in the same summary positions as the fixed "Volume:" and
                ' "Weight:" captions of the fallback layout.
                evTubi3 = ListBox4.Items(1090 + APP_Y).Trim
                evAlette3 = ListBox4.Items(1100 + APP_Y).Trim
                evTubi4 = CType((String.Format("{0:F1}", CDbl(Label360.Text))), Double) & " dm3"
                evAlette4 = CType((String.Format("{0:F1}", CDbl(Label362.Text))), Double) & " kg"

                ' The padding is trimmed for the label, while the text summary keeps the padded
                ' strAirDefinition.
                VEvGas = strAirDefinition.Trim & " / " & CType((String.Format("{0:F2}", CDbl(Label379.Text))), Double) & " kPa"
                ' The m3/h figure is the label value times 3600, rounded by CInt. For example,
                ' 0.4567 m3/s shows as "0.46 m3/s = 1644 m3/h". The multiply converts the label
                ' text to a number implicitly.
                VEvGasPortata = CType((String.Format("{0:F2}", CDbl(Label548.Text))), Double) & " m3/s = " & CInt(Label548.Text * 3600) & " m3/h " & _
                    Label549.Text.Trim & " kg/s"
                VEvGasVelocità = Label432.Text.Trim & " m/s"
                ' Temperature and humidity read inlet, arrow, outlet, each rounded to one decimal
                ' with a trailing zero dropped. For example, 27.04 shows as "27 °C".
                VEvGasTemp = CType((String.Format("{0:F1}", CDbl(Label431.Text))), Double) & " °C −> " & CType((String.Format("{0:F1}", CDbl(Label429.Text))), Double) & " °C"
                VEvGasUmidità = CType((String.Format("{0:F1}", CDbl(Label430.Text))), Double) & " % −> " & CType((String.Format("{0:F1}", CDbl(Label428.Text))), Double) & " %"
                VEvGasAcqua = Label552.Text.Trim & " g/kg −> " & Label553.Text.Trim & " g/kg"
                VEvGasAcquaCondensata = Label448.Text.Trim & " g/s"
                VEvGasSHF = Label449.Text.Trim
                VEvGasCadutaPressione = CType((String.Format("{0:F0}", CDbl(lblEvaporanteAriaPerditaDiCarico.Text))), Double) & " Pa"
                ' HandleDryData receives the pressure-drop string and the text of the _Dry label.
                ' The tab-separated copy further down goes through the same call, so both outputs
                ' are built the same way.
                HandleDryData(VEvGasCadutaPressione, lblEvaporanteAriaPerditaDiCarico_Dry.Text)
                VEvFluidoInterno = TextBox244.Text.Trim & " / " & CType((String.Format("{0:F1}", CDbl(Label557.Text))), Double) & " kPa"
                ' The g/s figure is Label550 text as shown, and the kg/h figure is Label551
                ' rounded to a whole number by CInt.
                VEvFluidoInternoPortata = Label550.Text.Trim & " g/s = " & CInt(Label551.Text) & " kg/h"
                VEvFluidoInternoTempCond = CType((String.Format("{0:F1}", CDbl(Label554.Text))), Double) & " °C"
                VEvTempSottoraffreddamento = CType((String.Format("{0:F1}", CDbl(Label414.Text))), Double) & " °C"
                VEvTitoloVapore = Label555.Text.Trim
                VEvFluidoTempEvaporazione = CType((String.Format("{0:F1}", CDbl(Label415.Text))), Double) & " °C"
                VEvTempSurriscaldamento = CType((String.Format("{0:F1}", CDbl(Label412.Text))), Double) & " °C"
                VEvFluidoInternoCadutaPressione = CType((String.Format("{0:F1}", CDbl(Label411.Text))), Double) & " kPa"
                ' Capacity keeps the Label406 text untrimmed and appends caption 1350 after the kW
                ' unit.
                VEvResa = Label406.Text & " kW " & ListBox4.Items(1350 + APP_Y)


                ' This is the same pressure drop as VEvGasCadutaPressione, but with a tab before "Pa"
                ' for the tab-aligned summary. It gets the same dry-value handling.
                Dim VEvGasCadutaPressioneTesto As String = CType((String.Format("{0:F0}", CDbl(lblEvaporanteAriaPerditaDiCarico.Text))), Double) & vbTab & "Pa"
                HandleDryData(VEvGasCadutaPressioneTesto, lblEvaporanteAriaPerditaDiCarico_Dry.Text)


                Dim REvBatteriaTesto As String = ListBox4.Items(1030 + APP_Y)


                ' Rows are caption, tab, value, tab, unit. A double CRLF separates the coil,
                ' external-fluid, internal-fluid and capacity blocks. The numeric fields use the
                ' same rounding as the label values above, so the body text and the labels show
                ' the same figures. This text becomes the document body unless the stored print
                ' lines are used instead.
                TextBox191.Text = REvBatteriaTesto & vbTab & TextBox231.Text & vbCrLf & vbCrLf & _
                ListBox4.Items(1050 + APP_Y) & vbTab & TextBox235.Text & vbTab & _
                vbTab & ListBox4.Items(1070 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label366.Text))), Double) & vbTab & "m2" & vbTab & ListBox4.Items(1090 + APP_Y) & vbTab & _
                CType((String.Format("{0:F1}", CDbl(Label360.Text))), Double) & vbTab & "dm3" & vbCrLf & _
                ListBox4.Items(1060 + APP_Y) & vbTab & TextBox233.Text & vbTab & vbTab & ListBox4.Items(1080 + APP_Y) & vbTab & _
                Label367.Text & vbTab & "m2" & vbTab & ListBox4.Items(1100 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label362.Text))), Double) & vbTab & _
                "kg" & vbCrLf & vbCrLf & _
                ListBox4.Items(1110 + APP_Y) & vbTab & strAirDefinition & vbTab & "/" & vbTab & CType((String.Format("{0:F2}", CDbl(Label379.Text))), Double) & vbTab & "kPa" & vbCrLf & _
                ListBox4.Items(1120 + APP_Y) & vbTab & CType((String.Format("{0:F2}", CDbl(Label548.Text))), Double) & vbTab & "m3/s  " & vbTab & "=" & vbTab & _
                CInt(Label548.Text * 3600) & vbTab & "m3/h" & vbTab & Label549.Text & vbTab & "kg/s" & vbCrLf & _
                ListBox4.Items(1130 + APP_Y) & vbTab & Label432.Text & vbTab & "m/s" & vbCrLf & _
                ListBox4.Items(1140 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label431.Text))), Double) & vbTab & "°C" & vbTab & "−>" & vbTab & CType((String.Format("{0:F1}", CDbl(Label429.Text))), Double) & vbTab & "°C" & vbCrLf & _
                ListBox4.Items(1150 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label430.Text))), Double) & vbTab & "%" & vbTab & "−>" & vbTab & CType((String.Format("{0:F1}", CDbl(Label428.Text))), Double) & vbTab & "%" & vbCrLf & _
                ListBox4.Items(1160 + APP_Y) & vbTab & Label552.Text & vbTab & "g/kg" & vbTab & "−>" & vbTab & Label553.Text & vbTab & "g/kg" & vbCrLf & _
                ListBox4.Items(1170 + APP_Y) & vbTab & Label448.Text & vbTab & "g/s" & vbCrLf & _
                ListBox4.Items(1180 + APP_Y) & vbTab & Label449.Text & vbCrLf & _
                ListBox4.Items(1190 + APP_Y) & vbTab & VEvGasCadutaPressioneTesto & vbCrLf & vbCrLf & _
                ListBox4.Items(1210 + APP_Y) & vbTab & TextBox244.Text & vbTab & "/" & vbTab & CType((String.Format("{0:F1}", CDbl(Label557.Text))), Double) & vbTab & "kPa" & vbCrLf & _
                ListBox4.Items(1120 + APP_Y) & vbTab & Label550.Text & vbTab & "g/s  " & vbTab & "=" & vbTab & CInt(Label551.Text) & vbTab & "kg/h" & vbCrLf & _
                ListBox4.Items(1220 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label554.Text))), Double) & vbTab & "°C (dew)" & vbTab & vbCrLf & _
                ListBox4.Items(1260 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label414.Text))), Double) & vbTab & "°C" & vbCrLf & _
                ListBox4.Items(1230 + APP_Y) & vbTab & Label555.Text & vbTab & "" & vbCrLf & _
                ListBox4.Items(1240 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label415.Text))), Double) & vbTab & "°C (dew)" & vbTab & vbCrLf & _
                ListBox4.Items(1270 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label412.Text))), Double) & vbTab & "°C" & vbCrLf & _
                ListBox4.Items(1190 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label411.Text))), Double) & vbTab & "kPa" & vbCrLf & vbCrLf & _
                ListBox4.Items(1310 + APP_Y) & vbTab & Label406.Text & vbTab & "kW" & vbTab & ListBox4.Items(1350 + APP_Y)
                ' The safety factor, fouling factor and altitude rows are added only when their
                ' value is nonzero. Otherwise their REv caption and VEv value stay empty, and the
                ' matching document labels are blank. CDbl throws if the label text is empty or
                ' not numeric.
                If CDbl(Label378.Text) <> 0 Then
                    ' Each optional row begins with a CRLF appended to the existing text, so the
                    ' rows follow capacity in the order safety factor, fouling factor, altitude.
                    TextBox191.Text = TextBox191.Text & vbCrLf & _
                                      ListBox4.Items(1320 + APP_Y) & vbTab & Label378.Text & vbTab & "%"
                    REvFattoreSicurezza = ListBox4.Items(1320 + APP_Y)
                    VEvFattoreSicurezza = Label378.Text.Trim & " %"
                End If
                If CDbl(Label373.Text) <> 0 Then
                    TextBox191.Text = TextBox191.Text & vbCrLf & _
                    ListBox4.Items(1330 + APP_Y) & vbTab & Label373.Text & vbTab & "*10^-4" & vbTab & "m2°K/W"
                    REvFattoreFouling = ListBox4.Items(1330 + APP_Y)
                    VEvFattoreFouling = Label373.Text.Trim & " *10^-4 m2°K/W"
                End If
                ' Altitude comes from a form field rather than a label, and CInt rounds it; for
                ' example, 250.6 gives 251 m. A zero altitude adds no row and leaves both altitude
                ' strings empty.
                If ALTEZZA_slm__Evaporator__RE <> 0 Then
                    TextBox191.Text = TextBox191.Text & vbCrLf & _
                    ListBox4.Items(1340 + APP_Y) & vbTab & CInt(ALTEZZA_slm__Evaporator__RE) & vbTab & "m"
                    REvAltezzaSlm = ListBox4.Items(1340 + APP_Y)
                    VEvAltezzaSlm = CInt(ALTEZZA_slm__Evaporator__RE) & " m"
                End If

            Else

                ' This fallback fills only TextBox191. The ev.../VEv... value strings keep their empty
                ' initial values, and the document labels get the English captions set at the top.
                ' It also formats the condensing and evaporating temperatures with two decimals,
                ' where the localized branch uses one.
                TextBox191.Text = "Evaporating Coil: " & GardetroEstCode() & "  " & vbTab & TextBox231.Text & vbCrLf & vbCrLf & _
                "Tube Material:" & vbTab & TextBox235.Text & vbTab & vbTab & "Ext. Surface:" & vbTab & _
                Label366.Text & vbTab & "m2" & vbTab & "Volume:" & vbTab & Label360.Text & vbTab & "dm3" & vbCrLf & _
                "Fin  Material:" & vbTab & TextBox233.Text & vbTab & vbTab & "Int. Surface:" & vbTab & _
                Label367.Text & vbTab & "m2" & vbTab & "Weight:  " & vbTab & Label362.Text & vbTab & _
                "kg" & vbCrLf & vbCrLf & _
                "External Gas:" & vbTab & vbTab & vbTab & strAirDefinition & vbTab & "/" & vbTab & Label379.Text & vbTab & "kPa" & vbCrLf & _
                "    Flow Rate" & vbTab & vbTab & vbTab & CType((String.Format("{0:F2}", CDbl(Label548.Text))), Double) & vbTab & "m3/s  " & vbTab & "=" & vbTab & _
                CInt(Label548.Text * 3600) & vbTab & "m3/h" & vbTab & Label549.Text & vbTab & "kg/s" & vbCrLf & _
                "    Velocity" & vbTab & vbTab & vbTab & Label432.Text & vbTab & "m/s" & vbCrLf & _
                "    Inlet and Outlet Temp.        " & vbTab & Label431.Text & vbTab & "°C" & vbTab & "−>" & vbTab & Label429.Text & vbTab & "°C" & vbCrLf & _
                "    Inlet and Outlet Rel. Humidity" & vbTab & Label430.Text & vbTab & "%" & vbTab & "−>" & vbTab & Label428.Text & vbTab & "%" & vbCrLf & _
                "    Inlet and Outlet Water Cont." & vbTab & Label552.Text & vbTab & "g/kg" & vbTab & "−>" & vbTab & Label553.Text & vbTab & "g/kg" & vbCrLf & _
                "    Condensed Water    " & vbTab & vbTab & Label448.Text & vbTab & "g/s" & vbCrLf & _
                "    Sensible Heat Factor " & vbTab & vbTab & Label449.Text & vbCrLf & _
                "    Pressure Drop      " & vbTab & vbTab & lblEvaporanteAriaPerditaDiCarico.Text & vbTab & "Pa" & vbCrLf & vbCrLf & _
                "Internal Fluid:" & vbTab & vbTab & vbTab & TextBox244.Text & vbTab & "/" & vbTab & Label557.Text & vbTab & "kPa" & vbCrLf & _
                "    Flow Rate" & vbTab & vbTab & vbTab & Label550.Text & vbTab & "g/s  " & vbTab & "=" & vbTab & CInt(Label551.Text) & vbTab & "kg/h" & vbCrLf & _
                "    Condensing Temp." & vbTab & vbTab & CType((String.Format("{0:F2}", CDbl(Label554.Text))), Double) & vbTab & "°C (dew)" & vbTab & "Subcooling Temp      " & vbTab & Label414.Text & vbTab & "°C" & vbCrLf & _
                "    Inlet Vapor Fraction" & vbTab & vbTab & Label555.Text & vbTab & vbCrLf & _
                "    Evaporating Temp." & vbTab & vbTab & CType((String.Format("{0:F2}", CDbl(Label415.Text))), Double) & vbTab & "°C (dew)" & vbTab & "Superheating Temp" & vbTab & Label412.Text & vbTab & "°C" & vbCrLf & _
                "    Pressure Drop      " & vbTab & vbTab & Label411.Text & vbTab & "kPa" & vbCrLf & vbCrLf & _
                "CAPACITY:" & vbTab & vbTab & vbTab & Label406.Text & vbTab & "kW" & vbTab & "CounterFlow Calculation"
                ' These are the same nonzero tests as in the localized branch, so a given form
                ' state yields the same optional rows in either language.
                If CDbl(Label378.Text) <> 0 Then
                    TextBox191.Text = TextBox191.Text & vbCrLf & _
                                      "    Safety Factor" & vbTab & vbTab & vbTab & Label378.Text & vbTab & "%"
                End If
                If CDbl(Label373.Text) <> 0 Then
                    TextBox191.Text = TextBox191.Text & vbCrLf & _
                    "    Fouling Factor     " & vbTab & vbTab & Label373.Text & vbTab & "*10^-4" & vbTab & "m2°K/W"
                End If
                If ALTEZZA_slm__Evaporator__RE <> 0 Then
                    TextBox191.Text = TextBox191.Text & vbCrLf & _
                    "    Above Sea Level    " & vbTab & vbTab & CInt(ALTEZZA_slm__Evaporator__RE) & vbTab & "m"
                End If
            End If

            ' The DimResult captions use LANGUAGE__FILE as their offset, which can differ from the
            ' LANGUAGEb__FILE offset used for the summary captions above.
            APP_Y = LANGUAGE__FILE

            ' Store__FILE runs after the summary text is complete and before the result object is
            ' built.
            Call Store__FILE()
            '
            Dim f As New DimResult(operator__STAMPA__RE, client__STAMPA__RE, attention_of__STAMPA__RE, _
            your_rif__STAMPA__RE, our_rif__STAMPA__RE, CType(((REcounter__FILE + 1)), String), DRAWING_PONTE, CODE_PONTE, CType(ListBox4.Items(1400 + APP_Y), String), _
                                    CType(ListBox4.Items(1410 + APP_Y), String), CType(ListBox4.Items(1420 + APP_Y), String), CType(ListBox4.Items(1430 + APP_Y), String), _
                                    CType(ListBox4.Items(1440 + APP_Y), String), CType(ListBox4.Items(1460 + APP_Y), String), CType(ListBox4.Items(1450 + APP_Y), String), _
                                        Me, GlobalVars.regCtl.ZenreVanModPrint, frmMonorec.FILE_STAMPA_REC, currentTab, TextBox231.Text, "Code", header__STAMPA__RE, trailer__STAMPA__RE)


            ' The body comes from text__STAMPA__RE only when it has rows and ZenreVanModPrint is
            ' on. Because the test uses And rather than AndAlso, both operands are always
            ' evaluated.
            If text__STAMPA__RE.Count > 0 And GlobalVars.regCtl.ZenreVanModPrint = True Then
                Dim xxx = ""
                ' Each stored row is appended with a trailing CRLF, starting from whatever text
                ' the constructor left, so the body ends with a line break.
                For Each row In text__STAMPA__RE
                    xxx = row
                    f.txtText.Text = f.txtText.Text & xxx & vbCrLf

                Next
            Else
                ' The summary is copied as it is, including any optional safety, fouling and
                ' altitude rows.
                f.txtText.Text = TextBox191.Text
            End If

            ' Caption and value labels are filled only outside ZenreVanModPrint mode. In that mode
            ' the document carries only the text body set above.
            If Not GlobalVars.regCtl.ZenreVanModPrint Then
                f.lblBatteria.Text = strHeadingBatteria.Trim
                f.lblMaterialeTubi.Text = strHeadingTubeMaterial.Trim
                f.lblMaterialeAlette.Text = strHeadingFinMaterial.Trim
                f.lblEvGas.Text = strHeadingExternalGas.Trim
                f.lblEvGasPortata.Text = strHeadingExternalGasFlow.Trim
                f.lblEvGasVelocità.Text = strHeadingExternalGasVelocity.Trim
                f.lblEvGasTemp.Text = strHeadingExternalGasTemp.Trim
                f.lblEvGasUmidità.Text = strHeadingExternalGasHumidity.Trim
                f.lblEvGasCadutaPressione.Text = strHeadingExternalGasPressureDrop.Trim

                f.lblEvFluidoInterno.Text = strHeadingInternalGas.Trim
                f.lblEvFluidoInternoPortata.Text = strHeadingInternalGasFlow.Trim
                f.lblEvFluidoIntenroTempCond.Text = REvFluidoInternoTempCond.Trim
                f.lblEvTempSottoraffreddamento.Text = REvTempSottoraffreddamento.Trim
                f.lblEvTitoloValpore.Text = REvTitoloVapore.Trim
                f.lblEvTempSurriscaldamento.Text = REvTempSurriscaldamento.Trim
                f.lblFluidoTempEvaporazione.Text = REvFluidoTempEvaporazione.Trim
                f.lblEvFluidoInternoCadutaPressione.Text = strHeadingInternalGasPressureDrop.Trim

                f.lblEvResa.Text = REvResa.Trim
                f.lblEvFattoreSicurezza.Text = REvFattoreSicurezza.Trim
                f.lblEvFattoreFouling.Text = REvFattoreFouling.Trim
                f.lblEvAltezzaSlm.Text = REvAltezzaSlm.Trim

                f.lblBatteriaVal.Text = batteria.Trim
                f.lblTubiVal0.Text = evMaterialeTubi.Trim
                f.lblAletteVal0.Text = evMaterialeAlette.Trim

                f.lblTubiVal1.Text = evTubi1.Trim
                f.lblAletteVal1.Text = evAlette1.Trim
                f.lblTubiVal2.Text = evTubi2.Trim
                f.lblAletteVal2.Text = evAlette2.Trim

                f.lblTubiVal3.Text = evTubi3.Trim
                f.lblAletteVal3.Text = evAlette3.Trim
                f.lblTubiVal4.Text = evTubi4.Trim
                f.lblAletteVal4.Text = evAlette4.Trim

                f.lblEvGasVal.Text = VEvGas.Trim
                f.lblEvGasPortataVal.Text = VEvGasPortata.Trim
                f.lblEvGasVelocitàVal.Text = VEvGasVelocità.Trim
                f.lblEvGasUmiditàVal.Text = VEvGasUmidità.Trim
                f.lblEvGasCadutaPressioneVal.Text = VEvGasCadutaPressione.Trim
                f.lblEvGasTempVal.Text = VEvGasTemp.Trim

                ' The water, condensed-water and heat-factor values are assigned untrimmed, unlike
                ' the other values. Their captions are empty unless the localized branch ran.
                f.lblEvGasAcqua.Text = strHeadingExternalGasWater.Trim
                f.lblEvGasAcquaVal.Text = VEvGasAcqua
                f.lblEvGasAcquaCondensata.Text = strHeadingCondensedWater.Trim
                f.lblEvGasAcquaCondensataVal.Text = VEvGasAcquaCondensata

                f.lblEvGasSHF.Text = strHeadingSHF.Trim
                f.lblEvGasSHFVal.Text = VEvGasSHF

                f.lblEvFluidoInternoVal.Text = VEvFluidoInterno.Trim
                f.lblEvFluidoInternoPortataVal.Text = VEvFluidoInternoPortata.Trim
                ' The " (dew)" suffix is added here for the label, while the summary puts it in
                ' its own column after the unit.
                f.lblEvFluidoInternotempCondVal.Text = VEvFluidoInternoTempCond.Trim & " (dew)"
                f.lblEvTempSottoraffreddamentoVal.Text = VEvTempSottoraffreddamento.Trim
                f.lblEvTitoloVaporeVal.Text = VEvTitoloVapore.Trim
                f.lblEvTempSurriscaldamentoVal.Text = VEvTempSurriscaldamento.Trim
                f.lblEvFluidoInternoCadutaPressioneVal.Text = VEvFluidoInternoCadutaPressione.Trim
                f.lblFluidoTempEvaporazioneVal.Text = VEvFluidoTempEvaporazione.Trim & " (dew)"

                f.lblEvResaVal.Text = VEvResa.Trim

                ' These three values stay empty when their inputs were zero, matching the rows
                ' left out of the summary.
                f.lblEvFattoreSicurezzaVal.Text = VEvFattoreSicurezza.Trim
                f.lblEvFattoreFoulingVal.Text = VEvFattoreFouling.Trim
                f.lblEvAltezzaSlmVal.Text = VEvAltezzaSlm.Trim
            End If

            ' The list is cleared and padded with 51 placeholders so that each index from 0 to 50
            ' exists before it is assigned. ListBox2 must hold at least 51 items, or the copy
            ' fails with an index error.
            f.list.Clear()
            For i As Integer = 0 To 50
                f.list.Add("*")
            Next
            For i As Integer = 0 To 50
                f.list(i) = ListBox2.Items(i)

            Next
            ' The result is handed over only after the body, the labels and the list have all been
            ' set.
            AddDimResult(f)

        End If
    End Sub
End Class
