Imports Microsoft.Win32
Imports System.Security.AccessControl
Imports System.Windows.Forms
Imports System.Configuration.Install

Module Program
  'registration key
  Private _REG_REGISTRY_KEY As String = "Software\\Gardetro Est S.p.A."
  '/////////////////////////////////////////////////////////////////////////

  'registry key for Registration Code information
  Private _REG_KEY As String = "regKey"
  '/////////////////////////////////////////////////////////////////////////

  'registry key for Registration Status information
  Private _STATUS_KEY As String = "status"
  '/////////////////////////////////////////////////////////////////////////

  'registry key for ZenreVan version information
  Private _ZENREVAN_VERSION_KEY As String = "zenrevan"
  '/////////////////////////////////////////////////////////////////////////

  Public Function Main(ByVal cmdArgs() As String) As Integer
    Dim fv As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
    VersionInfo.Version = fv.FileMajorPart.ToString & "." & fv.FileMinorPart.ToString & "." & fv.FileBuildPart.ToString
    fv = Nothing
    ' Runs after VersionInfo.Version is set because it writes that value into the current user's
    ' registry key; calling it earlier would store whatever the property held before.
    Call SetZenreVanVersion()
    Dim loading As frmLoadingAndUpdate = New frmLoadingAndUpdate
    ' ShowDialog blocks until the loading form closes, and its StartMainForm property then decides
    ' whether the rest of Main runs at all.
    loading.ShowDialog()

    ' Inside this branch the Recovery call passes zero or Nothing for every coil argument and sets
    ' onlyCheckPassword to True, so only regCtl.REcoveryPassword matters. CheckReturnValue is told
    ' to check only the password and not to prompt, so isRecoveryEnabled is False just for codes
    ' 1000, 1037 and 1038, and True for 0 or any other code.
    If loading.StartMainForm = True Then
      ' Monorec is enabled when the engine accepts the recovery password (password-only check).
      isRecoveryEnabled = CheckReturnValue(Recovery(0, 0, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, _
          Nothing, Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
          Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
          Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, regCtl.REcoveryPassword, True, IntPtr.Zero, IntPtr.Zero, 0, 0, 0), True, True)
      Dim MainForm As frmMain = New frmMain
      ' ShowDialog keeps Main here until the main form closes, after which Main returns and the
      ' program ends.
      frmMain.ShowDialog()
    End If
  End Function

  '---------------------------------------------------
  'Function for update ZenreVan version
  '---------------------------------------------------
  Public Function SetZenreVanVersion() As String
    Try
      ' CreateSubKey opens the key for writing under HKEY_CURRENT_USER and creates it on first
      ' run; any failure is absorbed by the empty Catch.
      Dim regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(_REG_REGISTRY_KEY)
      regKey.SetValue(_ZENREVAN_VERSION_KEY, VersionInfo.Version)
      regKey.Close()
    Catch ex As Exception
    End Try
  End Function
  '---------------------------------------------------

  '---------------------------------------------------
  'Function for update ZenreVan information
  '---------------------------------------------------
  Public Function SetZenreVanValue(valueName As String, ByVal value As String) As String
    Try
      Dim regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(_REG_REGISTRY_KEY)
      ' RegistryKey.SetValue rejects a null value, so Nothing is stored as an empty string, which
      ' GetZenreVanValue turns back into Nothing.
      If value Is Nothing Then value = ""
      regKey.SetValue(valueName, value)
      regKey.Close()
    Catch ex As Exception
    End Try
  End Function
  '---------------------------------------------------

  '---------------------------------------------------
  'Function for get ZenreVan information
  '---------------------------------------------------
  Public Function GetZenreVanValue(valueName As String) As String
    Dim ReturnedValue As String = Nothing
    Try
      ' OpenSubKey returns Nothing when the key does not exist yet; the following GetValue then
      ' throws, the Catch absorbs it and ReturnedValue stays Nothing.
      Dim regKey As RegistryKey = Registry.CurrentUser.OpenSubKey(_REG_REGISTRY_KEY)
      ' A missing value name yields Nothing, and the Object result is converted to String
      ' implicitly.
      ReturnedValue = regKey.GetValue(valueName)
      regKey.Close()
    Catch ex As Exception
    End Try
    ' VB string comparison treats Nothing as equal to "", so a missing value and an empty one both
    ' come back as Nothing; storing Nothing with SetZenreVanValue and reading it back here returns
    ' Nothing again.
    If ReturnedValue = "" Then ReturnedValue = Nothing
    Return ReturnedValue
  End Function
  '---------------------------------------------------
End Module
