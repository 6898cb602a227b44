Imports RE

' The configuration job: texts from the Language table, the language and PDF folder kept by the
' configuration page and found again when the main window starts the next time. The tests begin
' behind the licence check: they create frmMain themselves, as Program.Main does once registered.
Public Class ConfigTests

  Private Shared Sub SetGlobal(name As String, value As Object)
    GetType(frmMain).Assembly.GetType("RE.GlobalVars").GetField(name).SetValue(Nothing, value)
  End Sub

  Private Shared Sub SaveConfiguration(language As String, pdfFolder As String)
    Dim f As New frmMain
    f.Show()
    Click(f, "lblConfiguration_Click")
    Ctl(f, "cmbPaese").Text = language
    Ctl(f, If(pdfFolder Is Nothing, "radioPDFUseTemp", "radioPDFFolder")).Checked = True
    Ctl(f, "txtPDFFolder").Text = If(pdfFolder, "")
    Click(f, "picConfSave_Click")
    f.Hide()
  End Sub

  ' SQL on the program's Conf database, through RE's own OleDb classes (System.Data has others of the
  ' same name, so they are reached by name too).
  Private Shared Sub RunOnConf(sql As String, ParamArray values() As String)
    InitDB()
    Dim conf As Object = GetType(frmMain).Assembly.GetType("RE.GlobalVars").GetField("ConfDBConnection").GetValue(Nothing)
    Dim cmd As Object = Activator.CreateInstance(GetType(frmMain).Assembly.GetType("System.Data.OleDb.OleDbCommand"), sql, conf)
    For Each v As String In values
      cmd.Parameters.AddWithValue("@v", v)
    Next
    cmd.ExecuteReader().Close()
  End Sub

  <Fact> Public Sub TextIsTranslatedFromTheLanguageTable()
    InitDB()
    Assert.Equal("Uscire dall'applicazione?", Translate("Exit application?", "Italiano"))
  End Sub

  <Fact> Public Sub SavedLanguageAndPdfFolderComeBackAtTheNextStart()
    Dim folder As String = IO.Path.GetTempPath().TrimEnd("/"c)
    Try
      SaveConfiguration("Italiano", folder)
      ' What the first window left in memory is forgotten, as by a new start of the program.
      SetGlobal("ConfCountry", "English")
      SetGlobal("PDFFolder", Nothing)

      Dim f As New frmMain
      f.Show()
      Assert.Equal("Configurazione", Ctl(f, "lblConfiguration").Text)
      Click(f, "lblConfiguration_Click")
      Assert.Equal("Italiano", Ctl(f, "cmbPaese").Text)
      Assert.True(Ctl(f, "radioPDFFolder").Checked)
      Assert.Equal(folder, Ctl(f, "txtPDFFolder").Text)
      f.Hide()
    Finally
      SaveConfiguration("English", Nothing)
    End Try
  End Sub

  <Fact> Public Sub EmptyConfigurationTableStartsInEnglish()
    Try
      RunOnConf("DELETE FROM [Configurazione]")
      SetGlobal("ConfCountry", "English")

      Dim f As New frmMain
      f.Show()
      Assert.Equal("Configuration", Ctl(f, "lblConfiguration").Text)
      Click(f, "lblConfiguration_Click")
      Assert.Equal("English", Ctl(f, "cmbPaese").Text)
      f.Hide()
    Finally
      RunOnConf("INSERT INTO [Configurazione] (Utente, Lingua, Stampa) VALUES (?, ?, ?)", "admin", "English", "English")
    End Try
  End Sub

End Class
