''' <summary>
''' Technical data of the condensing coil (button "Dati Tecnici"), with the refrigerant's hot-gas
''' superheating and subcooling.
''' </summary>
Public Class Form40

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, CONDENSER_MAX_PRESSURE_DROP, frmMain.ALTEZZA_slm__Condenser__RE, frmMain.FATTORE_SPORCAMENTO__Condenser__RE, _
                        frmMain.FATTORE_SICUREZZA__Condenser__RE, frmMain.MAX_dp1__Condenser__RE, frmMain.DEFINIZIONE_ARIA__Condenser__RE) _
            AndAlso Temperature(save, txtSuperheat, frmMain.T1_D_SURR__Condenser__RE) _
            AndAlso Temperature(save, txtSubcooling, frmMain.T1_D_SOTT__Condenser__RE)
    End Function
End Class
