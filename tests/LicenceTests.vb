Imports RE

Public Class LicenceTests

  ' The start as Program.Main runs it: the loading screen opens frmRegister; a code entered there is
  ' refused, and closing it leaves StartMainForm False.
  <Fact> Public Sub StartRefusesUnregisteredCopyAndEnteredCode()
    Dim loading As New frmLoadingAndUpdate
    Dim entered As Integer = 0
    Dim refusal As String = Nothing
    Dim t As New Timer With {.Interval = 300}
    AddHandler t.Tick, Sub()
                         Dim register As Form = Nothing, other As Form = Nothing
                         For Each f As Form In Application.OpenForms
                           If TypeOf f Is frmRegister Then register = f Else If f.GetType().Name = "MessageBoxForm" Then other = f
                         Next
                         If other IsNot Nothing Then
                           refusal = other.Text
                           other.Close()
                         ElseIf register IsNot Nothing AndAlso entered = 0 Then
                           entered = 1
                           Dim regCtl As Control = register.Controls(0)
                           regCtl.Controls.OfType(Of TextBox).First.Text = "1234-5678"
                           regCtl.BeginInvoke(New MethodInvoker(AddressOf regCtl.Controls.OfType(Of Button).First.PerformClick))
                         ElseIf register IsNot Nothing AndAlso refusal IsNot Nothing Then
                           register.Close()
                         End If
                       End Sub
    t.Start()
    loading.ShowDialog()
    t.Stop()
    Assert.Equal(1, entered)
    Assert.Equal("Registration", refusal)
    Assert.False(loading.StartMainForm)
  End Sub

  ' The installer's AfterInstall step gives everyone full control of DIR; on Linux the ACL call fails
  ' and is swallowed. Mono's Install raises no AfterInstall, so the test raises it as installutil does.
  <Fact> Public Sub InstallerRunsAfterInstallAndSwallowsTheAclFailure()
    Dim installer As New ZenreVanInstaller With {.Context = New Configuration.Install.InstallContext()}
    installer.Context.Parameters("DIR") = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "recalc-install")).FullName
    GetType(Configuration.Install.Installer).GetMethod("OnAfterInstall", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(installer, {New Collections.Hashtable})
  End Sub

End Class
