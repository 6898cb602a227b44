Imports System.Reflection

''' <summary>
''' The tests use the program's windows as the user does: the controls, fields and handlers are
''' Friend/Private in RE, so they are reached by name, and their own events are raised.
''' </summary>
Friend Module Ui

  Friend Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

  Friend Function Ctl(o As Object, name As String) As Object
    Dim p As PropertyInfo = o.GetType().GetProperty(name, Hidden)
    If p IsNot Nothing Then Return p.GetValue(o)
    Return o.GetType().GetField(name, Hidden).GetValue(o)
  End Function

  Friend Function Num(o As Object, name As String) As Double
    Return CDbl(Ctl(o, name).Text)
  End Function

  ' Raises a control's own event (OnClick, OnLeave...), so whatever the program wired to it runs.
  Friend Sub Raise(c As Object, Optional onEvent As String = "OnClick")
    GetType(Control).GetMethod(onEvent, Hidden).Invoke(c, {EventArgs.Empty})
  End Sub

  ' Runs a window's event handler by name, as its event does.
  Friend Sub Click(o As Object, handler As String)
    o.GetType().GetMethod(handler, Hidden).Invoke(o, {Nothing, EventArgs.Empty})
  End Sub

  ' Runs the action and answers every message box it shows (OK), returning their texts; any other
  ' modal dialog of the program is given to onDialog.
  Friend Function Answering(action As Action, Optional onDialog As Action(Of Form) = Nothing) As List(Of String)
    Dim shown As New List(Of String)
    Dim t As New Timer With {.Interval = 100}
    AddHandler t.Tick, Sub()
                         For Each d As Form In Application.OpenForms.Cast(Of Form).ToList()
                           If d.GetType().Name = "MessageBoxForm" Then
                             shown.Add(CStr(d.GetType().GetField("msgbox_text", Hidden).GetValue(d)))
                             d.Close()
                           ElseIf d.Modal AndAlso onDialog IsNot Nothing Then
                             onDialog(d)
                           End If
                         Next
                       End Sub
    t.Start()
    Try
      action()
    Finally
      t.Dispose()
    End Try
    Return shown
  End Function

End Module
