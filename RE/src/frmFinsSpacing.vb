''' <summary>
''' Fin spacing dialog ("Passo") of the cooling, evaporating and condensing coils
''' (frmFinsSpacingCooling, frmFinsSpacingEvaporating, frmFinsSpacingCondensing), with the rules
''' of the heating one (frmFinsSpacingHeating) applied to the coil's own PASSO, ALETTE, GEOMETRIA
''' and PASSO_LIBERO fields. PASSO is a preset code: 1 to 15 for RadioButton1 to RadioButton15
''' (1.6 to 6 mm), 16 for radio14 (1.4 mm), 21 for the free value of TextBox1.
''' </summary>
Public MustInherit Class frmFinsSpacing
    Inherits frmFinsSpacingLayout
    Dim loadedFormDpi As Boolean = False

    ''' <summary>Returns Exchange with the coil's fields.</summary>
    Protected MustOverride Function Coil(ByVal save As Boolean) As Boolean

    ''' <summary>The preset buttons by PASSO code (index 0 unused).</summary>
    Private Function Presets() As RadioButton()
        Return New RadioButton() {Nothing, RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6, _
                                  RadioButton7, RadioButton8, RadioButton9, RadioButton10, RadioButton11, RadioButton12, _
                                  RadioButton13, RadioButton14, RadioButton15, radio14}
    End Function

    ''' <summary>
    ''' save False shows the stored spacing; save True stores the choice with the fin type it
    ''' implies for the geometry, and returns False (dialog stays open) on a rejected free value.
    ''' </summary>
    Protected Function Exchange(ByVal save As Boolean, ByRef passo As Integer, ByRef alette As Integer, _
                                ByVal geometria As Integer, ByRef passoLibero As Double) As Boolean
        Dim radios() As RadioButton = Presets()
        If Not save Then
            If passo >= 1 And passo <= 16 Then radios(passo).Checked = True
            ' The 1.4 preset only for geometries 23 to 30.
            radio14.Visible = (geometria >= 23 And geometria <= 30)
            ' The free value is open only when it is the stored choice; the presets are then locked.
            RadioButton21.Enabled = False
            TextBox1.Clear()
            TextBox1.ReadOnly = True
            If passo = 21 Then
                RadioButton21.Enabled = True
                RadioButton21.Checked = True
                TextBox1.Show()
                TextBox1.ReadOnly = False
                TextBox1.Text = passoLibero
                For i As Integer = 1 To 15
                    radios(i).Enabled = False
                Next
            End If
            Return True
        End If

        Dim code As Integer = 0
        For i As Integer = 1 To 16
            If radios(i).Checked Then code = i
        Next

        Select Case geometria
            Case 1, 2, 4, 23 To 30
                ' Fin type by preset: 1 up to 3 mm, 3 for 3.2 to 4, 4 for 4.2 and 5, 5 from 5.5.
                If code > 0 Then
                    passo = code
                    If code <= 8 Then
                        alette = 1
                    ElseIf code <= 11 Then
                        alette = 3
                    ElseIf code <= 13 Then
                        alette = 4
                    Else
                        alette = 5
                    End If
                End If
            Case 3, 31
                ' 2 up to 3.2 mm, 4 from 3.6 to 5, 5 above; no 1.4 preset here.
                If code > 0 And code <= 15 Then
                    passo = code
                    If code <= 9 Then
                        alette = 2
                    ElseIf code <= 13 Then
                        alette = 4
                    Else
                        alette = 5
                    End If
                End If
            Case 9, 11, 12, 16 To 21
                If RadioButton21.Checked Then passo = 21

                Dim iErr As Boolean = False
                Dim spacing As Double = REInputNumerico(Me.TextBox1.Text, iErr, True)
                If Not iErr Then Return False
                If spacing < 1.6 Or spacing > 12.0 Then
                    ShowMessage("Out of Range. Fin Spacing: 1.6-12.0")
                    Return False
                End If
                passoLibero = spacing

                If spacing <= 3.5 Then
                    alette = 21
                ElseIf spacing <= 5.0 Then
                    alette = 22
                ElseIf spacing <= 7.0 Then
                    alette = 23
                ElseIf spacing <= 10.0 Then
                    alette = 24
                ElseIf spacing <= 11.0 Then
                    alette = 25
                Else
                    alette = 26
                End If
        End Select
        Return True
    End Function

    Private Sub frmFinsSpacing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Coil(False)

        If loadedFormDpi Then Exit Sub
        loadedFormDpi = True
        DpiLabel(Me)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Coil(True) Then Me.Close()
    End Sub
End Class
