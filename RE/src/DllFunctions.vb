''' <summary>
''' Turns the state of the input panels (CoilData, FluidData, AirData, CapacityData) into the
''' integer codes and numbers the calculation engine takes. Combo selections become fixed codes by
''' matching item text or by list position. Text boxes are parsed with Double.Parse, which follows
''' the current culture and throws on empty or non-numeric text, and some results are scaled into
''' engine units. A control's TabStop, and sometimes its Visible, marks whether a field is a live
''' input; if it is not, the getter returns 0. The coil type decides whether the water-side fields
''' or the refrigerant fields apply. No state is kept, so the getters can be called in any order.
''' </summary>
Module DllFunctions

#Region "Input functions"
    Public Function CheckCoilData(ByRef coilDataInstance As CoilData) As Boolean
        CheckCoilData = True
    End Function
    ''' <summary>
    ''' Cooling gives 2, condensing 3 and evaporating 4; every other type, HEATING included, falls
    ''' through to 1.
    ''' </summary>
    Public Function GetMode(coilType As GlobalVars.COIL_TYPE) As Integer
        If coilType = GlobalVars.COIL_TYPE.COOLING Then Return 2
        If coilType = GlobalVars.COIL_TYPE.CONDENSING Then Return 3
        If coilType = GlobalVars.COIL_TYPE.EVAPORATING Then Return 4
        Return 1
    End Function
    ''' <summary>
    ''' The match is exact on the item text, so renaming an item in cmbGeometry sends that geometry
    ''' to the S22-10 default without any error.
    ''' </summary>
    Public Function GetGeometry(ByRef coilDataInstance As CoilData) As Integer
        If coilDataInstance.cmbGeometry.SelectedItem = "S22-8" Then Return ZenreVanDeclarations.GEOMETRY.S22_8
        If coilDataInstance.cmbGeometry.SelectedItem = "S30-12" Then Return ZenreVanDeclarations.GEOMETRY.S30_12
        ' The engine's codes are those of ZenreVanDeclarations.GEOMETRY.
        If coilDataInstance.cmbGeometry.SelectedItem = "S35-12" Then Return ZenreVanDeclarations.GEOMETRY.S35_12
        If coilDataInstance.cmbGeometry.SelectedItem = "L35-12" Then Return ZenreVanDeclarations.GEOMETRY.L35_12
        ' Any unlisted geometry, including no selection, gives S22-10.
        Return ZenreVanDeclarations.GEOMETRY.S22_10
    End Function
    ''' <summary>
    ''' CU-.35 and CU-.50 also depend on the geometry: with S35-12 or L35-12 they give 12 and 13,
    ''' and otherwise 3 and 4. For example, CU-.50 with L35-12 gives 13, and with S30-12 it gives 4.
    ''' Unlisted items, or no selection, give 16.
    ''' </summary>
    Public Function GetTubesType(ByRef coilDataInstance As CoilData) As Integer
        If coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CU-.28" Then Return 1
        If coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CU-.30" Then Return 2
        If coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CU-.35" Then
            If coilDataInstance.cmbGeometry.SelectedItem = "S35-12" Or coilDataInstance.cmbGeometry.SelectedItem = "L35-12" Then Return 12 Else Return 3
        End If
        If coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CU-.50" Then
            If coilDataInstance.cmbGeometry.SelectedItem = "S35-12" Or coilDataInstance.cmbGeometry.SelectedItem = "L35-12" Then Return 13 Else Return 4
        End If
        If coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CR-.33" Then Return 5
        If coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CX-.36" Then Return 6
        If coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CU-.32" Then Return 11
        If coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CR-.32" Then Return 14
        If coilDataInstance.cmbTubesMaterialAndThickness.SelectedItem = "CR-.35" Then Return 15
        Return 16
    End Function
    ''' <summary>
    ''' DropDownStyle acts as the mode switch. A DropDownList means a spacing picked from the list,
    ''' coded 1 to 14 in the order shown, so "2.5" gives 6, and any other item or no selection gives
    ''' 15. An editable combo means free spacing and returns the flag 21, and GetFreeFinSpacing then
    ''' reads the typed value.
    ''' </summary>
    Public Function GetFinSpacing(ByRef coilDataInstance As CoilData) As Integer
        If coilDataInstance.cmbFinsSpacing.DropDownStyle = ComboBoxStyle.DropDownList Then
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "1.6" Then Return 1
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "1.8" Then Return 2
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "2.0" Then Return 3
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "2.1" Then Return 4
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "2.3" Then Return 5
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "2.5" Then Return 6
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "2.8" Then Return 7
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "3.0" Then Return 8
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "3.2" Then Return 9
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "3.6" Then Return 10
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "4.0" Then Return 11
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "4.2" Then Return 12
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "5.0" Then Return 13
            If coilDataInstance.cmbFinsSpacing.SelectedItem = "5.5" Then Return 14
            Return 15
        Else
            Return 21
        End If
    End Function
    ''' <summary>
    ''' Only free spacing yields a value. The text is parsed as Double and CInt rounds half to even,
    ''' so "2.5" gives 2, "3.5" gives 4 and "2.7" gives 3.
    ''' </summary>
    Public Function GetFreeFinSpacing(ByRef coilDataInstance As CoilData) As Integer
        If coilDataInstance.cmbFinsSpacing.DropDownStyle = ComboBoxStyle.DropDownList Then
            Return 0
        Else
            Return CInt(Double.Parse(coilDataInstance.cmbFinsSpacing.Text))
        End If
    End Function
    ''' <summary>
    ''' The code table depends on GetFinSpacing: free spacing (21) uses codes 21 to 26 for a smaller
    ''' set of items, and list spacing uses 1 to 11. An item missing from the active table returns
    ''' 0; for example, AL-.10 returns 0 under free spacing.
    ''' </summary>
    Public Function GetFinType(ByRef coilDataInstance As CoilData) As Integer
        If GetFinSpacing(coilDataInstance) = 21 Then
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.12" Then Return 21
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.15" Then Return 22
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.18" Then Return 23
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.20" Then Return 24
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.23" Then Return 25
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.25" Then Return 26
        Else
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.10" Then Return 1
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.11" Then Return 2
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.12" Then Return 3
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.15" Then Return 4
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AL-.18" Then Return 5
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AP-.10" Then Return 6
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AP-.12" Then Return 7
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AP-.15" Then Return 8
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "AI-.10" Then Return 9
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "CU-.10" Then Return 10
            If coilDataInstance.cmbFinsMaterialAndThickness.SelectedItem = "CS-.10" Then Return 11
        End If
        Return 0
    End Function
    ''' <summary>
    ''' Returns 1 when chkXOption is ticked and 0 otherwise.
    ''' </summary>
    Public Function GetTurboFins(ByRef coilDataInstance As CoilData) As Integer
        Dim res As Integer = 0
        If coilDataInstance.chkXOption.Checked Then res = 1
        Return res
    End Function
    ''' <summary>
    ''' For cooling and heating, the code is the list position plus one, so the order of the cmbType
    ''' items fixes the codes, and no selection (-1) gives 0. For the other types, refrigerantCodes
    ''' is indexed by the same position, so it needs one entry per item in cmbType.
    ''' </summary>
    Public Function GetFluid(coilType As GlobalVars.COIL_TYPE, ByRef fluidDataInstance As FluidData) As Integer
        If coilType = GlobalVars.COIL_TYPE.COOLING Or coilType = GlobalVars.COIL_TYPE.HEATING Then
            Return fluidDataInstance.cmbType.SelectedIndex + 1
        End If
        ' Refrigerants carry frmFreon's codes, kept beside the items by FluidData.
        If fluidDataInstance.cmbType.SelectedIndex >= 0 Then Return fluidDataInstance.refrigerantCodes(fluidDataInstance.cmbType.SelectedIndex)
        Return 0
    End Function
    ''' <summary>
    ''' Cooling and heating give the list position plus one, with no selection giving 0. Other types
    ''' give 0.
    ''' </summary>
    Public Function GetHeaderValue1(coilType As GlobalVars.COIL_TYPE, ByRef coilDataInstance As CoilData) As Integer
        If coilType = GlobalVars.COIL_TYPE.COOLING Or coilType = GlobalVars.COIL_TYPE.HEATING Then
            Return coilDataInstance.cmbHeaderMaterial.SelectedIndex + 1
        End If
        Return 0
    End Function
    ''' <summary>
    ''' Index 0 maps to -1, and any index n above 0 maps to n + 2, so index 1 gives 3 and index 3
    ''' gives 5. With no selection, -1 + 2 gives 1. Non-water coil types give 0.
    ''' </summary>
    Public Function GetHeaderValue2(coilType As GlobalVars.COIL_TYPE, ByRef coilDataInstance As CoilData) As Integer
        If coilType = GlobalVars.COIL_TYPE.COOLING Or coilType = GlobalVars.COIL_TYPE.HEATING Then
            Dim res As Integer = coilDataInstance.cmbHeaderDiameter.SelectedIndex
            If res = 0 Then res = -1 Else res += 2
            Return res
        End If
        Return 0
    End Function
    ''' <summary>
    ''' A visible cmbCircuitsFixed forces code 3 whatever cmbCircuits holds. Otherwise the code is
    ''' the position plus one. GetNCircuits reads the circuit count from that same fixed combo.
    ''' </summary>
    Public Function GetCircuitsType(ByRef coilDataInstance As CoilData) As Integer
        If coilDataInstance.cmbCircuitsFixed.Visible Then Return 3
        Return coilDataInstance.cmbCircuits.SelectedIndex + 1
    End Function
    ''' <summary>
    ''' The panel value is multiplied by 1000 before it is passed on, so "50" becomes 50000.
    ''' </summary>
    Public Function GetMaxAllowFluidPressureDrop(coilType As GlobalVars.COIL_TYPE, ByRef capacityDataInstance As CapacityData) As Double
        Return Double.Parse(capacityDataInstance.txtMaxPressureDrop.Text) * 1000
    End Function
    Public Function GetAMSL(ByRef capacityDataInstance As CapacityData) As Double
        Return Double.Parse(capacityDataInstance.txtAMSL.Text)
    End Function
    Public Function GetFoulingFactor(ByRef capacityDataInstance As CapacityData) As Double
        Return Double.Parse(capacityDataInstance.txtFoulingFactor.Text)
    End Function
    ''' <summary>
    ''' A percentage becomes a fraction, so "10" gives 0.1.
    ''' </summary>
    Public Function GetSafetyFactor(ByRef capacityDataInstance As CapacityData) As Double
        Return Double.Parse(capacityDataInstance.txtSafetyFactor.Text) / 100
    End Function
    ''' <summary>
    ''' A non-tab-stop box means the flow rate is not an input, and 0 is returned. Unit index 1 is
    ''' divided by 3600, so 7200 gives 2; index 0 passes the number unchanged.
    ''' </summary>
    Public Function GetAirFlowRate(ByRef airDataInstance As AirData) As Double
        Dim out As Double = 0
        If airDataInstance.txtFlowRate.TabStop Then
            out = Double.Parse(airDataInstance.txtFlowRate.Text)
            If airDataInstance.cmbFlowRateUnit.SelectedIndex = 1 Then out /= 3600
        End If
        Return out
    End Function
    ''' <summary>
    ''' Returns 0 unless the velocity box is a tab stop.
    ''' </summary>
    Public Function GetAirVelocity(ByRef airDataInstance As AirData) As Double
        Dim out As Double = 0
        If airDataInstance.txtVelocity.TabStop Then out = Double.Parse(airDataInstance.txtVelocity.Text)
        Return out
    End Function
    Public Function GetAirInletTemperature(ByRef airDataInstance As AirData) As Double
        Return Double.Parse(airDataInstance.txtTin.Text)
    End Function
    ''' <summary>
    ''' A percentage becomes a fraction, so "50" gives 0.5.
    ''' </summary>
    Public Function GetAirInletHumidity(ByRef airDataInstance As AirData) As Double
        Return Double.Parse(airDataInstance.txtHumidityIn.Text) / 100
    End Function
    ''' <summary>
    ''' Returns 0 unless the outlet temperature box is a tab stop.
    ''' </summary>
    Public Function GetAirOutletTemperature(ByRef airDataInstance As AirData) As Double
        Dim tout As Double = 0
        If airDataInstance.txtTOut.TabStop Then tout = Double.Parse(airDataInstance.txtTOut.Text)
        Return tout
    End Function
    Public Function GetFluidInletTemperature(ByRef fluidDataInstance As FluidData) As Double
        Return Double.Parse(fluidDataInstance.txtTin.Text)
    End Function
    ''' <summary>
    ''' Returns 0 unless the fluid outlet temperature box is a tab stop.
    ''' </summary>
    Public Function GetFluidOutletTemperature(ByRef fluidDataInstance As FluidData) As Double
        Dim tout As Double = 0
        If fluidDataInstance.txtTOut.TabStop Then tout = Double.Parse(fluidDataInstance.txtTOut.Text)
        Return tout
    End Function
    ''' <summary>
    ''' A non-tab-stop box gives 0. For example, 7.2 with unit index 1 gives 7.2 / 1000 / 3600 =
    ''' 0.000002.
    ''' </summary>
    Public Function GetFluidFlowRate(ByRef fluidDataInstance As FluidData) As Double
        Dim out As Double = 0
        If fluidDataInstance.txtFlowRate.TabStop Then
            ' The engine takes m³/s, as frmMain passes it: l/s / 1000, and l/h also / 3600.
            out = Double.Parse(fluidDataInstance.txtFlowRate.Text) / 1000
            If fluidDataInstance.cmbFlowRateUnit.SelectedIndex = 1 Then out /= 3600
        End If
        Return out
    End Function
    ' Refrigerants only (evaporating and condensing): the inlet temperature box holds the
    ' evaporating or condensing temperature.
    Public Function GetEvaporatingOrCondensingTemperature(coilType As GlobalVars.COIL_TYPE, ByRef fluidDataInstance As FluidData) As Double
        If coilType = GlobalVars.COIL_TYPE.COOLING Or coilType = GlobalVars.COIL_TYPE.HEATING Then Return 0
        Return Double.Parse(fluidDataInstance.txtTin.Text)
    End Function
    ''' <summary>
    ''' For refrigerants, the superheating is read from txtTHotGas. Cooling and heating give 0 and
    ''' leave the box unread.
    ''' </summary>
    Public Function GetFluidSuperheating(coilType As GlobalVars.COIL_TYPE, ByRef fluidDataInstance As FluidData) As Double
        If coilType = GlobalVars.COIL_TYPE.COOLING Or coilType = GlobalVars.COIL_TYPE.HEATING Then Return 0
        Return Double.Parse(fluidDataInstance.txtTHotGas.Text)
    End Function
    ''' <summary>
    ''' For refrigerants, the subcooling is read from txtSubcooling. Cooling and heating give 0.
    ''' </summary>
    Public Function GetFluidSubcooling(coilType As GlobalVars.COIL_TYPE, ByRef fluidDataInstance As FluidData) As Double
        If coilType = GlobalVars.COIL_TYPE.COOLING Or coilType = GlobalVars.COIL_TYPE.HEATING Then Return 0
        Return Double.Parse(fluidDataInstance.txtSubcooling.Text)
    End Function
    ''' <summary>
    ''' Returns 0 unless the capacity box is a tab stop. For example, "12.5" gives 12500.
    ''' </summary>
    Public Function GetCapacity(ByRef capacityDataInstance As CapacityData) As Double
        Dim out As Double = 0
        ' kW on the panel, W for the engine (as frmMain passes it).
        If capacityDataInstance.txtCapacity.TabStop Then out = Double.Parse(capacityDataInstance.txtCapacity.Text) * 1000
        Return out
    End Function
    ''' <summary>
    ''' Parsed as is, with no unit change.
    ''' </summary>
    Public Function GetLength(ByRef coilDataInstance As CoilData) As Double
        Return Double.Parse(coilDataInstance.txtLength.Text)
    End Function
    Public Function GetHeight(ByRef coilDataInstance As CoilData) As Double
        Return Double.Parse(coilDataInstance.txtHeight.Text)
    End Function
    ''' <summary>
    ''' Reads only when the combo is both visible and a tab stop, and 0 otherwise. Text is parsed
    ''' rather than SelectedIndex, so a typed number is accepted as well.
    ''' </summary>
    Public Function GetNRows(ByRef coilDataInstance As CoilData) As Double
        Dim out As Double = 0
        If coilDataInstance.cmbNumberOfRows.Visible And coilDataInstance.cmbNumberOfRows.TabStop Then out = Double.Parse(coilDataInstance.cmbNumberOfRows.Text)
        Return out
    End Function
    ''' <summary>
    ''' Reads only when the combo is both visible and a tab stop, and 0 otherwise. Uses the same
    ''' combo whose visibility makes GetCircuitsType return 3.
    ''' </summary>
    Public Function GetNCircuits(ByRef coilDataInstance As CoilData) As Double
        Dim out As Double = 0
        If coilDataInstance.cmbCircuitsFixed.Visible And coilDataInstance.cmbCircuitsFixed.TabStop Then out = Double.Parse(coilDataInstance.cmbCircuitsFixed.Text)
        Return out
    End Function
    ''' <summary>
    ''' Unlike most codes here, this is the raw zero-based position, so no selection gives -1.
    ''' </summary>
    Public Function GetHeaderConfiguration(ByRef coilDataInstance As CoilData) As Integer
        Return coilDataInstance.cmbHeaderConfiguration.SelectedIndex
    End Function
    ''' <summary>
    ''' The zero-based position, returned as a Double; no selection gives -1.
    ''' </summary>
    Public Function GetAirProperties(ByRef capacityDataInstance As CapacityData) As Double
        Return capacityDataInstance.cmbAir.SelectedIndex
    End Function
#End Region

End Module
