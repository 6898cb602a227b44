''' <summary>
''' Technical data dialog ("Dati Tecnici") of the four coils: Form10 heating, Form20 cooling,
''' Form30 evaporating and Form40 condensing. Form10 and Form30 lay out these common controls in
''' their designers, Form20 and Form40 take those layouts (the captions come from ListBox4, set by
''' the caller), and each hands its coil's fields to
''' Exchange: altitude, fouling and safety factor, the fluid-side pressure-drop limit and the air
''' definition, plus the dehumidification percentage shared by all coils. The values are shown in
''' the units of the coil panel: m, 10^-4 m²K/W, %, kPa.
''' </summary>
Public MustInherit Class frmTechData
    Inherits System.Windows.Forms.Form

    Dim loadedFormDpi As Boolean = False

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents lblDehumidification As System.Windows.Forms.Label
    Friend WithEvents txtDehumidification As System.Windows.Forms.TextBox
    Friend WithEvents lblDehumidificationPerc As System.Windows.Forms.Label
    Friend WithEvents txtAltitude As System.Windows.Forms.TextBox
    Friend WithEvents txtFouling As System.Windows.Forms.TextBox
    Friend WithEvents txtSafety As System.Windows.Forms.TextBox
    Friend WithEvents txtRecommended As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxDp As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>Returns Exchange (and Temperature) with the coil's own fields.</summary>
    Protected MustOverride Function Coil(ByVal save As Boolean) As Boolean

    ''' <summary>
    ''' save False shows the values; save True checks every box first and then stores them all. A
    ''' rejected box keeps the dialog open and stores nothing. recommended is the coil's default
    ''' pressure-drop limit in kPa (GlobalVars), shown beside the one the user sets.
    ''' </summary>
    Protected Function Exchange(ByVal save As Boolean, ByVal recommended As Double, ByRef altitude As Double, _
                                ByRef fouling As Double, ByRef safety As Double, ByRef maxDp As Double, ByRef air As Double) As Boolean
        If Not save Then
            txtAltitude.Text = altitude
            txtFouling.Text = CDbl(String.Format("{0:F2}", fouling * 10000))
            txtSafety.Text = CDbl(String.Format("{0:F2}", safety * 100))
            txtRecommended.Text = recommended
            txtMaxDp.Text = maxDp * 0.001
            ' 0 air at actual conditions, 1 standard air, 2 standard air in English units.
            RadioButton5.Checked = (air = 0)
            RadioButton6.Checked = (air = 1)
            RadioButton7.Checked = (air = 2)
            txtDehumidification.Text = frmMain.FLUID_PERC_DEHUMIDIFICATION
            Return True
        End If

        Dim ok As Boolean
        Dim a, f, s, d, h As Double
        a = REInputNumerico(txtAltitude.Text, ok, True) : If Not ok Then Return False
        f = REInputNumerico(txtFouling.Text, ok, True) : If Not ok Then Return False
        s = REInputNumerico(txtSafety.Text, ok, True) : If Not ok Then Return False
        If s < 0 Or s > 50 Then ShowMessage("Out of Range. Safety Factor: 0-50 %") : Return False
        d = REInputNumerico(txtMaxDp.Text, ok, True) : If Not ok Then Return False
        h = REInputNumerico(txtDehumidification.Text, ok, True) : If Not ok Then Return False
        If h < 0 Then ShowMessage("Out of Range. Dehumidification factor must be greater than or equal to 0") : Return False

        altitude = a
        fouling = f * 0.0001
        safety = s * 0.01
        maxDp = d * 1000
        If RadioButton5.Checked Then
            air = 0
        ElseIf RadioButton6.Checked Then
            air = 1
        ElseIf RadioButton7.Checked Then
            air = 2
        End If
        frmMain.FLUID_PERC_DEHUMIDIFICATION = h
        Return True
    End Function

    ''' <summary>A refrigerant temperature or temperature difference (°C, K) of Form30/Form40.</summary>
    Protected Function Temperature(ByVal save As Boolean, ByVal box As TextBox, ByRef value As Double) As Boolean
        If Not save Then
            box.Text = value
            Return True
        End If
        Dim ok As Boolean
        Dim t As Double = REInputNumerico(box.Text, ok, True)
        If ok Then value = t
        Return ok
    End Function

    Private Sub frmTechData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Coil(False)

        If loadedFormDpi Then Exit Sub
        loadedFormDpi = True
        DpiLabel(Me)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Coil(True) Then Me.Close()
    End Sub
End Class
