''' <summary>
''' Circuits of the heating coil (button "Circuiti").
''' </summary>
Public Class Form9
    Inherits frmCircuits

    Protected Overrides Sub Coil(ByVal save As Boolean)
        Exchange(save, frmMain.CIRCUITI__RE)
        If save Then frmForm1.REGetInputUNO()
    End Sub
End Class
