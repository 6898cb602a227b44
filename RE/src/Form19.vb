''' <summary>
''' Circuits of the cooling coil (button "Circuiti").
''' </summary>
Public Class Form19
    Inherits frmCircuits

    Protected Overrides Sub Coil(ByVal save As Boolean)
        Exchange(save, frmMain.CIRCUITI__DUE__RE)
        If save Then frmForm1.REGetInputDUE()
    End Sub
End Class
