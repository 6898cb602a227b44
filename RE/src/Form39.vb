''' <summary>
''' Circuits of the condensing coil (button "Circuiti").
''' </summary>
Public Class Form39
    Inherits frmCircuits

    Protected Overrides Sub Coil(ByVal save As Boolean)
        Exchange(save, frmMain.CIRCUITI__Condenser__RE)
        If save Then frmForm1.REGetInputQUA()
    End Sub
End Class
