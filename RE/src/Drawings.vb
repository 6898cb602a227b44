''' <summary>
''' Drawing of the calculated coil (Disegni): the front view (length x height, fins and tubes) and
''' the side view (the rows of staggered tubes), with the headers when chkHeaders is checked. The
''' sizes are the results of the current tab's last calculation; the tube pitch comes from its
''' geometry, and the rows are drawn at the same pitch.
''' </summary>
Public Class Drawings

    Public mainForm As frmMain
    Public foreColorLabel As Color = Color.Black
    ''' <summary>
    ''' Inlet temperature of the internal fluid, written at the inlet header.
    ''' </summary>
    Public m_T1IN As String = ""

    Private coilLength As Double
    Private coilHeight As Double
    Private nRows As Integer
    Private nCircuits As Integer
    Private tubeStep As Double
    Private txtLength As String = "Length"
    Private txtHeight As String = "Height"
    Private txtRows As String = "Rows"
    Private txtCircuits As String = "Circuits"

    ''' <summary>
    ''' Reads the coil data of the current tab (iniziazione dati canvas) and repaints.
    ''' </summary>
    Public Sub calc()
        Dim geometry As Integer
        Dim results() As Label
        ' Result labels of each tab: length, height (mm), rows, circuits.
        Select Case mainForm.currentTab
            Case frmMain.TAB.Riscaldante
                geometry = frmMain.GEOMETRIA__RE
                results = New Label() {mainForm.Label261, mainForm.Label262, mainForm.Label263, mainForm.Label265}
            Case frmMain.TAB.Raffreddante
                geometry = frmMain.GEOMETRIA__DUE__RE
                results = New Label() {mainForm.Label313, mainForm.Label312, mainForm.Label311, mainForm.Label310}
            Case frmMain.TAB.Evaporante
                geometry = frmMain.GEOMETRIA__Evaporator__RE
                results = New Label() {mainForm.Label388, mainForm.Label387, mainForm.Label386, mainForm.Label385}
            Case frmMain.TAB.Condensante
                geometry = frmMain.GEOMETRIA__Condenser__RE
                results = New Label() {mainForm.Label482, mainForm.Label481, mainForm.Label480, mainForm.Label479}
            Case Else
                Exit Sub
        End Select

        Try
            coilLength = CDbl(results(0).Text)
            coilHeight = CDbl(results(1).Text)
            nRows = CInt(results(2).Text)
            nCircuits = CInt(results(3).Text)
            tubeStep = ZenreVanFunctions.GetTubeStep(geometry)
        Catch ex As Exception
            coilLength = 0
        End Try

        Try
            Dim lang As Integer = frmMain.LANGUAGE__FILE
            txtLength = mainForm.ListBox4.Items(300 + lang)
            txtHeight = mainForm.ListBox4.Items(310 + lang)
            txtRows = mainForm.ListBox4.Items(320 + lang)
            txtCircuits = mainForm.ListBox4.Items(750 + lang)
            chkHeaders.Text = mainForm.ListBox4.Items(760 + lang)
        Catch ex As Exception
        End Try

        lblBattery.ForeColor = foreColorLabel
        Invalidate()
    End Sub

    Private Sub chkHeaders_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHeaders.CheckedChanged
        Invalidate()
    End Sub

    Private Sub Drawings_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Nothing is drawn until calc has read a valid coil.
        If coilLength <= 0 Or coilHeight <= 0 Or nRows <= 0 Or tubeStep <= 0 Then Exit Sub

        Dim g As Graphics = e.Graphics
        Dim pen As New Pen(foreColorLabel)
        Dim brush As New SolidBrush(foreColorLabel)
        Dim depth As Double = nRows * tubeStep
        Dim top As Integer = 70
        Dim gap As Integer = 60
        ' One scale (pixels per mm) for both views, so they fit side by side with the headers.
        Dim s As Double = Math.Min((Width - 2 * gap - 120) / (coilLength + depth), (Height - top - 90) / coilHeight)
        If s <= 0 Then Exit Sub
        Dim w As Integer = CInt(coilLength * s)
        Dim h As Integer = CInt(coilHeight * s)
        Dim p As Double = tubeStep * s
        Dim nTubes As Integer = Math.Max(1, CInt(Math.Floor(coilHeight / tubeStep)))

        ' Front view: frame, fins, and one line per tube of the first row.
        Dim x0 As Integer = gap
        g.DrawRectangle(pen, x0, top, w, h)
        For x As Integer = x0 + 4 To x0 + w - 4 Step 4
            g.DrawLine(Pens.Silver, x, top + 1, x, top + h - 1)
        Next
        For i As Integer = 0 To nTubes - 1
            Dim y As Single = CSng(top + (i + 0.5) * p)
            g.DrawLine(pen, x0 - 6, y, x0 + w + 6, y)
        Next
        g.DrawString(txtLength & " " & coilLength & " mm   " & txtHeight & " " & coilHeight & " mm", Font, brush, x0, top + h + 10)

        ' Side view: the rows, every other one shifted by half a pitch.
        Dim x1 As Integer = x0 + w + gap
        Dim d As Integer = CInt(depth * s)
        g.DrawRectangle(pen, x1, top, d, h)
        Dim r As Single = CSng(p * 0.3)
        For row As Integer = 0 To nRows - 1
            Dim cx As Single = CSng(x1 + (row + 0.5) * p)
            For i As Integer = 0 To nTubes - 1
                Dim cy As Single = CSng(top + (i + 0.5 + (row Mod 2) * 0.5) * p)
                If cy + r <= top + h Then g.DrawEllipse(pen, cx - r, cy - r, 2 * r, 2 * r)
            Next
        Next
        g.DrawString(txtRows & " " & nRows & vbCrLf & txtCircuits & " " & nCircuits, Font, brush, x1, top + h + 10)

        ' Headers: inlet beside the last row, outlet beside the first, one branch per circuit.
        If chkHeaders.Checked Then
            Dim xIn As Integer = x1 + d + 30
            Dim xOut As Integer = x1 - 30
            g.FillRectangle(brush, xIn, top, 8, h)
            g.FillRectangle(brush, xOut - 8, top, 8, h)
            Dim n As Integer = Math.Max(1, nCircuits)
            For c As Integer = 0 To n - 1
                Dim y As Single = CSng(top + (c + 0.5) * h / n)
                g.DrawLine(pen, xIn, y, x1 + d, y)
                g.DrawLine(pen, xOut, y, x1, y)
            Next
            g.DrawString("IN " & m_T1IN & " °C", Font, brush, xIn - 10, top - 18)
            g.DrawString("OUT", Font, brush, xOut - 20, top - 18)
        End If

        pen.Dispose()
        brush.Dispose()
    End Sub

End Class
