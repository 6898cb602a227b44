Imports System.Globalization
Imports System.Threading
Imports RE

' FrmAll, the second main window, behind the licence check: the tests show the program's own FrmAll
' instance (GlobalVars.frmAllInstance), as frmMain's coil title does once registered, choose a coil
' in its main menu, fill the Test data and press Start.
Public Class FrmAllTests

  ' Raises the control's own Click; any message box it opens is closed and its text returned.
  Private Shared Function Press(c As Control) As List(Of String)
    Return Answering(Sub() Raise(c))
  End Function

  ' Opens FrmAll on a coil page ("Heating", "Cooling"...) with its Test data filled in. frmMain,
  ' the only way in, has switched the thread to it-IT before.
  Private Shared Function OpenCoil(coil As String) As FrmAll
    Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT", False)
    Dim f As FrmAll = GetType(FrmAll).Assembly.GetType("RE.GlobalVars").GetField("frmAllInstance").GetValue(Nothing)
    f.Show()
    Press(Ctl(f.mainMenuInstance, "pic" & coil))
    Press(Ctl(f, "lblTest"))
    Return f
  End Function

  <Fact> Public Sub HeatingResultsFollowTheInputs()
    Dim f As FrmAll = OpenCoil("Heating")
    Assert.Empty(Press(Ctl(f, "btnStart")))
    Dim air As AirData = f.heating_airDataInstance, fluid As FluidData = f.heating_fluidDataInstance
    ' Air 0 °C heated to at least the 35 °C asked for, water 90 -> 70 °C.
    Assert.InRange(Num(air, "lblResultTOut"), 35, 70)
    Assert.InRange(Num(fluid, "lblResultTin"), 89.9, 90.1)
    Assert.InRange(Num(fluid, "lblResultTOut"), 69.9, 70.1)
    ' Units: the water flow (l/s) carries the capacity (kW) over 20 K.
    Dim kW As Double = Num(f.heating_capacityDataInstance, "lblResultCapacity")
    Assert.InRange(Num(fluid, "lblResultFlowRate") * 4.19 * 20 / kW, 0.9, 1.1)

    ' 3600 l/h (1 l/s, less than above) instead of the outlet temperature: the water leaves
    ' colder, still carrying the capacity.
    Ctl(fluid, "txtTOut").Text = ""
    Ctl(fluid, "txtFlowRate").Text = "3600"
    Ctl(fluid, "cmbFlowRateUnit").SelectedIndex = 1
    Assert.Empty(Press(Ctl(f, "btnStart")))
    Assert.Equal(3600, Num(fluid, "lblResultFlowRate"))
    Dim tOut As Double = Num(fluid, "lblResultTOut")
    Assert.InRange(tOut, 0, 69)
    Assert.InRange(1 * 4.19 * (90 - tOut) / Num(f.heating_capacityDataInstance, "lblResultCapacity"), 0.9, 1.1)

    ' Test data again after the typed flow rate: the outlet temperature drives the fluid side.
    Press(Ctl(f, "lblTest"))
    Assert.Empty(Press(Ctl(f, "btnStart")))
    Assert.InRange(Num(fluid, "lblResultTOut"), 69.9, 70.1)
    f.Hide()
  End Sub

  <Fact> Public Sub CoolingResultsFollowTheInputs()
    Dim f As FrmAll = OpenCoil("Cooling")
    Assert.Empty(Press(Ctl(f, "btnStart")))
    Dim air As AirData = f.cooling_airDataInstance
    Assert.InRange(Num(air, "lblResultTOut"), 12, 18)
    Assert.InRange(Num(air, "lblResultHumidityOut"), 40, 100)
    Dim kW As Double = Num(f.cooling_capacityDataInstance, "lblResultCapacity")

    ' A nominal capacity instead of the air outlet temperature: 20 kW asked, at least 20 kW given.
    Ctl(air, "txtTOut").Text = ""
    Ctl(f.cooling_capacityDataInstance, "txtCapacity").Text = "20"
    Assert.Empty(Press(Ctl(f, "btnStart")))
    Assert.InRange(Num(f.cooling_capacityDataInstance, "lblResultCapacity"), 20, kW)
    f.Hide()
  End Sub

  <Fact> Public Sub CondensingReachesTheEngineWithItsRefrigerant()
    Dim f As FrmAll = OpenCoil("Condensing")
    Assert.Equal("R404A / G2", Ctl(f.condensing_fluidDataInstance, "cmbType").Text)
    Assert.Empty(Press(Ctl(f, "btnStart")))
    Assert.InRange(Num(f.condensing_airDataInstance, "lblResultTOut"), 40, 45)
    f.Hide()
  End Sub

  <Fact> Public Sub MissingInputIsRefused()
    Dim f As FrmAll = OpenCoil("Heating")
    Press(Ctl(f, "btnClear"))
    Press(Ctl(f, "lblTest"))
    Ctl(f.heating_fluidDataInstance, "txtTin").Text = ""
    Assert.Empty(Press(Ctl(f, "btnStart")))
    Assert.Equal("Invalid fluid inlet temperature", Ctl(f, "lblError").Text)
    Assert.Equal("", Ctl(f.heating_capacityDataInstance, "lblResultCapacity").Text)
    f.Hide()
  End Sub

End Class
