' Drives the form's configuration page: it shows brand logo panels from the brand flags, enables
' price and other buttons from permissions, and validates and saves the country, print language,
' both timeouts and the PDF folder. It also moves brand-specific combos into and out of group
' boxes as their selection changes. picConfSave_Click is the main path. It checks the two combos
' and the two timeouts, writes Globals and the language codes, updates the Configurazione table
' through ConfDBConnection and stores the PDF folder. It then calls LogosWork, HideAllPanels and
' Home in that order, so the main screen reflects the new settings. The brand Boolean fields are
' shared state read by LogosWork, GardetroEstCode, HandleDryData, GetCalculateDryData and the
' combo handlers.
Imports System.Data.OleDb
Imports System.Text
Imports System.Security.Cryptography
Imports System.Web.HttpUtility

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Shared, so one print-language code serves every frmMain instance; picConfSave_Click sets it
	''' from GetLanguageCode on the print-language combo.
	''' </summary>
	Public Shared LANGUAGEb__FILE As Integer
	''' <summary>
	''' Brand flags; nothing in this file assigns them, and vZalvivio is Public so code outside the
	''' class can set it before LogosWork runs.
	''' </summary>
	Private v4D As Boolean
	Private vFendavia As Boolean
	Private vBelritia As Boolean
	Public vZalvivio As Boolean
	Private vSyriZa As Boolean
	Private vTALTALIO As Boolean
	Private vIxberia As Boolean

	Friend WithEvents lblRequestCode As System.Windows.Forms.Label
	Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
	Friend WithEvents Button48 As System.Windows.Forms.Button
	Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox

	''' <summary>
	''' The first four members get 0 to 3 by implicit numbering and Main is set to -1;
	''' GetCurrentFluid maps each of the four to its own fluid value and lets Main fall through to
	''' -1.
	''' </summary>
	Public Enum TAB
		Riscaldante
		Raffreddante
		Evaporante
		Condensante
		Main = -1
	End Enum

	''' <summary>
	''' Hashes the UTF-16 little-endian bytes that UnicodeEncoding produces, not UTF-8, so the same
	''' text hashed as UTF-8 gives a different result; the 16-byte digest always becomes a
	''' 24-character Base64 string ending in "==".
	''' </summary>
	Private Function MakeMd5(input As String) As String
		Dim hash As Byte()
		Dim ueb As New UnicodeEncoding
		Dim ByteSourceText As Byte() = ueb.GetBytes(input)
		Dim Md5 As New MD5CryptoServiceProvider
		hash = Md5.ComputeHash(ByteSourceText)
		Return Convert.ToBase64String(hash)
	End Function

#Region "Hide logos"
	''' <summary>
	''' If several flags are set, the panel brought to front last wins, so Zalvivio sits on top. The
	''' 4D and Fendavia panels take panCalmelix's position so they share that slot.
	''' </summary>
	Public Sub LogosWork()
		picMainCalmelix.Visible = vBrivetec
		panCalmelix.Visible = vBrivetec
		If vBrivetec Then
			panCalmelix.BringToFront()
		End If

		picMain4D.Visible = v4D
		pan4D.Visible = v4D
		If v4D Then
			pan4D.Location = panCalmelix.Location
			pan4D.BringToFront()
		End If

		picMainFendavia.Visible = vFendavia
		panFendavia.Visible = vFendavia
		If vFendavia Then
			panFendavia.Location = panCalmelix.Location
			panFendavia.BringToFront()
		End If

		picMainDaldenia.Visible = vDaldenia
		panDaldenia.Visible = vDaldenia
		If vDaldenia Then
			panDaldenia.BringToFront()
		End If

		picMainBelritia.Visible = vBelritia
		panBelritia.Visible = vBelritia
		If vBelritia Then
			panBelritia.BringToFront()
		End If

		picMainZalvivio.Visible = vZalvivio
		panZalvivio.Visible = vZalvivio
		If vZalvivio Then
			panZalvivio.BringToFront()
		End If


		' The default picture shows only when none of the six brand flags is set. vMilazo,
		' vMivaDex and vDorvoVex do not affect the logos.
		picMain.Visible = Not vBrivetec And Not v4D And Not vFendavia And Not vDaldenia And Not vBelritia And Not vZalvivio

	End Sub

#End Region

	''' <summary>
	''' Four buttons follow PermCanSeePrice and four follow regCtl.REcalcDraws; Enabled is only set
	''' when this runs, so it must be called again after either value changes.
	''' </summary>
	Sub PriceDrawWork()
		Button48.Enabled = PermCanSeePrice
		Button61.Enabled = PermCanSeePrice
		Button65.Enabled = PermCanSeePrice
		Button81.Enabled = PermCanSeePrice

		Button110.Enabled = regCtl.REcalcDraws
		Button113.Enabled = regCtl.REcalcDraws

		Button104.Enabled = regCtl.REcalcDraws
		Button107.Enabled = regCtl.REcalcDraws
	End Sub

	''' <summary>
	''' Selecting all the text on entry lets typing replace the whole timeout value; the cast can
	''' only fail if a non-TextBox is wired here, and the catch swallows that.
	''' </summary>
	Private Sub txt_Enter(sender As Object, e As EventArgs) Handles _
		txtREcalcTimeOut.Enter,
		txtMonorecTimeOut.Enter
		Try
			CType(sender, TextBox).SelectAll()
		Catch ex As Exception

		End Try
	End Sub

	Private Sub picConfSave_Click(sender As Object, e As EventArgs) Handles picConfSave.Click
		' Validation order is country, print language, REcalc timeout, then recovery timeout; the
		' first failure shows a message and returns before anything is saved.
		If cmbPaese.SelectedIndex = -1 Then
			Dim MsgError As String = "Select country"

			Try
				' If Translate throws, the English text is shown unchanged.
				MsgError = Translate(MsgError, ConfCountry)
			Catch ex As Exception

			End Try
			MessageBox.Show(MsgError)
			Return
		End If

		If cmbLinguaStampa.SelectedIndex = -1 Then
			Dim MsgError As String = "Select print language"
			Try
				MsgError = Translate(MsgError, ConfCountry)
			Catch ex As Exception

			End Try
			MessageBox.Show(MsgError)
			Return
		End If

		' A timeout counts as valid only if it parses as an Integer and is above zero: "3000"
		' passes, while "0", "-5", "1.5" and "abc" all fail.
		Dim iRecalcTimeOut As Boolean = False
		Dim iRecuperoTimeOut As Boolean = False

		Dim iTimeoutREcalc As Integer
		If Integer.TryParse(txtREcalcTimeOut.Text, iTimeoutREcalc) Then
			If iTimeoutREcalc > 0 Then
				iRecalcTimeOut = True
			End If
		End If

		Dim iTimeoutRecupero As Integer
		If Integer.TryParse(txtMonorecTimeOut.Text, iTimeoutRecupero) Then
			If iTimeoutRecupero > 0 Then
				iRecuperoTimeOut = True
			End If
		End If


		' The REcalc box is checked first, so when both boxes are invalid only that one gets
		' focus.
		If iRecalcTimeOut = False Then
			ShowMessage("Inserted value is not valid", "REcalc")
			txtREcalcTimeOut.SelectAll()
			txtREcalcTimeOut.Focus()
			Return
		ElseIf iRecuperoTimeOut = False Then
			ShowMessage("Inserted value is not valid", "REcalc")
			txtMonorecTimeOut.SelectAll()
			txtMonorecTimeOut.Focus()
			Return
		End If
		' Both globals are written only after both values pass, and they are stored exactly as
		' typed, with no scaling.
		Globals.REcalcTimeoutMS = iTimeoutREcalc
		Globals.REcoveryTimeoutMS = iTimeoutRecupero

		Try
			' ConfCountry is set before GetLanguageCode runs; if that call throws, the new country
			' name is kept but LANGUAGE__FILE keeps its previous code.
			ConfCountry = cmbPaese.Text
			LANGUAGE__FILE = GetLanguageCode(cmbPaese.Text)
		Catch ex As Exception

		End Try

		Try
			ConfPrint = cmbLinguaStampa.Text
			LANGUAGEb__FILE = GetLanguageCode(cmbLinguaStampa.Text)
		Catch ex As Exception
		End Try

		' Runs after both language codes are assigned, so it sees the new values.
		Get_Language_FILE()

		Try
			' The UPDATE has no WHERE clause, so every row of Configurazione is changed. OleDb
			' binds ? placeholders by position, so the AddWithValue order must match the column
			' order and the parameter names are ignored. Any database error is swallowed, so the
			' in-memory settings still change.
			Dim update As OleDbCommand =
					   New OleDbCommand _
						   ("UPDATE [Configurazione] SET [Lingua] = ?, [Stampa] = ?", ConfDBConnection)
			update.Parameters.AddWithValue("@Lingua", cmbPaese.Text)
			update.Parameters.AddWithValue("@Stampa", cmbLinguaStampa.Text)
			Dim dr2 As OleDbDataReader = update.ExecuteReader
			dr2.Close()
			dr2 = Nothing
		Catch ex As Exception
		End Try

		Try
			' The folder is kept only when the radio is checked and the directory exists;
			' otherwise Nothing is saved, which clears any earlier folder.
			If radioPDFFolder.Checked And IO.Directory.Exists(txtPDFFolder.Text) Then
				PDFFolder = txtPDFFolder.Text
			Else
				PDFFolder = Nothing
			End If
			SetZenreVanValue("PDFFolder", PDFFolder)
		Catch ex As Exception

		End Try

		' Refreshes the logos before hiding panels and returning home, so the home screen shows
		' the current brand panels.
		LogosWork()
		HideAllPanels()
		Home()
	End Sub
	
	Private Sub lblHelpdesk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblHelpdesk.Click
		' Launched by file name alone, so Windows resolves it against the working directory and
		' the search path.
		Process.Start("Helpdesk.exe")
	End Sub

	''' <summary>
	''' Each copy icon copies its own tab's code box: cooling TextBox230, evaporating TextBox231,
	''' condensing TextBox250, heating TextBox210.
	''' </summary>
	Private Sub picCopyCodeCooling_Click(sender As Object, e As EventArgs) Handles picCopyCodeCooling.Click
		copyText(TextBox230.Text)
	End Sub

	Private Sub picCopyCodeEvaporating_Click(sender As Object, e As EventArgs) Handles picCopyCodeEvaporating.Click
		copyText(TextBox231.Text)
	End Sub

	Private Sub picCopyCodeCondensing_Click(sender As Object, e As EventArgs) Handles picCopyCodeCondensing.Click
		copyText(TextBox250.Text)
	End Sub

	Private Sub picCopyCodeHeating_Click(sender As Object, e As EventArgs) Handles picCopyCodeHeating.Click
		copyText(TextBox210.Text)
	End Sub

	''' <summary>
	''' For non-empty text, the clipboard is cleared and then set to that text; any clipboard
	''' exception, such as the clipboard being held by another process, is swallowed and nothing is
	''' reported.
	''' </summary>
	Private Sub copyText(str As String)
		Try
			If str IsNot Nothing And str <> "" Then
				Clipboard.Clear()
				Clipboard.SetText(str)
			Else
				Clipboard.Clear()
				Clipboard.SetText("")
			End If
		Catch ex As Exception
		End Try
	End Sub

	''' <summary>
	''' The dialog opens at the current folder only when the box names an existing directory; Cancel
	''' leaves the text unchanged. Setting the text raises txtPDFFolder_TextChanged, which checks
	''' the radio.
	''' </summary>
	Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
		Dim fold As New FolderBrowserDialog
		If txtPDFFolder.Text <> "" And IO.Directory.Exists(txtPDFFolder.Text) Then
			fold.SelectedPath = txtPDFFolder.Text
		End If

		If fold.ShowDialog = System.Windows.Forms.DialogResult.OK Then txtPDFFolder.Text = fold.SelectedPath
	End Sub

	''' <summary>
	''' Any non-blank text checks the radio, but clearing the text does not uncheck it.
	''' </summary>
	Private Sub txtPDFFolder_TextChanged(sender As Object, e As EventArgs) Handles txtPDFFolder.TextChanged
		If txtPDFFolder.Text <> "" Then
			radioPDFFolder.Checked = True
		End If
	End Sub

	''' <summary>
	''' Only acts when vMilazo is set. An index of 0 or -1 moves the combo into GroupBox14, and any
	''' other index moves it back out and detaches the group box. Subtracting the group's offset
	''' keeps the combo where it was on screen: a combo at Left 200 inside a group at Left 150 ends
	''' up at Left 50. The Contains checks make repeated events do nothing.
	''' </summary>
	Private Sub cmbMilazoHeating_SelectedIndexChanged(sender As Object, e As EventArgs) _
		Handles cmbMilazoHeating.SelectedIndexChanged
		If vMilazo = False Then Return
		If cmbMilazoHeating.SelectedIndex <= 0 Then

			If GroupBox14.Controls.Contains(cmbMilazoHeating) Then Return

			' GroupBox14 is first added beside the combo in the same parent, so both share a
			' container before the combo moves in. The reverse branch removes the group box from
			' its parent, so it stays on screen only while a combo sits in it.
			cmbMilazoHeating.Parent.Controls.Add(GroupBox14)
			cmbMilazoHeating.Parent.Controls.Remove(cmbMilazoHeating)

			GroupBox14.Controls.Add(cmbMilazoHeating)
			cmbMilazoHeating.Left -= GroupBox14.Left
			cmbMilazoHeating.Top -= GroupBox14.Top

		Else
			If Not GroupBox14.Controls.Contains(cmbMilazoHeating) Then Return

			GroupBox14.Controls.Remove(cmbMilazoHeating)

			GroupBox14.Parent.Controls.Add(cmbMilazoHeating)
			GroupBox14.Parent.Controls.Remove(GroupBox14)

			' Adding the group's offset back reverses the earlier subtraction, so the combo
			' returns to its original screen position.
			cmbMilazoHeating.Left += GroupBox14.Left
			cmbMilazoHeating.Top += GroupBox14.Top
		End If
	End Sub
	''' <summary>
	''' Same move as the Milazo heating combo, gated on vDorvoVex and sharing GroupBox14.
	''' </summary>
	Private Sub cmbDorvoVexHeating_SelectedIndexChanged(sender As Object, e As EventArgs) _
		Handles cmbDorvoVexHeating.SelectedIndexChanged
		If vDorvoVex = False Then Return
		If cmbDorvoVexHeating.SelectedIndex <= 0 Then

			If GroupBox14.Controls.Contains(cmbDorvoVexHeating) Then Return

			cmbDorvoVexHeating.Parent.Controls.Add(GroupBox14)
			cmbDorvoVexHeating.Parent.Controls.Remove(cmbDorvoVexHeating)

			GroupBox14.Controls.Add(cmbDorvoVexHeating)
			cmbDorvoVexHeating.Left -= GroupBox14.Left
			cmbDorvoVexHeating.Top -= GroupBox14.Top

		Else
			If Not GroupBox14.Controls.Contains(cmbDorvoVexHeating) Then Return

			GroupBox14.Controls.Remove(cmbDorvoVexHeating)

			GroupBox14.Parent.Controls.Add(cmbDorvoVexHeating)
			GroupBox14.Parent.Controls.Remove(GroupBox14)

			cmbDorvoVexHeating.Left += GroupBox14.Left
			cmbDorvoVexHeating.Top += GroupBox14.Top
		End If
	End Sub
	''' <summary>
	''' Same move as the Milazo heating combo, gated on vMivaDex and sharing GroupBox14.
	''' </summary>
	Private Sub cmbMivaDexHeating_SelectedIndexChanged(sender As Object, e As EventArgs) _
		Handles cmbMivaDexHeating.SelectedIndexChanged
		If vMivaDex = False Then Return
		If cmbMivaDexHeating.SelectedIndex <= 0 Then

			If GroupBox14.Controls.Contains(cmbMivaDexHeating) Then Return

			cmbMivaDexHeating.Parent.Controls.Add(GroupBox14)
			cmbMivaDexHeating.Parent.Controls.Remove(cmbMivaDexHeating)

			GroupBox14.Controls.Add(cmbMivaDexHeating)
			cmbMivaDexHeating.Left -= GroupBox14.Left
			cmbMivaDexHeating.Top -= GroupBox14.Top

		Else
			If Not GroupBox14.Controls.Contains(cmbMivaDexHeating) Then Return

			GroupBox14.Controls.Remove(cmbMivaDexHeating)

			GroupBox14.Parent.Controls.Add(cmbMivaDexHeating)
			GroupBox14.Parent.Controls.Remove(GroupBox14)

			cmbMivaDexHeating.Left += GroupBox14.Left
			cmbMivaDexHeating.Top += GroupBox14.Top
		End If
	End Sub

	''' <summary>
	''' Same pattern as cmbMilazoHeating, but it uses GroupBox21.
	''' </summary>
	Private Sub cmbMilazoCooling_SelectedIndexChanged(sender As Object, e As EventArgs) _
		Handles cmbMilazoCooling.SelectedIndexChanged
		If vMilazo = False Then Return
		If cmbMilazoCooling.SelectedIndex <= 0 Then

			If GroupBox21.Controls.Contains(cmbMilazoCooling) Then Return

			cmbMilazoCooling.Parent.Controls.Add(GroupBox21)
			cmbMilazoCooling.Parent.Controls.Remove(cmbMilazoCooling)

			GroupBox21.Controls.Add(cmbMilazoCooling)
			cmbMilazoCooling.Left -= GroupBox21.Left
			cmbMilazoCooling.Top -= GroupBox21.Top

		Else
			If Not GroupBox21.Controls.Contains(cmbMilazoCooling) Then Return

			GroupBox21.Controls.Remove(cmbMilazoCooling)

			GroupBox21.Parent.Controls.Add(cmbMilazoCooling)
			GroupBox21.Parent.Controls.Remove(GroupBox21)

			cmbMilazoCooling.Left += GroupBox21.Left
			cmbMilazoCooling.Top += GroupBox21.Top
		End If
	End Sub
	''' <summary>
	''' Same move as cmbMilazoCooling, gated on vDorvoVex and sharing GroupBox21.
	''' </summary>
	Private Sub cmbDorvoVexCooling_SelectedIndexChanged(sender As Object, e As EventArgs) _
		Handles cmbDorvoVexCooling.SelectedIndexChanged
		If vDorvoVex = False Then Return
		If cmbDorvoVexCooling.SelectedIndex <= 0 Then

			If GroupBox21.Controls.Contains(cmbDorvoVexCooling) Then Return

			cmbDorvoVexCooling.Parent.Controls.Add(GroupBox21)
			cmbDorvoVexCooling.Parent.Controls.Remove(cmbDorvoVexCooling)

			GroupBox21.Controls.Add(cmbDorvoVexCooling)
			cmbDorvoVexCooling.Left -= GroupBox21.Left
			cmbDorvoVexCooling.Top -= GroupBox21.Top

		Else
			If Not GroupBox21.Controls.Contains(cmbDorvoVexCooling) Then Return

			GroupBox21.Controls.Remove(cmbDorvoVexCooling)

			GroupBox21.Parent.Controls.Add(cmbDorvoVexCooling)
			GroupBox21.Parent.Controls.Remove(GroupBox21)

			cmbDorvoVexCooling.Left += GroupBox21.Left
			cmbDorvoVexCooling.Top += GroupBox21.Top
		End If
	End Sub
	''' <summary>
	''' Same move as cmbMilazoCooling, gated on vMivaDex and sharing GroupBox21.
	''' </summary>
	Private Sub cmbMivaDexCooling_SelectedIndexChanged(sender As Object, e As EventArgs) _
		Handles cmbMivaDexCooling.SelectedIndexChanged
		If vMivaDex = False Then Return
		If cmbMivaDexCooling.SelectedIndex <= 0 Then

			If GroupBox21.Controls.Contains(cmbMivaDexCooling) Then Return

			cmbMivaDexCooling.Parent.Controls.Add(GroupBox21)
			cmbMivaDexCooling.Parent.Controls.Remove(cmbMivaDexCooling)

			GroupBox21.Controls.Add(cmbMivaDexCooling)
			cmbMivaDexCooling.Left -= GroupBox21.Left
			cmbMivaDexCooling.Top -= GroupBox21.Top

		Else
			If Not GroupBox21.Controls.Contains(cmbMivaDexCooling) Then Return

			GroupBox21.Controls.Remove(cmbMivaDexCooling)

			GroupBox21.Parent.Controls.Add(cmbMivaDexCooling)
			GroupBox21.Parent.Controls.Remove(GroupBox21)

			cmbMivaDexCooling.Left += GroupBox21.Left
			cmbMivaDexCooling.Top += GroupBox21.Top
		End If
	End Sub

	''' <summary>
	''' MivaDex is the only brand with an evaporating combo, and it moves in and out of GroupBox28
	''' in the same way.
	''' </summary>
	Private Sub cmbMivaDexEvaporating_SelectedIndexChanged(sender As Object, e As EventArgs) _
		Handles cmbMivaDexEvaporating.SelectedIndexChanged
		If vMivaDex = False Then Return
		If cmbMivaDexEvaporating.SelectedIndex <= 0 Then

			If GroupBox28.Controls.Contains(cmbMivaDexEvaporating) Then Return

			cmbMivaDexEvaporating.Parent.Controls.Add(GroupBox28)
			cmbMivaDexEvaporating.Parent.Controls.Remove(cmbMivaDexEvaporating)

			GroupBox28.Controls.Add(cmbMivaDexEvaporating)
			cmbMivaDexEvaporating.Left -= GroupBox28.Left
			cmbMivaDexEvaporating.Top -= GroupBox28.Top

		Else
			If Not GroupBox28.Controls.Contains(cmbMivaDexEvaporating) Then Return

			GroupBox28.Controls.Remove(cmbMivaDexEvaporating)

			GroupBox28.Parent.Controls.Add(cmbMivaDexEvaporating)
			GroupBox28.Parent.Controls.Remove(GroupBox28)

			cmbMivaDexEvaporating.Left += GroupBox28.Left
			cmbMivaDexEvaporating.Top += GroupBox28.Top
		End If
	End Sub

	''' <summary>
	''' Belritia or Fendavia take precedence over 4D. "Code" is padded to 13 characters, the length
	''' of "4D Coils Code".
	''' </summary>
	Private Function GardetroEstCode() As String
		Dim gardetroEstCode_String As String = "Gardetro Est Code"
		If vBelritia Or vFendavia Then
			gardetroEstCode_String = "Code         "
		ElseIf v4D Then
			gardetroEstCode_String = "4D Coils Code"
		End If
		Return gardetroEstCode_String
	End Function

	''' <summary>
	''' Appends only for Daldenia and only when dryText ends with ")". dryText must not be Nothing.
	''' </summary>
	Private Sub HandleDryData(ByRef v As String, dryText As String)
		' v is changed in place: with v "12.5" and dryText "(dry)", v becomes "12.5 (dry)", while
		' a dryText of "dry" leaves v untouched.
		If vDaldenia Then
			If dryText.EndsWith(")") Then
				v = v & " " & dryText
			End If
		End If
	End Sub
	Private Function GetCalculateDryData() As Integer
		' Returns -1 when vDaldenia is set, which is True's Integer value in VB, and 0 otherwise.
		Dim Calculate_DryData = If(vDaldenia, 1, 0)
		Return -Calculate_DryData
	End Function


	''' <summary>
	''' Checks only the case HCEC 3 or 4 with fluid 2 and tubeType not 19. Without
	''' regCtl.REcalcTechOffice it shows an error and returns False; with it, it only warns and
	''' returns True. For example, HCEC 3, fluid 2 and tubeType 5 is blocked for normal users.
	''' </summary>
	Private Function Check(HCEC As Integer, fluid As Integer, tubeType As Integer)
		Dim outvar As Boolean = True
		If (HCEC = 3 Or HCEC = 4) And fluid = 2 And tubeType <> 19 Then
			If Not regCtl.REcalcTechOffice Then
				MsgBox(TranslateMessageForMessageBox("Cannot calculate ammonia with tube material different from Inox"))
				outvar = False
			Else
				MsgBox(TranslateMessageForMessageBox("Calculating ammonia with tube material different from Inox"))
			End If
		End If
		Return outvar
	End Function

	''' <summary>
	''' Returns the fluid global for the given tab; TAB.Main or any other value gives -1.
	''' </summary>
	Function GetCurrentFluid(currentTab As TAB) As Integer
		If currentTab = TAB.Riscaldante Then
			Return FLUIDO__RE
		ElseIf currentTab = TAB.Raffreddante Then
			Return FLUIDO__DUE__RE
		ElseIf currentTab = TAB.Condensante Then
			Return FLUIDO__Condenser__RE
		ElseIf currentTab = TAB.Evaporante Then
			Return FLUIDO__Evaporator__RE
		Else
			Return -1
		End If
	End Function

	''' <summary>
	''' Has no Handles clause, so it runs only for labels attached with AddHandler. The trimmed
	''' label text is URL-encoded before it goes into the query string: " AB 12 " becomes "AB+12".
	''' </summary>
	Private Sub txtCode_Click(sender As Object, e As EventArgs)
		Dim l As System.Windows.Forms.Label = TryCast(sender, System.Windows.Forms.Label)
		If l Is Nothing Then Exit Sub
		If l.Text Is Nothing Then Exit Sub
		Dim code = l.Text.Trim
		If code = "" Then Exit Sub
		Dim url As String = "https://codes.vendor.example/?code=" + UrlEncode(code)
		Process.Start(url)
	End Sub


	''' <summary>
	''' Opens the default mail client. The space in the fixed subject text is already written as
	''' %20, while the label text from regCtl is appended as is.
	''' </summary>
	Private Sub lblRequestCode_Click(sender As Object, e As EventArgs) Handles lblRequestCode.Click
		Process.Start("mailto:helpdesk@vendor.example?subject=Help%20for%20" & regCtl.lblRequestCode.Text, Nothing)
	End Sub
End Class
