Imports System.Collections.Generic
Imports System.Linq
Imports System.Web
Imports System.Drawing.Printing
Imports System.Net.NetworkInformation

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click

        ' Only 0, 1 and 2 are mapped, so the setting must be one of these here. The three captions
        ' are each 8 characters wide so the tab after them lands in the same column in the text
        ' summary.
        Dim STR00 As String
        If DEFINIZIONE_ARIA__Evaporator__RE = 0 Then
            STR00 = "Air     "
        ElseIf DEFINIZIONE_ARIA__Evaporator__RE = 1 Then
            STR00 = "Air Std."
        ElseIf DEFINIZIONE_ARIA__Evaporator__RE = 2 Then
            STR00 = "Air Std "
        End If

        '' stampa_ev   

        If TextBox231.Text = "" Then
            ' An empty coil code means no calculation has produced results yet, so nothing is
            ' built or queued.
            SharedFunctions.ShowMessage("Press Calc to get data and then Print")
        Else


            ' These are the English defaults. The localized branch replaces them when the language
            ' block exists.
            Dim STR1 As String = "Evaporating Coil: " & GardetroEstCode() & " "
            Dim STR2 As String = "Tube Material:"
            Dim STR3 As String = "Fin  Material:"
            Dim STR4 As String = "External Gas:"
            Dim STR42 As String = "Flow Rate"
            Dim STR43 As String = "Velocity"
            Dim STR44 As String = "Inlet and Outlet Temp."
            Dim STR45 As String = "Inlet and Outlet Rel. Humidity"
            Dim STR46 As String = ""
            Dim STR461 As String = ""
            Dim STR48 As String = ""
            Dim STR6 As String = "Pressure Drop"
            Dim STR5 As String = "Internal Fluid:"
            Dim STR501 As String = "Flow Rate"
            Dim STR51 As String = "Condensing Temp."
            Dim STR52 As String = "Hot Gas Temp."
            Dim STR53 As String = "Hot Gas Temp."
            Dim STR54 As String = "Pressure Drop"
            Dim STR55 As String = ""
            Dim STR7 As String = "CAPACITY:"
            Dim STR8 As String = ""
            Dim STR81 As String = ""
            Dim STR82 As String = ""
            Dim STR83 As String = ""
            Dim STR84 As String = ""

            Dim STR48_e5 As String = ""

            ' This keeps the coil code for the document value label.
            Dim TEMPO = TextBox231.Text
            Dim STR901 As String = ""
            Dim STR902 As String = ""
            Dim STR903 As String = ""
            Dim STR904 As String = ""
            Dim STR905 As String = ""
            Dim STR911 As String = ""
            Dim STR912 As String = ""
            Dim STR913 As String = ""
            Dim STR914 As String = ""
            Dim STR915 As String = ""
            Dim STR10 As String = ""
            Dim STR11 As String = ""
            Dim STR12 As String = ""
            Dim STR13 As String = ""
            Dim STR14 As String = ""
            Dim STR15 As String = ""
            Dim STR16 As String = ""
            Dim STR17 As String = ""
            Dim STR18 As String = ""
            Dim STR19 As String = ""
            Dim STR20 As String = ""

            Dim STR60 As String = ""
            Dim STR61 As String = ""
            Dim STR62 As String = ""
            Dim STR63 As String = ""
            Dim STR64 As String = ""
            Dim STR65 As String = ""

            Dim STR70 As String = ""

            Dim STR91 As String = ""

            Dim STR92 As String = ""

            Dim STR80 As String = ""


            '' modifica 7 SETTEMBRE 2012
            Dim APP_Y As Integer
            ' This offset is added to every caption index in ListBox4. Captions sit 10 apart from
            ' base 1030, so the offset selects the language within each block of 10. The summary
            ' uses LANGUAGEb__FILE, while the document fields further down use LANGUAGE__FILE.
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
                ' A non-empty caption at 1030 is taken to mean the whole language block is
                ' present. Every other caption is read at the same offset with no further check.
                STR1 = ListBox4.Items(1030 + APP_Y)
                STR2 = ListBox4.Items(1050 + APP_Y)
                STR3 = ListBox4.Items(1060 + APP_Y)

                STR4 = ListBox4.Items(1110 + APP_Y)
                STR42 = ListBox4.Items(1120 + APP_Y)
                STR43 = ListBox4.Items(1130 + APP_Y)
                STR44 = ListBox4.Items(1140 + APP_Y)
                STR45 = ListBox4.Items(1150 + APP_Y)
                STR46 = ListBox4.Items(1160 + APP_Y)
                STR461 = ListBox4.Items(1170 + APP_Y)
                STR48 = ListBox4.Items(1180 + APP_Y)
                STR6 = ListBox4.Items(1190 + APP_Y)

                STR5 = ListBox4.Items(1210 + APP_Y)

                ' The caption at 1120 is reused for the refrigerant flow rate, just as 1190 is
                ' reused for the refrigerant pressure drop below.
                STR501 = ListBox4.Items(1120 + APP_Y)

                STR51 = ListBox4.Items(1220 + APP_Y)

                ' The reads here are not in index order. Each string is tied to its document label
                ' by variable name, so check the label assignments before reordering.
                STR55 = ListBox4.Items(1260 + APP_Y)
                STR52 = ListBox4.Items(1230 + APP_Y)
                STR81 = ListBox4.Items(1270 + APP_Y)

                STR53 = ListBox4.Items(1240 + APP_Y)
                STR54 = ListBox4.Items(1190 + APP_Y)
                STR7 = ListBox4.Items(1310 + APP_Y)

                STR901 = TextBox235.Text.Trim
                STR902 = TextBox233.Text.Trim

                ' These four captions are shown in the value column next to the tube and fin
                ' materials, pairing surfaces, volume and weight on those two rows.
                STR903 = ListBox4.Items(1070 + APP_Y).Trim
                STR904 = ListBox4.Items(1080 + APP_Y).Trim
                '
                STR905 = CType((String.Format("{0:F1}", CDbl(Label366.Text))), Double) & " m2"
                ' The internal surface is used as it is displayed, without the one-decimal
                ' reformatting applied to the external surface.
                STR911 = Label367.Text.Trim & " m2"
                STR912 = ListBox4.Items(1090 + APP_Y).Trim
                STR913 = ListBox4.Items(1100 + APP_Y).Trim
                ' Each value is formatted to a fixed number of decimals and then converted back to
                ' Double, so trailing zeros disappear when it is concatenated: 12.50 becomes
                ' "12.5", and 12.04 becomes "12.0" and then "12". Formatting and parsing both use
                ' the current culture, so the decimal separator stays consistent.
                STR914 = CType((String.Format("{0:F1}", CDbl(Label360.Text))), Double) & " dm3"
                STR915 = CType((String.Format("{0:F1}", CDbl(Label362.Text))), Double) & " kg"

                ' The padding is trimmed for the label, while the text summary keeps the padded
                ' STR00.
                STR10 = STR00.Trim & " / " & CType((String.Format("{0:F2}", CDbl(Label379.Text))), Double) & " kPa"
                ' Label548 holds m3/s, and multiplying by 3600 gives m3/h. CInt rounds half to
                ' even. For example, 1.2345 m3/s gives 4444.2, which prints as 4444 m3/h.
                STR11 = CType((String.Format("{0:F2}", CDbl(Label548.Text))), Double) & " m3/s = " & CInt(Label548.Text * 3600) & " m3/h " & _
                    Label549.Text.Trim & " kg/s"
                STR12 = Label432.Text.Trim & " m/s"
                ' The arrow begins with a Unicode minus sign, not an ASCII hyphen, the same as in
                ' the text summary.
                STR13 = CType((String.Format("{0:F1}", CDbl(Label431.Text))), Double) & " °C −> " & CType((String.Format("{0:F1}", CDbl(Label429.Text))), Double) & " °C"
                STR14 = CType((String.Format("{0:F1}", CDbl(Label430.Text))), Double) & " % −> " & CType((String.Format("{0:F1}", CDbl(Label428.Text))), Double) & " %"
                STR15 = Label552.Text.Trim & " g/kg −> " & Label553.Text.Trim & " g/kg"
                STR16 = Label448.Text.Trim & " g/s"
                STR17 = Label449.Text.Trim
                STR18 = CType((String.Format("{0:F0}", CDbl(lblEvaporanteAriaPerditaDiCarico.Text))), Double) & " Pa"
                HandleDryData(STR18, lblEvaporanteAriaPerditaDiCarico_Dry.Text)
                STR19 = TextBox244.Text.Trim & " / " & CType((String.Format("{0:F1}", CDbl(Label557.Text))), Double) & " kPa"
                ' CInt parses the label text with the current culture and rounds half to even.
                STR60 = Label550.Text.Trim & " g/s = " & CInt(Label551.Text) & " kg/h"
                STR61 = CType((String.Format("{0:F1}", CDbl(Label554.Text))), Double) & " °C"
                STR62 = CType((String.Format("{0:F1}", CDbl(Label414.Text))), Double) & " °C"
                STR63 = Label555.Text.Trim
                STR64 = CType((String.Format("{0:F1}", CDbl(Label415.Text))), Double) & " °C"
                STR65 = CType((String.Format("{0:F1}", CDbl(Label412.Text))), Double) & " °C"
                STR70 = CType((String.Format("{0:F1}", CDbl(Label411.Text))), Double) & " kPa"
                ' The caption at 1350 takes the place that "CounterFlow Calculation" holds in the
                ' fallback text.
                STR20 = Label406.Text & " kW " & ListBox4.Items(1350 + APP_Y)


                ' This is the same pressure drop as STR18, but with a tab before "Pa" for the
                ' tab-aligned summary. It gets the same dry-value handling.
                Dim STR71 As String = CType((String.Format("{0:F0}", CDbl(lblEvaporanteAriaPerditaDiCarico.Text))), Double) & vbTab & "Pa"
                HandleDryData(STR71, lblEvaporanteAriaPerditaDiCarico_Dry.Text)


                Dim STR481 As String = ListBox4.Items(1030 + APP_Y)


                ' Captions are concatenated here without Trim, so any padding in the ListBox4
                ' entries moves the tab columns.
                TextBox191.Text = STR481 & vbTab & TextBox231.Text & vbCrLf & vbCrLf & _
                ListBox4.Items(1050 + APP_Y) & vbTab & TextBox235.Text & vbTab & _
                vbTab & ListBox4.Items(1070 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label366.Text))), Double) & vbTab & "m2" & vbTab & ListBox4.Items(1090 + APP_Y) & vbTab & _
                CType((String.Format("{0:F1}", CDbl(Label360.Text))), Double) & vbTab & "dm3" & vbCrLf & _
                ListBox4.Items(1060 + APP_Y) & vbTab & TextBox233.Text & vbTab & vbTab & ListBox4.Items(1080 + APP_Y) & vbTab & _
                Label367.Text & vbTab & "m2" & vbTab & ListBox4.Items(1100 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label362.Text))), Double) & vbTab & _
                "kg" & vbCrLf & vbCrLf & _
                ListBox4.Items(1110 + APP_Y) & vbTab & STR00 & vbTab & "/" & vbTab & CType((String.Format("{0:F2}", CDbl(Label379.Text))), Double) & vbTab & "kPa" & vbCrLf & _
                ListBox4.Items(1120 + APP_Y) & vbTab & CType((String.Format("{0:F2}", CDbl(Label548.Text))), Double) & vbTab & "m3/s  " & vbTab & "=" & vbTab & _
                CInt(Label548.Text * 3600) & vbTab & "m3/h" & vbTab & Label549.Text & vbTab & "kg/s" & vbCrLf & _
                ListBox4.Items(1130 + APP_Y) & vbTab & Label432.Text & vbTab & "m/s" & vbCrLf & _
                ListBox4.Items(1140 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label431.Text))), Double) & vbTab & "°C" & vbTab & "−>" & vbTab & CType((String.Format("{0:F1}", CDbl(Label429.Text))), Double) & vbTab & "°C" & vbCrLf & _
                ListBox4.Items(1150 + APP_Y) & vbTab & CType((String.Format("{0:F1}", CDbl(Label430.Text))), Double) & vbTab & "%" & vbTab & "−>" & vbTab & CType((String.Format("{0:F1}", CDbl(Label428.Text))), Double) & vbTab & "%" & vbCrLf & _
                ListBox4.Items(1160 + APP_Y) & vbTab & Label552.Text & vbTab & "g/kg" & vbTab & "−>" & vbTab & Label553.Text & vbTab & "g/kg" & vbCrLf & _
                ListBox4.Items(1170 + APP_Y) & vbTab & Label448.Text & vbTab & "g/s" & vbCrLf & _
                ListBox4.Items(1180 + APP_Y) & vbTab & Label449.Text & vbCrLf & _
                ListBox4.Items(1190 + APP_Y) & vbTab & STR71 & vbCrLf & vbCrLf & _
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
                ' value is nonzero. Otherwise their STR caption and value stay empty, and the
                ' matching document labels are blank. CDbl throws if the label text is empty or
                ' not numeric.
                If CDbl(Label378.Text) <> 0 Then
                    TextBox191.Text = TextBox191.Text & vbCrLf & _
                                      ListBox4.Items(1320 + APP_Y) & vbTab & Label378.Text & vbTab & "%"
                    STR8 = ListBox4.Items(1320 + APP_Y)
                    STR80 = Label378.Text.Trim & " %"
                End If
                If CDbl(Label373.Text) <> 0 Then
                    TextBox191.Text = TextBox191.Text & vbCrLf & _
                    ListBox4.Items(1330 + APP_Y) & vbTab & Label373.Text & vbTab & "*10^-4" & vbTab & "m2°K/W"
                    STR84 = ListBox4.Items(1330 + APP_Y)
                    STR82 = Label373.Text.Trim & " *10^-4 m2°K/W"
                End If
                ' An altitude of 0 is treated as not given, and the row is left out. CInt rounds
                ' the altitude to whole metres.
                If ALTEZZA_slm__Evaporator__RE <> 0 Then
                    TextBox191.Text = TextBox191.Text & vbCrLf & _
                    ListBox4.Items(1340 + APP_Y) & vbTab & CInt(ALTEZZA_slm__Evaporator__RE) & vbTab & "m"
                    STR83 = ListBox4.Items(1340 + APP_Y)
                    STR91 = CInt(ALTEZZA_slm__Evaporator__RE) & " m"
                End If

            Else

                ' This fallback fills only TextBox191. The STR value strings keep their empty
                ' initial values, and the document labels get the English captions set at the top.
                ' It also formats the condensing and evaporating temperatures with two decimals,
                ' where the localized branch uses one.
                TextBox191.Text = "Evaporating Coil: " & GardetroEstCode() & "  " & vbTab & TextBox231.Text & vbCrLf & vbCrLf & _
                "Tube Material:" & vbTab & TextBox235.Text & vbTab & vbTab & "Ext. Surface:" & vbTab & _
                Label366.Text & vbTab & "m2" & vbTab & "Volume:" & vbTab & Label360.Text & vbTab & "dm3" & vbCrLf & _
                "Fin  Material:" & vbTab & TextBox233.Text & vbTab & vbTab & "Int. Surface:" & vbTab & _
                Label367.Text & vbTab & "m2" & vbTab & "Weight:  " & vbTab & Label362.Text & vbTab & _
                "kg" & vbCrLf & vbCrLf & _
                "External Gas:" & vbTab & vbTab & vbTab & STR00 & vbTab & "/" & vbTab & Label379.Text & vbTab & "kPa" & vbCrLf & _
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

            ' From here on, captions 1400 to 1460 for the document header are read with
            ' LANGUAGE__FILE, not the offset used for the summary above.
            APP_Y = LANGUAGE__FILE

            ' This runs before the document is built, so the counter read for the document number
            ' reflects the state after this call.
            Call Store__FILE()
            '
            Dim f As New DimResult(operator__STAMPA__RE, client__STAMPA__RE, attention_of__STAMPA__RE, _
            your_rif__STAMPA__RE, our_rif__STAMPA__RE, CType(((REcounter__FILE + 1)), String), DRAWING_PONTE, CODE_PONTE, CType(ListBox4.Items(1400 + APP_Y), String), _
                                    CType(ListBox4.Items(1410 + APP_Y), String), CType(ListBox4.Items(1420 + APP_Y), String), CType(ListBox4.Items(1430 + APP_Y), String), _
                                    CType(ListBox4.Items(1440 + APP_Y), String), CType(ListBox4.Items(1460 + APP_Y), String), CType(ListBox4.Items(1450 + APP_Y), String), _
                                        Me, GlobalVars.regCtl.ZenreVanModPrint, frmMonorec.FILE_STAMPA_REC, currentTab, TextBox231.Text, "Code", header__STAMPA__RE, trailer__STAMPA__RE)


            ' Custom text rows take priority only when the print mode flag is set. Each row gets
            ' its own line break, so the text ends with one.
            If text__STAMPA__RE.Count > 0 And GlobalVars.regCtl.ZenreVanModPrint = True Then
                Dim xxx = ""
                For Each row In text__STAMPA__RE
                    xxx = row
                    f.txtText.Text = f.txtText.Text & xxx & vbCrLf

                Next
            Else
                f.txtText.Text = TextBox191.Text
            End If

            ' The caption and value labels are filled only outside the custom print mode. In that
            ' mode the document relies on txtText alone.
            If Not GlobalVars.regCtl.ZenreVanModPrint Then
                f.lblBatteria.Text = STR1.Trim
                f.lblMaterialeTubi.Text = STR2.Trim
                f.lblMaterialeAlette.Text = STR3.Trim
                f.lblEvGas.Text = STR4.Trim
                f.lblEvGasPortata.Text = STR42.Trim
                f.lblEvGasVelocità.Text = STR43.Trim
                f.lblEvGasTemp.Text = STR44.Trim
                f.lblEvGasUmidità.Text = STR45.Trim
                f.lblEvGasCadutaPressione.Text = STR6.Trim

                f.lblEvFluidoInterno.Text = STR5.Trim
                f.lblEvFluidoInternoPortata.Text = STR501.Trim
                f.lblEvFluidoIntenroTempCond.Text = STR51.Trim
                f.lblEvTempSottoraffreddamento.Text = STR55.Trim
                f.lblEvTitoloValpore.Text = STR52.Trim
                f.lblEvTempSurriscaldamento.Text = STR81.Trim
                f.lblFluidoTempEvaporazione.Text = STR53.Trim
                f.lblEvFluidoInternoCadutaPressione.Text = STR54.Trim

                f.lblEvResa.Text = STR7.Trim
                f.lblEvFattoreSicurezza.Text = STR8.Trim
                f.lblEvFattoreFouling.Text = STR84.Trim
                f.lblEvAltezzaSlm.Text = STR83.Trim

                f.lblBatteriaVal.Text = TEMPO.Trim
                f.lblTubiVal0.Text = STR901.Trim
                f.lblAletteVal0.Text = STR902.Trim

                f.lblTubiVal1.Text = STR903.Trim
                f.lblAletteVal1.Text = STR904.Trim
                f.lblTubiVal2.Text = STR905.Trim
                f.lblAletteVal2.Text = STR911.Trim

                f.lblTubiVal3.Text = STR912.Trim
                f.lblAletteVal3.Text = STR913.Trim
                f.lblTubiVal4.Text = STR914.Trim
                f.lblAletteVal4.Text = STR915.Trim

                f.lblEvGasVal.Text = STR10.Trim
                f.lblEvGasPortataVal.Text = STR11.Trim
                f.lblEvGasVelocitàVal.Text = STR12.Trim
                f.lblEvGasUmiditàVal.Text = STR14.Trim
                f.lblEvGasCadutaPressioneVal.Text = STR18.Trim
                f.lblEvGasTempVal.Text = STR13.Trim

                f.lblEvGasAcqua.Text = STR46.Trim
                ' These three values were built from already-trimmed parts, so they are assigned
                ' without Trim.
                f.lblEvGasAcquaVal.Text = STR15
                f.lblEvGasAcquaCondensata.Text = STR461.Trim
                f.lblEvGasAcquaCondensataVal.Text = STR16

                f.lblEvGasSHF.Text = STR48.Trim
                f.lblEvGasSHFVal.Text = STR17

                f.lblEvFluidoInternoVal.Text = STR19.Trim
                f.lblEvFluidoInternoPortataVal.Text = STR60.Trim
                ' "(dew)" is added only on the label, matching "°C (dew)" in the text summary.
                f.lblEvFluidoInternotempCondVal.Text = STR61.Trim & " (dew)"
                f.lblEvTempSottoraffreddamentoVal.Text = STR62.Trim
                f.lblEvTitoloVaporeVal.Text = STR63.Trim
                f.lblEvTempSurriscaldamentoVal.Text = STR65.Trim
                f.lblEvFluidoInternoCadutaPressioneVal.Text = STR70.Trim
                f.lblFluidoTempEvaporazioneVal.Text = STR64.Trim & " (dew)"

                f.lblEvResaVal.Text = STR20.Trim

                f.lblEvFattoreSicurezzaVal.Text = STR80.Trim
                f.lblEvFattoreFoulingVal.Text = STR82.Trim
                f.lblEvAltezzaSlmVal.Text = STR91.Trim
            End If

            ' The first loop grows the list to 51 entries (0 to 50 inclusive) so that list(i) has
            ' a slot for every index the second loop assigns. ListBox2 must hold at least 51
            ' items, or the copy throws.
            f.list.Clear()
            For i As Integer = 0 To 50
                f.list.Add("*")
            Next
            For i As Integer = 0 To 50
                f.list(i) = ListBox2.Items(i)

            Next
            ' The document is built and filled completely before it is handed over for printing.
            AddDimResult(f)

        End If
    End Sub
End Class
