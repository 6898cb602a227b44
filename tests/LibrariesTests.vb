Imports AxPrezzi
Imports IPC

Public Class LibrariesTests

  ''' <summary>
  ''' Both calls should return False when no running instance answers them; the sent text is two
  ''' parts joined by splitString.
  ''' </summary>
  <Fact> Public Sub IpcReportsFalseWhenNoRunningInstanceAnswers()
    Assert.False(IPCMessages.BringRunningInstanceToFront(IPCMessages.PROGRAM.RECALC))
    Assert.False(IPCMessages.SendMessageToRunningInstance(IPCMessages.PROGRAM.REVENT, "x" & IPCMessages.splitString & "y"))
  End Sub

  ''' <summary>
  ''' The control is never placed on a form, so its ActiveX object does not exist and calls to it
  ''' throw AxHost's InvalidActiveXStateException.
  ''' </summary>
  <Fact> Public Sub PriceControlWithoutActiveXThrowsInvalidState()
    Dim prices As New AxPrezziCtrl
    Dim price As Double
    Assert.Throws(Of AxHost.InvalidActiveXStateException)(Function() prices.Calculate(price))
    Assert.Throws(Of AxHost.InvalidActiveXStateException)(Function() prices.MDOP)
  End Sub

End Class
