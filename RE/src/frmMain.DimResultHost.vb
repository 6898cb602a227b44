' Hosts a result user control in a new panel that fills the form below the header panel, and
' raises it over the existing controls.
#Region "Imports"

Imports System
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Printing

Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html.simpleparser

Imports RegistrationControl

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "DimResult"
    Private panelDimResult As Panel
    Private dimResult As DimResult
    Private panelDimPrint As Panel
    Private dimPrint As DimPrint
    Private panelDrawings As Panel
    Private drawings As Drawings
    Private Sub AddDimResult(newDimResult As DimResult)
        RemoveDimResult()

        panelDimResult = New Panel
        AddControltoMainForm(panelDimResult, newDimResult)
    End Sub

    Sub AddControltoMainForm(pan As Panel, ctl As UserControl)
        ' The height is the form height minus the header's bottom edge. For example, a 600-high
        ' form with the header at top 0 and 80 high gives a 520-high panel placed at y 80.
        pan.Size = New Size(Width, Height - pnlHeaderGardetro.Height - pnlHeaderGardetro.Top)
        pan.Location = New Point(0, pnlHeaderGardetro.Height + pnlHeaderGardetro.Top)
        ctl.Size = pan.Size
        ctl.Location = New Point(0, 0)
        pan.Controls.Add(ctl)
        Controls.Add(pan)

        ' Without this the newly added panel could stay hidden behind controls already on the
        ' form.
        pan.BringToFront()
    End Sub
#End Region

End Class
