''' <summary>
''' Fin spacing of the cooling coil (button "Passo").
''' </summary>
Public Class frmFinsSpacingCooling
    Inherits frmFinsSpacing

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, frmMain.PASSO__DUE__RE, frmMain.ALETTE__DUE__RE, frmMain.GEOMETRIA__DUE__RE, frmMain.PASSO_LIBERO__DUE__RE)
    End Function
End Class
