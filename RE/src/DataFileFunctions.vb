''' <summary>
''' Finds and loads saved coil-design data files named RE plus a six-digit number in the folder that
''' GetREstoreFolder returns. GetDataFileCounter scans that folder for the highest number in use.
''' ReadDataFileOld parses one file into print-header values and a list of positional data lines,
''' then copies them into frmMain values and the controls of the passed frm. frm.currentTab drives
''' the load: the file's first data line must match that tab, and the tab then decides which values,
''' text boxes and combo box receive each line index. After filling them, ReadDataFileOld clears
''' frmMain.SAVE__FILE and calls the tab's REGetInput method.
''' </summary>
Module DataFileFunctions
	
	
	''' <summary>
	''' Returns the largest number among the store folder's file names. Each name is read without
	''' its extension and without its first two characters; names that do not convert are skipped.
	''' An empty folder, or a failure to list it, gives 0.
	''' </summary>
	Function GetDataFileCounter() As Integer
		Try
			Dim files() As String = System.IO.Directory.GetFiles(GetREstoreFolder)
			Dim max As Integer = 0
			For Each file As String In files
				Try
					' CInt accepts the zero-padded digits, so RE000042.txt yields "000042" and
					' then 42. A name shorter than two characters, or one with non-numeric text,
					' throws, and the inner Catch ignores that file.
					Dim tmp As Integer = CInt(System.IO.Path.GetFileNameWithoutExtension(file).Substring(2))
					If tmp > max Then
						max = tmp
					End If
				Catch ex As Exception
				End Try
			Next
			Return max
		Catch ex As Exception
			Return 0
		End Try
	End Function
	
	''' <summary>
	''' Returns True unless the file cannot be read or its coil type differs from the open tab. On a
	''' mismatch it returns False before any design input or field is changed.
	''' </summary>
	Function ReadDataFileOld(ByVal fileNumber As String, ByRef frm As frmMain) As Boolean
		
		Dim currentColumn As String
		' Collects every line without the marker prefix, in file order, so each entry's index is
		' its position among data lines; index 0 holds the coil type checked below.
		Dim mySavedDataArray As New List(Of String)
		Dim filedata As String
		Dim sReader As System.IO.StreamReader = Nothing
		ReadDataFileOld = True
		
		Try 'Si apre il file RE######.txt che contiene i dati salvati dall'utente 
			' fileNumber is left-padded with zeros to six characters, so "42" opens RE000042.txt;
			' a longer number is used unchanged.
			sReader = New System.IO.StreamReader(GetREstoreFolder() & "\RE" & fileNumber.PadLeft(6, "0"c) & ".txt")
			' The print text list is emptied before reading, so the txt lines of this file replace
			' those of an earlier load instead of being appended to them.
			frmMain.text__STAMPA__RE.Clear()
			
			' The first ReadLine runs before Peek is checked, so an empty file gives Nothing; the
			' StartsWith call then throws into the general Catch below.
			Do 'Inizio lettura file
				filedata = sReader.ReadLine 'Legge riga file
				' A marked line carries print-header text: after the seven-character marker comes
				' a tag (op:, cl, at, yo, ou, he, tr or txt). Except for op:, which includes its
				' own colon, each tag is followed by one extra character that the Substring calls
				' also skip. For example, marker + "clXAcme" stores "Acme" as the client. A marked
				' line that matches no tag is dropped.
				If filedata.StartsWith("*#*#*#*") Then
					currentColumn = filedata.Substring(7)
					If currentColumn.StartsWith("op:") Then
						frmMain.operator__STAMPA__RE = currentColumn.Substring(3)
					ElseIf currentColumn.StartsWith("cl") Then
						frmMain.client__STAMPA__RE = currentColumn.Substring(3)
					ElseIf currentColumn.StartsWith("at") Then
						frmMain.attention_of__STAMPA__RE = currentColumn.Substring(3)
					ElseIf currentColumn.StartsWith("yo") Then
						frmMain.your_rif__STAMPA__RE = currentColumn.Substring(3)
					ElseIf currentColumn.StartsWith("ou") Then
						frmMain.our_rif__STAMPA__RE = currentColumn.Substring(3)
					ElseIf currentColumn.StartsWith("he") Then
						frmMain.header__STAMPA__RE = currentColumn.Substring(3)
					ElseIf currentColumn.StartsWith("tr") Then
						frmMain.trailer__STAMPA__RE = currentColumn.Substring(3)
					ElseIf currentColumn.StartsWith("txt") Then
						' Each txt line becomes one entry in the print text list, in file order.
						frmMain.text__STAMPA__RE.Add(currentColumn.Substring(4))
					End If
				Else
					mySavedDataArray.Add(filedata) 'Inserisci riga letta in array
				End If
			Loop Until sReader.Peek = -1 'Continua fino a Fine file
		Catch ex As Exception When TypeOf ex Is System.IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException
			' An unreadable or inaccessible file clears SAVE__FILE, shows ex.Message and returns
			' False; the Finally block still closes the reader.
			frmMain.SAVE__FILE = 0
			ShowMessage("Cannot read this file: " & ex.Message, "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			ReadDataFileOld = False
			Exit Function
		Catch
			' Any other read failure leaves a single "-1" entry, and that entry is what the coil-type
			' check below compares.
			mySavedDataArray.Clear()
			mySavedDataArray.Add("-1")
		Finally
			' Runs on every exit, including the Exit Function above, so the file handle is
			' released whether or not reading succeeded.
			If sReader IsNot Nothing Then
				sReader.Close()
				sReader = Nothing
			End If
		End Try
		
		' The first data line stores the coil type as frm.currentTab + 1, read as a number, so a
		' tab whose value is 2 needs a line that converts to 3. On a mismatch, each of the four
		' known tabs warns and returns False; any other tab value carries on.
		If Not CDbl(mySavedDataArray(0)) = frm.currentTab + 1 Then
			If frm.currentTab = frmMain.TAB.Riscaldante Then
				frmMain.SAVE__FILE = 0
				ShowMessage("This file is not Heater", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) 'Dice che non è una Batteria di Riscaldamento
				ReadDataFileOld = False
				Exit Function
			ElseIf frm.currentTab = frmMain.TAB.Raffreddante Then
				frmMain.SAVE__FILE = 0
				ShowMessage("This file is not Cooler", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				ReadDataFileOld = False
				Exit Function
			ElseIf frm.currentTab = frmMain.TAB.Evaporante Then
				frmMain.SAVE__FILE = 0
				ShowMessage("This file is not Evaporator", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				ReadDataFileOld = False
				Exit Function
			ElseIf frm.currentTab = frmMain.TAB.Condensante Then
				frmMain.SAVE__FILE = 0
				ShowMessage("This file is not Condenser", "REcalc", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				ReadDataFileOld = False
				Exit Function
			End If
		Else
			If frm.currentTab = frmMain.TAB.Riscaldante Then
				' On a match, the heating and cooling tabs reset these combo boxes to their first
				' entry; the evaporator and condenser tabs keep their selections.
				frm.cmbMilazoHeating.SelectedIndex = 0
				frm.cmbDorvoVexHeating.SelectedIndex = 0
			ElseIf frm.currentTab = frmMain.TAB.Raffreddante Then
				frm.cmbMilazoCooling.SelectedIndex = 0
				frm.cmbDorvoVexHeating.SelectedIndex = 0
			End If
		End If
		
		Try
			' Entry 51 is read as the fluid percentage only when regCtl.REcalcPers, lowercased,
			' starts with this prefix. Any other value, a file with fewer than 52 data lines, or
			' text that CDbl cannot convert leaves the percentage at 100.
			If regCtl.REcalcPers.ToString.ToLower.StartsWith("daldenia") Then
				frmMain.FLUID_PERC_DEHUMIDIFICATION = CDbl(mySavedDataArray(51))
			Else
				frmMain.FLUID_PERC_DEHUMIDIFICATION = 100
			End If
		Catch ex As Exception
			frmMain.FLUID_PERC_DEHUMIDIFICATION = 100
		End Try
		
		' Each tab maps the same positions to its own frmMain values: 1 to 7, 9, 10, 12 to 19 and
		' 23 are common to all tabs. The heater and cooler also take 8 and the optional fluid
		' block 24 to 28. The evaporator and condenser take 11 and 20 to 22 instead; the condenser
		' skips 21. Assignment from these strings relies on implicit conversion.
		If frm.currentTab = frmMain.TAB.Riscaldante Then
			frmMain.GEOMETRIA__RE = mySavedDataArray(1)
			frmMain.TUBI__RE = mySavedDataArray(2)
			frmMain.PASSO__RE = mySavedDataArray(3)
			frmMain.PASSO_LIBERO__RE = mySavedDataArray(4)
			frmMain.ALETTE__RE = mySavedDataArray(5)
			frmMain.TurboFin_Heater = mySavedDataArray(6)
			frmMain.FLUIDO__RE = mySavedDataArray(7)
			frmMain.FLUIDO_bis__RE = mySavedDataArray(8)
			frmMain.COLLETTORE__RE = mySavedDataArray(9)
			frmMain.COLLETTORE_dd__RE = mySavedDataArray(10)
			frmMain.CIRCUITI__RE = mySavedDataArray(12)
			frmMain.TUBI_SALTATI__RE = mySavedDataArray(13)
			frmMain.PORTATA2_m3h__RE = mySavedDataArray(14)
			frmMain.PORTATA1_lh__RE = mySavedDataArray(15)
			frmMain.MAX_dp1_UNO__RE = mySavedDataArray(16)
			frmMain.ALTEZZA_slm__RE = mySavedDataArray(17)
			frmMain.FATTORE_SPORCAMENTO__RE = mySavedDataArray(18)
			frmMain.FATTORE_SICUREZZA__RE = mySavedDataArray(19)
			frmMain.DEFINIZIONE_ARIA__RE = mySavedDataArray(23)
			' When entry 24 holds any value other than "*", entries 24 to 28 are copied. The empty
			' Catch stops at the first short or unconvertible entry and keeps the values already
			' assigned.
			If Not mySavedDataArray(24) = "*" Then 'Non è stato inserito, quindi vuol dire che si stava usando il database acqua/glicole
				Try
					frmMain.FLUIDO_NOME__RE = mySavedDataArray(24)
					frmMain.FLUIDO_CAL_SPEC__RE = mySavedDataArray(25)
					frmMain.FLUIDO_PES_SPEC__RE = mySavedDataArray(26)
					frmMain.FLUIDO_VISC__RE = mySavedDataArray(27)
					frmMain.FLUIDO_COND__RE = mySavedDataArray(28)
				Catch ex As Exception
				End Try
			End If
			' Entries 31 to 43 fill the heater tab's text boxes in a fixed order, with 42 going to
			' the row-count box. Entry 44 is converted to an integer for ComboBox20.SelectedIndex,
			' which throws if the text is not numeric or falls outside the combo's items.
			frm.TextBox192.Text = mySavedDataArray(31)
			frm.TextBox193.Text = mySavedDataArray(32)
			frm.TextBox194.Text = mySavedDataArray(33)
			frm.TextBox195.Text = mySavedDataArray(34)
			frm.TextBox196.Text = mySavedDataArray(35)
			frm.TextBox200.Text = mySavedDataArray(36)
			frm.TextBox199.Text = mySavedDataArray(37)
			frm.TextBox198.Text = mySavedDataArray(38)
			frm.TextBox197.Text = mySavedDataArray(39)
			frm.TextBox205.Text = mySavedDataArray(40)
			frm.TextBox204.Text = mySavedDataArray(41)
			frm.txtNRows_Heating.Text = mySavedDataArray(42)
			frm.TextBox207.Text = mySavedDataArray(43)
			frm.ComboBox20.SelectedIndex = mySavedDataArray(44)
			
		ElseIf frm.currentTab = frmMain.TAB.Raffreddante Then
			frmMain.GEOMETRIA__DUE__RE = mySavedDataArray(1)
			frmMain.TUBI__DUE__RE = mySavedDataArray(2)
			frmMain.PASSO__DUE__RE = mySavedDataArray(3)
			frmMain.PASSO_LIBERO__DUE__RE = mySavedDataArray(4)
			frmMain.ALETTE__DUE__RE = mySavedDataArray(5)
			frmMain.TurboFin_Cooler = mySavedDataArray(6)
			frmMain.FLUIDO__DUE__RE = mySavedDataArray(7)
			frmMain.FLUIDO_bis__DUE__RE = mySavedDataArray(8)
			frmMain.COLLETTORE__DUE__RE = mySavedDataArray(9)
			frmMain.COLLETTORE_dd__DUE__RE = mySavedDataArray(10)
			frmMain.CIRCUITI__DUE__RE = mySavedDataArray(12)
			frmMain.TUBI_SALTATI__DUE__RE = mySavedDataArray(13)
			frmMain.PORTATA2_m3h__DUE__RE = mySavedDataArray(14)
			frmMain.PORTATA1_lh__DUE__RE = mySavedDataArray(15)
			frmMain.MAX_dp1_DUE__RE = mySavedDataArray(16)
			frmMain.ALTEZZA_slm__DUE__RE = mySavedDataArray(17)
			frmMain.FATTORE_SPORCAMENTO__DUE__RE = mySavedDataArray(18)
			frmMain.FATTORE_SICUREZZA__DUE__RE = mySavedDataArray(19)
			frmMain.DEFINIZIONE_ARIA__DUE__RE = mySavedDataArray(23)
			If Not mySavedDataArray(24) = "*" Then 'Non è stato inserito, quindi vuol dire che si stava usando il database acqua/glicole
				Try
					frmMain.FLUIDO_NOME__DUE__RE = mySavedDataArray(24)
					frmMain.FLUIDO_CAL_SPEC__DUE__RE = mySavedDataArray(25)
					frmMain.FLUIDO_PES_SPEC__DUE__RE = mySavedDataArray(26)
					frmMain.FLUIDO_VISC__DUE__RE = mySavedDataArray(27)
					frmMain.FLUIDO_COND__DUE__RE = mySavedDataArray(28)
				Catch ex As Exception
				End Try
			End If
			
			' The cooler tab uses the same positions 31 to 44 as the heater, mapped to its own
			' text boxes and ComboBox21.
			frm.TextBox216.Text = mySavedDataArray(31)
			frm.TextBox215.Text = mySavedDataArray(32)
			frm.TextBox214.Text = mySavedDataArray(33)
			frm.TextBox213.Text = mySavedDataArray(34)
			frm.TextBox212.Text = mySavedDataArray(35)
			frm.TextBox219.Text = mySavedDataArray(36)
			frm.TextBox218.Text = mySavedDataArray(37)
			frm.TextBox217.Text = mySavedDataArray(38)
			frm.TextBox221.Text = mySavedDataArray(39)
			frm.TextBox228.Text = mySavedDataArray(40)
			frm.TextBox227.Text = mySavedDataArray(41)
			frm.txtNRows_Cooling.Text = mySavedDataArray(42)
			frm.TextBox222.Text = mySavedDataArray(43)
			
			frm.ComboBox21.SelectedIndex = mySavedDataArray(44)
			
		ElseIf frm.currentTab = frmMain.TAB.Evaporante Then
			
			frmMain.GEOMETRIA__Evaporator__RE = mySavedDataArray(1)
			frmMain.TUBI__Evaporator__RE = mySavedDataArray(2)
			frmMain.PASSO__Evaporator__RE = mySavedDataArray(3)
			frmMain.PASSO_LIBERO__Evaporator__RE = mySavedDataArray(4)
			frmMain.ALETTE__Evaporator__RE = mySavedDataArray(5)
			frmMain.TurboFin_Evaporator = mySavedDataArray(6)
			frmMain.FLUIDO__Evaporator__RE = mySavedDataArray(7)
			frmMain.COLLETTORE__Evaporator__RE = mySavedDataArray(9)
			frmMain.COLLETTORE_dd_evap__Evaporator__RE = mySavedDataArray(10)
			frmMain.COLLETTORE_dd_cond__Evaporator__RE = mySavedDataArray(11)
			frmMain.CIRCUITI__Evaporator__RE = mySavedDataArray(12)
			frmMain.TUBI_SALTATI__Evaporator__RE = mySavedDataArray(13)
			frmMain.PORTATA2_m3h__Evaporator__RE = mySavedDataArray(14)
			frmMain.PORTATA1_lh__Evaporator__RE = mySavedDataArray(15)
			frmMain.MAX_dp1__Evaporator__RE = mySavedDataArray(16)
			frmMain.ALTEZZA_slm__Evaporator__RE = mySavedDataArray(17)
			frmMain.FATTORE_SPORCAMENTO__Evaporator__RE = mySavedDataArray(18)
			frmMain.FATTORE_SICUREZZA__Evaporator__RE = mySavedDataArray(19)
			frmMain.T1_D_SURR__Evaporator__RE = mySavedDataArray(20)
			frmMain.T1_COND__Evaporator__RE = mySavedDataArray(21)
			frmMain.T1_D_SOTT__Evaporator__RE = mySavedDataArray(22)
			frmMain.DEFINIZIONE_ARIA__Evaporator__RE = mySavedDataArray(23)
			
			' The evaporator tab, like the condenser tab below, has no boxes for entries 37 and
			' 38, so those positions are read but not shown.
			frm.TextBox249.Text = mySavedDataArray(31)
			frm.TextBox248.Text = mySavedDataArray(32)
			frm.TextBox247.Text = mySavedDataArray(33)
			frm.TextBox246.Text = mySavedDataArray(34)
			frm.TextBox245.Text = mySavedDataArray(35)
			frm.TextBox243.Text = mySavedDataArray(36)
			frm.TextBox240.Text = mySavedDataArray(39)
			frm.TextBox238.Text = mySavedDataArray(40)
			frm.TextBox237.Text = mySavedDataArray(41)
			frm.txtNRows_Evaporating.Text = mySavedDataArray(42)
			frm.TextBox232.Text = mySavedDataArray(43)
			
			frm.ComboBox22.SelectedIndex = mySavedDataArray(44)
		ElseIf frm.currentTab = frmMain.TAB.Condensante Then
			
			frmMain.GEOMETRIA__Condenser__RE = mySavedDataArray(1)
			frmMain.TUBI__Condenser__RE = mySavedDataArray(2)
			frmMain.PASSO__Condenser__RE = mySavedDataArray(3)
			frmMain.PASSO_LIBERO__Condenser__RE = mySavedDataArray(4)
			frmMain.ALETTE__Condenser__RE = mySavedDataArray(5)
			frmMain.TurboFin_Condenser = mySavedDataArray(6)
			frmMain.FLUIDO__Condenser__RE = mySavedDataArray(7)
			frmMain.COLLETTORE__Condenser__RE = mySavedDataArray(9)
			frmMain.COLLETTORE_dd_evap__Condenser__RE = mySavedDataArray(10)
			frmMain.COLLETTORE_dd_cond__Condenser__RE = mySavedDataArray(11)
			frmMain.CIRCUITI__Condenser__RE = mySavedDataArray(12)
			frmMain.TUBI_SALTATI__Condenser__RE = mySavedDataArray(13)
			frmMain.PORTATA2_m3h__Condenser__RE = mySavedDataArray(14)
			frmMain.PORTATA1_lh__Condenser__RE = mySavedDataArray(15)
			frmMain.MAX_dp1__Condenser__RE = mySavedDataArray(16)
			frmMain.ALTEZZA_slm__Condenser__RE = mySavedDataArray(17)
			frmMain.FATTORE_SPORCAMENTO__Condenser__RE = mySavedDataArray(18)
			frmMain.FATTORE_SICUREZZA__Condenser__RE = mySavedDataArray(19)
			frmMain.T1_D_SURR__Condenser__RE = mySavedDataArray(20)
			frmMain.T1_D_SOTT__Condenser__RE = mySavedDataArray(22)
			frmMain.DEFINIZIONE_ARIA__Condenser__RE = mySavedDataArray(23)
			
			frm.TextBox268.Text = mySavedDataArray(31)
			frm.TextBox267.Text = mySavedDataArray(32)
			frm.TextBox266.Text = mySavedDataArray(33)
			frm.TextBox265.Text = mySavedDataArray(34)
			frm.TextBox264.Text = mySavedDataArray(35)
			frm.TextBox262.Text = mySavedDataArray(36)
			frm.TextBox259.Text = mySavedDataArray(39)
			frm.TextBox257.Text = mySavedDataArray(40)
			frm.TextBox256.Text = mySavedDataArray(41)
			frm.txtNRows_Condensing.Text = mySavedDataArray(42)
			frm.TextBox251.Text = mySavedDataArray(43)
			
			frm.ComboBox23.SelectedIndex = mySavedDataArray(44)
			
		End If
		
		If frm.currentTab = frmMain.TAB.Riscaldante Then
			' A non-empty row-count entry shows the active tab's button and an empty one hides it,
			' so after a load the button's visibility follows entry 42.
			If Not mySavedDataArray(42) = "" Then
				frm.Button114.Visible = True
			Else
				frm.Button114.Visible = False
			End If
		ElseIf frm.currentTab = frmMain.TAB.Raffreddante Then
			If Not mySavedDataArray(42) = "" Then
				frm.Button115.Visible = True
			Else
				frm.Button115.Visible = False
			End If
		ElseIf frm.currentTab = frmMain.TAB.Evaporante Then
			If Not mySavedDataArray(42) = "" Then
				frm.Button116.Visible = True
			Else
				frm.Button116.Visible = False
			End If
		ElseIf frm.currentTab = frmMain.TAB.Condensante Then
			If Not mySavedDataArray(42) = "" Then
				frm.Button117.Visible = True
			Else
				frm.Button117.Visible = False
			End If
		End If
		
		' Cleared on this success path, as on each mismatch path above, before the tab's input
		' routine runs.
		frmMain.SAVE__FILE = 0
		
		' The input routine for the active tab runs last, so it sees the frmMain values and
		' controls already holding the loaded data.
		If frm.currentTab = frmMain.TAB.Riscaldante Then
			frm.REGetInputUNO()
		ElseIf frm.currentTab = frmMain.TAB.Raffreddante Then
			frm.REGetInputDUE()
		ElseIf frm.currentTab = frmMain.TAB.Evaporante Then
			frm.REGetInputTRE()
		ElseIf frm.currentTab = frmMain.TAB.Condensante Then
			frm.REGetInputQUA()
		End If
		
	End Function
	
End Module
