' Collects a coil's geometry, tube, header and fin choices and shows the computed results in
' labels. Prepare fills the lists on its first call and, on every call, swaps between a
' fixed-circuit combo in VERIFY mode and a free circuit choice otherwise. Picking a geometry
' drives everything downstream: it re-snaps the height to that geometry's tube step and reloads
' the tube list, X option, fin spacing list and fin material list. Changing the row count, height
' or fin spacing reloads only the lists that depend on it. Clean resets the inputs to defaults and
' clears the result labels.
Option Explicit On

Public Class CoilData

#Region "Variables"
    ''' <summary>
    ''' Set by the first Prepare; until then Prepare only builds the lists and skips adding or
    ''' removing the VERIFY-only geometries.
    ''' </summary>
    Private loaded As Boolean = False
    ''' <summary>
    ''' Last X option state seen while the box was visible, so picking a geometry that hides and
    ''' unchecks it does not lose the user's choice.
    ''' </summary>
    Private lastXOptionChecked As Boolean = False
    ''' <summary>
    ''' Makes DpiLabel run at most once per instance even if Load is raised again.
    ''' </summary>
    Private loadedFormDpi As Boolean = False
#End Region

#Region "Functions"
    ''' <summary>
    ''' Restores defaults. Each list selection is wrapped in Try so a list that is still empty or
    ''' too short (for example before Prepare) is left as it is instead of throwing.
    ''' </summary>
    Public Sub Clean()
        Try
            ' Cooling coils default to the second geometry in the list and all other types to the
            ' first, whatever the list currently holds.
            If GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.COOLING Then
                cmbGeometry.SelectedItem = cmbGeometry.Items(1)
            Else
                cmbGeometry.SelectedItem = cmbGeometry.Items(0)
            End If
        Catch exC As Exception
        End Try
        txtLength.Text = ""
        txtHeight.Text = ""
        cmbNumberOfRows.Text = ""
        Try : cmbCircuits.SelectedIndex = 0 : Catch exC As Exception : End Try
        cmbCircuitsFixed.Text = ""
        Try : cmbHeaderConfiguration.SelectedIndex = 1 : Catch exC As Exception : End Try
        Try : cmbHeaderMaterial.SelectedIndex = 1 : Catch exC As Exception : End Try
        Try : cmbHeaderDiameter.SelectedIndex = 0 : Catch exC As Exception : End Try
        ' With the row count just cleared, the call to cmbNumberOfRows_TextChanged reaches
        ' LoadFixedCircuits' empty-text check and leaves the fixed circuit list unchanged.
        Try : cmbTubesMaterialAndThickness.SelectedItem = cmbTubesMaterialAndThickness.Items(0) : cmbNumberOfRows_TextChanged(Nothing, Nothing) : Catch exC As Exception : End Try
        ' Index 3 is "2.1" in the base spacing list and "4.5" in the advanced one.
        Try : cmbFinsSpacing.SelectedItem = cmbFinsSpacing.Items(3) : Catch exC As Exception : End Try
        Try : cmbFinsMaterialAndThickness.SelectedIndex = 0 : Catch exC As Exception : End Try
        chkXOption.Checked = False
        lblResultCircuits.Text = ""
        lblResultExtimatedWeight.Text = ""
        lblResultHeader.Text = ""
        lblResultInsideVolume.Text = ""
        lblResultNumberOfRows.Text = ""
        lblResultPrimarySurface.Text = ""
        lblResultSecondarySurface.Text = ""
    End Sub

    ''' <summary>
    ''' Called whenever the calculation type may have changed; the first call also builds every
    ''' list, so the mode-switch blocks above the build are skipped on that call.
    ''' </summary>
    Public Sub Prepare()
        If GlobalVars.ActualCalcType = GlobalVars.CALC_TYPE.VERIFY Then
            ' In VERIFY mode the circuit count is picked from cmbCircuitsFixed, which is rebuilt
            ' from the current rows and height on the next line.
            GUIFunctions.PrepareControl(cmbNumberOfRows, True)
            cmbCircuits.Visible = False
            cmbCircuitsFixed.Visible = True
            cmbNumberOfRows_TextChanged(Nothing, Nothing)
            ' Adds only when S22-8 is absent, which happens after a non-VERIFY call removed it;
            ' the VERIFY geometries are then appended after the items still present.
            If loaded And Not cmbGeometry.Items.Contains("S22-8") Then
                cmbGeometry.Items.Add("S22-8")
                cmbGeometry.Items.Add("L35-12")
                ' S35-12 is offered only while GlobalVars.regCtl.ZenreVanEnableS3512 is set, and
                ' the removal below checks the same flag.
                If GlobalVars.regCtl.ZenreVanEnableS3512 Then
                    cmbGeometry.Items.Add("S35-12")
                End If
            End If
        Else
            GUIFunctions.PrepareControl(cmbNumberOfRows, False)
            cmbCircuits.Visible = True
            cmbCircuitsFixed.Visible = False
            If loaded And cmbGeometry.Items.Contains("S22-8") Then
                cmbGeometry.Items.Remove("S22-8")
                cmbGeometry.Items.Remove("L35-12")
                If GlobalVars.regCtl.ZenreVanEnableS3512 Then
                    cmbGeometry.Items.Remove("S35-12")
                End If
                ' Mono raises SelectedValueChanged inside Remove, before the item is gone, so the
                ' lists may follow the removed geometry: reload them for the one still selected.
                cmbGeometry_SelectedValueChanged(Nothing, Nothing)
            End If
            ' Falls back to the first geometry when the removals left nothing selected.
            If cmbGeometry.SelectedItem = Nothing Then
                cmbGeometry.SelectedItem = cmbGeometry.Items(0)
            End If
        End If
        If Not loaded Then
            loaded = True
            cmbGeometry.Items.Clear()
            cmbGeometry.Items.Add("S22-8")
            cmbGeometry.Items.Add("S22-10")
            ' On the first build S30-12 and L35-12 are listed only in VERIFY mode; otherwise the
            ' list is S22-8 and S22-10.
            If GlobalVars.ActualCalcType = GlobalVars.CALC_TYPE.VERIFY Then
                cmbGeometry.Items.Add("S30-12")
                cmbGeometry.Items.Add("L35-12")
                If GlobalVars.regCtl.ZenreVanEnableS3512 Then
                    cmbGeometry.Items.Add("S35-12")
                End If
            End If
            ' Selecting S22-10 raises SelectedValueChanged, which loads the tube, X option, fin
            ' spacing and fin material lists for it.
            cmbGeometry.SelectedItem = cmbGeometry.Items(1)
            txtHeight.Clear()
            txtLength.Clear()

            cmbNumberOfRows.Items.Clear()
            ' Row counts run from 0 to MaxRank inclusive, keeping only the values for which
            ' SimpleRank returns True.
            For i As Integer = 0 To ZenreVanFunctions.MaxRank
                If ZenreVanFunctions.SimpleRank(i) Then
                    cmbNumberOfRows.Items.Add(i)
                End If
            Next

            cmbCircuits.Items.Clear()
            cmbCircuits.Items.Add(SharedFunctions.Translate("Same"))
            cmbCircuits.Items.Add(SharedFunctions.Translate("Opposite"))
            ' Index 0 is the translated "Same" entry, matching the default set by Clean.
            cmbCircuits.SelectedIndex = 0

            cmbHeaderConfiguration.Items.Clear()
            cmbHeaderConfiguration.Items.Add("L")
            cmbHeaderConfiguration.Items.Add("T")
            cmbHeaderConfiguration.Items.Add("1/3")
            cmbHeaderConfiguration.SelectedIndex = 1

            cmbHeaderMaterial.Items.Clear()
            cmbHeaderMaterial.Items.Add("CU")
            cmbHeaderMaterial.Items.Add("FE")
            cmbHeaderMaterial.SelectedIndex = 1

            cmbHeaderDiameter.Items.Clear()
            cmbHeaderDiameter.Items.Add("Auto")
            cmbHeaderDiameter.Items.Add("1/2")
            cmbHeaderDiameter.Items.Add("3/4")
            cmbHeaderDiameter.Items.Add("1")
            cmbHeaderDiameter.Items.Add("1 1/4")
            cmbHeaderDiameter.Items.Add("1 1/2")
            cmbHeaderDiameter.Items.Add("2")
            cmbHeaderDiameter.Items.Add("2 1/2")
            cmbHeaderDiameter.Items.Add("3")
            cmbHeaderDiameter.Items.Add("4")
            cmbHeaderDiameter.SelectedIndex = 0

        End If
    End Sub

    ''' <summary>
    ''' Base spacing list of fifteen values from 1.6 to 6.0, defaulting to index 3 ("2.1").
    ''' DropDownList style means only listed values can be chosen.
    ''' </summary>
    Private Sub LoadFinsSpacingBase()
        cmbFinsSpacing.Items.Clear()
        cmbFinsSpacing.Items.Add("1.6")
        cmbFinsSpacing.Items.Add("1.8")
        cmbFinsSpacing.Items.Add("2.0")
        cmbFinsSpacing.Items.Add("2.1")
        cmbFinsSpacing.Items.Add("2.3")
        cmbFinsSpacing.Items.Add("2.5")
        cmbFinsSpacing.Items.Add("2.8")
        cmbFinsSpacing.Items.Add("3.0")
        cmbFinsSpacing.Items.Add("3.2")
        cmbFinsSpacing.Items.Add("3.6")
        cmbFinsSpacing.Items.Add("4.0")
        cmbFinsSpacing.Items.Add("4.2")
        cmbFinsSpacing.Items.Add("5.0")
        cmbFinsSpacing.Items.Add("5.5")
        cmbFinsSpacing.Items.Add("6.0")
        ' This selection raises the spacing events, which reload the fin materials for the new
        ' spacing.
        cmbFinsSpacing.SelectedItem = cmbFinsSpacing.Items(3)
        cmbFinsSpacing.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' Advanced list of twelve values from 3.0 to 12.0. The caller sets the style afterwards, so
    ''' Text is used to pick Count - 3, index 9 ("8.0").
    ''' </summary>
    Private Sub LoadFinsSpacingAdvanced()
        cmbFinsSpacing.Items.Clear()
        cmbFinsSpacing.Items.Add("3.0")
        cmbFinsSpacing.Items.Add("3.5")
        cmbFinsSpacing.Items.Add("4.0")
        cmbFinsSpacing.Items.Add("4.5")
        cmbFinsSpacing.Items.Add("5.0")
        cmbFinsSpacing.Items.Add("5.5")
        cmbFinsSpacing.Items.Add("6.0")
        cmbFinsSpacing.Items.Add("6.5")
        cmbFinsSpacing.Items.Add("7.0")
        cmbFinsSpacing.Items.Add("8.0")
        cmbFinsSpacing.Items.Add("10.0")
        cmbFinsSpacing.Items.Add("12.0")
        cmbFinsSpacing.Text = cmbFinsSpacing.Items(cmbFinsSpacing.Items.Count - 3).ToString
    End Sub

#End Region

#Region "Events"
  Private Sub txt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLength.Enter, txtHeight.Enter
    ' Selecting all makes typing replace the old value; Try covers a sender that is not a TextBox.
    Try : CType(sender, TextBox).SelectAll() : Catch ex As Exception : End Try
  End Sub
  ''' <summary>
  ''' Snaps the typed height to the geometry's tube step, clamps it, warns on extremes and rebuilds
  ''' the fixed circuits. Any failure, such as empty or non-numeric text or no geometry selected, is
  ''' swallowed, so the text and the circuit list stay as they were.
  ''' </summary>
  Private Sub txtHeight_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeight.Leave
    Try
      Dim tubeStep As Double = ZenreVanFunctions.GetTubeStep(ZenreVanFunctions.GetGeometryCodeFromString(cmbGeometry.SelectedItem.ToString))
      Dim actualHeight As Double = CType(txtHeight.Text, Double)
      ' An exact multiple of the step is kept; anything else is rounded to the nearest multiple of
      ' two steps. With a step of 25: 125 stays, while 110 gives Int(110/50 + 0.5) = 2, so 100.
      If actualHeight - Int(actualHeight / tubeStep) * tubeStep <> 0 Then
        actualHeight = Int(actualHeight / (tubeStep * 2.0) + 0.5) * (tubeStep * 2.0)
      End If
      ' Clamped after rounding to between one and 98 tube steps (25 to 2450 with a step of 25).
      If actualHeight > 98 * tubeStep Then
        actualHeight = 98 * tubeStep
      End If
      If actualHeight < tubeStep Then
        actualHeight = tubeStep
      End If
      ' The warnings only inform the user; the height is kept either way.
      If actualHeight < 4 * tubeStep Then
        GlobalVars.frmAllInstance.ShowError("Height value is very small")
      End If
      If actualHeight > 2100 Then
        GlobalVars.frmAllInstance.ShowError("Height value is very high")
      End If
      txtHeight.Text = actualHeight

      LoadFixedCircuits()
    Catch ex As Exception
    End Try
  End Sub

  Private Sub cmbGeometry_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGeometry.SelectedValueChanged
    ' Nothing is selected while the list is being cleared or edited, so there is nothing to load
    ' yet.
    If cmbGeometry.SelectedItem Is Nothing Then Exit Sub
    ' Re-snaps the existing height to the new geometry's tube step, which also rebuilds the fixed
    ' circuits.
    txtHeight_Leave(Nothing, Nothing)
    Dim s As String = cmbGeometry.SelectedItem.ToString

    cmbTubesMaterialAndThickness.Items.Clear()
    ' The state is saved only while the box is visible, so the forced uncheck for geometries that
    ' hide it never overwrites the remembered value.
    If chkXOption.Visible Then
      lastXOptionChecked = chkXOption.Checked
    End If
    If s = "S22-8" Then
      cmbTubesMaterialAndThickness.Items.Add("CU-.28")
      chkXOption.Visible = False
      chkXOption.Checked = False
      LoadFinsSpacingBase()
    ElseIf s = "S22-10" Then
      cmbTubesMaterialAndThickness.Items.Add("CU-.30")
      cmbTubesMaterialAndThickness.Items.Add("CU-.35")
      cmbTubesMaterialAndThickness.Items.Add("CU-.50")
      cmbTubesMaterialAndThickness.Items.Add("CR-.33")
      chkXOption.Visible = True
      chkXOption.Checked = lastXOptionChecked
      LoadFinsSpacingBase()
    ElseIf s = "S30-12" Then
      cmbTubesMaterialAndThickness.Items.Add("CU-.35")
      cmbTubesMaterialAndThickness.Items.Add("CU-.50")
      cmbTubesMaterialAndThickness.Items.Add("CX-.36")
      chkXOption.Visible = True
      chkXOption.Checked = lastXOptionChecked
      LoadFinsSpacingBase()
    Else
      chkXOption.Visible = False
      chkXOption.Checked = False
      cmbTubesMaterialAndThickness.Items.Add("CU-.32")
      ' The extra tube variants are offered only when GlobalVars.regCtl.ZenreVanAllTubesTypes is
      ' set.
      If GlobalVars.regCtl.ZenreVanAllTubesTypes Then
        cmbTubesMaterialAndThickness.Items.Add("CU-.35")
        cmbTubesMaterialAndThickness.Items.Add("CU-.50")
        cmbTubesMaterialAndThickness.Items.Add("CR-.32")
        cmbTubesMaterialAndThickness.Items.Add("CR-.35")
        cmbTubesMaterialAndThickness.Items.Add("CR-.50")
      End If
      LoadFinsSpacingAdvanced()
      If GlobalVars.regCtl.ZenreVanAllFinsTypes Then
        ' Only with ZenreVanAllFinsTypes set can a spacing outside the list be typed.
        cmbFinsSpacing.DropDownStyle = ComboBoxStyle.DropDown
      Else
        cmbFinsSpacing.DropDownStyle = ComboBoxStyle.DropDownList
      End If
    End If
    ' Each branch adds at least one tube entry, so Items(0) exists.
    cmbTubesMaterialAndThickness.SelectedItem = cmbTubesMaterialAndThickness.Items(0)
    cmbNumberOfRows_TextChanged(Nothing, Nothing)
    LoadFinsMaterialAndThickness()
  End Sub

  ''' <summary>
  ''' Lists every circuit count from 1 to GetMaxCCC for which CheckCCC returns False. The tube count
  ''' is the height divided by the geometry's tube step. Empty row text returns before anything is
  ''' cleared; a parse failure after Clear leaves the list empty.
  ''' </summary>
  Private Sub LoadFixedCircuits()
    If cmbNumberOfRows.Text = "" Then Exit Sub
    Try
      cmbCircuitsFixed.Items.Clear()
      Dim rank As Double = CType(cmbNumberOfRows.Text, Double)
      Dim cc As Integer = 1
      Dim actualHeight As Double = CType(txtHeight.Text, Double)
      Dim numTubes As Double = actualHeight / ZenreVanFunctions.GetTubeStep(ZenreVanFunctions.GetGeometryCodeFromString(cmbGeometry.SelectedItem.ToString))
      Dim maxCc As Integer = ZenreVanFunctions.GetMaxCCC(rank, numTubes)
      Dim marxDeltaOnX As Double = 0
      Dim x1 As Double = ZenreVanFunctions.GetX(1)
      ' The simplified delta flag passed to CheckCCC is True only for cooling and heating coils.
      Dim simplifyMarxDeltaOn1 = (GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.COOLING) Or (GlobalVars.ActualCoilType = GlobalVars.COIL_TYPE.HEATING)
      While cc <= maxCc
        If Not ZenreVanFunctions.CheckCCC(GlobalVars.ActualCoilType, rank, cc, x1, numTubes, simplifyMarxDeltaOn1, marxDeltaOnX) Then
          cmbCircuitsFixed.Items.Add(cc)
        End If
        cc += 1
      End While
    Catch exC As Exception

    End Try
  End Sub
  Private Sub cmbNumberOfRows_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNumberOfRows.TextChanged
    LoadFixedCircuits()
  End Sub

#Region "LoadFinsMaterialAndThickness"

  ''' <summary>
  ''' Reloads the fin materials for the current geometry and spacing, then keeps the previous choice
  ''' if it is still offered and otherwise selects the first entry. It returns early while either
  ''' combo is blank, as happens in the middle of a list reload.
  ''' </summary>
  Private Sub LoadFinsMaterialAndThickness()
    Dim prevText As String = cmbFinsMaterialAndThickness.Text
    If cmbGeometry.Text = "" Or cmbFinsSpacing.Text = "" Then
      Exit Sub
    End If
    If cmbGeometry.Text = "S22-8" Then
      LoadFinsMaterialAndThicknessS228()
    ElseIf cmbGeometry.Text = "S22-10" Then
      LoadFinsMaterialAndThicknessS2210()
    ElseIf cmbGeometry.Text = "S30-12" Then
      LoadFinsMaterialAndThicknessS3012()
    ElseIf cmbGeometry.Text = "L35-12" Then
      LoadFinsMaterialAndThicknessL3512()
    Else
      LoadFinsMaterialAndThicknessS3512()
    End If
    ' Try covers an empty material list, on which SelectedIndex = 0 would throw.
    Try
      If prevText <> "" And cmbFinsMaterialAndThickness.Items.Contains(prevText) Then
        cmbFinsMaterialAndThickness.Text = prevText
      Else
        cmbFinsMaterialAndThickness.SelectedIndex = 0
      End If
    Catch ex As Exception
    End Try
  End Sub
    ''' <summary>
    ''' Starts from eleven entries and narrows them by spacing band; the first band whose upper
    ''' bound is not exceeded wins. For example, 2.1 drops only AL-.11, while 3.6 leaves AL-.12,
    ''' AL-.15, AL-.18 and AP-.15.
    ''' </summary>
    Private Sub LoadFinsMaterialAndThicknessS228()
        cmbFinsMaterialAndThickness.Items.Clear()
        ' CType throws on non-numeric text. The base list is DropDownList, so normally only listed
        ' values arrive.
        Dim s As Double = CType(cmbFinsSpacing.Text.Replace(".", ","), Double)
        Dim lista As New List(Of String)
        lista.Add("AL-.10")
        lista.Add("AL-.11")
        lista.Add("AL-.12")
        lista.Add("AL-.15")
        lista.Add("AL-.18")
        lista.Add("AP-.10")
        lista.Add("AP-.12")
        lista.Add("AP-.15")
        lista.Add("AI-.10")
        lista.Add("CU-.10")
        lista.Add("CS-.10")
        If s <= 3.0 Then
            lista.Remove("AL-.11")
        ElseIf s <= 3.2 Then
            lista.Remove("AL-.10")
            lista.Remove("AL-.11")
            lista.Remove("AP-.10")
            lista.Remove("AI-.10")
        ElseIf s <= 3.6 Then
            lista.Remove("AL-.10")
            lista.Remove("AL-.11")
            lista.Remove("AP-.10")
            lista.Remove("AP-.12")
            lista.Remove("AI-.10")
            lista.Remove("CU-.10")
            lista.Remove("CS-.10")
        ElseIf s <= 4 Then
            lista.Clear()
            lista.Add("AL-.12")
            lista.Add("AL-.15")
            lista.Add("AL-.18")
        ElseIf s <= 5 Then
            lista.Clear()
            lista.Add("AL-.15")
            lista.Add("AL-.18")
        Else
            lista.Clear()
            lista.Add("AL-.18")
        End If
        For Each s1 As String In lista
            cmbFinsMaterialAndThickness.Items.Add(s1)
        Next
    End Sub
    Private Sub LoadFinsMaterialAndThicknessS2210()
        ' S22-10 uses the same fin table as S22-8.
        LoadFinsMaterialAndThicknessS228()
    End Sub
    ''' <summary>
    ''' Same layout as the S22-8 table but with fewer bands. For example, 3.0 leaves AL-.11, AL-.15,
    ''' AL-.18, AP-.12, AI-.10 and CU-.10.
    ''' </summary>
    Private Sub LoadFinsMaterialAndThicknessS3012()
        cmbFinsMaterialAndThickness.Items.Clear()
        Dim s As Double = CType(cmbFinsSpacing.Text.Replace(".", ","), Double)
        Dim lista As New List(Of String)
        lista.Add("AL-.10")
        lista.Add("AL-.11")
        lista.Add("AL-.12")
        lista.Add("AL-.15")
        lista.Add("AL-.18")
        lista.Add("AP-.10")
        lista.Add("AP-.12")
        lista.Add("AP-.15")
        lista.Add("AI-.10")
        lista.Add("CU-.10")
        lista.Add("CS-.10")
        If s <= 3.0 Then
            lista.Remove("AL-.10")
            lista.Remove("AL-.12")
            lista.Remove("AP-.10")
            lista.Remove("AP-.15")
            lista.Remove("CS-.10")
        ElseIf s <= 3.2 Then
            lista.Remove("AL-.10")
            lista.Remove("AL-.12")
            lista.Remove("AP-.10")
            lista.Remove("AP-.15")
            lista.Remove("AI-.10")
            lista.Remove("CS-.10")
        ElseIf s <= 5 Then
            lista.Clear()
            lista.Add("AL-.15")
            lista.Add("AL-.18")
        Else
            lista.Clear()
            lista.Add("AL-.18")
        End If
        For Each s1 As String In lista
            cmbFinsMaterialAndThickness.Items.Add(s1)
        Next
    End Sub
    ''' <summary>
    ''' Uses TryParse because typed spacing is possible when ZenreVanAllFinsTypes is set. On failure
    ''' the list stays empty and the caller's fallback selection is caught.
    ''' </summary>
    Private Sub LoadFinsMaterialAndThicknessS3512()
        cmbFinsMaterialAndThickness.Items.Clear()
        Dim s As Double
        If Not Double.TryParse(cmbFinsSpacing.Text.Replace(".", ","), s) Then Exit Sub
        Dim lista As New List(Of String)
        ' The list begins with AL-.25, so Remove("AL-.10") below finds nothing and returns False,
        ' and AL-.25 stays in the two lowest bands.
        lista.Add("AL-.25")
        lista.Add("AL-.11")
        lista.Add("AL-.12")
        lista.Add("AL-.15")
        lista.Add("AL-.18")
        lista.Add("AP-.10")
        lista.Add("AP-.12")
        lista.Add("AP-.15")
        lista.Add("AI-.10")
        lista.Add("CU-.10")
        lista.Add("CS-.10")
        If s <= 3.0 Then
            lista.Remove("AL-.10")
            lista.Remove("AL-.12")
            lista.Remove("AP-.10")
            lista.Remove("AP-.15")
            lista.Remove("CS-.10")
        ElseIf s <= 3.2 Then
            lista.Remove("AL-.10")
            lista.Remove("AL-.12")
            lista.Remove("AP-.10")
            lista.Remove("AP-.15")
            lista.Remove("AI-.10")
            lista.Remove("CS-.10")
        ElseIf s <= 5 Then
            lista.Clear()
            lista.Add("AL-.15")
            lista.Add("AL-.18")
        Else
            lista.Clear()
            lista.Add("AL-.18")
        End If
        For Each s1 As String In lista
            cmbFinsMaterialAndThickness.Items.Add(s1)
        Next
    End Sub
    Private Sub LoadFinsMaterialAndThicknessL3512()
        ' L35-12 shares the S35-12 fin table.
        LoadFinsMaterialAndThicknessS3512()
    End Sub
#End Region

  ''' <summary>
  ''' Picking from the list raises this event and TextChanged, so the reload runs twice; the
  ''' previous material choice survives both.
  ''' </summary>
  Private Sub cmbFinsSpacing_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFinsSpacing.SelectedValueChanged
    LoadFinsMaterialAndThickness()
  End Sub

  Private Sub CoilData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    If loadedFormDpi Then Exit Sub
    loadedFormDpi = True
    ' Applied once per instance, guarded by loadedFormDpi.
    Globals.DpiLabel(Me)
  End Sub

  ''' <summary>
  ''' Typed text in DropDown style raises only TextChanged, so this handler keeps the materials in
  ''' step with typed spacing.
  ''' </summary>
  Private Sub cmbFinsSpacing_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFinsSpacing.TextChanged
    LoadFinsMaterialAndThickness()
  End Sub

#End Region


End Class
