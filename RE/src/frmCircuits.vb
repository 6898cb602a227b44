''' <summary>
''' Circuits dialog ("Circuiti"), one form for the four coils: Form9 heating, Form19 cooling, Form29
''' evaporating and Form39 condensing. The choice is the coil's CIRCUITI code the calculation
''' passes to the engine: 1 headers on the same side, 2 on opposite sides, 3 a given number of
''' circuits, typed in the circuits box of the coil panel.
''' </summary>
Public MustInherit Class frmCircuits
    Dim loadedFormDpi As Boolean = False

    ''' <summary>
    ''' The window that opened the dialog: its coil panel is refreshed on OK, so the circuits box
    ''' shows "Same"/"Opp." or opens for the number.
    ''' </summary>
    Public frmForm1 As frmMain

    ''' <summary>Calls Exchange with the coil's CIRCUITI field and refreshes the coil's panel.</summary>
    Protected MustOverride Sub Coil(ByVal save As Boolean)

    Protected Sub Exchange(ByVal save As Boolean, ByRef circuits As Integer)
        If save Then
            If RadioButton1.Checked Then
                circuits = 1
            ElseIf RadioButton2.Checked Then
                circuits = 2
            ElseIf RadioButton3.Checked Then
                circuits = 3
            End If
        Else
            RadioButton1.Checked = (circuits = 1)
            RadioButton2.Checked = (circuits = 2)
            RadioButton3.Checked = (circuits = 3)
        End If
    End Sub

    Private Sub frmCircuits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Coil(False)

        If loadedFormDpi Then Exit Sub
        loadedFormDpi = True
        DpiLabel(Me)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Coil(True)
        Me.Close()
    End Sub
End Class
