<System.ComponentModel.RunInstaller(True)> Partial Class ZenreVanInstaller
  Inherits System.Configuration.Install.Installer

  'Installer esegue l'override del metodo Dispose sul proprio componente Container. Pulisce i componenti elencati in questa origine utilizzando Dispose.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Richiesto da Progettazione componenti
  Private components As System.ComponentModel.IContainer

  'NOTA: la procedura che segue è richiesta da Progettazione componenti
  'Può essere modificata in Progettazione componenti.  
  'Non modificarla nell'editor del codice.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    '
    'ZenreVanInstaller
    '

  End Sub

End Class
