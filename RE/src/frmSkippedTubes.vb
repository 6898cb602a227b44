''' <summary>
''' Not used (skipped) tubes, one form for the four coils: Form41 heating, Form12 cooling, Form22
''' evaporating and Form32 condensing, opened from the button beside the number of rows. The count
''' is the coil's TUBI_SALTATI field the calculation passes to the engine; the coil panel shows it
''' as the caption of that button when it is refreshed (Form1_activated, after the dialog closes).
''' </summary>
Public MustInherit Class frmSkippedTubes
    Dim loadedFormDpi As Boolean = False

    ''' <summary>Returns Exchange with the coil's TUBI_SALTATI field.</summary>
    Protected MustOverride Function Coil(ByVal save As Boolean) As Boolean

    ''' <summary>
    ''' save False shows the count; save True stores the typed count and reports whether it was a
    ''' whole number from 0 up (the dialog stays open otherwise).
    ''' </summary>
    Protected Function Exchange(ByVal save As Boolean, ByRef tubes As Double) As Boolean
        If Not save Then
            TextBox1.Text = tubes
            Return True
        End If

        Dim ok As Boolean
        Dim value As Double = REInputNumerico(TextBox1.Text, ok, True)
        If Not ok Then Return False
        If value < 0 Or value <> Int(value) Then
            ShowMessage("Inserted value is not valid")
            Return False
        End If
        tubes = value
        Return True
    End Function

    Private Sub frmSkippedTubes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Coil(False)

        If loadedFormDpi Then Exit Sub
        loadedFormDpi = True
        DpiLabel(Me)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Coil(True) Then Me.Close()
    End Sub
End Class
