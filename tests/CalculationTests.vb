Imports RE

' The four coil calculations, behind the licence check: the tests create frmMain
' themselves, as Program.Main does once registered, fill a panel with its Test button and press
' its Calcola button.
Public Class CalculationTests

  ' Raises the button's own Click, so whatever the window wired to it runs; any message box it
  ' opens is closed and its text returned.
  Private Shared Function Press(f As frmMain, button As String) As List(Of String)
    Return Answering(Sub() Raise(Ctl(f, button)))
  End Function

  Private Shared Function OpenPanel(pic As String, testButton As String) As frmMain
    Dim f As New frmMain
    f.Show()
    Click(f, pic)
    Press(f, testButton)
    Return f
  End Function

  <Fact> Public Sub HeatingCapacityFollowsTheAirFlow()
    Dim f As frmMain = OpenPanel("picRiscaldante_Click", "Button34")
    Assert.Empty(Press(f, "btnCalcHeatingCoil"))
    Dim capacity As Double = Num(f, "Label219")
    Assert.NotEqual("", Ctl(f, "TextBox210").Text)

    Ctl(f, "TextBox193").Text = 3.5
    Assert.Empty(Press(f, "btnCalcHeatingCoil"))
    Assert.True(Num(f, "Label219") > capacity)
    f.Hide()
  End Sub

  <Fact> Public Sub HeatingRefusesMissingAndInvalidLength()
    Dim f As frmMain = OpenPanel("picRiscaldante_Click", "Button34")
    Ctl(f, "TextBox205").Text = ""
    Assert.Equal({"Specify Lenght"}, Press(f, "btnCalcHeatingCoil"))
    Ctl(f, "TextBox205").Text = 20000
    Assert.Contains("Invalid length", Press(f, "btnCalcHeatingCoil").Single())
    Assert.Equal("", Ctl(f, "TextBox210").Text)
    f.Hide()
  End Sub

  <Fact> Public Sub EvaporatingCapacityFollowsTheAirFlow()
    Dim f As frmMain = OpenPanel("picEvaporante_Click", "Button77")
    Assert.Empty(Press(f, "btnCalcEvaporatingCoil"))
    Dim capacity As Double = Num(f, "Label405")
    Assert.NotEqual("", Ctl(f, "TextBox231").Text)

    Ctl(f, "TextBox248").Text = 3.5
    Assert.Empty(Press(f, "btnCalcEvaporatingCoil"))
    Assert.True(Num(f, "Label405") > capacity)
    f.Hide()
  End Sub

  <Fact> Public Sub CoolingDehumidifiesWarmHumidAir()
    Dim f As frmMain = OpenPanel("picRaffreddante_Click", "Button53")
    Assert.Empty(Press(f, "btnCalcCoolingCoil"))

    Assert.NotEqual("", Ctl(f, "TextBox230").Text)
    Assert.Equal(32, Num(f, "Label270"))
    Assert.True(Num(f, "Label268") < 32)
    ' Drier: less water per kg of air at the outlet, and condensed water shown.
    Assert.True(Num(f, "Label526") < Num(f, "Label525"))
    Assert.True(Num(f, "Label354") > 0)
    Assert.True(Num(f, "Label304") > 0)
    f.Hide()
  End Sub

  <Fact> Public Sub CondensingHeatsTheAir()
    Dim f As frmMain = OpenPanel("picCondensante_Click", "Button93")
    Assert.Empty(Press(f, "btnCalcCondensingCoil"))

    Assert.NotEqual("", Ctl(f, "TextBox250").Text)
    Assert.Equal(32, Num(f, "Label531"))
    Assert.True(Num(f, "Label529") > 32)
    Assert.Equal(45, Num(f, "Label514"))
    Assert.True(Num(f, "Label500") > 0)
    f.Hide()
  End Sub

  <Fact> Public Sub CoolingWithoutAirInletTemperatureIsRefused()
    Dim f As frmMain = OpenPanel("picRaffreddante_Click", "Button53")
    Dim tIn As String = Ctl(f, "TextBox214").Text
    Ctl(f, "TextBox214").Text = ""
    Assert.Equal({"Specify Air Temp. In"}, Press(f, "btnCalcCoolingCoil"))
    Assert.Equal("", Ctl(f, "TextBox230").Text)

    ' An Air Temp. Out that is not a number is refused too, though a capacity is given.
    Ctl(f, "TextBox214").Text = tIn
    Ctl(f, "TextBox212").Text = "x"
    Ctl(f, "TextBox221").Text = "20"
    Assert.Equal({"Specify Temp.Out/Capacity/N.Rows"}, Press(f, "btnCalcCoolingCoil"))
    Assert.Equal("", Ctl(f, "TextBox230").Text)
    f.Hide()
  End Sub

End Class
