''' <summary>
''' Fin spacing of the evaporating coil (button "Passo").
''' </summary>
Public Class frmFinsSpacingEvaporating
    Inherits frmFinsSpacing

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, frmMain.PASSO__Evaporator__RE, frmMain.ALETTE__Evaporator__RE, frmMain.GEOMETRIA__Evaporator__RE, frmMain.PASSO_LIBERO__Evaporator__RE)
    End Function
End Class
