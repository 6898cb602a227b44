''' <summary>
''' Technical data of the cooling coil (button "Dati Tecnici"): Form10's layout on the cooling
''' coil's fields.
''' </summary>
Public Class Form20
    Inherits Form10

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, COOLER_MAX_PRESSURE_DROP, frmMain.ALTEZZA_slm__DUE__RE, frmMain.FATTORE_SPORCAMENTO__DUE__RE, _
                        frmMain.FATTORE_SICUREZZA__DUE__RE, frmMain.MAX_dp1_DUE__RE, frmMain.DEFINIZIONE_ARIA__DUE__RE)
    End Function
End Class
