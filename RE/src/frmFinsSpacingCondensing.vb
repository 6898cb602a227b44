''' <summary>
''' Fin spacing of the condensing coil (button "Passo").
''' </summary>
Public Class frmFinsSpacingCondensing
    Inherits frmFinsSpacing

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, frmMain.PASSO__Condenser__RE, frmMain.ALETTE__Condenser__RE, frmMain.GEOMETRIA__Condenser__RE, frmMain.PASSO_LIBERO__Condenser__RE)
    End Function
End Class
