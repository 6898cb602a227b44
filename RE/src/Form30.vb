''' <summary>
''' Technical data of the evaporating coil (button "Dati Tecnici"), with the refrigerant's
''' superheating, condensing temperature and subcooling.
''' </summary>
Public Class Form30

    Protected Overrides Function Coil(ByVal save As Boolean) As Boolean
        Return Exchange(save, EVAPORATOR_MAX_PRESSURE_DROP, frmMain.ALTEZZA_slm__Evaporator__RE, frmMain.FATTORE_SPORCAMENTO__Evaporator__RE, _
                        frmMain.FATTORE_SICUREZZA__Evaporator__RE, frmMain.MAX_dp1__Evaporator__RE, frmMain.DEFINIZIONE_ARIA__Evaporator__RE) _
            AndAlso Temperature(save, txtSuperheat, frmMain.T1_D_SURR__Evaporator__RE) _
            AndAlso Temperature(save, txtCondensing, frmMain.T1_COND__Evaporator__RE) _
            AndAlso Temperature(save, txtSubcooling, frmMain.T1_D_SOTT__Evaporator__RE)
    End Function
End Class
