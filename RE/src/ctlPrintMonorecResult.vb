''' <summary>
''' Collects report data from callers and shows it inside this control in one of two forms: as
''' editable tab-separated text in a RichTextBox, or as bold and regular labels on a ten-column
''' grid. Callers fill HeadersRows and DataRows, call SetTrailer, and then call RenderRichTextBox or
''' RenderLabel. Both render methods clear the previous output and place the cancel and print
''' pictures. They also rebuild a hidden panel holding a DimPrint on the parent form and call
''' CalString to refresh LastString. Clicking print hands LastString to that DimPrint and shows the
''' panel, taking the text from the rich text box first when that box is the current output.
''' </summary>
Public Class ctlPrintMonorecResult

#Region "Variable Declarations"
    ''' <summary>
    ''' Each entry holds the five fields shown under the n., Ref., code, pcs and price headings, in
    ''' that order.
    ''' </summary>
    Private HeadersRows As New List(Of String())
    ''' <summary>
    ''' Each entry holds 27 values that are read as three blocks of nine: indices 0–8 feed the DIM.
    ''' block, 9–17 the E.G. block and 18–26 the I.F. block.
    ''' </summary>
    Private DataRows As New List(Of String())
    ''' <summary>
    ''' Running vertical pixel position used only by RenderLabel. It is reset to 45 on every render
    ''' and moves down by RowStep for each line drawn.
    ''' </summary>
    Private TopMargin As Integer
    ''' <summary>
    ''' Pixel height of one label line; the gap between blocks is two steps, which leaves one empty
    ''' line.
    ''' </summary>
    Private RowStep As Integer = 15
    ''' <summary>
    ''' Thirteen values from SetTrailer. Indices 0–8 form the row under the A.S.T. headings, 9 and
    ''' 11 are the I.F. and E.G. summary values, and 10 and 12 are appended to the safety factor
    ''' texts.
    ''' </summary>
    Private Trailer() As String = Nothing
    ''' <summary>
    ''' Flat lists of values that are laid out nine per line, before and after the trailer row
    ''' respectively.
    ''' </summary>
    Private TrailerAddedBeforeList As New List(Of String)
    Private TrailerAddedAfterList As New List(Of String)
    ''' <summary>
    ''' Read only by CalString. When ShowEconomicData is true, EconomicData is written six values
    ''' per line under headings whose units include Currency.
    ''' </summary>
    Private ShowEconomicData As Boolean = False
    Private Currency As String = ""
    Private EconomicData As New List(Of String)
    ''' <summary>
    ''' Recreated on every render and added to the parent form rather than to this control. It stays
    ''' hidden until print is clicked.
    ''' </summary>
    Private DimPrintElement As DimPrint = Nothing
    Private DimPrintPanel As Panel = Nothing
    ''' <summary>
    ''' Text produced by CalString and sent to DimPrintElement on print.
    ''' </summary>
    Private LastString As String = ""
    ''' <summary>
    ''' Created only by RenderRichTextBox; the print click checks whether it is still among this
    ''' control's children.
    ''' </summary>
    Private rtb As RichTextBox = Nothing
    ''' <summary>
    ''' One Font per style, created on first use and then shared by every label of that style across
    ''' renders.
    ''' </summary>
    Private LabelFonts As New Dictionary(Of FontStyle, Font)
    ''' <summary>
    ''' Set on the first Load so that DpiLabel runs only once.
    ''' </summary>
    Dim loadedFormDpi As Boolean = False
#End Region

#Region "Public subroutines"
    ''' <summary>
    ''' The trailer lists get new instances instead of being cleared, so lists a caller passed to
    ''' SetTrailer are left untouched. ShowEconomicData, Currency and EconomicData keep their
    ''' values.
    ''' </summary>
    Public Sub Clear()
        HeadersRows.Clear()
        DataRows.Clear()
        Trailer = Nothing
        TrailerAddedBeforeList = New List(Of String)
        TrailerAddedAfterList = New List(Of String)
    End Sub

    Public Sub AddHeaderRows(ByVal Item1 As String, ByVal Item2 As String, ByVal Item3 As String _
            , ByVal Item4 As String, ByVal Item5 As String)
        HeadersRows.Add(New String() {Item1, Item2, Item3, Item4, Item5})
    End Sub

    Public Sub AddDataRows(ByVal Item1 As String, ByVal Item2 As String, ByVal Item3 As String _
            , ByVal Item4 As String, ByVal Item5 As String, ByVal Item6 As String _
            , ByVal Item7 As String, ByVal Item8 As String, ByVal Item9 As String _
            , ByVal Item10 As String, ByVal Item11 As String, ByVal Item12 As String _
            , ByVal Item13 As String, ByVal Item14 As String, ByVal Item15 As String _
            , ByVal Item16 As String, ByVal Item17 As String, ByVal Item18 As String _
            , ByVal Item19 As String, ByVal Item20 As String, ByVal Item21 As String _
            , ByVal Item22 As String, ByVal Item23 As String, ByVal Item24 As String _
            , ByVal Item25 As String, ByVal Item26 As String, ByVal Item27 As String)
        ' Argument order maps straight to indices, so Item10 becomes Row(9), which is the first
        ' value of the E.G. block, and Item19 becomes Row(18), the first of the I.F. block.
        DataRows.Add(New String() {Item1, Item2, Item3, Item4, Item5, Item6, _
                                   Item7, Item8, Item9, Item10, Item11, _
                                   Item12, Item13, Item14, Item15, Item16, _
                                   Item17, Item18, Item19, Item20, Item21, _
                                   Item22, Item23, Item24, Item25, Item26, _
                                   Item27})
    End Sub

    Public Sub SetTrailer(ByVal Item1 As String, ByVal Item2 As String, ByVal Item3 As String _
            , ByVal Item4 As String, ByVal Item5 As String, ByVal Item6 As String _
            , ByVal Item7 As String, ByVal Item8 As String, ByVal Item9 As String _
            , ByVal Item10 As String, ByVal Item11 As String, ByVal Item12 As String _
            , ByVal Item13 As String, ByVal TrailerAddedBeforeList As List(Of String) _
            , ByVal TrailerAddedAfterList As List(Of String) _
            , ByVal ShowEconomicData As Boolean, ByVal Currency As String _
            , ByVal EconomicData As List(Of String))
        ' Only Item1–Item9 appear in the trailer table row; Item10–Item13 are used by the two
        ' summary lines.
        Me.Trailer = New String() {Item1, Item2, Item3, Item4, Item5, _
                                   Item6, Item7, Item8, Item9, Item10, Item11, _
                                   Item12, Item13}
        ' The list references are stored, not copied, so a caller's later changes to these lists
        ' show up on the next render.
        Me.TrailerAddedBeforeList = TrailerAddedBeforeList
        Me.TrailerAddedAfterList = TrailerAddedAfterList
        Me.ShowEconomicData = ShowEconomicData
        Me.Currency = Currency
        Me.EconomicData = EconomicData
    End Sub

    ''' <summary>
    ''' Builds LastString with the same sections and headings that RenderLabel draws: the header
    ''' block, three nine-column blocks from DataRows, the trailer block, two summary lines and an
    ''' optional economic block. Trailer(0) to Trailer(12) are indexed directly, so SetTrailer must
    ''' have been called first.
    ''' </summary>
    Private Sub CalString()
        Dim brivetec As Boolean = False
        Dim daldenia As Boolean = False
        Dim belritia As Boolean = False
        Dim fendavia As Boolean = False
        Dim zalvivio As Boolean = False
        If GlobalVars.regCtl.REcalcPers.ToString.ToLower.StartsWith("brivetec") Then
            brivetec = True
        ElseIf GlobalVars.regCtl.REcalcPers.ToString.ToLower.StartsWith("daldenia") Then
            daldenia = True
        ElseIf GlobalVars.regCtl.REcalcPers.ToString.ToLower.StartsWith("belritia") Then
            belritia = True
        ElseIf GlobalVars.regCtl.REcalcPers.ToString.ToLower.StartsWith("zalvivio") Then
            zalvivio = True
        ElseIf GlobalVars.regCtl.REcalcPers.ToString.ToLower.StartsWith("fendavia") Then
            fendavia = True
        End If

        Dim Code As String = ""
        ' The price heading stays empty without PermCanSeePrice, but Row(4) of each header row is
        ' still written under it.
        If GlobalVars.PermCanSeePrice Then Code = "Euro/pc"


        Dim tmpstr As String = "n." + VbTab + "Ref." + VbTab
        ' The five flags are only tested together: a lowercase prefix match on REcalcPers selects
        ' the short "Code" heading, and any other value selects the longer code heading.
        If brivetec OrElse daldenia OrElse belritia OrElse zalvivio OrElse fendavia Then
            tmpstr &= "Code             "
        Else
            tmpstr &= "Gardetro Est Code    "
        End If

        tmpstr &= VbTab + VbTab + VbTab + VbTab + "pcs" + VbTab + Code + VbCrLf
        For Each Row As String() In HeadersRows
            tmpstr &= Row(0) + vbTab + Row(1) + vbTab + Row(2) + vbTab + _
                        Row(3) + vbTab + Row(4) + VbCrLf
        Next

        tmpstr &= VbCrLf

        tmpstr &= "DIM." + VbTab + "L" + VbTab + "H" + VbTab + "L.T." + VbTab + "H.T." + VbTab + "S.T." + VbTab + "Header" + VbTab + "Int.V." + VbTab + "Weight" + VbCrLf
        tmpstr &= "n." + VbTab + "[mm]" + VbTab + "[mm]" + VbTab + "[mm]" + VbTab + "[mm]" + VbTab + "[mm]" + VbTab + "/" + VbTab + "[l]" + VbTab + "[kg]" + VbCrLf
        Dim i As Integer
        ' One line per data row from Row(0) to Row(8), with a tab after every value including the
        ' last.
        For Each Row As String() In DataRows
            For i = 0 To 8
                tmpstr &= Row(i) + VbTab
            Next
            tmpstr &= VbCrLf
        Next

        tmpstr &= VbCrLf

        tmpstr &= "E.G." + VbTab + "IN" + VbTab + "OUT" + VbTab + "IN" + VbTab + "OUT" + VbTab + "Flow R." + VbTab + "Vel." + VbTab + "P.D." + VbTab + "Cond." + VbCrLf
        tmpstr &= "n." + VbTab + "[°C]" + VbTab + "[°C]" + VbTab + "%" + VbTab + "%" + VbTab + "[m3/s]" + VbTab + "[m/s]" + VbTab + "[Pa]" + VbTab + "[g/s]" + VbCrLf
        For Each Row As String() In DataRows
            For i = 0 To 8
                ' Offset 9 reads the second block, so i = 0 gives Row(9) and i = 8 gives Row(17).
                tmpstr &= Row(9 + i) + VbTab
            Next
            tmpstr &= VbCrLf
        Next

        tmpstr &= VbCrLf

        tmpstr &= "I.F." + VbTab + "IN" + VbTab + "OUT" + VbTab + "Flow P." + VbTab + "Re" + VbTab + "Flow R." + VbTab + "Vel." + VbTab + "P.D." + VbTab + "Capacity" + VbCrLf
        tmpstr &= "n." + VbTab + "[°C]" + VbTab + "[°C]" + VbTab + "/" + VbTab + "n." + VbTab + "[l/s]" + VbTab + "[m/s]" + VbTab + "[kPa]" + VbTab + "[kW]" + VbCrLf
        For Each Row As String() In DataRows
            For i = 0 To 8
                tmpstr &= Row(18 + i) + VbTab
            Next
            tmpstr &= VbCrLf
        Next

        tmpstr &= VbCrLf

        tmpstr &= "A.S.T." + VbTab + "ETA" + VbTab + "ICE" + VbTab + "T.F.R." + VbTab + "T.P.D." + VbTab + "I.F.A." + VbTab + "E.G.A." + VbTab + _
                    "N.H.R." + VbTab + "H.R." + VbCrLf

        tmpstr &= "[°C]" + VbTab + "%" + VbTab + "/" + VbTab + "[l/s]" + VbTab + "[kPa]" + VbTab + "[kW]" + VbTab + "[kW]" + VbTab + _
                    "[kW]" + VbTab + "[kW]" + VbCrLf

        Dim count As Integer = 0
        ' Values wrap after every ninth: count runs 0 to 8 and resets at 8 with a line break. With
        ' 18 values this gives two full lines; with 10 values, the tenth is left on an open line
        ' that the trailer values then continue.
        For Each Row As String In TrailerAddedBeforeList
            tmpstr &= Row + vbTab
            If count = 8 Then
                count = 0
                tmpstr &= VbCrLf
            Else
                count += 1
            End If
        Next
        ' Only Trailer(0) to Trailer(8) belong to this table row.
        For count = 0 To 8
            tmpstr &= Trailer(count) + vbTab
        Next
        tmpstr &= VbCrLf
        ' Reset so the after-list wraps on its own nine-value count, independent of where the
        ' before-list ended.
        count = 0
        For Each Row As String In TrailerAddedAfterList
            tmpstr &= Row + vbTab
            If count = 8 Then
                count = 0
                tmpstr &= VbCrLf
            Else
                count += 1
            End If
        Next
        tmpstr &= VbCrLf

        ' Trailer(10) and Trailer(12) are joined directly onto the "Safety F. E1" and "Safety F.
        ' S1" texts with no separator; the efficiency figures are fixed text.
        tmpstr &= "I.F." & VbTab & Trailer(9) & vbTab & vbTab & "Pump Eff. = 75 % " & vbTab & vbTab & "Safety F. E1" + Trailer(10) + VbCrLf
        tmpstr &= "E.G." & VbTab & Trailer(11) & "        " & vbTab & "Fans Eff. = 65 % " & vbTab & vbTab & "Safety F. S1" + Trailer(12) + VbCrLf

        If ShowEconomicData Then
            tmpstr &= VbCrLf
            tmpstr &= "A.S.T." + VbTab + "ETA" + VbTab + "H.R." + VbTab + "Cost" + VbTab + "Hours" + VbTab + "Saving" + VbCrLf
            tmpstr &= "[°C]" + VbTab + "%" + VbTab + "[kW]" + VbTab + "[" & Currency & "/kWh]" + VbTab + "[h]" + VbTab + "[" & Currency & "]" + VbCrLf
            count = 0
            For Each Row As String In EconomicData
                tmpstr &= Row + vbTab
                ' The economic block wraps after every sixth value (count 0 to 5) to match its six
                ' headings.
                If count = 5 Then
                    count = 0
                    tmpstr &= VbCrLf
                Else
                    count += 1
                End If
            Next
        End If
        ' This is the only place LastString is rebuilt; afterwards, only the print click replaces
        ' it with rich text box content.
        LastString = tmpstr
    End Sub

    ''' <summary>
    ''' Shows the report as editable text. Because the print click reads rtb back, any edits made
    ''' here are what gets printed.
    ''' </summary>
    Public Sub RenderRichTextBox(ByRef frm As Form)
        ' Cancel is centred at one third of the width and print at two thirds, both 20 px above
        ' the bottom. For example, width 900 and picture width 60 give Left values of 270 and 570;
        ' the Double results are rounded when stored as Integer.
        picCancel.Left = Me.Width / 3 - picCancel.Width / 2
        picPrint.Left = Me.Width / 3 * 2 - picPrint.Width / 2
        picCancel.Top = Me.Height - picCancel.Height - 20
        picPrint.Top = picCancel.Top

        ' Disposes everything rendered previously, such as an old rtb or labels, but keeps the two
        ' pictures.
        ClearRenderedControls()

        'Cancello eventuali istanze della console e dello stampante
        Try
            frm.Controls.Remove(DimPrintElement)
        Catch ex As Exception
        End Try

        Try
            frm.Controls.Remove(DimPrintPanel)
        Catch ex As Exception
        End Try

        ' Disposing the old panel also disposes the DimPrint it contains, because a control's
        ' Dispose disposes its child controls.
        If DimPrintPanel IsNot Nothing Then DimPrintPanel.Dispose()
        DimPrintElement = Nothing
        DimPrintPanel = Nothing

        DimPrintPanel = New Panel()
        DimPrintPanel.BackColor = frm.BackColor
        DimPrintElement = New DimPrint()
        DimPrintPanel.Size = Me.Size
        ' Centres the DimPrint in a panel the size of this control; for example, a panel of
        ' 800x600 and an element of 400x300 give a location of (200, 150).
        DimPrintElement.Location = New Point(DimPrintPanel.Width / 2 - DimPrintElement.Width / 2, DimPrintPanel.Height / 2 - DimPrintElement.Height / 2)
        ' The panel uses this control's Location as coordinates on frm, so once shown it covers
        ' the same area as this control.
        DimPrintPanel.Location = Me.Location
        DimPrintPanel.Visible = False
        DimPrintPanel.Controls.Add(DimPrintElement)
        frm.Controls.Add(DimPrintPanel)
        'porto l'utente console al primo piano
        'altrimenti rimane coperto dal pannello trasparente
        Me.BringToFront()
        DimPrintElement.BringToFront()
        DimPrintPanel.BringToFront()
        ' The pictures must be added again because ClearRenderedControls removed them from
        ' Controls without disposing them.
        Me.Controls.Add(picCancel)
        Me.Controls.Add(picPrint)

        ' CalString must run before rtb.Text is assigned, or the box would show the text from the
        ' previous render.
        CalString()
        rtb = New RichTextBox
        rtb.Left = 50
        rtb.Top = 20
        ' Leaves a 50 px margin on each side and 100 px below for the pictures; for example, a
        ' 900x700 control gives an 800x580 box.
        rtb.Size = New Point(Me.Size.Width - (rtb.Left * 2), Me.Height - rtb.Top - 100)
        rtb.Text = LastString
        Me.Controls.Add(rtb)
    End Sub

    ''' <summary>
    ''' Draws the report as read-only labels. It still calls CalString because this mode has no rtb,
    ''' so the print click sends LastString unchanged.
    ''' </summary>
    Public Sub RenderLabel(ByRef frm As Form)
        Dim brivetec As Boolean = False
        Dim daldenia As Boolean = False
        Dim belritia As Boolean = False
        Dim fendavia As Boolean = False
        Dim zalvivio As Boolean = False
        If GlobalVars.regCtl.REcalcPers.ToString.ToLower.StartsWith("brivetec") Then
            brivetec = True
        ElseIf GlobalVars.regCtl.REcalcPers.ToString.ToLower.StartsWith("daldenia") Then
            daldenia = True
        ElseIf GlobalVars.regCtl.REcalcPers.ToString.ToLower.StartsWith("belritia") Then
            belritia = True
        ElseIf GlobalVars.regCtl.REcalcPers.ToString.ToLower.StartsWith("zalvivio") Then
            zalvivio = True
        ElseIf GlobalVars.regCtl.REcalcPers.ToString.ToLower.StartsWith("fendavia") Then
            fendavia = True
        End If

        picCancel.Left = Me.Width / 3 - picCancel.Width / 2
        picPrint.Left = Me.Width / 3 * 2 - picPrint.Width / 2
        picCancel.Top = Me.Height - picCancel.Height - 20
        picPrint.Top = picCancel.Top

        ClearRenderedControls()

        'Cancello eventuali istanze della console e dello stampante
        Try
            frm.Controls.Remove(DimPrintElement)
        Catch ex As Exception
        End Try

        Try
            frm.Controls.Remove(DimPrintPanel)
        Catch ex As Exception
        End Try

        If DimPrintPanel IsNot Nothing Then DimPrintPanel.Dispose()
        DimPrintElement = Nothing
        DimPrintPanel = Nothing

        DimPrintPanel = New Panel()
        DimPrintPanel.BackColor = frm.BackColor
        DimPrintElement = New DimPrint()
        DimPrintPanel.Size = Me.Size
        DimPrintElement.Location = New Point(DimPrintPanel.Width / 2 - DimPrintElement.Width / 2, DimPrintPanel.Height / 2 - DimPrintElement.Height / 2)
        DimPrintPanel.Location = Me.Location
        DimPrintPanel.Visible = False
        DimPrintPanel.Controls.Add(DimPrintElement)
        frm.Controls.Add(DimPrintPanel)
        'porto l'utente console al primo piano
        'altrimenti rimane coperto dal pannello trasparente
        Me.BringToFront()
        DimPrintElement.BringToFront()
        DimPrintPanel.BringToFront()
        Me.Controls.Add(picCancel)
        Me.Controls.Add(picPrint)

        CalString()

        Dim leftMargin As Integer = 25
        ' The usable width is split into ten equal columns; for example, width 900 gives (900 -
        ' 50) / 10 = 85, so column k starts at 25 + 85k.
        Dim leftStep As Integer = (Me.Size.Width - (leftMargin * 2)) / 10
        TopMargin = 45

        GetBoldLabel("n.", leftMargin, TopMargin)
        GetBoldLabel("Ref.", leftMargin + leftStep, TopMargin)
        If brivetec OrElse daldenia OrElse belritia OrElse zalvivio OrElse fendavia Then
            ' The code heading sits in column 2 and pcs and price in columns 8 and 9; columns 3 to
            ' 7 of the header block stay empty.
            GetBoldLabel("Code", leftMargin + (2 * leftStep), TopMargin)
        Else
            GetBoldLabel("Gardetro Est Code", leftMargin + (2 * leftStep), TopMargin)
        End If
        GetBoldLabel("pcs", leftMargin + (8 * leftStep), TopMargin)
        Dim Code As String = ""
        If GlobalVars.PermCanSeePrice Then Code = "Euro/pc"
        GetBoldLabel(Code, leftMargin + (9 * leftStep), TopMargin)
        For Each Row As String() In HeadersRows
            TopMargin += RowStep
            GetNormalLabel(Row(0), leftMargin, TopMargin)
            GetNormalLabel(Row(1), leftMargin + leftStep, TopMargin)
            GetNormalLabel(Row(2), leftMargin + (2 * leftStep), TopMargin)
            GetNormalLabel(Row(3), leftMargin + (8 * leftStep), TopMargin)
            GetNormalLabel(Row(4), leftMargin + (9 * leftStep), TopMargin)
        Next

        ' Two steps leave one blank line between blocks.
        TopMargin += RowStep
        TopMargin += RowStep

        GetBoldLabel("DIM.", leftMargin, TopMargin)
        GetBoldLabel("L", leftMargin + leftStep, TopMargin)
        GetBoldLabel("H", leftMargin + (2 * leftStep), TopMargin)
        GetBoldLabel("L.T.", leftMargin + (3 * leftStep), TopMargin)
        GetBoldLabel("H.T.", leftMargin + (4 * leftStep), TopMargin)
        GetBoldLabel("S.T.", leftMargin + (5 * leftStep), TopMargin)
        GetBoldLabel("Header", leftMargin + (6 * leftStep), TopMargin)
        GetBoldLabel("Int.V.", leftMargin + (7 * leftStep), TopMargin)
        GetBoldLabel("Weight", leftMargin + (8 * leftStep), TopMargin)
        TopMargin += RowStep
        GetBoldLabel("n.", leftMargin, TopMargin)
        GetBoldLabel("[mm]", leftMargin + leftStep, TopMargin)
        GetBoldLabel("[mm]", leftMargin + (2 * leftStep), TopMargin)
        GetBoldLabel("[mm]", leftMargin + (3 * leftStep), TopMargin)
        GetBoldLabel("[mm]", leftMargin + (4 * leftStep), TopMargin)
        GetBoldLabel("[mm]", leftMargin + (5 * leftStep), TopMargin)
        GetBoldLabel("/", leftMargin + (6 * leftStep), TopMargin)
        GetBoldLabel("[l]", leftMargin + (7 * leftStep), TopMargin)
        GetBoldLabel("[kg]", leftMargin + (8 * leftStep), TopMargin)
        Dim i As Integer
        For Each Row As String() In DataRows
            TopMargin += RowStep
            For i = 0 To 8
                ' Grid column i shows Row(i), so each data block fills columns 0 to 8 and column 9
                ' stays empty.
                GetNormalLabel(Row(i), leftMargin + (i * leftStep), TopMargin)
            Next
        Next

        TopMargin += RowStep
        TopMargin += RowStep

        GetBoldLabel("E.G.", leftMargin, TopMargin)
        GetBoldLabel("IN", leftMargin + leftStep, TopMargin)
        GetBoldLabel("OUT", leftMargin + (2 * leftStep), TopMargin)
        GetBoldLabel("IN", leftMargin + (3 * leftStep), TopMargin)
        GetBoldLabel("OUT", leftMargin + (4 * leftStep), TopMargin)
        GetBoldLabel("Flow R.", leftMargin + (5 * leftStep), TopMargin)
        GetBoldLabel("Vel.", leftMargin + (6 * leftStep), TopMargin)
        GetBoldLabel("P.D.", leftMargin + (7 * leftStep), TopMargin)
        GetBoldLabel("Cond.", leftMargin + (8 * leftStep), TopMargin)
        TopMargin += RowStep
        GetBoldLabel("n.", leftMargin, TopMargin)
        GetBoldLabel("[°C]", leftMargin + leftStep, TopMargin)
        GetBoldLabel("[°C]", leftMargin + (2 * leftStep), TopMargin)
        GetBoldLabel("%", leftMargin + (3 * leftStep), TopMargin)
        GetBoldLabel("%", leftMargin + (4 * leftStep), TopMargin)
        GetBoldLabel("[m3/s]", leftMargin + (5 * leftStep), TopMargin)
        GetBoldLabel("[m/s]", leftMargin + (6 * leftStep), TopMargin)
        GetBoldLabel("[Pa]", leftMargin + (7 * leftStep), TopMargin)
        GetBoldLabel("[g/s]", leftMargin + (8 * leftStep), TopMargin)
        For Each Row As String() In DataRows
            TopMargin += RowStep
            For i = 0 To 8
                ' Same grid as the DIM. block, but reading Row(9) to Row(17).
                GetNormalLabel(Row(9 + i), (leftMargin + (i * leftStep)), TopMargin)
            Next
        Next

        TopMargin += RowStep
        TopMargin += RowStep

        GetBoldLabel("I.F.", leftMargin, TopMargin)
        GetBoldLabel("IN", leftMargin + leftStep, TopMargin)
        GetBoldLabel("OUT", leftMargin + (2 * leftStep), TopMargin)
        GetBoldLabel("Flow P.", leftMargin + (3 * leftStep), TopMargin)
        GetBoldLabel("Re", leftMargin + (4 * leftStep), TopMargin)
        GetBoldLabel("Flow R.", leftMargin + (5 * leftStep), TopMargin)
        GetBoldLabel("Vel.", leftMargin + (6 * leftStep), TopMargin)
        GetBoldLabel("P.D.", leftMargin + (7 * leftStep), TopMargin)
        GetBoldLabel("Capacity", leftMargin + (8 * leftStep), TopMargin)
        TopMargin += RowStep
        GetBoldLabel("n.", leftMargin, TopMargin)
        GetBoldLabel("[°C]", leftMargin + leftStep, TopMargin)
        GetBoldLabel("[°C]", leftMargin + (2 * leftStep), TopMargin)
        GetBoldLabel("/", leftMargin + (3 * leftStep), TopMargin)
        GetBoldLabel("n.", leftMargin + (4 * leftStep), TopMargin)
        GetBoldLabel("[l/s]", leftMargin + (5 * leftStep), TopMargin)
        GetBoldLabel("[m/s]", leftMargin + (6 * leftStep), TopMargin)
        GetBoldLabel("[kPa]", leftMargin + (7 * leftStep), TopMargin)
        GetBoldLabel("[kW]", leftMargin + (8 * leftStep), TopMargin)
        For Each Row As String() In DataRows
            TopMargin += RowStep
            For i = 0 To 8
                ' Reads the third block, Row(18) to Row(26).
                GetNormalLabel(Row(18 + i), (leftMargin + (i * leftStep)), TopMargin)
            Next
        Next

        TopMargin += RowStep
        TopMargin += RowStep

        GetBoldLabel("A.S.T.", leftMargin, TopMargin)
        GetBoldLabel("ETA", leftMargin + leftStep, TopMargin)
        GetBoldLabel("ICE", leftMargin + (2 * leftStep), TopMargin)
        GetBoldLabel("T.F.R.", leftMargin + (3 * leftStep), TopMargin)
        GetBoldLabel("T.P.D.", leftMargin + (4 * leftStep), TopMargin)
        GetBoldLabel("I.F.A.", leftMargin + (5 * leftStep), TopMargin)
        GetBoldLabel("E.G.A.", leftMargin + (6 * leftStep), TopMargin)
        GetBoldLabel("N.H.R.", leftMargin + (7 * leftStep), TopMargin)
        GetBoldLabel("H.R.", leftMargin + (8 * leftStep), TopMargin)

        TopMargin += RowStep
        GetBoldLabel("[°C]", leftMargin, TopMargin)
        GetBoldLabel("%", leftMargin + leftStep, TopMargin)
        GetBoldLabel("/", leftMargin + (2 * leftStep), TopMargin)
        GetBoldLabel("[l/s]", leftMargin + (3 * leftStep), TopMargin)
        GetBoldLabel("[kPa]", leftMargin + (4 * leftStep), TopMargin)
        GetBoldLabel("[kW]", leftMargin + (5 * leftStep), TopMargin)
        GetBoldLabel("[kW]", leftMargin + (6 * leftStep), TopMargin)
        GetBoldLabel("[kW]", leftMargin + (7 * leftStep), TopMargin)
        GetBoldLabel("[kW]", leftMargin + (8 * leftStep), TopMargin)


        Dim count As Integer
        count = 0

        For Each Row As String In TrailerAddedBeforeList
            ' A new line starts whenever count is 0, that is before the 1st, 10th and 19th values,
            ' so each line holds at most nine labels.
            If count = 0 Then TopMargin += RowStep
            GetNormalLabel(Row, leftMargin + (count * leftStep), TopMargin)
            If count = 8 Then
                count = 0
            Else
                count += 1
            End If
        Next

        ' The trailer row is drawn only when SetTrailer has stored a trailer.
        If Not Trailer Is Nothing Then
            TopMargin += RowStep
            For i = 0 To 8
                GetNormalLabel(Trailer(i), leftMargin + (i * leftStep), TopMargin)
            Next
        End If

        ' Reset so the after-list starts on a fresh line, independent of how many values the
        ' before-list had.
        count = 0
        For Each Row As String In TrailerAddedAfterList
            If count = 0 Then TopMargin += RowStep
            GetNormalLabel(Row, leftMargin + (count * leftStep), TopMargin)
            If count = 8 Then
                count = 0
            Else
                count += 1
            End If
        Next

        TopMargin += RowStep
        TopMargin += RowStep

        GetBoldLabel("I.F.", leftMargin, TopMargin)
        ' The summary values sit in column 1 and the fixed efficiency text in column 4; the safety
        ' text starts at column 7.
        GetNormalLabel(Trailer(9), leftMargin + leftStep, TopMargin)
        GetNormalLabel("Pump Eff. = 75%", leftMargin + (4 * leftStep), TopMargin)
        GetNormalLabel("Safety F. E1" + Trailer(10), leftMargin + (7 * leftStep), TopMargin)

        TopMargin += RowStep
        GetBoldLabel("E.G.", leftMargin, TopMargin)
        GetNormalLabel(Trailer(11), leftMargin + leftStep, TopMargin)
        GetNormalLabel("Fans Eff. = 65%", leftMargin + (4 * leftStep), TopMargin)
        GetNormalLabel("Safety F. S1" + Trailer(12), leftMargin + (7 * leftStep), TopMargin)


    End Sub

    Private Sub GetNormalLabel(ByVal s As String, ByVal x As Integer, ByVal y As Integer)
        GetLabel(s, FontStyle.Regular, x, y)
    End Sub

    Private Sub GetBoldLabel(ByVal s As String, ByVal x As Integer, ByVal y As Integer)
        GetLabel(s, FontStyle.Bold, x, y)
    End Sub

    ''' <summary>
    ''' Each call adds a new auto-sized label at the absolute point (x, y). The label stays until
    ''' the next ClearRenderedControls, and its font comes from LabelFonts, which is filled on first
    ''' use of each style.
    ''' </summary>
    Private Sub GetLabel(ByVal s As String, ByVal fontStyle As FontStyle, ByVal x As Integer, ByVal y As Integer)
        Dim LabelL As New Label
        If Not LabelFonts.ContainsKey(fontStyle) Then
            LabelFonts(fontStyle) = New Font("Verdana", 8.25F, fontStyle)
        End If
        LabelL.Font = LabelFonts(fontStyle)
        LabelL.AutoSize = True
        LabelL.Location = New Point(x, y)
        LabelL.Text = s
        Me.Controls.Add(LabelL)
    End Sub

    Private Sub ClearRenderedControls()
        ' The controls are copied into an array first because disposing a child also removes it
        ' from its parent's collection, so looping over the live collection would skip items.
        Dim old(Me.Controls.Count - 1) As Control
        Me.Controls.CopyTo(old, 0)
        Me.Controls.Clear()
        For Each c As Control In old
            ' The pictures are kept alive because they carry the Handles clauses for cancel and
            ' print, and both render methods add them back.
            If c IsNot picCancel AndAlso c IsNot picPrint Then c.Dispose()
        Next
    End Sub

#End Region

#Region "Events"
    Private Sub picCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picCancel.Click
        ' Only hides this control. Rendered labels, the rtb and the DimPrint panel all stay in
        ' place until the next render.
        Me.Visible = False
    End Sub

    Private Sub picPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPrint.Click
        Try
            Try
                ' After RenderRichTextBox, the box's possibly edited text replaces LastString.
                ' After RenderLabel, the box has been disposed and removed, so LastString is used
                ' as built.
                If Me.Controls.Contains(rtb) Then
                    LastString = rtb.Text
                End If
            Catch ex As Exception
            End Try
            DimPrintElement.SetTextToPrint(LastString)
        Catch ex As Exception
        End Try
        ' Showing the panel and bringing it to the front places the DimPrint over this control.
        DimPrintPanel.Visible = True
        DimPrintElement.BringToFront()
        DimPrintPanel.BringToFront()
    End Sub

    Private Sub ctlPrintMonorecResult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Later Load events return immediately, so DpiLabel runs once per instance.
        If Not loadedFormDpi Then
            loadedFormDpi = True
            DpiLabel(Me)
        Else
            Return
        End If
    End Sub
#End Region

End Class
