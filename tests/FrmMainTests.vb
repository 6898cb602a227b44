Imports RE

' The main window, behind the licence check: the tests create frmMain themselves, as Program.Main
' does once registered, and use it through its own handlers and controls.
Public Class FrmMainTests

  Private Shared Function OpenWindow() As frmMain
    Dim f As New frmMain
    f.Show()
    Return f
  End Function

  <Fact> Public Sub WindowOpensOnHomeAndReachesEveryPanel()
    ' GlobalVars builds its own main window when first used.
    Assert.NotNull(GetType(frmMain).Assembly.GetType("RE.GlobalVars").GetField("mainForm").GetValue(Nothing))

    Dim f As frmMain = OpenWindow()
    Assert.True(Ctl(f, "panelMain").Visible)
    ' The texts come from ListBox4 in the configured language (English), not from the designer.
    Assert.Equal("Air", Ctl(f, "GroupBox11").Text)

    For Each p In {({"picRiscaldante_Click", "panelBatteriaRiscaldante"}), ({"picRaffreddante_Click", "panelBatteriaRaffreddante"}),
                   ({"picEvaporante_Click", "panelBatteriaEvaporante"}), ({"picCondensante_Click", "panelBatteriaCondensante"}),
                   ({"lblConfiguration_Click", "panConfiguration"}), ({"lblHome_Click", "panelMain"})}
      Click(f, p(0))
      Assert.True(Ctl(f, p(1)).Visible, p(1))
      Assert.Equal(p(1) = "panelMain", Ctl(f, "panelMain").Visible)
    Next
    f.Hide()
  End Sub

  <Fact> Public Sub HeatingNewResetsThePresetPickerAndCircuitsShowInTheHeader()
    Dim f As frmMain = OpenWindow()
    Click(f, "picRiscaldante_Click")
    Ctl(f, "cmbMivaDexHeating").SelectedIndex = 1
    Ctl(f, "TextBox207").Text = "8"
    Assert.Equal("8", Ctl(f, "lblNCircuitiRiscaldante").Text)

    Raise(Ctl(f, "Button29"), "OnClick")
    Assert.Equal(0, Ctl(f, "cmbMivaDexHeating").SelectedIndex)
    Assert.Equal(Ctl(f, "TextBox207").Text, Ctl(f, "lblNCircuitiRiscaldante").Text)
    f.Hide()
  End Sub

  ' Closes the window as the user does; the first question is answered with the given button, any
  ' further one with No. Returns the questions asked.
  Private Shared Function CloseAnswering(f As frmMain, answer As DialogResult) As List(Of String)
    Dim asked As New List(Of String)
    Dim answerer As New Timer With {.Interval = 100}
    AddHandler answerer.Tick, Sub()
                                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                  If box.GetType().Name = "MessageBoxForm" AndAlso box.DialogResult = DialogResult.None Then
                                    asked.Add(box.GetType().GetField("msgbox_text", Hidden).GetValue(box))
                                    box.DialogResult = If(asked.Count = 1, answer, DialogResult.No)
                                  End If
                                Next
                              End Sub
    answerer.Start()
    f.Close()
    answerer.Stop()
    Return asked
  End Function

  <Fact> Public Sub ExitAsksOnceAndClosesOnlyOnYes()
    Dim f As frmMain = OpenWindow()
    Assert.Equal({"Exit application?"}, CloseAnswering(f, DialogResult.No))
    Assert.True(f.Visible)

    Dim settings As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Gardetro.txt")
    IO.File.Delete(settings)
    Dim fluid As Integer = frmMain.FLUIDOb__FILE__PONTE
    frmMain.FLUIDOb__FILE__PONTE = 6
    Try
      Assert.Equal({"Exit application?"}, CloseAnswering(f, DialogResult.Yes))
      Assert.False(f.Visible)
      Assert.True(IO.File.Exists(settings))

      ' The next start reads the fluid back from the settings file.
      frmMain.FLUIDOb__FILE = 0
      OpenWindow().Hide()
      Assert.Equal(6, frmMain.FLUIDOb__FILE)
    Finally
      frmMain.FLUIDOb__FILE__PONTE = fluid
      f.Writer_Set__FILE()
    End Try
  End Sub

  <Fact> Public Sub LiquidTemperatureOfABlendIsLoweredByItsGlide()
    Dim f As frmMain = OpenWindow()
    Click(f, "picEvaporante_Click")
    frmMain.T1_COND__Evaporator__RE = 40
    frmMain.T1_D_SOTT__Evaporator__RE = 2
    Dim liquid As Func(Of Integer, Double) =
      Function(fluid)
        frmMain.FLUIDO__Evaporator__RE = fluid
        Ctl(f, "TextBox243").Text = "-5"
        Raise(Ctl(f, "TextBox243"), "OnLeave")
        Return CDbl(Ctl(f, "TextBox241").Text)
      End Function

    Assert.Equal(38.0, liquid(6))                ' R134a, a pure fluid: 40 - 2
    Dim blend As Double = liquid(9)              ' R407C: 7.1 K glide at 1 atm, less when warmer
    Assert.InRange(blend, 38.0 - 7.1, 38.0 - 3.0)
    f.Hide()
  End Sub

End Class
