<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Drawings
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblBattery As System.Windows.Forms.Label
    Friend WithEvents chkHeaders As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblBattery = New System.Windows.Forms.Label
        Me.chkHeaders = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'lblBattery
        '
        Me.lblBattery.AutoSize = True
        Me.lblBattery.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBattery.Location = New System.Drawing.Point(10, 10)
        Me.lblBattery.Name = "lblBattery"
        Me.lblBattery.Size = New System.Drawing.Size(0, 20)
        Me.lblBattery.TabIndex = 0
        '
        'chkHeaders
        '
        Me.chkHeaders.AutoSize = True
        Me.chkHeaders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHeaders.Location = New System.Drawing.Point(12, 38)
        Me.chkHeaders.Name = "chkHeaders"
        Me.chkHeaders.Size = New System.Drawing.Size(80, 17)
        Me.chkHeaders.TabIndex = 1
        Me.chkHeaders.Text = "Collett."
        '
        'Drawings
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.lblBattery)
        Me.Controls.Add(Me.chkHeaders)
        Me.DoubleBuffered = True
        Me.Name = "Drawings"
        Me.ResizeRedraw = True
        Me.Size = New System.Drawing.Size(800, 540)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
