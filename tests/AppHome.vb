Imports System.Runtime.InteropServices
Imports Xunit.Abstractions

<Assembly: Xunit.TestFramework("RE.Tests.AppHome", "RE.Tests")>

''' <summary>
''' Under Mono, Application.StartupPath comes from the command line, which names the test host. This
''' points it at the test output folder, where the build puts RE.exe beside its data and engine.
''' </summary>
Public Class AppHome
  Inherits Xunit.Sdk.XunitTestFramework

  <DllImport("__Internal")> Private Shared Function mono_runtime_set_main_args(argc As Integer, argv As String()) As Integer
  End Function

  Public Sub New(sink As IMessageSink)
    MyBase.New(sink)
    mono_runtime_set_main_args(1, New String() {IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RE.exe")})
    Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
  End Sub
End Class
