<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFreon
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbFluid = New System.Windows.Forms.ComboBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblFluid = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmbFluid
        '
        Me.cmbFluid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFluid.FormattingEnabled = True
        Me.cmbFluid.Location = New System.Drawing.Point(16, 30)
        Me.cmbFluid.Name = "cmbFluid"
        Me.cmbFluid.Size = New System.Drawing.Size(171, 21)
        Me.cmbFluid.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(56, 70)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 77
        Me.btnOK.Text = "OK"
        '
        'lblFluid
        '
        Me.lblFluid.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblFluid.Location = New System.Drawing.Point(-2, 12)
        Me.lblFluid.Name = "lblFluid"
        Me.lblFluid.Size = New System.Drawing.Size(207, 15)
        Me.lblFluid.TabIndex = 78
        Me.lblFluid.Tag = ""
        Me.lblFluid.Text = "Tipo Fluido"
        Me.lblFluid.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmFreon
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(199, 113)
        Me.Controls.Add(Me.lblFluid)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cmbFluid)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFreon"
        Me.ShowIcon = False
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbFluid As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblFluid As System.Windows.Forms.Label
End Class
