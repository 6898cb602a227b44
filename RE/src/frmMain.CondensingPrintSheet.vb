' Builds a printable summary of a condensing-coil calculation when Button111 is clicked, and hands
' it to a DimResult that AddDimResult registers. Captions come from a string table held in
' ListBox4, read at a base index plus a language offset, or from fixed English text when the
' table's first caption entry is empty. Values are read from labels and text boxes that an earlier
' calculation filled, so the handler stops while TextBox250 is still empty. The full text goes to
' TextBox191. The result then takes either that text or the lines in text__STAMPA__RE. When
' ZenreVanModPrint is off, it also receives separate caption and value pairs for its labels.
Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Works in three stages: build TextBox191's tab-aligned text and the per-field caption and
    ''' value strings, create the DimResult with the print header data, then fill its text, labels
    ''' and list from ListBox2.
    ''' </summary>
    Private Sub Button111_Click(sender As System.Object, e As System.EventArgs) Handles Button111.Click
        Dim gasEsternoCondenser As String
        ' Codes 0, 1 and 2 map to eight-character captions that differ only in spacing, so the
        ' tab-aligned columns line up. The same caption is trimmed for the label output.
        If DEFINIZIONE_ARIA__Condenser__RE = 0 Then
            gasEsternoCondenser = "Air     "
        ElseIf DEFINIZIONE_ARIA__Condenser__RE = 1 Then
            gasEsternoCondenser = "Air Std."
        ElseIf DEFINIZIONE_ARIA__Condenser__RE = 2 Then
            gasEsternoCondenser = "Air Std "
        End If

        ' TextBox250 is only filled after a calculation, so an empty box means every label read
        ' below would still be blank or stale.
        If TextBox250.Text = "" Then
            SharedFunctions.ShowMessage("Press Calc to get data and then Print")
            Exit Sub
        End If

        ' These English captions are what the result labels show when the string table has no
        ' entry at 1040 plus the offset. In that branch the value strings stay empty.
        Dim battcond As String = "Condensing Coil: " & GardetroEstCode() & " "
        Dim TUBcond As String = "Tube Material:"
        Dim ALETTEcond As String = "Fin  Material:"
        Dim fluido1cond As String = "External Gas:"
        Dim PORTATA1cond As String = "Flow Rate"
        Dim VELOCITA1cond As String = "Velocity"
        Dim TEMP1cond As String = "Inlet and Outlet Temp."
        Dim UMID1cond As String = "Inlet and Outlet Rel. Humidity"
        Dim PRESSIONE1cond As String = "Pressure Drop"
        Dim fluido2cond As String = "Internal Fluid:"
        Dim PORTATA2cond As String = "Flow Rate"
        Dim TEMPCONDcond As String = "Condensing Temp."
        Dim TEMPHOTGcond As String = "Hot Gas Temp."
        Dim PRESSIONE2cond As String = "Pressure Drop"
        Dim TOTALECond As String = "CAPACITY:"
        ' These four captions and their matching values stay empty unless the table branch finds a
        ' non-zero safety factor, fouling factor or altitude.
        Dim FATTOREcond As String = ""
        Dim FoulingCoolerCond As String = ""
        Dim ALTEZZASlmCoolerCond As String = ""
        Dim TEMPsottoraffreddaCond As String = ""

        Dim BATTCONDVal As String = TextBox250.Text
        Dim TUBIVal0 As String = ""
        Dim ALETTEVal0 As String = ""
        Dim TUBIVal1 As String = ""
        Dim ALETTEVal1 As String = ""
        Dim TUBIVal2 As String = ""
        Dim ALETTEVal2 As String = ""
        Dim TUBIVal3 As String = ""
        Dim ALETTEVal3 As String = ""
        Dim TUBIVal4 As String = ""
        Dim ALETTEVal4 As String = ""
        Dim FluidoEsterno As String = ""
        Dim FluidoEsternoPort As String = ""
        Dim FluidoEsternoVel As String = ""
        Dim FluidoEsternoTemp As String = ""
        Dim FluidoEsternoUmid As String = ""
        Dim FluidoEsternoDp As String = ""
        Dim fluidoInternoNome As String = ""
        Dim fluidoInternoPort As String = ""
        Dim fluidoInternoTempCond As String = ""
        Dim fluidoInternoTempGasCaldo As String = ""
        Dim fluidoInternoDp As String = ""
        Dim totale As String = ""
        Dim fattore As String = ""
        Dim Fouling As String = ""
        Dim AltezzaSlm As String = ""
        Dim sottoraffreddamento As String = ""

        Dim di As Integer

        ' Every table lookup is base plus this offset. For example, with an offset of 3, the
        ' caption at base 1040 is read from item 1043.
        di = LANGUAGEb__FILE
        ' An empty caption at the first base index switches everything below to the hard-coded
        ' English layout.
        If ListBox4.Items(1040 + di) <> "" Then
            battcond = ListBox4.Items(1040 + di)
            TUBcond = ListBox4.Items(1050 + di)
            ALETTEcond = ListBox4.Items(1060 + di)
            fluido1cond = ListBox4.Items(1110 + di)
            PORTATA1cond = ListBox4.Items(1120 + di)
            VELOCITA1cond = ListBox4.Items(1130 + di)
            TEMP1cond = ListBox4.Items(1140 + di)
            UMID1cond = ListBox4.Items(1150 + di)
            PRESSIONE1cond = ListBox4.Items(1190 + di)
            fluido2cond = ListBox4.Items(1210 + di)
            PORTATA2cond = ListBox4.Items(1120 + di)
            TEMPCONDcond = ListBox4.Items(1220 + di)
            TEMPHOTGcond = ListBox4.Items(1250 + di)
            PRESSIONE2cond = ListBox4.Items(1190 + di)
            TOTALECond = ListBox4.Items(1310 + di)
            TEMPsottoraffreddaCond = ListBox4.Items(1260 + di)

            ' The values are built with single spaces for the result's labels. A second copy with
            ' tabs is assembled inside TextBox191's text.
            TUBIVal0 = TextBox254.Text.Trim()
            ALETTEVal0 = TextBox252.Text.Trim()
            TUBIVal1 = ListBox4.Items(1070 + di).Trim()
            ALETTEVal1 = ListBox4.Items(1080 + di).Trim()
            ' Rounding through F1 and back to Double drops trailing zeros when the number is
            ' concatenated. For example, "12.04" becomes "12.0", then 12, and prints as "12 m2".
            ' Both steps use the current culture, so the decimal separator stays consistent.
            TUBIVal2 = CDbl(String.Format("{0:F1}", CDbl(Label460.Text))) & " m2"
            ALETTEVal2 = Label461.Text.Trim() & " m2"
            TUBIVal3 = ListBox4.Items(1090 + di).Trim()
            ALETTEVal3 = ListBox4.Items(1100 + di).Trim()
            TUBIVal4 = CDbl(String.Format("{0:F1}", CDbl(Label454.Text))) & " dm3"
            ALETTEVal4 = CDbl(String.Format("{0:F1}", CDbl(Label456.Text))) & " kg"
            FluidoEsterno = gasEsternoCondenser.Trim() & " / " & CDbl(String.Format("{0:F2}", CDbl(Label473.Text))) & " kPa"
            ' The volume flow in m3/s is multiplied by 3600 for m3/h, and CInt rounds the product.
            ' For example, 1.234 becomes 4442.4, which shows as 4442 m3/h, next to 1.23 m3/s.
            FluidoEsternoPort = CDbl(String.Format("{0:F2}", CDbl(Label558.Text))) & " m3/s = " & CInt(CDbl(Label558.Text) * 3600) & " m3/h " & Label559.Text.Trim() & " kg/s"
            FluidoEsternoVel = Label532.Text.Trim() & " m/s"
            FluidoEsternoTemp = CDbl(String.Format("{0:F1}", CDbl(Label531.Text))) & " °C −> " & CDbl(String.Format("{0:F1}", CDbl(Label529.Text))) & " °C"
            FluidoEsternoUmid = CDbl(String.Format("{0:F1}", CDbl(Label530.Text))) & " % −> " & CDbl(String.Format("{0:F1}", CDbl(Label528.Text))) & " %"
            ' F0 rounds the air-side pressure drop to whole pascals before it is printed.
            FluidoEsternoDp = CDbl(String.Format("{0:F0}", CDbl(lblCondensanteAriaPerditaDiCarico.Text))) & " Pa"
            ' The same dry-condition label text is passed to HandleDryData for both the
            ' label-style and the tab-style pressure-drop strings, so the two outputs get the same
            ' treatment.
            HandleDryData(FluidoEsternoDp, lblCondensanteAriaPerditaDiCarico_Dry.Text)
            fluidoInternoNome = TextBox263.Text.Trim() & " / " & CDbl(String.Format("{0:F1}", CDbl(Label564.Text))) & " kPa"
            ' CInt converts the kg/h text directly, so it must parse as a number in the current
            ' culture. The value is rounded to a whole number.
            fluidoInternoPort = Label560.Text.Trim() & " g/s = " & CInt(Label561.Text) & " kg/h"
            fluidoInternoTempCond = CDbl(String.Format("{0:F1}", CDbl(Label514.Text))) & " °C "
            sottoraffreddamento = CDbl(String.Format("{0:F1}", CDbl(Label509.Text))) & " °C"
            fluidoInternoTempGasCaldo = CDbl(String.Format("{0:F1}", CDbl(Label513.Text))) & " °C"
            fluidoInternoDp = CDbl(String.Format("{0:F1}", CDbl(Label511.Text))) & " kPa"
            ' The capacity line ends with the table text at 1350, where the fallback layout prints
            ' a fixed phrase instead.
            totale = Label500.Text.Trim() & " kW " & ListBox4.Items(1350 + di)
            Dim FluidoEsternoDpTab As String = CDbl(String.Format("{0:F0}", CDbl(lblCondensanteAriaPerditaDiCarico.Text))) & vbTab & "Pa"
            HandleDryData(FluidoEsternoDpTab, lblCondensanteAriaPerditaDiCarico_Dry.Text)
            Dim battcondTitolo As String = ListBox4.Items(1040 + di)
            ' This text reuses the caption offsets 1120 and 1190 for both the gas and the internal
            ' fluid, so each caption appears twice. Some values are printed untrimmed, straight
            ' from their labels.
            TextBox191.Text =
                battcondTitolo & vbTab & TextBox250.Text & vbCrLf & vbCrLf & ListBox4.Items(1050 + di) & vbTab & TextBox254.Text & vbTab & vbTab & ListBox4.Items(1070 + di) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label460.Text))) & vbTab & "m2" & vbTab & ListBox4.Items(1090 + di) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label454.Text))) & vbTab & "dm3" & vbCrLf & ListBox4.Items(1060 + di) & vbTab & TextBox252.Text & vbTab & vbTab & ListBox4.Items(1080 + di) & vbTab & Label461.Text & vbTab & "m2" & vbTab & ListBox4.Items(1100 + di) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label456.Text))) & vbTab & "kg" & vbCrLf & vbCrLf & ListBox4.Items(1110 + di) & vbTab & gasEsternoCondenser & vbTab & "/" & vbTab & CDbl(String.Format("{0:F2}", CDbl(Label473.Text))) & vbTab & "kPa" & vbCrLf & ListBox4.Items(1120 + di) & vbTab & CDbl(String.Format("{0:F2}", CDbl(Label558.Text))) & vbTab & "m3/s  " & vbTab & "=" & vbTab & CInt(CDbl(Label558.Text) * 3600) & vbTab & "m3/h" & vbTab & Label559.Text & vbTab & "kg/s" & vbCrLf & ListBox4.Items(1130 + di) & vbTab & Label532.Text & vbTab & "m/s" & vbCrLf & ListBox4.Items(1140 + di) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label531.Text))) & vbTab & "°C" & vbTab & "−>" & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label529.Text))) & vbTab & "°C" & vbCrLf & ListBox4.Items(1150 + di) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label530.Text))) & vbTab & "%" & vbTab & "−>" & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label528.Text))) & vbTab & "%" & vbCrLf & ListBox4.Items(1190 + di) & vbTab & FluidoEsternoDpTab & vbCrLf & vbCrLf & ListBox4.Items(1210 + di) & vbTab & TextBox263.Text & vbTab & "/" & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label564.Text))) & vbTab & "kPa" & vbCrLf & ListBox4.Items(1120 + di) & vbTab & Label560.Text & vbTab & "g/s  " & vbTab & "=" & vbTab & CInt(Label561.Text) & vbTab & "kg/h" & vbCrLf & ListBox4.Items(1220 + di) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label514.Text))) & vbTab & "°C (dew)" & vbCrLf & ListBox4.Items(1260 + di) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label509.Text))) & vbTab & "°C" & vbCrLf & ListBox4.Items(1250 + di) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label513.Text))) & vbTab & "°C" & vbCrLf & ListBox4.Items(1190 + di) & vbTab & CDbl(String.Format("{0:F1}", CDbl(Label511.Text))) & vbTab & "kPa" & vbCrLf & vbCrLf & ListBox4.Items(1310 + di) & vbTab & Label500.Text & vbTab & "kW" & vbTab & ListBox4.Items(1350 + di)
            ' The label text is converted to a number for the comparison, so a zero factor adds no
            ' line. Each optional line is appended to TextBox191 and also recorded for the labels.
            If Label472.Text <> 0 Then
                TextBox191.Text = TextBox191.Text & vbCrLf & ListBox4.Items(1320 + di) & vbTab & Label472.Text & vbTab & "%"
                FATTOREcond = ListBox4.Items(1320 + di)
                fattore = Label472.Text.Trim() & " %"
            End If
            If Label467.Text <> 0 Then
                TextBox191.Text = TextBox191.Text & vbCrLf & ListBox4.Items(1330 + di) & vbTab & Label467.Text & vbTab & "*10^-4" & vbTab & "m2°K/W"
                FoulingCoolerCond = ListBox4.Items(1330 + di)
                Fouling = Label467.Text.Trim() & "*10^-4 m2°K/W"
            End If
            ' The altitude is rounded to whole metres by CInt, both in the text and in the label
            ' value.
            If ALTEZZA_slm__Condenser__RE <> 0 Then
                TextBox191.Text = TextBox191.Text & vbCrLf & ListBox4.Items(1340 + di) & vbTab & CInt(ALTEZZA_slm__Condenser__RE) & vbTab & "m"
                ALTEZZASlmCoolerCond = ListBox4.Items(1340 + di)
                AltezzaSlm = CInt(ALTEZZA_slm__Condenser__RE) & " m"
            End If
        Else
            ' In the English fallback, most values are copied from their labels without rounding,
            ' and only flow rate, condensing and hot-gas temperatures go through F2. Subcooling
            ' shares the condensing-temperature row here, while the table layout gives it its own
            ' row.
            TextBox191.Text = "Condensing Coil: " & GardetroEstCode() & " " & vbTab & TextBox250.Text & vbCrLf & vbCrLf & "Tube Material:" & vbTab & TextBox254.Text & vbTab & vbTab & "Ext. Surface:" & vbTab & Label460.Text & vbTab & "m2" & vbTab & "Volume:" & vbTab & Label454.Text & vbTab & "dm3" & vbCrLf & "Fin  Material:" & vbTab & TextBox252.Text & vbTab & vbTab & "Int. Surface:" & vbTab & Label461.Text & vbTab & "m2" & vbTab & "Weight:  " & vbTab & Label456.Text & vbTab & "kg" & vbCrLf & vbCrLf & "External Gas:" & vbTab & vbTab & vbTab & gasEsternoCondenser & vbTab & "/" & vbTab & Label473.Text & vbTab & "kPa" & vbCrLf & "    Flow Rate" & vbTab & vbTab & vbTab & CStr(CDbl(String.Format("{0:F2}", CDbl(Label558.Text)))) & vbTab & "m3/s  " & vbTab & "=" & vbTab & CInt(CDbl(Label558.Text) * 3600) & vbTab & "m3/h" & vbTab & Label559.Text & vbTab & "kg/s" & vbCrLf & "    Velocity" & vbTab & vbTab & vbTab & Label532.Text & vbTab & "m/s" & vbCrLf & "    Inlet and Outlet Temp.        " & vbTab & Label531.Text & vbTab & "°C" & vbTab & "−>" & vbTab & Label529.Text & vbTab & "°C" & vbCrLf & "    Inlet and Outlet Rel. Humidity" & vbTab & Label530.Text & vbTab & "%" & vbTab & "−>" & vbTab & Label528.Text & vbTab & "%" & vbCrLf & "    Pressure Drop      " & vbTab & vbTab & lblCondensanteAriaPerditaDiCarico.Text & vbTab & "Pa" & vbCrLf & vbCrLf & "Internal Fluid:" & vbTab & vbTab & vbTab & TextBox263.Text & vbTab & "/" & vbTab & Label564.Text & vbTab & "kPa" & vbCrLf & "    Flow Rate" & vbTab & vbTab & vbTab & Label560.Text & vbTab & "g/s  " & vbTab & "=" & vbTab & CInt(Label561.Text) & vbTab & "kg/h" & vbCrLf & "    Condensing Temp." & vbTab & vbTab & CStr(CDbl(String.Format("{0:F2}", CDbl(Label514.Text)))) & vbTab & "°C (dew)" & vbTab & "Subcooling Temp      " & vbTab & Label509.Text & vbTab & "°C" & vbCrLf & "    Hot Gas Temp.       " & vbTab & vbTab & CStr(CDbl(String.Format("{0:F2}", CDbl(Label513.Text)))) & vbTab & "°C" & vbCrLf & "    Pressure Drop      " & vbTab & vbTab & Label511.Text & vbTab & "kPa" & vbCrLf & vbCrLf & "CAPACITY:" & vbTab & vbTab & vbTab & Label500.Text & vbTab & "kW" & vbTab & "CounterFlow Calculation"
            ' These optional lines are the same as in the table branch, but they update only
            ' TextBox191, because the label captions and values stay empty.
            If Label472.Text <> 0 Then TextBox191.Text = TextBox191.Text & vbCrLf & "    Safety Factor" & vbTab & vbTab & vbTab & Label472.Text & vbTab & "%"
            If Label467.Text <> 0 Then TextBox191.Text = TextBox191.Text & vbCrLf & "    Fouling Factor     " & vbTab & vbTab & Label467.Text & vbTab & "*10^-4" & vbTab & "m2°K/W"
            If ALTEZZA_slm__Condenser__RE <> 0 Then TextBox191.Text = TextBox191.Text & vbCrLf & "    Above Sea Level    " & vbTab & vbTab & CInt(ALTEZZA_slm__Condenser__RE) & vbTab & "m"
        End If

        ' The offset switches to LANGUAGE__FILE before the header captions at 1400 to 1460 are
        ' read. These may therefore come from a different language block than the sheet body.
        di = LANGUAGE__FILE
        ' Store__FILE runs after TextBox191 is complete and before the result is created. The
        ' result receives REcounter__FILE plus one as its counter argument.
        Store__FILE()

        Dim ris As New DimResult(operator__STAMPA__RE, client__STAMPA__RE, attention_of__STAMPA__RE, your_rif__STAMPA__RE, our_rif__STAMPA__RE, REcounter__FILE + 1, DRAWING_PONTE, CODE_PONTE, ListBox4.Items(1400 + di), ListBox4.Items(1410 + di), ListBox4.Items(1420 + di), ListBox4.Items(1430 + di), ListBox4.Items(1440 + di), ListBox4.Items(1460 + di), ListBox4.Items(1450 + di), Me, GlobalVars.regCtl.ZenreVanModPrint, frmMonorec.FILE_STAMPA_REC, currentTab, TextBox250.Text, "Code", header__STAMPA__RE, trailer__STAMPA__RE)

        ' With the flag on and stored print lines present, those lines replace the computed sheet,
        ' each followed by a newline. Otherwise TextBox191's text is copied. The And evaluates
        ' both conditions.
        If text__STAMPA__RE.Count > 0 And GlobalVars.regCtl.ZenreVanModPrint Then
            Dim tempData As String = ""
            For Each tempData In text__STAMPA__RE
                ris.txtText.Text += tempData & vbNewLine
            Next
        Else
            ris.txtText.Text = TextBox191.Text
        End If

        ' With the flag on, the result shows only the free text, and none of the caption or value
        ' labels is set.
        If Not GlobalVars.regCtl.ZenreVanModPrint Then
            ris.lblBatteria.Text = battcond.Trim
            ris.lblMaterialeTubi.Text = TUBcond.Trim
            ris.lblMaterialeAlette.Text = ALETTEcond.Trim
            ris.lblCondGasEsterno.Text = fluido1cond.Trim
            ris.lblCondGasEsternoPortata.Text = PORTATA1cond.Trim
            ris.lblCondGasEsternoVelocità.Text = VELOCITA1cond.Trim
            ris.lblCondGasEsternoTemperatura.Text = TEMP1cond.Trim
            ris.lblCondGasEsternoUmidità.Text = UMID1cond.Trim
            ris.lblCondGasEsternoCadutaPressione.Text = PRESSIONE1cond.Trim
            ris.lblCondFluidoInterno.Text = fluido2cond.Trim
            ris.lblCondFluidoInternoPortata.Text = PORTATA2cond.Trim
            ris.lblCondFluidoInternoTempCondensazione.Text = TEMPCONDcond.Trim
            ris.lblCondFluidoInternoTempGasCaldo.Text = TEMPHOTGcond.Trim
            ris.lblCondFluidoInternoTempCondensazione.Text = TEMPCONDcond.Trim
            ris.lblCondResa.Text = TOTALECond.Trim
            ris.lblCondFluidoInternoCadutaPressione.Text = PRESSIONE2cond.Trim
            ris.lblCondFattureSicurezza.Text = FATTOREcond.Trim
            ris.lblCondFattoreFouling.Text = FoulingCoolerCond.Trim
            ris.lblCondAltezzaSlm.Text = ALTEZZASlmCoolerCond.Trim

            ris.lblBatteriaVal.Text = BATTCONDVal.Trim
            ris.lblTubiVal0.Text = TUBIVal0.Trim
            ris.lblAletteVal0.Text = ALETTEVal0.Trim
            ris.lblTubiVal1.Text = TUBIVal1.Trim
            ris.lblAletteVal1.Text = ALETTEVal1.Trim
            ris.lblTubiVal2.Text = TUBIVal2.Trim
            ris.lblAletteVal2.Text = ALETTEVal2.Trim
            ris.lblTubiVal3.Text = TUBIVal3.Trim
            ris.lblAletteVal3.Text = ALETTEVal3.Trim
            ris.lblTubiVal4.Text = TUBIVal4.Trim
            ris.lblAletteVal4.Text = ALETTEVal4.Trim

            ris.lblCondGasEsternoVal.Text = FluidoEsterno.Trim
            ris.lblCondGasEsternoPortataVal.Text = FluidoEsternoPort.Trim
            ris.lblCondGasEsternoVelocitàVal.Text = FluidoEsternoVel.Trim
            ris.lblCondGasEsternoUmiditàVal.Text = FluidoEsternoUmid.Trim
            ris.lblCondGasEsternoCadutaPRessioneVal.Text = FluidoEsternoDp.Trim
            ris.lblCondGasEsternoTemperaturaVal.Text = FluidoEsternoTemp.Trim
            ' The subcooling caption is assigned among the values because it was read with the
            ' other captions but is placed here with its row.
            ris.lblCondTempSottoRaffreddamento.Text = TEMPsottoraffreddaCond.Trim

            ris.lblCondFluidoInternoVal.Text = fluidoInternoNome.Trim
            ris.lblCondFluidoInternoPortataVal.Text = fluidoInternoPort.Trim

            ' The condensing temperature was built with a trailing space, which is trimmed before
            ' " (dew)" is added, so the label ends up with a single space.
            ris.lblCondfluidoInternoTempCondensazioneVal.Text = fluidoInternoTempCond.Trim & " (dew)"
            ris.lblCondTempSottoRaffreddamentoVal.Text = sottoraffreddamento.Trim
            ris.lblCondFluidoInternoTempGasCaldoVal.Text = fluidoInternoTempGasCaldo.Trim
            ris.lblCondFluidoInternoCadutaPressioneVal.Text = fluidoInternoDp.Trim

            ris.lblCondResaVal.Text = totale.Trim
            ris.lblCondFattoreSicurezzaVal.Text = fattore.Trim
            ris.lblCondFattoreFoulingVal.Text = Fouling.Trim
            ris.lblCondAltezzaSlmVal.Text = AltezzaSlm.Trim

        End If

        ' The list is cleared and refilled with 51 placeholders, indices 0 to 50, so that each
        ' position can be assigned by index. ListBox2 must hold at least 51 items, or the copy
        ' loop fails.
        ris.list.Clear()
        For i As Integer = 0 To 50
            ris.list.Add("*")
        Next
        For i As Integer = 0 To 50
            ris.list(i) = ListBox2.Items(i)
        Next

        ' The finished result, with its text, labels and list in place, is passed on only after
        ' every field has been set.
        Call AddDimResult(ris)

    End Sub

End Class
