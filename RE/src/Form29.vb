''' <summary>
''' Circuits of the evaporating coil (button "Circuiti").
''' </summary>
Public Class Form29
    Inherits frmCircuits

    Protected Overrides Sub Coil(ByVal save As Boolean)
        Exchange(save, frmMain.CIRCUITI__Evaporator__RE)
        If save Then frmForm1.REGetInputTRE()
    End Sub
End Class
