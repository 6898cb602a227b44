''' <summary>
''' Header dialog ("Collett."), one form for the four coils: Form8 heating, Form18 cooling, Form28
''' evaporating and Form38 condensing. Each of them hands its coil's two header fields to Exchange,
''' the same two the calculation passes to the engine as header values 1 and 2. The dialog shows
''' them and writes the choice back on OK.
''' </summary>
Public MustInherit Class frmHeader
    Dim loadedFormDpi As Boolean = False

    ' Header diameters of the engine: item n is code n (1/4" = 1 ... 4" = 11), "Auto" is -1 and
    ' leaves the size to the engine. Heating and cooling keep the material (CU 1, FE 2) as the first
    ' value, as FrmAll does (DllFunctions.GetHeaderValue1/2); evaporating and condensing give two
    ' diameters instead.
    Private Shared ReadOnly Diameters() As String = {"Auto", "1/4", "3/8", "1/2", "3/4", "1", "1 1/4", "1 1/2", "2", "2 1/2", "3", "4"}

    ''' <summary>Calls Exchange with the coil's own header fields.</summary>
    Protected MustOverride Sub Coil(ByVal save As Boolean)

    ''' <summary>
    ''' save False shows value1 and value2 in the two lists, save True writes the lists back.
    ''' </summary>
    Protected Sub Exchange(ByVal save As Boolean, ByVal material As Boolean, ByRef value1 As Integer, ByRef value2 As Integer)
        If save Then
            If material Then value1 = ComboBox1.SelectedIndex + 1 Else value1 = DiameterCode(ComboBox1)
            value2 = DiameterCode(ComboBox2)
            Exit Sub
        End If

        ComboBox1.Items.Clear()
        If material Then
            ComboBox1.Items.AddRange(New Object() {"CU", "FE"})
            ' Any code other than 1 (copper) shows steel, the heating default.
            If value1 = 1 Then ComboBox1.SelectedIndex = 0 Else ComboBox1.SelectedIndex = 1
        Else
            ShowDiameter(ComboBox1, value1)
        End If
        ShowDiameter(ComboBox2, value2)
    End Sub

    Private Sub ShowDiameter(ByVal cmb As ComboBox, ByVal code As Integer)
        cmb.Items.Clear()
        cmb.Items.AddRange(Diameters)
        ' A code outside 1-11 is shown as Auto.
        If code >= 1 And code <= 11 Then cmb.SelectedIndex = code Else cmb.SelectedIndex = 0
    End Sub

    Private Function DiameterCode(ByVal cmb As ComboBox) As Integer
        If cmb.SelectedIndex <= 0 Then Return -1
        Return cmb.SelectedIndex
    End Function

    Private Sub frmHeader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Coil(False)

        If loadedFormDpi Then Exit Sub
        loadedFormDpi = True
        DpiLabel(Me)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Coil(True)
        Me.Close()
    End Sub
End Class
