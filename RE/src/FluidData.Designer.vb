<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FluidData
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.lblTIn = New System.Windows.Forms.Label()
        Me.txtTin = New System.Windows.Forms.TextBox()
        Me.lblDegree1 = New System.Windows.Forms.Label()
        Me.lblTOut = New System.Windows.Forms.Label()
        Me.txtTOut = New System.Windows.Forms.TextBox()
        Me.lblDegree2 = New System.Windows.Forms.Label()
        Me.lblFlowRate = New System.Windows.Forms.Label()
        Me.txtFlowRate = New System.Windows.Forms.TextBox()
        Me.cmbFlowRateUnit = New System.Windows.Forms.ComboBox()
        Me.pnlRefrigerant = New System.Windows.Forms.Panel()
        Me.lblTHotGas = New System.Windows.Forms.Label()
        Me.txtTHotGas = New System.Windows.Forms.TextBox()
        Me.lblK1 = New System.Windows.Forms.Label()
        Me.lblSubcooling = New System.Windows.Forms.Label()
        Me.txtSubcooling = New System.Windows.Forms.TextBox()
        Me.lblK2 = New System.Windows.Forms.Label()
        Me.lblVelocity = New System.Windows.Forms.Label()
        Me.lblMS1 = New System.Windows.Forms.Label()
        Me.lblPressureDrop = New System.Windows.Forms.Label()
        Me.lblKPa1 = New System.Windows.Forms.Label()
        Me.lblResultTin = New System.Windows.Forms.Label()
        Me.lblResultTOut = New System.Windows.Forms.Label()
        Me.lblResultFlowRate = New System.Windows.Forms.Label()
        Me.lblResultVelocity = New System.Windows.Forms.Label()
        Me.lblResultPressureDrop = New System.Windows.Forms.Label()
        Me.pnlRefrigerant.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(300, 20)
        Me.lblTitle.TabIndex = 155
        Me.lblTitle.Text = "Fluid data"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblType
        '
        Me.lblType.BackColor = System.Drawing.Color.Transparent
        Me.lblType.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblType.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(0, 24)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(115, 33)
        Me.lblType.TabIndex = 156
        Me.lblType.Text = "Type"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbType
        '
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbType.FormattingEnabled = True
        Me.cmbType.Location = New System.Drawing.Point(117, 28)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(117, 24)
        Me.cmbType.TabIndex = 0
        '
        'lblTIn
        '
        Me.lblTIn.BackColor = System.Drawing.Color.Transparent
        Me.lblTIn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblTIn.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTIn.Location = New System.Drawing.Point(0, 60)
        Me.lblTIn.Name = "lblTIn"
        Me.lblTIn.Size = New System.Drawing.Size(115, 33)
        Me.lblTIn.TabIndex = 157
        Me.lblTIn.Text = "Inlet temperature"
        Me.lblTIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTin
        '
        Me.txtTin.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtTin.Location = New System.Drawing.Point(117, 65)
        Me.txtTin.Name = "txtTin"
        Me.txtTin.Size = New System.Drawing.Size(55, 23)
        Me.txtTin.TabIndex = 1
        '
        'lblDegree1
        '
        Me.lblDegree1.AutoSize = True
        Me.lblDegree1.BackColor = System.Drawing.Color.Transparent
        Me.lblDegree1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblDegree1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDegree1.Location = New System.Drawing.Point(173, 68)
        Me.lblDegree1.Name = "lblDegree1"
        Me.lblDegree1.Size = New System.Drawing.Size(24, 16)
        Me.lblDegree1.TabIndex = 158
        Me.lblDegree1.Text = "°C"
        '
        'lblTOut
        '
        Me.lblTOut.BackColor = System.Drawing.Color.Transparent
        Me.lblTOut.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblTOut.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTOut.Location = New System.Drawing.Point(0, 96)
        Me.lblTOut.Name = "lblTOut"
        Me.lblTOut.Size = New System.Drawing.Size(115, 33)
        Me.lblTOut.TabIndex = 159
        Me.lblTOut.Text = "Outlet temperature"
        Me.lblTOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTOut
        '
        Me.txtTOut.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtTOut.Location = New System.Drawing.Point(117, 101)
        Me.txtTOut.Name = "txtTOut"
        Me.txtTOut.Size = New System.Drawing.Size(55, 23)
        Me.txtTOut.TabIndex = 2
        '
        'lblDegree2
        '
        Me.lblDegree2.AutoSize = True
        Me.lblDegree2.BackColor = System.Drawing.Color.Transparent
        Me.lblDegree2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblDegree2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDegree2.Location = New System.Drawing.Point(173, 104)
        Me.lblDegree2.Name = "lblDegree2"
        Me.lblDegree2.Size = New System.Drawing.Size(24, 16)
        Me.lblDegree2.TabIndex = 160
        Me.lblDegree2.Text = "°C"
        '
        'lblFlowRate
        '
        Me.lblFlowRate.BackColor = System.Drawing.Color.Transparent
        Me.lblFlowRate.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblFlowRate.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlowRate.Location = New System.Drawing.Point(0, 132)
        Me.lblFlowRate.Name = "lblFlowRate"
        Me.lblFlowRate.Size = New System.Drawing.Size(115, 33)
        Me.lblFlowRate.TabIndex = 161
        Me.lblFlowRate.Text = "Flow rate"
        Me.lblFlowRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFlowRate
        '
        Me.txtFlowRate.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtFlowRate.Location = New System.Drawing.Point(117, 137)
        Me.txtFlowRate.Name = "txtFlowRate"
        Me.txtFlowRate.Size = New System.Drawing.Size(55, 23)
        Me.txtFlowRate.TabIndex = 3
        '
        'cmbFlowRateUnit
        '
        Me.cmbFlowRateUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFlowRateUnit.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbFlowRateUnit.FormattingEnabled = True
        Me.cmbFlowRateUnit.Items.AddRange(New Object() {"l/s", "l/h"})
        Me.cmbFlowRateUnit.Location = New System.Drawing.Point(173, 136)
        Me.cmbFlowRateUnit.Name = "cmbFlowRateUnit"
        Me.cmbFlowRateUnit.Size = New System.Drawing.Size(61, 24)
        Me.cmbFlowRateUnit.TabIndex = 4
        '
        'pnlRefrigerant
        '
        Me.pnlRefrigerant.BackColor = System.Drawing.Color.Transparent
        Me.pnlRefrigerant.Controls.Add(Me.lblTHotGas)
        Me.pnlRefrigerant.Controls.Add(Me.txtTHotGas)
        Me.pnlRefrigerant.Controls.Add(Me.lblK1)
        Me.pnlRefrigerant.Controls.Add(Me.lblSubcooling)
        Me.pnlRefrigerant.Controls.Add(Me.txtSubcooling)
        Me.pnlRefrigerant.Controls.Add(Me.lblK2)
        Me.pnlRefrigerant.Location = New System.Drawing.Point(0, 168)
        Me.pnlRefrigerant.Name = "pnlRefrigerant"
        Me.pnlRefrigerant.Size = New System.Drawing.Size(240, 72)
        Me.pnlRefrigerant.TabIndex = 5
        Me.pnlRefrigerant.Visible = False
        '
        'lblTHotGas
        '
        Me.lblTHotGas.BackColor = System.Drawing.Color.Transparent
        Me.lblTHotGas.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblTHotGas.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTHotGas.Location = New System.Drawing.Point(0, 0)
        Me.lblTHotGas.Name = "lblTHotGas"
        Me.lblTHotGas.Size = New System.Drawing.Size(115, 33)
        Me.lblTHotGas.TabIndex = 162
        Me.lblTHotGas.Text = "Superheating"
        Me.lblTHotGas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTHotGas
        '
        Me.txtTHotGas.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtTHotGas.Location = New System.Drawing.Point(117, 5)
        Me.txtTHotGas.Name = "txtTHotGas"
        Me.txtTHotGas.Size = New System.Drawing.Size(55, 23)
        Me.txtTHotGas.TabIndex = 0
        '
        'lblK1
        '
        Me.lblK1.AutoSize = True
        Me.lblK1.BackColor = System.Drawing.Color.Transparent
        Me.lblK1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblK1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblK1.Location = New System.Drawing.Point(173, 8)
        Me.lblK1.Name = "lblK1"
        Me.lblK1.Size = New System.Drawing.Size(16, 16)
        Me.lblK1.TabIndex = 163
        Me.lblK1.Text = "K"
        '
        'lblSubcooling
        '
        Me.lblSubcooling.BackColor = System.Drawing.Color.Transparent
        Me.lblSubcooling.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblSubcooling.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubcooling.Location = New System.Drawing.Point(0, 36)
        Me.lblSubcooling.Name = "lblSubcooling"
        Me.lblSubcooling.Size = New System.Drawing.Size(115, 33)
        Me.lblSubcooling.TabIndex = 164
        Me.lblSubcooling.Text = "Subcooling"
        Me.lblSubcooling.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSubcooling
        '
        Me.txtSubcooling.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtSubcooling.Location = New System.Drawing.Point(117, 41)
        Me.txtSubcooling.Name = "txtSubcooling"
        Me.txtSubcooling.Size = New System.Drawing.Size(55, 23)
        Me.txtSubcooling.TabIndex = 1
        '
        'lblK2
        '
        Me.lblK2.AutoSize = True
        Me.lblK2.BackColor = System.Drawing.Color.Transparent
        Me.lblK2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblK2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblK2.Location = New System.Drawing.Point(173, 44)
        Me.lblK2.Name = "lblK2"
        Me.lblK2.Size = New System.Drawing.Size(16, 16)
        Me.lblK2.TabIndex = 165
        Me.lblK2.Text = "K"
        '
        'lblVelocity
        '
        Me.lblVelocity.BackColor = System.Drawing.Color.Transparent
        Me.lblVelocity.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblVelocity.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocity.Location = New System.Drawing.Point(0, 244)
        Me.lblVelocity.Name = "lblVelocity"
        Me.lblVelocity.Size = New System.Drawing.Size(170, 20)
        Me.lblVelocity.TabIndex = 166
        Me.lblVelocity.Text = "Velocity"
        Me.lblVelocity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMS1
        '
        Me.lblMS1.AutoSize = True
        Me.lblMS1.BackColor = System.Drawing.Color.Transparent
        Me.lblMS1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblMS1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMS1.Location = New System.Drawing.Point(173, 244)
        Me.lblMS1.Name = "lblMS1"
        Me.lblMS1.Size = New System.Drawing.Size(32, 16)
        Me.lblMS1.TabIndex = 167
        Me.lblMS1.Text = "m/s"
        '
        'lblPressureDrop
        '
        Me.lblPressureDrop.BackColor = System.Drawing.Color.Transparent
        Me.lblPressureDrop.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblPressureDrop.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressureDrop.Location = New System.Drawing.Point(0, 264)
        Me.lblPressureDrop.Name = "lblPressureDrop"
        Me.lblPressureDrop.Size = New System.Drawing.Size(170, 20)
        Me.lblPressureDrop.TabIndex = 168
        Me.lblPressureDrop.Text = "Pressure drop"
        Me.lblPressureDrop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKPa1
        '
        Me.lblKPa1.AutoSize = True
        Me.lblKPa1.BackColor = System.Drawing.Color.Transparent
        Me.lblKPa1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKPa1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPa1.Location = New System.Drawing.Point(173, 264)
        Me.lblKPa1.Name = "lblKPa1"
        Me.lblKPa1.Size = New System.Drawing.Size(32, 16)
        Me.lblKPa1.TabIndex = 169
        Me.lblKPa1.Text = "kPa"
        '
        'lblResultTin
        '
        Me.lblResultTin.AutoSize = True
        Me.lblResultTin.BackColor = System.Drawing.Color.Transparent
        Me.lblResultTin.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultTin.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultTin.Location = New System.Drawing.Point(244, 68)
        Me.lblResultTin.Name = "lblResultTin"
        Me.lblResultTin.Size = New System.Drawing.Size(0, 16)
        Me.lblResultTin.TabIndex = 170
        '
        'lblResultTOut
        '
        Me.lblResultTOut.AutoSize = True
        Me.lblResultTOut.BackColor = System.Drawing.Color.Transparent
        Me.lblResultTOut.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultTOut.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultTOut.Location = New System.Drawing.Point(244, 104)
        Me.lblResultTOut.Name = "lblResultTOut"
        Me.lblResultTOut.Size = New System.Drawing.Size(0, 16)
        Me.lblResultTOut.TabIndex = 171
        '
        'lblResultFlowRate
        '
        Me.lblResultFlowRate.AutoSize = True
        Me.lblResultFlowRate.BackColor = System.Drawing.Color.Transparent
        Me.lblResultFlowRate.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultFlowRate.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultFlowRate.Location = New System.Drawing.Point(244, 140)
        Me.lblResultFlowRate.Name = "lblResultFlowRate"
        Me.lblResultFlowRate.Size = New System.Drawing.Size(0, 16)
        Me.lblResultFlowRate.TabIndex = 172
        '
        'lblResultVelocity
        '
        Me.lblResultVelocity.AutoSize = True
        Me.lblResultVelocity.BackColor = System.Drawing.Color.Transparent
        Me.lblResultVelocity.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultVelocity.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultVelocity.Location = New System.Drawing.Point(244, 244)
        Me.lblResultVelocity.Name = "lblResultVelocity"
        Me.lblResultVelocity.Size = New System.Drawing.Size(0, 16)
        Me.lblResultVelocity.TabIndex = 173
        '
        'lblResultPressureDrop
        '
        Me.lblResultPressureDrop.AutoSize = True
        Me.lblResultPressureDrop.BackColor = System.Drawing.Color.Transparent
        Me.lblResultPressureDrop.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultPressureDrop.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultPressureDrop.Location = New System.Drawing.Point(244, 264)
        Me.lblResultPressureDrop.Name = "lblResultPressureDrop"
        Me.lblResultPressureDrop.Size = New System.Drawing.Size(0, 16)
        Me.lblResultPressureDrop.TabIndex = 174
        '
        'FluidData
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Controls.Add(Me.lblResultPressureDrop)
        Me.Controls.Add(Me.lblResultVelocity)
        Me.Controls.Add(Me.lblResultFlowRate)
        Me.Controls.Add(Me.lblResultTOut)
        Me.Controls.Add(Me.lblResultTin)
        Me.Controls.Add(Me.lblKPa1)
        Me.Controls.Add(Me.lblPressureDrop)
        Me.Controls.Add(Me.lblMS1)
        Me.Controls.Add(Me.lblVelocity)
        Me.Controls.Add(Me.pnlRefrigerant)
        Me.Controls.Add(Me.cmbFlowRateUnit)
        Me.Controls.Add(Me.txtFlowRate)
        Me.Controls.Add(Me.lblFlowRate)
        Me.Controls.Add(Me.lblDegree2)
        Me.Controls.Add(Me.txtTOut)
        Me.Controls.Add(Me.lblTOut)
        Me.Controls.Add(Me.lblDegree1)
        Me.Controls.Add(Me.txtTin)
        Me.Controls.Add(Me.lblTIn)
        Me.Controls.Add(Me.cmbType)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "FluidData"
        Me.Size = New System.Drawing.Size(300, 287)
        Me.pnlRefrigerant.ResumeLayout(False)
        Me.pnlRefrigerant.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTIn As System.Windows.Forms.Label
    Friend WithEvents txtTin As System.Windows.Forms.TextBox
    Friend WithEvents lblDegree1 As System.Windows.Forms.Label
    Friend WithEvents lblTOut As System.Windows.Forms.Label
    Friend WithEvents txtTOut As System.Windows.Forms.TextBox
    Friend WithEvents lblDegree2 As System.Windows.Forms.Label
    Friend WithEvents lblFlowRate As System.Windows.Forms.Label
    Friend WithEvents txtFlowRate As System.Windows.Forms.TextBox
    Friend WithEvents cmbFlowRateUnit As System.Windows.Forms.ComboBox
    Friend WithEvents pnlRefrigerant As System.Windows.Forms.Panel
    Friend WithEvents lblTHotGas As System.Windows.Forms.Label
    Friend WithEvents txtTHotGas As System.Windows.Forms.TextBox
    Friend WithEvents lblK1 As System.Windows.Forms.Label
    Friend WithEvents lblSubcooling As System.Windows.Forms.Label
    Friend WithEvents txtSubcooling As System.Windows.Forms.TextBox
    Friend WithEvents lblK2 As System.Windows.Forms.Label
    Friend WithEvents lblVelocity As System.Windows.Forms.Label
    Friend WithEvents lblMS1 As System.Windows.Forms.Label
    Friend WithEvents lblPressureDrop As System.Windows.Forms.Label
    Friend WithEvents lblKPa1 As System.Windows.Forms.Label
    Friend WithEvents lblResultTin As System.Windows.Forms.Label
    Friend WithEvents lblResultTOut As System.Windows.Forms.Label
    Friend WithEvents lblResultFlowRate As System.Windows.Forms.Label
    Friend WithEvents lblResultVelocity As System.Windows.Forms.Label
    Friend WithEvents lblResultPressureDrop As System.Windows.Forms.Label

End Class
