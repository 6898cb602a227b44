Partial Public Class frmMonorec
    Inherits System.Windows.Forms.Form

#Region "Inputs"

    ''' <summary>
    ''' The geometry combos list S22-10, S30-12 and S35-16; the engine knows them by code.
    ''' </summary>
    Private Function GeometryByIndex(ByVal cmb As ComboBox) As Integer
        Select Case cmb.SelectedIndex
            Case 0 : Return ZenreVanDeclarations.GEOMETRY.S22_10
            Case 1 : Return ZenreVanDeclarations.GEOMETRY.S30_12
            Case 2 : Return ZenreVanDeclarations.GEOMETRY.S35_16
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Reads a number the calculation needs; an empty or unreadable box is named to the user and
    ''' the calculation does not start.
    ''' </summary>
    Private Function ReadInput(ByVal txt As TextBox, ByVal name As String, ByRef value As Double) As Boolean
        Dim ok As Boolean
        value = REInputNumerico(txt.Text, ok, False)
        If Not ok Then
            ShowMessage("Specify " & name)
            txt.Focus()
        End If
        Return ok
    End Function

    ''' <summary>
    ''' Supply coil (column 2). Humidity is optional (empty = dry air) and goes to the engine as a
    ''' fraction. With the overall dimensions (status_FT = 1) L.T. and H.T. replace length and height.
    ''' </summary>
    Private Function input_S1() As Boolean
        Dim lt As Double
        S1_GEOMETRY = GeometryByIndex(cmbGeometry2)
        S1_FINSPACING = cmbInFinSpacing2.SelectedIndex + 1
        If Not (ReadInput(txtInFlowRate2, "S1 Flow R.", S1_AIR_FLOWRATE) AndAlso ReadInput(txtInTemp2, "S1 Temp.", S1_AIR_INLETTEMP) _
                AndAlso ReadInput(TextBox43, "S1 Rows", S1_NUMBEROFROWS)) Then Return False
        S1_AIR_HUMIDITYIN = 0
        If txtInHumidity2.Text <> "" AndAlso Not ReadInput(txtInHumidity2, "S1 Hum.", S1_AIR_HUMIDITYIN) Then Return False
        S1_AIR_HUMIDITYIN *= 0.01
        If status_FT = 1 Then
            If Not (ReadInput(TextBox79, "S1 L.T.", lt) AndAlso ReadInput(TextBox80, "S1 H.T.", S1_HEIGHT)) Then Return False
            S1___LT = lt
        ElseIf Not (ReadInput(txtInLength2, "S1 Length", S1_LENGTH) AndAlso ReadInput(txtInHeight2, "S1 Height", S1_HEIGHT)) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Exhaust coil (column 1), as input_S1.
    ''' </summary>
    Private Function input_E1() As Boolean
        Dim lt As Double
        E1_GEOMETRY = GeometryByIndex(cmbGeometry1)
        E1_FINSPACING = cmbInFinSpacing1.SelectedIndex + 1
        If Not (ReadInput(txtInFlowRate1, "E1 Flow R.", E1_AIR_FLOWRATE) AndAlso ReadInput(txtInTemp1, "E1 Temp.", E1_AIR_INLETTEMP) _
                AndAlso ReadInput(TextBox13, "E1 Rows", E1_NUMBEROFROWS)) Then Return False
        E1_AIR_HUMIDITYIN = 0
        If txtInHumidity1.Text <> "" AndAlso Not ReadInput(txtInHumidity1, "E1 Hum.", E1_AIR_HUMIDITYIN) Then Return False
        E1_AIR_HUMIDITYIN *= 0.01
        If status_FT = 1 Then
            If Not (ReadInput(txtOutLength1, "E1 L.T.", lt) AndAlso ReadInput(TextBox78, "E1 H.T.", E1_HEIGHT)) Then Return False
            E1___LT = lt
        ElseIf Not (ReadInput(txtInLength1, "E1 Length", E1_LENGTH) AndAlso ReadInput(txtInHeight1, "E1 Height", E1_HEIGHT)) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' A box that cannot be read as a number is refused and cleared, as in the main window. A
    ''' height is kept in whole tubes of the geometry (at least one), and the face velocity and the
    ''' outlet flow of both coils follow the inputs.
    ''' </summary>
    Private Sub txtIn_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            txtInFlowRate1.Leave, txtInTemp1.Leave, txtInLength1.Leave, txtInHeight1.Leave, txtOutLength1.Leave, TextBox78.Leave, TextBox13.Leave, _
            txtInFlowRate2.Leave, txtInTemp2.Leave, txtInLength2.Leave, txtInHeight2.Leave, TextBox79.Leave, TextBox80.Leave, TextBox43.Leave
        Dim txt As TextBox = CType(sender, TextBox)
        Dim ok As Boolean
        Dim value As Double = REInputNumerico(txt.Text, ok, txt.Text <> "")
        If Not ok Then
            txt.Clear()
        ElseIf txt Is txtInHeight1 Or txt Is txtInHeight2 Then
            Dim pitch As Integer = RowStep(If(txt Is txtInHeight1, E1_GEOMETRY, S1_GEOMETRY))
            txt.Text = Math.Max(pitch, Int(value / pitch) * pitch)
            ResetCircuits()
        End If
        ShowAir(txtInFlowRate1, txtInLength1, txtInHeight1, txtInVelocity1, txtOutFlowRate1)
        ShowAir(txtInFlowRate2, txtInLength2, txtInHeight2, txtInVelocity2, txtOutFlowRate2)
    End Sub

    ''' <summary>
    ''' Face velocity = flow / (length x height); shown in red outside W1_min..W1_max.
    ''' </summary>
    Private Sub ShowAir(ByVal flow As TextBox, ByVal length As TextBox, ByVal height As TextBox, ByVal velocity As TextBox, ByVal outFlow As TextBox)
        Dim ok1, ok2, ok3 As Boolean
        Dim q As Double = REInputNumerico(flow.Text, ok1, False)
        Dim area As Double = REInputNumerico(length.Text, ok2, False) * REInputNumerico(height.Text, ok3, False) * 0.000001
        outFlow.Text = flow.Text
        velocity.Clear()
        If ok1 And ok2 And ok3 And area > 0 Then
            velocity.Text = Math.Round(q / area, 2)
            velocity.ForeColor = If(q / area < W1_min Or q / area > W1_max, Color.Red, Color.Black)
        End If
    End Sub

    Private Sub cmbGeometry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGeometry1.SelectedIndexChanged, cmbGeometry2.SelectedIndexChanged
        E1_GEOMETRY = GeometryByIndex(cmbGeometry1)
        S1_GEOMETRY = GeometryByIndex(cmbGeometry2)
        ResetCircuits()
        ' The height goes to whole tubes of the new pitch.
        txtIn_Leave(If(sender Is cmbGeometry1, txtInHeight1, txtInHeight2), e)
    End Sub

    ''' <summary>
    ''' The rows combos lie over their twin boxes TextBox13/TextBox43, which the calculation reads.
    ''' </summary>
    Private Sub ComboBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.TextChanged, ComboBox9.TextChanged
        TextBox13.Text = ComboBox8.Text
        TextBox43.Text = ComboBox9.Text
        CMB_RR_E = Val(ComboBox8.Text)
        CMB_RR_S = Val(ComboBox9.Text)
        ResetCircuits()
    End Sub

    ''' <summary>
    ''' The allowed circuits follow geometry, height and rows: any change of those gives the
    ''' choice of the circuits back to the engine (status_CCC = 0).
    ''' </summary>
    Private Sub ResetCircuits()
        status_CCC = 0
        E1___myCCC_array.Clear()
        S1___myCCC_array.Clear()
        For Each cmb As ComboBox In New ComboBox() {cmbInNumberOfCircuits1, cmbInNumberOfCircuits2}
            cmb.Items.Clear()
            cmb.Text = ""
            cmb.BackColor = Color.DarkGray
        Next
    End Sub

    ''' <summary>
    ''' Circuits given by the user (modes 2 and 3): both coils get the list of the counts that suit
    ''' their tubes and rows, as CoilData.LoadFixedCircuits does.
    ''' </summary>
    Private Sub cmbInNumberOfCircuits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbInNumberOfCircuits1.Click, cmbInNumberOfCircuits2.Click
        status_CCC = 1
        LoadCircuits(cmbInNumberOfCircuits1, E1___myCCC_array, E1_GEOMETRY, If(status_FT = 1, TextBox78, txtInHeight1).Text, CMB_RR_E)
        LoadCircuits(cmbInNumberOfCircuits2, S1___myCCC_array, S1_GEOMETRY, If(status_FT = 1, TextBox80, txtInHeight2).Text, CMB_RR_S)
    End Sub

    Private Sub LoadCircuits(ByVal cmb As ComboBox, ByVal list As ArrayList, ByVal geometry As Integer, ByVal height As String, ByVal rows As Integer)
        cmb.BackColor = Color.White
        If cmb.Items.Count > 0 Then Exit Sub
        Dim ok As Boolean
        Dim tubes As Double = REInputNumerico(height, ok, False) / RowStep(geometry)
        Dim spread As Double
        For cc As Integer = 1 To GetMaxCCC(rows, tubes)
            If Not CheckCCC(COIL_TYPE.MONOREC, rows, cc, GetX(1), tubes, True, spread) Then
                list.Add(cc)
                cmb.Items.Add(cc)
            End If
        Next
    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        ResetCircuits()
    End Sub

    ''' <summary>
    ''' Allowed loop pressure drop, kPa on screen and Pa for the engine; empty = no limit.
    ''' </summary>
    Private Sub txtFluidInPressureDrop1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFluidInPressureDrop1.TextChanged
        Dim ok As Boolean
        FLUID_PRESSUREDROP_DEF = REInputNumerico(txtFluidInPressureDrop1.Text, ok, False) * 1000
    End Sub

    ''' <summary>
    ''' "Total Flow Rate": the loop flow is given by the user (modes 1 and 3) while TextBox72 is shown.
    ''' </summary>
    Private Sub Label46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label46.Click
        TextBox72.Visible = Not TextBox72.Visible
        TextBox72.BringToFront()
        If Not TextBox72.Visible Then
            TextBox72.Clear()
            FLUID_FLOWRATE_DEF = 0
        End If
    End Sub

    ''' <summary>
    ''' l/s on screen, m3/s for the engine; empty leaves the flow to the engine.
    ''' </summary>
    Private Sub TextBox72_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.Leave
        Dim ok As Boolean
        FLUID_FLOWRATE_DEF = REInputNumerico(TextBox72.Text, ok, TextBox72.Text <> "") * 0.001
        If Not ok Then TextBox72.Clear()
    End Sub

    ''' <summary>
    ''' "Length"/"Height": overall dimensions (L.T., H.T.) in place of the coil's length and height.
    ''' </summary>
    Private Sub lblLength_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLength.Click, lblHeight.Click
        ShowFT(status_FT = 0)
        ClearResults()
    End Sub

    Private Sub ShowFT(ByVal visible As Boolean)
        status_FT = If(visible, 1, 0)
        For Each ctl As Control In New Control() {txtOutLength1, TextBox78, TextBox79, TextBox80, Label119, Label120, Label121, Label122, _
                                                  Label125, Label126, TextBox81, TextBox82, TextBox83, TextBox84}
            ctl.Visible = visible
            ctl.BringToFront()
        Next
    End Sub

    ''' <summary>
    ''' Supply and exhaust coils swap their roles with the season, so results of the other season
    ''' are cleared.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        SE___WIN_SUM = ComboBox7.SelectedIndex
        ClearResults()
    End Sub

#End Region

#Region "Results"

    ''' <summary>
    ''' Condensed water per metre of coil length [g/s m] in, recommended smallest fin spacing [mm]
    ''' out: the more water runs down the fins, the wider the gap it needs not to bridge them. A
    ''' dry coil gives 0 (no recommendation).
    ''' </summary>
    Private Sub check_passo_alette_consigliato(ByRef value As Double)
        Select Case value
            Case Is <= 0 : value = 0
            Case Is < 1 : value = 2
            Case Is < 3 : value = 2.5
            Case Is < 6 : value = 3
            Case Else : value = 4
        End Select
    End Sub

    ''' <summary>
    ''' Totals of the loop. Supply coils are 0 .. pan - 1, exhaust coils pan .. nCoils - 1. Capacity,
    ''' heat recovered (H.R.) and the absorbed powers are in kW: pump (I.F.A.) = loop flow x loop
    ''' pressure drop / 0.75, fans (E.G.A.) = air flow x air pressure drop / 0.65 (the efficiencies
    ''' printed on the sheet); N.H.R. = H.R. - I.F.A. - E.G.A. The efficiency is the supply air's
    ''' temperature change over the inlet difference of the two air streams, in %.
    ''' </summary>
    Private Sub GetVariousValues(ByVal nCoils As Integer, ByVal pan As Integer, ByVal pan_second As Integer, _
                                 ByVal rsNomCapacity() As Double, ByVal rsFluidPressureDrop() As Double, ByVal rsFluidFlowRate() As Double, _
                                 ByVal rsAirPressureDrop() As Double, ByVal rsAirFlowRate() As Double, _
                                 ByVal rsAirOutletTemperature() As Double, ByVal rsAirInletTemperature() As Double, _
                                 ByRef totalCapacity As Double, ByRef totalPressureDrop As Double, ByRef eta As Double, _
                                 ByRef hr As Double, ByRef ifa As Double, ByRef ega As Double, ByRef nhr As Double)
        Dim i As Integer
        Dim capacity As Double = 0
        Dim fans As Double = 0
        For i = 0 To pan - 1
            capacity += rsNomCapacity(i)
        Next
        For i = 0 To nCoils - 1
            fans += rsAirFlowRate(i) * rsAirPressureDrop(i)
        Next
        ' The fluid passes one supply and one exhaust coil in its loop.
        Dim loopDP As Double = rsFluidPressureDrop(pan_second) + rsFluidPressureDrop(pan)

        totalCapacity = Math.Round(capacity / 1000, 1, MidpointRounding.AwayFromZero)
        totalPressureDrop = loopDP / 1000
        eta = Math.Round((rsAirOutletTemperature(pan_second) - rsAirInletTemperature(pan_second)) / _
                         (rsAirInletTemperature(pan) - rsAirInletTemperature(pan_second)) * 100, 1, MidpointRounding.AwayFromZero)
        hr = totalCapacity
        ifa = Math.Round(Get_TFR(rsFluidFlowRate, pan) * loopDP / 0.75 / 1000, 2, MidpointRounding.AwayFromZero)
        ega = Math.Round(fans / 0.65 / 1000, 2, MidpointRounding.AwayFromZero)
        nhr = Math.Round(hr - ifa - ega, 2, MidpointRounding.AwayFromZero)
    End Sub

    ''' <summary>
    ''' Total loop flow [m3/s]: the supply coils (0 .. nSupplyPieces - 1) carry it in parallel.
    ''' </summary>
    Private Function Get_TFR(ByVal rsFluidFlowRate() As Double, ByVal nSupplyPieces As Integer) As Double
        Dim tfr As Double = 0
        For i As Integer = 0 To nSupplyPieces - 1
            tfr += rsFluidFlowRate(i)
        Next
        Return tfr
    End Function

    Private Sub ClearResults()
        Dim kept() As Control = {txtInVelocity1, txtInVelocity2, txtOutFlowRate1, txtOutFlowRate2, txtInPressureDrop1, txtInPressureDrop2, txtFluidInCapacity1, txtFluidInCapacity2}
        For Each ctl As Control In Controls
            If TypeOf ctl Is TextBoxBase AndAlso CType(ctl, TextBoxBase).ReadOnly AndAlso Array.IndexOf(kept, ctl) < 0 Then ctl.Text = ""
        Next
        For Each ctl As Control In New Control() {txtFluidInFlowRate1, lblOutAirCondensedWater, lblOutVolume1, lblOutVolume2, lblOutWeight1, lblOutWeight2, _
                                                  lblAirCondensedWater, Label79, lblTotalCapacity, lblETA, lblTFR, lblTPD, lblFrost, lblHR, lblIFA, lblEGA, lblNHR}
            ctl.Text = ""
        Next
        Range_Calculated_ForPrint = False
        _ctlPrintMonorecResult.Visible = False
    End Sub

#End Region

#Region "Buttons"

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ShowMessage("E.G." & vbTab & "External Gas (air)" & vbCr & _
                    "I.F." & vbTab & "Internal Fluid" & vbCr & _
                    "E1 / S1" & vbTab & "Exhaust / Supply coil" & vbCr & _
                    "L.T. H.T. S.T." & vbTab & "Overall length, height, depth" & vbCr & _
                    "A.S.T." & vbTab & "Air Supply Temperature" & vbCr & _
                    "ETA" & vbTab & "Efficiency" & vbCr & _
                    "ICE" & vbTab & "X = frost risk in the loop" & vbCr & _
                    "T.F.R." & vbTab & "Total Flow Rate" & vbCr & _
                    "T.P.D." & vbTab & "Total Pressure Drop" & vbCr & _
                    "I.F.A. / E.G.A." & vbTab & "Pump / Fans absorbed power" & vbCr & _
                    "H.R. / N.H.R." & vbTab & "Heat Recovered / Net" & vbCr & vbCr & _
                    "Flow R." & vbTab & "> 0 m3/s" & vbCr & _
                    "Temp." & vbTab & "-50 / 100 °C" & vbCr & _
                    "Hum." & vbTab & "0-100 %" & vbCr & _
                    "Vel." & vbTab & W1_min & " - " & W1_max & " m/s")
    End Sub

    ''' <summary>
    ''' CLEAR: inputs, results and modes (circuits, total flow, overall dimensions) back to empty.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        For Each txt As TextBox In New TextBox() {txtInFlowRate1, txtInTemp1, txtInHumidity1, txtInLength1, txtInHeight1, txtInVelocity1, txtOutFlowRate1, _
                                                  txtInFlowRate2, txtInTemp2, txtInHumidity2, txtInLength2, txtInHeight2, txtInVelocity2, txtOutFlowRate2, _
                                                  txtFluidInPressureDrop1, txtFluidInPressureDrop2, TextBox72, txtOutLength1, TextBox78, TextBox79, TextBox80}
            txt.Clear()
        Next
        TextBox72.Hide()
        FLUID_FLOWRATE_DEF = 0
        ShowFT(False)
        ResetCircuits()
        ClearResults()
    End Sub

    ''' <summary>
    ''' EXAMPLE: a sample pair of coils for the season shown.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Button12_Click(sender, e)
        txtInFlowRate1.Text = 2
        txtInFlowRate2.Text = 2
        If ComboBox7.SelectedIndex = 0 Then
            txtInTemp1.Text = 22
            txtInHumidity1.Text = 50
            txtInTemp2.Text = -5
            txtInHumidity2.Text = 80
        Else
            txtInTemp1.Text = 26
            txtInHumidity1.Text = 50
            txtInTemp2.Text = 32
            txtInHumidity2.Text = 40
        End If
        txtInLength1.Text = 1300
        txtInHeight1.Text = 800
        txtInLength2.Text = 1300
        txtInHeight2.Text = 800
        txtIn_Leave(txtInHeight1, e)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim fluid As New Form71()
        fluid.ShowDialog(Me)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim techData As New frmMonorecTechData()
        techData.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' PRINT: the result sheet (ctlPrintMonorecResult) from what the window shows: a header and a
    ''' data row per coil (E1, S1), the totals, the range runs below and above the actual supply
    ''' air temperature, and the savings when an energy cost is set.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If txtOutCodeFirstPart1.Text = "" Then ShowMessage("No result to print") : Exit Sub

        Dim sheet As ctlPrintMonorecResult = _ctlPrintMonorecResult
        sheet.Clear()
        sheet.AddHeaderRows("1", "E1", txtOutCodeFirstPart1.Text & "-" & txtOutCodeLastPart1.Text, cmbNrPiecesE.Text, "")
        sheet.AddHeaderRows("2", "S1", txtOutCodeFirstPart2.Text & "-" & txtOutCodeLastPart2.Text, cmbNrPiecesS.Text, "")
        sheet.AddDataRows("1", TextBox81.Text, TextBox82.Text, rchOutTotalLength1.Text.Split(vbTab)(0), rchOutTotalHeight1.Text.Split(vbTab)(0), rchOutTotalSurface1.Text.Split(vbTab)(0), "", lblOutVolume1.Text, lblOutWeight1.Text, _
                          "1", txtInTemp1.Text, txtOutTemp1.Text, txtInHumidity1.Text, txtOutHumidity1.Text, txtInFlowRate1.Text, txtOutVelocity1.Text, txtOutPressureDrop1.Text, lblAirCondensedWater.Text, _
                          "1", txtFluidInTemp1.Text, txtFluidOutTemp1.Text, txtOutNumberOfCircuits1.Text, txtFluidOutReynolds1.Text.Replace("Re  =  ", ""), txtFluidOutFlowRate1.Text, txtFluidOutVelocity1.Text, txtFluidOutPressureDrop1.Text, txtFluidOutCapacity1.Text)
        sheet.AddDataRows("2", TextBox83.Text, TextBox84.Text, rchOutTotalLength2.Text.Split(vbTab)(0), rchOutTotalHeight2.Text.Split(vbTab)(0), rchOutTotalSurface2.Text.Split(vbTab)(0), "", lblOutVolume2.Text, lblOutWeight2.Text, _
                          "2", txtInTemp2.Text, txtOutTemp2.Text, txtInHumidity2.Text, txtOutHumidity2.Text, txtInFlowRate2.Text, txtOutVelocity2.Text, txtOutPressureDrop2.Text, Label79.Text, _
                          "2", txtFluidInTemp2.Text, txtFluidOutTemp2.Text, txtOutNumberOfCircuits2.Text, txtFluidOutReynolds2.Text.Replace("Re  =  ", ""), txtFluidOutFlowRate2.Text, txtFluidOutVelocity2.Text, txtFluidOutPressureDrop2.Text, txtFluidOutCapacity2.Text)

        Dim ok As Boolean
        Dim ast As Double = REInputNumerico(txtInTemp2.Text, ok, False)
        Dim actual() As String = {txtInTemp2.Text, lblETA.Text, lblFrost.Text, lblTFR.Text, lblTPD.Text, lblIFA.Text, lblEGA.Text, lblNHR.Text, lblHR.Text}
        Dim before As New List(Of String)
        Dim after As New List(Of String)
        If Range_Calculated_ForPrint Then
            For i As Integer = 0 To Range_AST.Count - 1
                If Range_Result(i) = 0 Then
                    Dim rows As List(Of String) = If(Range_AST(i) < ast, before, after)
                    rows.AddRange(New String() {Range_AST(i), Range_ETA(i), Range_ICE(i), Range_TFR(i), Range_TPD(i), Range_IFA(i), Range_EGA(i), Range_NHR(i), Range_HR(i)})
                End If
            Next
        End If

        ' Saving = heat recovered [kW] x energy cost [per kWh] x working hours.
        Dim all As New List(Of String)(before)
        all.AddRange(actual)
        all.AddRange(after)
        Dim economics As New List(Of String)
        For j As Integer = 0 To all.Count - 1 Step 9
            economics.AddRange(New String() {all(j), all(j + 1), all(j + 8), Cost, WorkHours, Math.Round(all(j + 8) * Cost * WorkHours, 2)})
        Next

        sheet.SetTrailer(actual(0), actual(1), actual(2), actual(3), actual(4), actual(5), actual(6), actual(7), actual(8), _
                         Label61.Text, txtFluidInCapacity1.Text.Replace("S.F.", ""), Label62.Text, txtFluidInCapacity2.Text.Replace("S.F.", ""), _
                         before, after, Cost > 0, Currency, economics)
        sheet.Visible = True
        sheet.BringToFront()
        sheet.RenderLabel(Me)
    End Sub

#End Region

End Class
