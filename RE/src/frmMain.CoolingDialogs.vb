' Opens the modal dialogs for a cooling coil's settings from buttons on the main form. Each one
' builds the dialog, sets its caption and labels from ListBox4 at a fixed base index plus
' LANGUAGE__FILE, shows it modally and disposes of it when it closes. The Shared fields keep one
' set of coil parameters at class level. Every instance of frmMain and any other code can reach
' them without a form reference. Button62 shows them in a message together with values that are
' declared elsewhere.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared fields, so one value per field exists for the whole program, not one per form
    ''' instance.
    ''' </summary>
    Public Shared GEOMETRIA__DUE__RE As Integer
    Public Shared TUBI__DUE__RE As Integer
    Public Shared PASSO__DUE__RE As Integer
    Public Shared PASSO_LIBERO__DUE__RE As Double
    Public Shared ALETTE__DUE__RE As Integer
    Public Shared FLUIDO__DUE__RE As Integer
    Public Shared FLUIDO_bis__DUE__RE As Double
    Public Shared COLLETTORE__DUE__RE As Integer
    Public Shared COLLETTORE_dd__DUE__RE As Integer
    Public Shared CIRCUITI__DUE__RE As Integer
    Public Shared TUBI_SALTATI__DUE__RE As Double
    Public Shared PORTATA2_m3h__DUE__RE As Integer
    Public Shared PORTATA1_lh__DUE__RE As Integer
    Public Shared ALTEZZA_slm__DUE__RE As Double
    Public Shared FATTORE_SPORCAMENTO__DUE__RE As Double
    Public Shared FATTORE_SICUREZZA__DUE__RE As Double
    Public Shared FLUIDO_NOME__DUE__RE As String
    Public Shared FLUIDO_CAL_SPEC__DUE__RE As Double
    Public Shared FLUIDO_PES_SPEC__DUE__RE As Double
    Public Shared FLUIDO_VISC__DUE__RE As Double
    Public Shared FLUIDO_COND__DUE__RE As Double
    Public Shared FLUID_NAME__DUE__RE As String
    Public Shared FLUID_SPEC_HEAD__DUE__RE As Double
    Public Shared FLUID_SPEC_WEIGHT__DUE__RE As Double
    Public Shared FLUID_VISCOSITY__DUE__RE As Double
    Public Shared FLUID_CONDUCTIVITY__DUE__RE As Double

#Region "Sezione dichiarazioni Sottomaschere"

#End Region

#Region "Sezione Aircoler"


#End Region

#Region "Sezione Colling Coil"

    Private Sub Button62_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button62.Click
        ' Builds one message with a name/value line per parameter, split by vbCr. The Chr(9) tabs
        ' vary per line to line up the values, so renaming a label may need its tab count changed.
        ' The values are converted to text where they are concatenated, so a String field that is
        ' Nothing shows as empty.
        ShowMessage("GEOMETRIA__DUE__RE    " & Chr(9) & Chr(9) & GEOMETRIA__DUE__RE & vbCr & _
                     "TUBI__DUE__RE   " & Chr(9) & Chr(9) & Chr(9) & TUBI__DUE__RE & vbCr & _
                     "PASSO__DUE__RE   " & Chr(9) & Chr(9) & PASSO__DUE__RE & vbCr & _
                     "PASSO_LIBERO__DUE__RE   " & Chr(9) & Chr(9) & PASSO_LIBERO__DUE__RE & vbCr & _
                     "ALETTE__DUE__RE   " & Chr(9) & Chr(9) & ALETTE__DUE__RE & vbCr & _
                     "TurboFin_cooler   " & Chr(9) & TurboFin_Cooler & vbCr & _
                     "FLUIDO__DUE__RE   " & Chr(9) & Chr(9) & FLUIDO__DUE__RE & vbCr & _
                     "FLUIDO_bis__DUE__RE   " & Chr(9) & Chr(9) & FLUIDO_bis__DUE__RE & vbCr & _
                     "COLLETTORE__DUE__RE   " & Chr(9) & Chr(9) & COLLETTORE__DUE__RE & vbCr & _
                     "COLLETTORE_dd__DUE__RE   " & Chr(9) & COLLETTORE_dd__DUE__RE & vbCr & _
                     "CIRCUITI__DUE__RE   " & Chr(9) & Chr(9) & CIRCUITI__DUE__RE & vbCr & _
                     "PORTATA2_m3h__DUE__RE   " & Chr(9) & PORTATA2_m3h__DUE__RE & vbCr & _
                     "PORTATA1_lh__DUE__RE   " & Chr(9) & Chr(9) & PORTATA1_lh__DUE__RE & vbCr & _
                     "MAX_dp1_UNO__RE   " & Chr(9) & Chr(9) & MAX_dp1_UNO__RE & vbCr & _
                     "MAX_dp1_DUE__RE   " & Chr(9) & Chr(9) & MAX_dp1_DUE__RE & vbCr & _
                     "ALTEZZA_slm__DUE__RE   " & Chr(9) & Chr(9) & ALTEZZA_slm__DUE__RE & vbCr & _
                     "F...E_SPORCAMENTO__DUE__RE   " & Chr(9) & FATTORE_SPORCAMENTO__DUE__RE & vbCr & _
                     "FATTORE_SICUREZZA__DUE__RE   " & Chr(9) & FATTORE_SICUREZZA__DUE__RE & vbCr & _
                     "TUBI_SALTATI__DUE__RE   " & Chr(9) & Chr(9) & TUBI_SALTATI__DUE__RE)
    End Sub
    Private Sub Button60_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button60.Click

        ' Set before the dialog is built and shown, so any code that reads ActualCoilType while
        ' frmGeometry is open sees COOLING.
        GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.COOLING
        Dim Form33 As New frmGeometry()
        ' Captions are looked up as base + LANGUAGE__FILE. With base 770 and LANGUAGE__FILE = 2,
        ' item 772 is read. Bases are ten apart, so an offset of 10 or more would read the next
        ' caption's block.
        Form33.Text = ListBox4.Items(770 + LANGUAGE__FILE)
        ' ShowDialog blocks until the user closes the dialog. A form shown this way is not
        ' disposed on close, which is why Dispose follows.
        Form33.ShowDialog()
        Form33.Dispose()
    End Sub

    'TYPE OF TUBES
    Private Sub Button59_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button59.Click

        Dim frmTT = New frmTubeTypeCooling()
        Dim lng As Integer = LANGUAGE__FILE
        ' Same lookup as the geometry caption, with base 780. LANGUAGE__FILE is copied into lng
        ' once, and every index in the handler uses that copy.
        frmTT.Text = ListBox4.Items(780 + lng)
        frmTT.ShowDialog()
        frmTT.Dispose()
    End Sub

    'SPACING FINS
    Private Sub Button57_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button57.Click

        Dim frmFTC = New frmFinsSpacingCooling()
        Dim lng As Integer = LANGUAGE__FILE
        frmFTC.Text = ListBox4.Items(740 + lng)
        frmFTC.ShowDialog()
        frmFTC.Dispose()
    End Sub

    Private Sub Button58_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button58.Click

        Dim frmFT = New frmFinsTypeCooling()
        Dim lng As Integer = LANGUAGE__FILE
        frmFT.Text = ListBox4.Items(790 + lng)
        ' The caption is set first, then TranslateCtl is applied to the INFO control before
        ' ShowDialog, so the translated text is in place when the dialog first paints.
        TranslateCtl(frmFT.INFO)
        frmFT.ShowDialog()
        frmFT.Dispose()
    End Sub

    'FLUID
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click

        Dim frmFH = New frmFluidCooling()
        Dim lng As Integer = LANGUAGE__FILE
        frmFH.Text = ListBox4.Items(730 + lng)
        ' The four radio buttons take consecutive blocks 1550–1580 and the five labels take
        ' 1500–1540, all with the same language offset.
        frmFH.RadioButton1.Text = ListBox4.Items(1550 + lng)
        frmFH.RadioButton2.Text = ListBox4.Items(1560 + lng)
        frmFH.RadioButton3.Text = ListBox4.Items(1570 + lng)
        frmFH.RadioButton4.Text = ListBox4.Items(1580 + lng)
        frmFH.Label96.Text = ListBox4.Items(1500 + lng)
        frmFH.Label95.Text = ListBox4.Items(1510 + lng)
        frmFH.Label94.Text = ListBox4.Items(1520 + lng)
        frmFH.Label93.Text = ListBox4.Items(1530 + lng)
        frmFH.Label92.Text = ListBox4.Items(1540 + lng)
        TranslateCtl(frmFH.INFO)

        frmFH.ShowDialog()
        frmFH.Dispose()
    End Sub

    Private Sub Button55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button55.Click

        Dim frmFC = New Form18()
        Dim lng As Integer = LANGUAGE__FILE
        frmFC.Text = ListBox4.Items(760 + lng)
        ' Only the two group boxes are passed to TranslateCtl. The form's caption comes from block
        ' 760.
        TranslateCtl(frmFC.GroupBox1)
        TranslateCtl(frmFC.GroupBox2)
        frmFC.ShowDialog()
        frmFC.Dispose()
    End Sub

    Private Sub Button56_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button56.Click
        Dim frmCT = New Form19()
        ' Gives the dialog a reference back to this main form, set before ShowDialog so it is
        ' available as soon as the dialog is shown.
        frmCT.frmForm1 = Me
        Dim lng As Integer = LANGUAGE__FILE
        frmCT.Text = ListBox4.Items(750 + lng)
        TranslateCtl(frmCT.GroupBox1)
        TranslateCtl(frmCT.RadioButton1)
        TranslateCtl(frmCT.RadioButton2)
        TranslateCtl(frmCT.RadioButton3)
        frmCT.ShowDialog()
        frmCT.Dispose()
    End Sub

    'NOTES
    Private Sub Button24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button24.Click
        Dim frmNts As New Form20()
        Dim lng As Integer = LANGUAGE__FILE
        frmNts.Text = ListBox4.Items(670 + lng)
        frmNts.GroupBox1.Text = ListBox4.Items(800 + lng)
        frmNts.GroupBox2.Text = ListBox4.Items(810 + lng)
        frmNts.GroupBox3.Text = ListBox4.Items(820 + lng)
        ' Label5 and Label6 both use block 830, and Label13 reuses block 800 like GroupBox1, so
        ' each of those pairs shows the same text.
        frmNts.Label5.Text = ListBox4.Items(830 + lng)
        frmNts.Label6.Text = ListBox4.Items(830 + lng)
        frmNts.Label3.Text = ListBox4.Items(840 + lng)
        frmNts.Label4.Text = ListBox4.Items(850 + lng)
        frmNts.Label1.Text = ListBox4.Items(860 + lng)
        frmNts.Label7.Text = ListBox4.Items(870 + lng)
        frmNts.Label2.Text = ListBox4.Items(880 + lng)
        frmNts.Label13.Text = ListBox4.Items(800 + lng)
        frmNts.RadioButton5.Text = ListBox4.Items(890 + lng)
        frmNts.RadioButton6.Text = ListBox4.Items(900 + lng)
        frmNts.RadioButton7.Text = ListBox4.Items(910 + lng)
        ' When vAircoil is true, the dehumidification label gets its text from block 3260.
        ' Otherwise the label, its text box and its percent label are all hidden, so the
        ' dehumidification input is unavailable.
        If vAircoil Then
            frmNts.lblDehumidification.Text = ListBox4.Items(3260 + lng)
        Else
            frmNts.lblDehumidification.Visible = False
            frmNts.txtDehumidification.Visible = False
            frmNts.lblDehumidificationPerc.Visible = False
        End If
        ' Modal as well. The form is disposed whichever branch was taken above.
        frmNts.ShowDialog()
        frmNts.Dispose()
    End Sub
#End Region

End Class
