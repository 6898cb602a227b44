Imports System.Globalization
Imports System.Linq
Imports System.Reflection
Imports System.Threading
Imports RE

' The Monorec window: a run-around heat recovery between an exhaust coil (E1, column 1) and a supply
' coil (S1, column 2). The tests begin behind the licence check (isRecoveryEnabled): they create
' frmMonorec themselves, as frmMain does once the engine accepts the recovery password.
Public Class MonorecTests

  Public Sub New()
    ' frmMain sets this culture at its start; the window reads and shows numbers with it.
    Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT", False)
  End Sub

  ' While a dialog of the program is open (its own window or a message box), the action gets it.
  Private Shared Function OnDialog(action As Action(Of Form)) As System.Windows.Forms.Timer
    Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
    AddHandler t.Tick, Sub()
                         For Each d As Form In Application.OpenForms
                           If d.Modal Then
                             t.Stop()
                             action(d)
                             Exit For
                           End If
                         Next
                       End Sub
    t.Start()
    Return t
  End Function

  Private Shared Function Open(exhaustT As Double, exhaustRH As Double, supplyT As Double, supplyRH As Double, Optional summer As Boolean = False) As frmMonorec
    Dim f As New frmMonorec
    f.Show()
    If summer Then Ctl(f, "ComboBox7").SelectedIndex = 1
    Ctl(f, "txtInFlowRate1").Text = "2"
    Ctl(f, "txtInTemp1").Text = exhaustT
    Ctl(f, "txtInHumidity1").Text = exhaustRH
    Ctl(f, "txtInLength1").Text = "1300"
    Ctl(f, "txtInHeight1").Text = "800"
    Ctl(f, "txtInFlowRate2").Text = "2"
    Ctl(f, "txtInTemp2").Text = supplyT
    Ctl(f, "txtInHumidity2").Text = supplyRH
    Ctl(f, "txtInLength2").Text = "1300"
    Ctl(f, "txtInHeight2").Text = "800"
    Return f
  End Function

  Private Shared Sub Calc(f As frmMonorec)
    Ctl(f, "Button10").PerformClick()
  End Sub

  <Fact> Public Sub WinterAndSummerResultsFollowTheInputs()
    ' Winter: the exhaust air (22 °C) warms the supply air (-5 °C) through the loop.
    Dim f As frmMonorec = Open(22, 50, -5, 80)
    Calc(f)
    Assert.InRange(Num(f, "txtOutTemp2"), -4.0, 21.0)
    Assert.InRange(Num(f, "txtOutTemp1"), -4.0, 21.0)
    Assert.True(Num(f, "lblTotalCapacity") > 0)
    Assert.InRange(Num(f, "lblETA"), 1.0, 99.0)
    ' Geometry S22-10 and the E1 fin spacing 2 mm of the window's defaults are in the coil code.
    Assert.StartsWith("S22-10", Ctl(f, "txtOutCodeFirstPart1").Text)
    Assert.Equal(2.0, Num(f, "txtOutFinSpacing1"))
    f.Close()

    ' Summer: the exhaust air (24 °C) cools the supply air (32 °C).
    f = Open(24, 50, 32, 40, summer:=True)
    Calc(f)
    Assert.InRange(Num(f, "txtOutTemp2"), 24.5, 31.5)
    Assert.InRange(Num(f, "txtOutTemp1"), 24.5, 31.5)
    f.Close()
  End Sub

  <Fact> Public Sub MissingInputIsRefused()
    Dim f As frmMonorec = Open(22, 50, -5, 80)
    Ctl(f, "txtInTemp1").Text = ""
    Dim refused As Boolean = False
    OnDialog(Sub(d)
               refused = True
               d.Close()
             End Sub)
    Calc(f)
    Assert.True(refused)
    Assert.Equal("", Ctl(f, "txtOutTemp1").Text)
    f.Close()
  End Sub

  <Fact> Public Sub CircuitsChosenByTheUserReachTheEngineUntilTheRowsChange()
    Dim f As frmMonorec = Open(22, 50, -5, 80)
    Dim circuits1 As ComboBox = Ctl(f, "cmbInNumberOfCircuits1")
    ' A click on a circuits box lists the counts that suit each coil's tubes and rows.
    Raise(circuits1)
    Assert.Contains(CObj(16), circuits1.Items.Cast(Of Object))
    circuits1.Text = "16"
    Ctl(f, "cmbInNumberOfCircuits2").Text = "16"
    Calc(f)
    Assert.Equal("16", Ctl(f, "txtOutNumberOfCircuits1").Text)
    Assert.Equal("2", frmMonorec.FILE_STAMPA_REC)

    ' Other rows: the engine chooses the circuits again.
    Ctl(f, "ComboBox8").Text = "4"
    Assert.Empty(circuits1.Items)
    Calc(f)
    Assert.Equal("0", frmMonorec.FILE_STAMPA_REC)
    Assert.Equal("4", Mid(Ctl(f, "txtOutCodeLastPart1").Text, 1, 2).TrimStart("0"c))
    f.Close()
  End Sub

  <Fact> Public Sub TechDataAndFluidReachTheCalculation()
    Dim f As frmMonorec = Open(22, 50, -5, 80)
    Try
      Calc(f)
      Dim capacity As Double = Num(f, "lblTotalCapacity")
      Dim flow As Double = Num(f, "lblTFR")

      ' TECH. DATA: safety factor 20 % on both coils.
      OnDialog(Sub(d)
                 Ctl(d, "TextBox3").Text = "20"
                 Ctl(d, "TextBox4").Text = "20"
                 Ctl(d, "cmdOK").PerformClick()
               End Sub)
      Ctl(f, "Button17").PerformClick()
      ' FLUID: water instead of the 20 % ethylene glycol of the defaults.
      OnDialog(Sub(d)
                 Ctl(d, "RadioButton1").Checked = True
                 Ctl(d, "Button1").PerformClick()
               End Sub)
      Ctl(f, "Button15").PerformClick()
      Assert.Equal(0.2, frmMonorec.FATTORE_SICUREZZA__RE_E1)
      Assert.Equal(1, frmMonorec.FLUIDO__RE)
      ' The window shows them at once, as PRINT copies them.
      Assert.Equal("Water", Ctl(f, "Label61").Text)
      Assert.Equal("S.F. = 20 %", Ctl(f, "txtFluidInCapacity1").Text)

      Calc(f)
      Assert.True(Num(f, "lblTotalCapacity") < capacity)
      ' Water carries more heat per litre than the glycol: the balanced loop needs less flow.
      Assert.True(Num(f, "lblTFR") < flow)
    Finally
      frmMonorec.FATTORE_SICUREZZA__RE_E1 = 0
      frmMonorec.FATTORE_SICUREZZA__RE_S1 = 0
      f.Close()
    End Try
  End Sub

  <Fact> Public Sub PrintGivesPdf()
    Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "MonorecTests" & Now.Ticks)
    IO.Directory.CreateDirectory(folder)
    Dim vars As FieldInfo = GetType(frmMain).Assembly.GetType("RE.GlobalVars").GetField("PDFFolder")
    Dim f As frmMonorec = Open(22, 50, -5, 80)
    Try
      vars.SetValue(Nothing, folder)
      Calc(f)
      Ctl(f, "Button18").PerformClick()
      Dim sheet As Object = Ctl(f, "ctlPrintMonorecResult")
      Assert.True(sheet.Visible)

      ' Print on the sheet shows the print panel; its OK writes the PDF (then the program opens it
      ' in the PDF viewer, if any: a message box here).
      Click(sheet, "picPrint_Click")
      Dim panel As Object = Ctl(sheet, "DimPrintElement")
      Dim viewer As System.Windows.Forms.Timer = OnDialog(Sub(d) d.Close())
      Click(panel, "picOK_Click")
      viewer.Stop()

      Dim pdf() As String = IO.Directory.GetFiles(folder, "*.pdf")
      Assert.Single(pdf)
      Assert.StartsWith("%PDF", IO.File.ReadAllText(pdf(0)))
    Finally
      vars.SetValue(Nothing, Nothing)
      f.Close()
      IO.Directory.Delete(folder, True)
    End Try
  End Sub

End Class
