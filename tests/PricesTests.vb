Imports RE

' Prices: the Prezzo buttons follow the user's right in the Users database, frmPrices takes the base
' price from the Prezzi control and Form61 adds the options. The tests begin behind the licence
' check: they create frmMain (or the price windows) themselves, as the program does once registered.
Public Class PricesTests

  ' Form61's surcharge factor (k_muratura).
  Private Const K As Double = 0.10845594880879217 * 1.27

  ' Raises the control's own Click; any message box it opens is closed and its text returned, and
  ' any other dialog of the program is given to onDialog.
  Private Shared Function Press(f As Object, button As String, Optional onDialog As Action(Of Form) = Nothing) As List(Of String)
    Return Answering(Sub() Raise(Ctl(f, button)), onDialog)
  End Function

  ' A code as the engine writes it: rows at 14-15, tubes at 17-19, length at 20-23.
  Private Shared Sub GivenBase(length As String)
    frmPrices._Code = "S3512 CU35A12-04R016" & length & "P25-008LN"
    frmPrices._Price = 1000
    frmPrices._MDOP = 2
  End Sub

  <Fact> Public Sub PriceWindowOfACalculatedHeatingCoilShowsThePriceControlsError()
    Dim f As New frmMain
    f.Show()
    Click(f, "picRiscaldante_Click")
    Press(f, "Button34")
    Assert.Empty(Press(f, "btnCalcHeatingCoil"))
    Assert.True(Ctl(f, "Button48").Enabled)

    Press(f, "Button48")
    Dim prices As frmPrices = Application.OpenForms.OfType(Of frmPrices).Single()
    Assert.Equal(Ctl(f, "TextBox210").Text, Ctl(prices, "TextBox17").Text)
    ' No ActiveX here: the control does not attach and says so; Form61 does not open.
    Assert.Contains("InvalidActiveXStateException", Press(prices, "Button1").Single())
    Assert.Empty(Application.OpenForms.OfType(Of Form61))

    prices.Close()
    Assert.False(f._PRICE_ACTIVATE)
    f.Hide()
  End Sub

  <Fact> Public Sub PriceButtonsAreDisabledWithoutTheUsersRight()
    Dim users As Object = GetType(frmMain).Assembly.GetType("RE.GlobalVars").GetField("UsersDBConnection")
    Dim setRight = Sub(value As Integer)
                     InitDB()
                     Dim cmd As Object = Activator.CreateInstance(GetType(frmMain).Assembly.GetType("System.Data.OleDb.OleDbCommand"),
                                                                  "UPDATE [Users] SET [PermCanSeePrice] = ? WHERE [Utente] = ?", users.GetValue(Nothing))
                     cmd.Parameters.AddWithValue("@p", value)
                     cmd.Parameters.AddWithValue("@u", "admin")
                     cmd.ExecuteReader()
                   End Sub
    Try
      setRight(0)
      Dim f As New frmMain
      f.Show()
      For Each b In {"Button48", "Button61", "Button65", "Button81"}
        Assert.False(Ctl(f, b).Enabled, b)
      Next
      f.Hide()
    Finally
      setRight(1)
    End Try
  End Sub

  <Fact> Public Sub CoolingTypeAFromForm63IsPricedAndTheResultReleasesForm61()
    GivenBase("1200")
    Dim coilType As New Form61 With {.attiva60 = New frmPrices}
    coilType.Show()
    Press(coilType, "Button4", Sub(d)
                                 Ctl(d, "RadioButton2").Checked = True
                                 Ctl(d, "Button1").PerformClick()
                               End Sub)
    Press(coilType, "Button13")

    ' Length 1200 is in the 1000-2000 band: 900 more for drip tray 2, time factor + 1.
    Dim result As Form62 = Application.OpenForms.OfType(Of Form62).Single()
    Assert.Equal(Math.Round(1000 + 900 * K, 2), CDbl(Ctl(result, "Label2").Text))
    Assert.Equal(3.0, CDbl(Ctl(result, "Label4").Text))
    result.Close()
    Assert.False(Form61._RESULT_PRICE_ACTIVATE)
    coilType.Close()
  End Sub

  <Fact> Public Sub LengthBandsIncludeTheirUpperBound()
    Dim coilType As New Form61
    Form61._TASTO_ATTIVO = 5
    Form61._Drip_CW_A = 1
    GivenBase("0300")
    coilType.calcolaprezzi_ale()
    Assert.Equal(1000 + 250 * K, Form61._PREZZO, 6)
    Assert.Equal(2.7, Form61._PAR, 6)
    GivenBase("0301")
    coilType.calcolaprezzi_ale()
    Assert.Equal(1000 + 320 * K, Form61._PREZZO, 6)
    Assert.Equal(2.85, Form61._PAR, 6)
  End Sub

  <Fact> Public Sub ThermostatTimeIsScaledByTheCircuitsOfForm67()
    GivenBase("1200")
    Dim features As New Form67
    features.Show()
    Ctl(features, "CheckBox1").Checked = True
    Ctl(features, "ComboBox1").SelectedIndex = 2
    Ctl(features, "Button1").PerformClick()
    Assert.Equal(3, Form61._Circuits)

    Form61._TASTO_ATTIVO = 0
    Dim coilType As New Form61
    coilType.calcolaprezzi_ale()
    ' Thermostat 50 and 15 % of the base for three circuits; (2 + 0.15) x 1.3.
    Assert.Equal(1000 + 50 * K + 150, Form61._PREZZO, 6)
    Assert.Equal(2.15 * 1.3, Form61._PAR, 6)
    Form61._Thermostat = 0
    Form61._Circuits = 0
  End Sub

End Class
