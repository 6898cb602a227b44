Imports System.IO
Imports System.Security.AccessControl
Imports System.ComponentModel
Imports System.Configuration.Install

Public Class ZenreVanInstaller

  Public Sub New()
    MyBase.New()
    'This call is required by the Installer Designer.
    InitializeComponent()
    'Add initialization code after the call to InitializeComponent
  End Sub


  ''' <summary>
  ''' Reads the DIR setup parameter from the installer context and applies the new permissions to
  ''' that folder once installation has finished.
  ''' </summary>
  Private Sub ZenreVanInstaller_AfterInstall(ByVal sender As Object, ByVal e As System.Configuration.Install.InstallEventArgs) Handles Me.AfterInstall
    Dim installDir As String = Me.Context.Parameters("DIR")
    SetACE(installDir)
  End Sub

  Public Sub SetACE(ByVal dir As String)
    Try
      Dim dirInfo As DirectorySecurity = Directory.GetAccessControl(dir)
      ' The security read above is replaced by a new, empty DirectorySecurity. With protection on
      ' and inherited rules not copied, the folder ends up with only the rule added below, which
      ' flows down to subfolders and files. Any failure is dropped, so the install still
      ' completes.
      dirInfo = New DirectorySecurity
      dirInfo.SetAccessRuleProtection(True, False)

      Dim rule As FileSystemAccessRule = New FileSystemAccessRule("everyone", FileSystemRights.FullControl, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow)
      dirInfo.AddAccessRule(rule)
      Directory.SetAccessControl(dir, dirInfo)
    Catch ex As Exception
    End Try
  End Sub
End Class
