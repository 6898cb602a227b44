Imports System.Drawing
Imports RE

' The result sheet and report (Stampa): DimResult, DimPrint, the PDF, the case saved to REstore and
' REprint and reopened through the archive (Form43), and the coil drawing (Disegni). Behind the
' licence check: the tests create frmMain themselves, as Program.Main does once registered.
Public Class PrintTests

  ' A heating coil calculated from the Test values, on a shown main window.
  Private Shared Function CalculatedHeating() As frmMain
    Dim f As New frmMain
    f.Show()
    Click(f, "picRiscaldante_Click")
    Raise(Ctl(f, "Button34"), "OnClick")
    Answering(Sub() Raise(Ctl(f, "btnCalcHeatingCoil"), "OnClick"))
    Assert.NotEqual("", Ctl(f, "TextBox210").Text)
    Return f
  End Function

  ' Stampa: the sheet of the last calculation, with its print form opened.
  Private Shared Function PrintForm(f As frmMain) As Object
    Raise(Ctl(f, "Button102"), "OnClick")
    Dim sheet As Object = CType(Ctl(f, "panelDimResult"), Panel).Controls(0)
    Raise(Ctl(sheet, "picPrint"), "OnClick")
    Return Ctl(sheet, "dimPrint")
  End Function

  Private Shared Sub SetPdfFolder(folder As String)
    GetType(frmMain).Assembly.GetType("RE.GlobalVars").GetField("PDFFolder").SetValue(Nothing, folder)
  End Sub

  Private Shared Function PdfText(file As String) As String
    Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
    Dim text As String = p.StandardOutput.ReadToEnd()
    p.WaitForExit()
    Return text
  End Function

  ' Removes a case the test has just saved from the user's REstore and REprint folders.
  Private Shared Sub Forget(number As Integer)
    Dim name As String = "RE" & Format(number, "000000") & ".txt"
    IO.File.Delete(IO.Path.Combine(GetREstoreFolder(), name))
    IO.File.Delete(IO.Path.Combine(GetREprintFolder(), name))
  End Sub

  <Fact> Public Sub HeatingReportGivesPdfWithInputsAndResultsAndSavesTheCase()
    Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "PrintTests" & Guid.NewGuid().ToString("N"))
    IO.Directory.CreateDirectory(folder)
    Try
      Dim f As frmMain = CalculatedHeating()
      SetPdfFolder(folder)                   ' after the window's start, which reads the configured one
      Dim print As Object = PrintForm(f)
      Dim sheet As Object = Ctl(print, "dimResult")
      Dim shown As String() = {Ctl(f, "TextBox210").Text, Ctl(sheet, "lblRisGasTempVal").Text, Ctl(sheet, "lblRisFluidoInternoTempVal").Text,
                               Ctl(sheet, "lblRisgasVelocitàVal").Text, Ctl(sheet, "lblRisResaVal").Text, Ctl(sheet, "lblRisGasCadutaPressioneVal").Text}
      Ctl(print, "txtClient").Text = "ACME"
      Ctl(print, "txtYourRif").Text = "Y1"
      Ctl(print, "txtOurRif").Text = "O1"

      ' No PDF viewer here: Process.Start fails after the file is written and its error is shown.
      Answering(Sub() Raise(Ctl(print, "picOK"), "OnClick"))

      Dim pdf As String = PdfText(IO.Path.Combine(folder, "ACME_Y1_O1.pdf"))
      Assert.Contains("ACME", pdf)
      For Each value As String In shown
        Assert.Contains(value.Trim, pdf)
      Next
      ' OK also archives the case in both folders, under the next number.
      Dim number As String = "RE" & Format(frmMain.REcounter__FILE, "000000") & ".txt"
      Assert.Equal("1", IO.File.ReadAllLines(IO.Path.Combine(GetREstoreFolder(), number))(0))
      Assert.Contains(vbTab & "ACME", IO.File.ReadAllText(IO.Path.Combine(GetREprintFolder(), number)))
      Forget(frmMain.REcounter__FILE)
      f.Hide()
    Finally
      SetPdfFolder(Nothing)
      IO.Directory.Delete(folder, True)
    End Try
  End Sub

  <Fact> Public Sub SavedCaseReopenedFromTheArchiveGivesTheSameInputsBack()
    Dim f As frmMain = CalculatedHeating()
    Dim inputs As String() = {"TextBox193", "TextBox194", "TextBox195", "TextBox196", "TextBox199", "TextBox200", "TextBox204", "TextBox205"}
    Dim before As String() = inputs.Select(Function(n) CStr(Ctl(f, n).Text)).ToArray()
    Dim code As String = Ctl(f, "TextBox210").Text
    Raise(Ctl(PrintForm(f), "picSave"), "OnClick")
    Dim saved As Integer = frmMain.REcounter__FILE

    Raise(Ctl(f, "Button29"), "OnClick")            ' New: the inputs are cleared
    Assert.Equal("", Ctl(f, "TextBox205").Text)

    ' Archivio: the dialog lists the case, which is chosen with OK.
    Dim choose As New Timer With {.Interval = 200}
    AddHandler choose.Tick, Sub()
                              For Each d As Form In Application.OpenForms
                                If TypeOf d Is Form43 Then
                                  choose.Stop()
                                  Dim list As ListBox = Ctl(d, "ListBox1")
                                  list.SelectedItem = "RE" & Format(saved, "000000")
                                  Raise(Ctl(d, "Button1"), "OnClick")
                                  Exit For
                                End If
                              Next
                            End Sub
    choose.Start()
    Answering(Sub() Raise(Ctl(f, "Button63"), "OnClick"))
    choose.Dispose()

    Assert.Equal(before, inputs.Select(Function(n) CStr(Ctl(f, n).Text)).ToArray())
    Assert.Equal(code, Ctl(f, "TextBox210").Text)
    Forget(saved)
    f.Hide()
  End Sub

  <Fact> Public Sub CaseThatCannotBeWrittenIsReported()
    ' A file where the REstore folder should be: the case cannot be written, and the user is told.
    Dim store As String = GetREstoreFolder()
    IO.Directory.Move(store, store & ".aside")
    Try
      IO.File.WriteAllText(store, "")
      Dim f As frmMain = CalculatedHeating()
      Assert.Single(Answering(Sub() Raise(Ctl(PrintForm(f), "picSave"), "OnClick")))
      f.Hide()
    Finally
      IO.File.Delete(store)
      IO.Directory.Move(store & ".aside", store)
    End Try
  End Sub

  <Fact> Public Sub SheetWithoutResultIsRefused()
    Dim f As New frmMain
    f.Show()
    Click(f, "picRiscaldante_Click")
    Ctl(f, "TextBox210").Text = ""
    Dim said As List(Of String) = Answering(Sub() Raise(Ctl(f, "Button102"), "OnClick"))
    Assert.Equal({"Press Calc to get data and then Print"}, said.ToArray())
    Assert.Null(Ctl(f, "panelDimResult"))
    f.Hide()
  End Sub

  <Fact> Public Sub DrawingShowsTheCalculatedCoil()
    ' Disegni is licensed (REcalcDraws); behind the licence the test makes the control as ShowDisegni does.
    Dim f As frmMain = CalculatedHeating()
    Dim d As New Drawings With {.foreColorLabel = Color.Blue, .mainForm = f, .m_T1IN = Ctl(f, "TextBox200").Text, .Size = New Size(800, 500)}
    Ctl(d, "lblBattery").Text = Ctl(f, "TextBox210").Text
    d.calc()
    Dim image As New Bitmap(800, 500)
    d.DrawToBitmap(image, New Rectangle(0, 0, 800, 500))
    Dim blue As Integer = 0
    For x As Integer = 0 To 799 Step 2
      For y As Integer = 60 To 499 Step 2
        If image.GetPixel(x, y).ToArgb() = Color.Blue.ToArgb() Then blue += 1
      Next
    Next
    Assert.True(blue > 100, "coil lines drawn: " & blue)
    f.Hide()
  End Sub

End Class
