''' <summary>
''' Technical data of the heating coil (button "Dati Tecnici"). Form20 is the same dialog on the
''' cooling coil's fields.
''' </summary>
Public Class Form10

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, HEATER_MAX_PRESSURE_DROP, frmMain.ALTEZZA_slm__RE, frmMain.FATTORE_SPORCAMENTO__RE, _
                        frmMain.FATTORE_SICUREZZA__RE, frmMain.MAX_dp1_UNO__RE, frmMain.DEFINIZIONE_ARIA__RE)
    End Function
End Class
