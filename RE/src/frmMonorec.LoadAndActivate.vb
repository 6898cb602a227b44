Imports RegistrationControl.Registration
Imports REcalc.REcalcFunctions
Imports REcalc.Globals
Imports REcalc.GlobalVars
Imports REcalc.SharedFunctions
Imports REcalc.Zipper



Partial Public Class frmMonorec
    Inherits System.Windows.Forms.Form


    Private Sub Form70_Load(sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Items(0) throws if the designer left the combo empty.
        cmbNrPiecesE.SelectedItem = cmbNrPiecesE.Items(0)
        cmbNrPiecesS.SelectedItem = cmbNrPiecesS.Items(0)

        Text = "Monorec - Ver. " + VersionInfo.Version
        Try
            ' Any failure here is swallowed, so the form still opens without the print control.
            _ctlPrintMonorecResult.Visible = False
            _ctlPrintMonorecResult.Location = New Point(0, 0)
            Me.Controls.Add(_ctlPrintMonorecResult)
        Catch
        End Try

        ComboBox7.Items.Clear()

        Dim Text6 As String = "WINTER"
        Dim Text7 As String = "SUMMER"
        Try
            ' If translation fails, the English text is kept.
            Text6 = Translate(Text6, ConfCountry)
        Catch ex As Exception
        End Try
        Try
            Text7 = Translate(Text7, ConfCountry)
        Catch ex As Exception
        End Try

        ComboBox7.Items.Add(Text6)
        ComboBox7.Items.Add(Text7)
        ' Index 0 is WINTER because it is added first.
        ComboBox7.SelectedIndex = 0

        ' Pinning the maximum to the minimum makes the form fixed-size, and Size then takes that
        ' one allowed size.
        MaximumSize = MinimumSize

        Size = MinimumSize


        cmbGeometry2.SelectedIndex = 0
        ' GeometryByIndex reads the combo, so SelectedIndex must be set first.
        S1_GEOMETRY = GeometryByIndex(cmbGeometry2)

        cmbInFinSpacing2.SelectedIndex = 1
        ' Set by hand rather than read from the combo: index 1 stands for spacing 2, so keep both
        ' in step if the default index changes.
        S1_FINSPACING = 2

        ComboBox9.SelectedIndex = 3
        ' The Integer becomes "6" through implicit conversion.
        TextBox43.Text = 6


        cmbGeometry1.SelectedIndex = 0
        E1_GEOMETRY = GeometryByIndex(cmbGeometry1)
        cmbInFinSpacing1.SelectedIndex = 2
        ' Same index-plus-one rule as the S1 default: index 2 gives spacing 3.
        E1_FINSPACING = 3

        ComboBox8.SelectedIndex = 3
        TextBox13.Text = 6

        ' Code 2 makes Activated show "Etyl. Glyc. 20%", with FLUIDO_bis__RE as the percentage.
        FLUIDO__RE = 2 'Etyl.Glyc. 20% water solution
        FLUIDO_bis__RE = 20 'Etyl.Glyc. 20% water solution

        lblFrost.Text = ""

        TextBox72.Hide()
        Label119.Hide()
        Label120.Hide()
        Label121.Hide()
        Label122.Hide()
        Label125.Hide()
        Label126.Hide()
        TextBox81.Hide()
        TextBox82.Hide()
        TextBox83.Hide()
        TextBox84.Hide()
        txtOutLength1.Hide()
        TextBox78.Hide()
        TextBox79.Hide()
        TextBox80.Hide()
        ' Hidden boxes are also cleared so stale values are not left in them.
        txtOutLength1.Clear()
        TextBox78.Clear()
        TextBox79.Clear()
        TextBox80.Clear()

        status_FT = 0
        status_FT_bis = 0

        txtInLength1.BackColor = Color.White
        txtInHeight1.BackColor = Color.White
        txtInLength2.BackColor = Color.White
        txtInHeight2.BackColor = Color.White

        Try
            ' Only direct children are visited, so controls inside containers are not translated
            ' here. Controls without a Tag are skipped.
            For Each ctl As Control In Controls
                If ctl.Tag <> Nothing Then
                    Try
                        TranslateCtl(ctl)
                    Catch ex As Exception
                    End Try
                End If
            Next
        Catch er As Exception
        End Try

        ' Guards DpiLabel so a second Load on the same instance does not scale the labels twice.
        If loadedFormDpi Then Exit Sub
        loadedFormDpi = True
        DpiLabel(Me)
    End Sub

    ''' <summary>
    ''' Mono raises no Activated when a modal dialog or message box closes: it enables this window
    ''' again. A shown window then runs Form70_activated, as Activated does on Windows.
    ''' </summary>
    Private Sub frmMonorec_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Enabled And Visible Then Form70_activated(sender, e)
    End Sub

    Private Sub Form70_activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so the label follows any change other forms make to the shared
        ' fluid fields. For codes 7 to 9, FLUIDO_bis__RE is a variant index, not a percentage. An
        ' unknown code or index leaves the label unchanged.
        If FLUIDO__RE = 1 Then
            Label61.Text = "Water"
        ElseIf FLUIDO__RE = 10 Then
            Label61.Text = "Other"
        ElseIf FLUIDO__RE = 2 Then
            Label61.Text = "Etyl. Glyc. " + FLUIDO_bis__RE.ToString + "%"
        ElseIf FLUIDO__RE = 3 Then
            Label61.Text = "Prop. Glyc. " + FLUIDO_bis__RE.ToString + "%"
        ElseIf FLUIDO__RE = 4 Then
            Label61.Text = "Pekasol 50 " + FLUIDO_bis__RE.ToString + "%"
        ElseIf FLUIDO__RE = 5 Then
            Label61.Text = "Pekasol L " + FLUIDO_bis__RE.ToString + "%"
        ElseIf FLUIDO__RE = 6 Then
            Label61.Text = "Glykosol " + FLUIDO_bis__RE.ToString + "%"
        ElseIf FLUIDO__RE = 7 Then
            If FLUIDO_bis__RE = 0 Then
                Label61.Text = "Tyfoxit 1.10"
            ElseIf FLUIDO_bis__RE = 1 Then
                Label61.Text = "Tyfoxit 1.15"
            ElseIf FLUIDO_bis__RE = 2 Then
                Label61.Text = "Tyfoxit 1.20"
            ElseIf FLUIDO_bis__RE = 3 Then
                Label61.Text = "Tyfoxit 1.24"
            End If
        ElseIf FLUIDO__RE = 8 Then
            If FLUIDO_bis__RE = 0 Then
                Label61.Text = "Tyfoxit F 20"
            ElseIf FLUIDO_bis__RE = 1 Then
                Label61.Text = "Tyfoxit F 30"
            ElseIf FLUIDO_bis__RE = 2 Then
                Label61.Text = "Tyfoxit F 40"
            ElseIf FLUIDO_bis__RE = 3 Then
                Label61.Text = "Tyfoxit F 50"
            ElseIf FLUIDO_bis__RE = 4 Then
                Label61.Text = "Tyfoxit F 60"
            End If
        ElseIf FLUIDO__RE = 9 Then
            If FLUIDO_bis__RE = 0 Then
                Label61.Text = "Hycool 20"
            ElseIf FLUIDO_bis__RE = 1 Then
                Label61.Text = "Hycool 30"
            ElseIf FLUIDO_bis__RE = 2 Then
                Label61.Text = "Hycool 40"
            ElseIf FLUIDO_bis__RE = 3 Then
                Label61.Text = "Hycool 45"
            ElseIf FLUIDO_bis__RE = 4 Then
                Label61.Text = "Hycool 50"
            End If
        End If

        Dim PressioneMsl As Double = PressureAMSL(GetAMSLForDLLCall(ALTEZZA_slm__RE))
        ' F2 rounds and CDbl then drops trailing zeros, e.g. 101325 * 0.001 gives "101.33", and
        ' 101300 gives 101.3.
        Label62.Text = "Air at  " & CDbl(String.Format("{0:F2}", PressioneMsl * 0.001)) & "  kPa"

        ' The factor is stored as a fraction: 0.1 shows as "S.F. = 10 %".
        txtFluidInCapacity1.Text = "S.F. = " & CDbl(String.Format("{0:F2}", (FATTORE_SICUREZZA__RE_E1 * 100))) & " %"
        txtFluidInCapacity2.Text = "S.F. = " & CDbl(String.Format("{0:F2}", (FATTORE_SICUREZZA__RE_S1 * 100))) & " %"

        ' Air condition

        txtInPressureDrop1.Text = AIR_PRESSUREDROP_DEF_E1
        txtInPressureDrop2.Text = AIR_PRESSUREDROP_DEF_S1


    End Sub

End Class
