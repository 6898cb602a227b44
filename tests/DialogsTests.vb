Imports System.Linq
Imports RE

' The option dialogs of the four coil panels, behind the licence check: the tests create frmMain
' themselves, open each dialog with its panel button as the user does, make a choice there, press
' its OK and calculate; the choice must reach the calculation.
Public Class DialogsTests
  Implements IDisposable

  ' Raises the control's Click, so whatever the form wired to it runs.
  Private Shared Sub Press(o As Object, name As String)
    Raise(Ctl(o, name))
  End Sub

  Private win As frmMain

  ' A new main window on a coil panel, with that coil's defaults and the Test button's values.
  Private Function Panel(coil As String) As frmMain
    frmMain.GEOMETRIA__RE = 0
    frmMain.GEOMETRIA__Evaporator__RE = 0
    frmMain.GEOMETRIA__Condenser__RE = 0
    Dim f As New frmMain
    win = f
    f.Show()
    Click(f, "pic" & coil & "_Click")
    Press(f, If(coil = "Riscaldante", "Button34", If(coil = "Condensante", "Button93", "Button77")))
    Return f
  End Function

  ' The next window takes the coils' defaults again.
  Public Sub Dispose() Implements IDisposable.Dispose
    If win IsNot Nothing Then win.Hide()
    frmMain.GEOMETRIA__RE = 0
    frmMain.GEOMETRIA__Evaporator__RE = 0
    frmMain.GEOMETRIA__Condenser__RE = 0
  End Sub

  ' Presses a button of f. The modal dialog it opens gets the choices, pairs of control name and
  ' value (True checks, a number selects a list item, a text is typed), and its OK button is
  ' pressed. Message boxes shown meanwhile are answered. Returns what they said, and whether the
  ' dialog was left open; "" when all went through.
  Private Shared Function Dialog(f As Form, button As String, ok As String, ParamArray choices() As Object) As String
    Dim said As String = ""
    Dim dlg As Form = Nothing
    Dim idle As EventHandler =
      Sub(s, e)
        For Each w As Form In Application.OpenForms.Cast(Of Form).ToArray()
          If w Is f OrElse w Is dlg OrElse Not w.Visible OrElse Not w.Modal Then Continue For
          If dlg Is Nothing AndAlso ok IsNot Nothing Then
            dlg = w
            For i As Integer = 0 To choices.Length - 1 Step 2
              Dim c As Object = Ctl(w, choices(i))
              If TypeOf choices(i + 1) Is Boolean Then
                c.Checked = choices(i + 1)
              ElseIf TypeOf choices(i + 1) Is Integer Then
                c.SelectedIndex = choices(i + 1)
              Else
                c.Text = choices(i + 1)
              End If
            Next
            Press(w, ok)
            If w.Visible Then said &= "[left open]" : w.Close()
          Else
            For Each x In w.GetType().GetFields(Hidden).Where(Function(fi) fi.FieldType Is GetType(String))
              said &= x.GetValue(w) & " "
            Next
            w.Close()
          End If
        Next
      End Sub
    AddHandler Application.Idle, idle
    Try
      Press(f, button)
    Finally
      RemoveHandler Application.Idle, idle
    End Try
    Return said
  End Function

  ' Calculates; a message of the calculation fails the test.
  Private Shared Sub Calculate(f As Form, button As String)
    Assert.Equal("", Dialog(f, button, Nothing))
  End Sub

  <Fact> Public Sub GeometryChosenInTheDialogGivesTheCoilCode()
    Dim f = Panel("Riscaldante")
    Assert.Equal("", Dialog(f, "Button38", "btnOK", "radioS3012", True))
    Assert.Equal(3, frmMain.GEOMETRIA__RE)
    Calculate(f, "btnCalcHeatingCoil")
    Assert.StartsWith("S30-12", Ctl(f, "TextBox210").Text)
  End Sub

  <Fact> Public Sub TubeChosenInTheDialogGivesTheCoilCode()
    Dim f = Panel("Riscaldante")
    Assert.Equal("", Dialog(f, "Button39", "Button1", "radioCU50_1", True))
    Assert.Equal(4, frmMain.TUBI__RE)
    Assert.Equal("CU-.50", Ctl(f, "TextBox202").Text)   ' the panel's summary, printed on the sheet
    Calculate(f, "btnCalcHeatingCoil")
    Assert.Contains("CU50", Ctl(f, "TextBox210").Text)
  End Sub

  <Fact> Public Sub CondensingTubeDialogShowsTheCondenserTube()
    ' The condenser's stainless tube, while the cooling coil has copper.
    Dim cooling As Integer = frmMain.TUBI__DUE__RE
    frmMain.GEOMETRIA__Condenser__RE = 12
    frmMain.TUBI__Condenser__RE = 19
    frmMain.TUBI__DUE__RE = 1
    Dim d As New frmTubeTypeCondensing
    Try
      d.Show()
      Assert.True(Ctl(d, "radioInox50").Checked)
    Finally
      d.Close()
      ' The condensing panel takes its defaults again when next opened.
      frmMain.GEOMETRIA__Condenser__RE = 0
      frmMain.TUBI__DUE__RE = cooling
    End Try
  End Sub

  <Fact> Public Sub FinChosenInTheDialogGivesTheCoilCode()
    Dim f = Panel("Riscaldante")
    Assert.Equal("", Dialog(f, "Button43", "Button1", "RadioButton4", True))
    Assert.Equal(4, frmMain.ALETTE__RE)
    Calculate(f, "btnCalcHeatingCoil")
    Assert.Contains("A15", Ctl(f, "TextBox210").Text)
  End Sub

  <Fact> Public Sub FinSpacingChosenInTheEvaporatingDialogGivesTheCoilCode()
    Dim f = Panel("Evaporante")
    Assert.Equal("", Dialog(f, "Button70", "Button1", "RadioButton8", True))
    Assert.Equal(8, frmMain.PASSO__Evaporator__RE)
    Assert.Equal(1, frmMain.ALETTE__Evaporator__RE)
    Calculate(f, "btnCalcEvaporatingCoil")
    Assert.Contains("P30", Ctl(f, "TextBox231").Text)
  End Sub

  <Fact> Public Sub FluidChosenInTheDialogIsCalculated()
    Dim f = Panel("Riscaldante")
    ' A percentage out of range keeps the dialog open and the fluid as it was.
    Dim fluid As Integer = frmMain.FLUIDO__RE
    Assert.Contains("Out of Range: 10-60 %", Dialog(f, "Button49", "Button1", "RadioButton3", True, "TextBox91", "70"))
    Assert.Equal(fluid, frmMain.FLUIDO__RE)
    ' So does a custom fluid whose viscosity does not parse.
    Assert.Contains("Input Data Error", Dialog(f, "Button49", "Button1", "RadioButton2", True, "TextBox95", "4", "TextBox94", "1000", "TextBox93", "x", "TextBox92", "0,6"))
    Assert.Equal(fluid, frmMain.FLUIDO__RE)
    Assert.Equal("", Dialog(f, "Button49", "Button1", "RadioButton3", True, "TextBox91", "30"))
    Assert.Equal(2, frmMain.FLUIDO__RE)
    Assert.Equal(30.0, frmMain.FLUIDO_bis__RE)
    Calculate(f, "btnCalcHeatingCoil")
    Assert.Contains("glycol", frmMain.FLUID_NAME__RE.ToLower())
  End Sub

  <Fact> Public Sub SmallerHeaderRaisesTheHeaderPressureDrop()
    Dim f = Panel("Riscaldante")
    Calculate(f, "btnCalcHeatingCoil")
    Dim auto As Double = CDbl(Ctl(f, "Label266").Text)
    ' Diameter 1/2" (code 3) instead of Auto; the material list keeps steel.
    Assert.Equal("", Dialog(f, "Button6", "Button1", "ComboBox2", 3))
    Assert.Equal(3, frmMain.COLLETTORE_dd__RE)
    Assert.Equal(2, frmMain.COLLETTORE__RE)
    Calculate(f, "btnCalcHeatingCoil")
    Assert.True(CDbl(Ctl(f, "Label266").Text) > auto)
  End Sub

  <Fact> Public Sub GivenNumberOfCircuitsIsCalculated()
    Dim f = Panel("Riscaldante")
    Calculate(f, "btnCalcHeatingCoil")
    Dim free As Double = CDbl(Ctl(f, "Label198").Text)
    Assert.Equal("", Dialog(f, "Button45", "Button1", "RadioButton3", True))
    Assert.Equal(3, frmMain.CIRCUITI__RE)
    ' The panel opens its circuits box for the number.
    Assert.Equal("", Ctl(f, "TextBox207").Text)
    Ctl(f, "TextBox207").Text = "20"
    Calculate(f, "btnCalcHeatingCoil")
    Assert.NotEqual(free, CDbl(Ctl(f, "Label198").Text))
  End Sub

  <Fact> Public Sub TechnicalDataOfTheEvaporatorAreCalculated()
    Dim f = Panel("Evaporante")
    Assert.Equal("", Dialog(f, "Button64", "Button1", "txtAltitude", "1500", "txtSuperheat", "8"))
    Assert.Equal(1500.0, frmMain.ALTEZZA_slm__Evaporator__RE)
    Assert.Equal(8.0, frmMain.T1_D_SURR__Evaporator__RE)
    Calculate(f, "btnCalcEvaporatingCoil")
    Assert.InRange(CDbl(Ctl(f, "Label379").Text), 84.0, 85.0)   ' kPa at 1500 m
    Assert.Equal(8.0, CDbl(Ctl(f, "Label412").Text))
  End Sub

  <Fact> Public Sub TechnicalDataOfTheCondenserAreCalculated()
    Dim f = Panel("Condensante")
    Calculate(f, "btnCalcCondensingCoil")
    Dim capacity As Double = CDbl(Ctl(f, "Label500").Text)
    Assert.Equal("", Dialog(f, "Button80", "Button1", "txtAltitude", "1500", "txtSafety", "10", "txtSubcooling", "9"))
    Assert.Equal(1500.0, frmMain.ALTEZZA_slm__Condenser__RE)
    Assert.Equal(9.0, frmMain.T1_D_SOTT__Condenser__RE)
    Calculate(f, "btnCalcCondensingCoil")
    Assert.True(CDbl(Ctl(f, "Label500").Text) < capacity)
  End Sub

  <Fact> Public Sub SafetyFactorOutOfRangeKeepsTheDialogOpenAndStoresNothing()
    Dim f = Panel("Riscaldante")
    Dim said As String = Dialog(f, "Button7", "Button1", "txtAltitude", "800", "txtSafety", "60")
    Assert.Contains("Safety Factor: 0-50 %", said)
    Assert.Contains("[left open]", said)
    Assert.Equal(0.0, frmMain.ALTEZZA_slm__RE)
    Assert.Equal(0.0, frmMain.FATTORE_SICUREZZA__RE)
  End Sub

  <Fact> Public Sub NotUsedTubesReachTheCalculationAndTheButton()
    Dim f = Panel("Riscaldante")
    ' Given rows want a given number of circuits.
    Dialog(f, "Button45", "Button1", "RadioButton3", True)
    Ctl(f, "TextBox207").Text = "20"
    ' Rows typed and left, as the user does: the not-used-tubes button appears.
    Dim rows As TextBox = Ctl(f, "txtNRows_Heating")
    rows.Text = "4"
    rows.Modified = True
    Raise(rows, "OnLeave")
    Assert.True(Ctl(f, "Button114").Visible)
    Calculate(f, "btnCalcHeatingCoil")
    Dim surface As Double = CDbl(Ctl(f, "Label237").Text)
    Assert.Equal("", Dialog(f, "Button114", "Button1", "TextBox1", "3"))
    Assert.Equal(3.0, frmMain.TUBI_SALTATI__RE)
    Assert.Equal("3", Ctl(f, "Button114").Text)
    Calculate(f, "btnCalcHeatingCoil")
    Assert.True(CDbl(Ctl(f, "Label237").Text) < surface)
  End Sub

End Class
