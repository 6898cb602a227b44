<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AirData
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
        Me.lblFlowRate = New System.Windows.Forms.Label()
        Me.lblVelocity = New System.Windows.Forms.Label()
        Me.lblTIn = New System.Windows.Forms.Label()
        Me.txtTin = New System.Windows.Forms.TextBox()
        Me.txtVelocity = New System.Windows.Forms.TextBox()
        Me.lblMS1 = New System.Windows.Forms.Label()
        Me.lblDegree1 = New System.Windows.Forms.Label()
        Me.txtFlowRate = New System.Windows.Forms.TextBox()
        Me.cmbFlowRateUnit = New System.Windows.Forms.ComboBox()
        Me.lblPerc1 = New System.Windows.Forms.Label()
        Me.txtHumidityIn = New System.Windows.Forms.TextBox()
        Me.lblHumidityIn = New System.Windows.Forms.Label()
        Me.lblDegree2 = New System.Windows.Forms.Label()
        Me.txtTOut = New System.Windows.Forms.TextBox()
        Me.lblTOut = New System.Windows.Forms.Label()
        Me.lblResultFlowRate = New System.Windows.Forms.Label()
        Me.lblResultVelocity = New System.Windows.Forms.Label()
        Me.lblResultTin = New System.Windows.Forms.Label()
        Me.lblResultHumidityIn = New System.Windows.Forms.Label()
        Me.lblResultTOut = New System.Windows.Forms.Label()
        Me.lblCondensedWater = New System.Windows.Forms.Label()
        Me.lblSHF = New System.Windows.Forms.Label()
        Me.lblPressureDrop = New System.Windows.Forms.Label()
        Me.lblHumidityOut = New System.Windows.Forms.Label()
        Me.lblPerc2 = New System.Windows.Forms.Label()
        Me.lblPa1 = New System.Windows.Forms.Label()
        Me.lblgs1 = New System.Windows.Forms.Label()
        Me.lblResultHumidityOut = New System.Windows.Forms.Label()
        Me.lblResultPressureDrop = New System.Windows.Forms.Label()
        Me.lblResultSHF = New System.Windows.Forms.Label()
        Me.lblResultCondensedWater = New System.Windows.Forms.Label()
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
        Me.lblTitle.Text = "Air data"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblFlowRate
        '
        Me.lblFlowRate.BackColor = System.Drawing.Color.Transparent
        Me.lblFlowRate.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblFlowRate.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlowRate.Location = New System.Drawing.Point(0, 24)
        Me.lblFlowRate.Name = "lblFlowRate"
        Me.lblFlowRate.Size = New System.Drawing.Size(115, 33)
        Me.lblFlowRate.TabIndex = 156
        Me.lblFlowRate.Text = "Flow rate"
        Me.lblFlowRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVelocity
        '
        Me.lblVelocity.BackColor = System.Drawing.Color.Transparent
        Me.lblVelocity.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblVelocity.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocity.Location = New System.Drawing.Point(0, 60)
        Me.lblVelocity.Name = "lblVelocity"
        Me.lblVelocity.Size = New System.Drawing.Size(115, 33)
        Me.lblVelocity.TabIndex = 158
        Me.lblVelocity.Text = "Velocity"
        Me.lblVelocity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTIn
        '
        Me.lblTIn.BackColor = System.Drawing.Color.Transparent
        Me.lblTIn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblTIn.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTIn.Location = New System.Drawing.Point(0, 96)
        Me.lblTIn.Name = "lblTIn"
        Me.lblTIn.Size = New System.Drawing.Size(115, 33)
        Me.lblTIn.TabIndex = 159
        Me.lblTIn.Text = "Intel temperature"
        Me.lblTIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTin
        '
        Me.txtTin.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtTin.Location = New System.Drawing.Point(117, 101)
        Me.txtTin.Name = "txtTin"
        Me.txtTin.Size = New System.Drawing.Size(55, 23)
        Me.txtTin.TabIndex = 161
        '
        'txtVelocity
        '
        Me.txtVelocity.BackColor = System.Drawing.SystemColors.Window
        Me.txtVelocity.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtVelocity.Location = New System.Drawing.Point(117, 65)
        Me.txtVelocity.Name = "txtVelocity"
        Me.txtVelocity.Size = New System.Drawing.Size(55, 23)
        Me.txtVelocity.TabIndex = 159
        '
        'lblMS1
        '
        Me.lblMS1.AutoSize = True
        Me.lblMS1.BackColor = System.Drawing.Color.Transparent
        Me.lblMS1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblMS1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMS1.Location = New System.Drawing.Point(173, 68)
        Me.lblMS1.Name = "lblMS1"
        Me.lblMS1.Size = New System.Drawing.Size(32, 16)
        Me.lblMS1.TabIndex = 176
        Me.lblMS1.Text = "m/s"
        '
        'lblDegree1
        '
        Me.lblDegree1.AutoSize = True
        Me.lblDegree1.BackColor = System.Drawing.Color.Transparent
        Me.lblDegree1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblDegree1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDegree1.Location = New System.Drawing.Point(173, 104)
        Me.lblDegree1.Name = "lblDegree1"
        Me.lblDegree1.Size = New System.Drawing.Size(24, 16)
        Me.lblDegree1.TabIndex = 177
        Me.lblDegree1.Text = "°C"
        '
        'txtFlowRate
        '
        Me.txtFlowRate.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtFlowRate.Location = New System.Drawing.Point(117, 29)
        Me.txtFlowRate.Name = "txtFlowRate"
        Me.txtFlowRate.Size = New System.Drawing.Size(55, 23)
        Me.txtFlowRate.TabIndex = 0
        '
        'cmbFlowRateUnit
        '
        Me.cmbFlowRateUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFlowRateUnit.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbFlowRateUnit.FormattingEnabled = True
        Me.cmbFlowRateUnit.Items.AddRange(New Object() {"m³/s", "m³/h"})
        Me.cmbFlowRateUnit.Location = New System.Drawing.Point(173, 28)
        Me.cmbFlowRateUnit.Name = "cmbFlowRateUnit"
        Me.cmbFlowRateUnit.Size = New System.Drawing.Size(61, 24)
        Me.cmbFlowRateUnit.TabIndex = 1
        '
        'lblPerc1
        '
        Me.lblPerc1.AutoSize = True
        Me.lblPerc1.BackColor = System.Drawing.Color.Transparent
        Me.lblPerc1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblPerc1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerc1.Location = New System.Drawing.Point(173, 140)
        Me.lblPerc1.Name = "lblPerc1"
        Me.lblPerc1.Size = New System.Drawing.Size(21, 16)
        Me.lblPerc1.TabIndex = 185
        Me.lblPerc1.Text = "%"
        '
        'txtHumidityIn
        '
        Me.txtHumidityIn.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtHumidityIn.Location = New System.Drawing.Point(117, 137)
        Me.txtHumidityIn.Name = "txtHumidityIn"
        Me.txtHumidityIn.Size = New System.Drawing.Size(55, 23)
        Me.txtHumidityIn.TabIndex = 184
        '
        'lblHumidityIn
        '
        Me.lblHumidityIn.BackColor = System.Drawing.Color.Transparent
        Me.lblHumidityIn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblHumidityIn.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHumidityIn.Location = New System.Drawing.Point(0, 132)
        Me.lblHumidityIn.Name = "lblHumidityIn"
        Me.lblHumidityIn.Size = New System.Drawing.Size(115, 33)
        Me.lblHumidityIn.TabIndex = 183
        Me.lblHumidityIn.Text = "Relative humidity in"
        Me.lblHumidityIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDegree2
        '
        Me.lblDegree2.AutoSize = True
        Me.lblDegree2.BackColor = System.Drawing.Color.Transparent
        Me.lblDegree2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblDegree2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDegree2.Location = New System.Drawing.Point(173, 176)
        Me.lblDegree2.Name = "lblDegree2"
        Me.lblDegree2.Size = New System.Drawing.Size(24, 16)
        Me.lblDegree2.TabIndex = 188
        Me.lblDegree2.Text = "°C"
        '
        'txtTOut
        '
        Me.txtTOut.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtTOut.Location = New System.Drawing.Point(117, 173)
        Me.txtTOut.Name = "txtTOut"
        Me.txtTOut.Size = New System.Drawing.Size(55, 23)
        Me.txtTOut.TabIndex = 187
        '
        'lblTOut
        '
        Me.lblTOut.BackColor = System.Drawing.Color.Transparent
        Me.lblTOut.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblTOut.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTOut.Location = New System.Drawing.Point(0, 168)
        Me.lblTOut.Name = "lblTOut"
        Me.lblTOut.Size = New System.Drawing.Size(115, 33)
        Me.lblTOut.TabIndex = 186
        Me.lblTOut.Text = "Outlet temperature"
        Me.lblTOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResultFlowRate
        '
        Me.lblResultFlowRate.AutoSize = True
        Me.lblResultFlowRate.BackColor = System.Drawing.Color.Transparent
        Me.lblResultFlowRate.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultFlowRate.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultFlowRate.Location = New System.Drawing.Point(244, 32)
        Me.lblResultFlowRate.Name = "lblResultFlowRate"
        Me.lblResultFlowRate.Size = New System.Drawing.Size(0, 16)
        Me.lblResultFlowRate.TabIndex = 189
        '
        'lblResultVelocity
        '
        Me.lblResultVelocity.AutoSize = True
        Me.lblResultVelocity.BackColor = System.Drawing.Color.Transparent
        Me.lblResultVelocity.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultVelocity.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultVelocity.Location = New System.Drawing.Point(244, 68)
        Me.lblResultVelocity.Name = "lblResultVelocity"
        Me.lblResultVelocity.Size = New System.Drawing.Size(0, 16)
        Me.lblResultVelocity.TabIndex = 190
        '
        'lblResultTin
        '
        Me.lblResultTin.AutoSize = True
        Me.lblResultTin.BackColor = System.Drawing.Color.Transparent
        Me.lblResultTin.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultTin.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultTin.Location = New System.Drawing.Point(244, 104)
        Me.lblResultTin.Name = "lblResultTin"
        Me.lblResultTin.Size = New System.Drawing.Size(0, 16)
        Me.lblResultTin.TabIndex = 191
        '
        'lblResultHumidityIn
        '
        Me.lblResultHumidityIn.AutoSize = True
        Me.lblResultHumidityIn.BackColor = System.Drawing.Color.Transparent
        Me.lblResultHumidityIn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultHumidityIn.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultHumidityIn.Location = New System.Drawing.Point(244, 140)
        Me.lblResultHumidityIn.Name = "lblResultHumidityIn"
        Me.lblResultHumidityIn.Size = New System.Drawing.Size(0, 16)
        Me.lblResultHumidityIn.TabIndex = 192
        '
        'lblResultTOut
        '
        Me.lblResultTOut.AutoSize = True
        Me.lblResultTOut.BackColor = System.Drawing.Color.Transparent
        Me.lblResultTOut.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultTOut.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultTOut.Location = New System.Drawing.Point(244, 176)
        Me.lblResultTOut.Name = "lblResultTOut"
        Me.lblResultTOut.Size = New System.Drawing.Size(0, 16)
        Me.lblResultTOut.TabIndex = 193
        '
        'lblCondensedWater
        '
        Me.lblCondensedWater.BackColor = System.Drawing.Color.Transparent
        Me.lblCondensedWater.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblCondensedWater.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondensedWater.Location = New System.Drawing.Point(0, 264)
        Me.lblCondensedWater.Name = "lblCondensedWater"
        Me.lblCondensedWater.Size = New System.Drawing.Size(170, 20)
        Me.lblCondensedWater.TabIndex = 197
        Me.lblCondensedWater.Text = "Condensed water"
        Me.lblCondensedWater.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSHF
        '
        Me.lblSHF.BackColor = System.Drawing.Color.Transparent
        Me.lblSHF.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblSHF.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSHF.Location = New System.Drawing.Point(0, 244)
        Me.lblSHF.Name = "lblSHF"
        Me.lblSHF.Size = New System.Drawing.Size(170, 20)
        Me.lblSHF.TabIndex = 196
        Me.lblSHF.Text = "Sensible Heat Factor"
        Me.lblSHF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPressureDrop
        '
        Me.lblPressureDrop.BackColor = System.Drawing.Color.Transparent
        Me.lblPressureDrop.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblPressureDrop.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressureDrop.Location = New System.Drawing.Point(0, 224)
        Me.lblPressureDrop.Name = "lblPressureDrop"
        Me.lblPressureDrop.Size = New System.Drawing.Size(170, 20)
        Me.lblPressureDrop.TabIndex = 195
        Me.lblPressureDrop.Text = "Pressure drop"
        Me.lblPressureDrop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHumidityOut
        '
        Me.lblHumidityOut.BackColor = System.Drawing.Color.Transparent
        Me.lblHumidityOut.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblHumidityOut.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHumidityOut.Location = New System.Drawing.Point(0, 204)
        Me.lblHumidityOut.Name = "lblHumidityOut"
        Me.lblHumidityOut.Size = New System.Drawing.Size(170, 20)
        Me.lblHumidityOut.TabIndex = 194
        Me.lblHumidityOut.Text = "Relative humidity out"
        Me.lblHumidityOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPerc2
        '
        Me.lblPerc2.AutoSize = True
        Me.lblPerc2.BackColor = System.Drawing.Color.Transparent
        Me.lblPerc2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblPerc2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerc2.Location = New System.Drawing.Point(173, 204)
        Me.lblPerc2.Name = "lblPerc2"
        Me.lblPerc2.Size = New System.Drawing.Size(21, 16)
        Me.lblPerc2.TabIndex = 198
        Me.lblPerc2.Text = "%"
        '
        'lblPa1
        '
        Me.lblPa1.AutoSize = True
        Me.lblPa1.BackColor = System.Drawing.Color.Transparent
        Me.lblPa1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblPa1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPa1.Location = New System.Drawing.Point(173, 224)
        Me.lblPa1.Name = "lblPa1"
        Me.lblPa1.Size = New System.Drawing.Size(24, 16)
        Me.lblPa1.TabIndex = 199
        Me.lblPa1.Text = "Pa"
        '
        'lblgs1
        '
        Me.lblgs1.AutoSize = True
        Me.lblgs1.BackColor = System.Drawing.Color.Transparent
        Me.lblgs1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblgs1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgs1.Location = New System.Drawing.Point(173, 264)
        Me.lblgs1.Name = "lblgs1"
        Me.lblgs1.Size = New System.Drawing.Size(29, 16)
        Me.lblgs1.TabIndex = 200
        Me.lblgs1.Text = "g/s"
        '
        'lblResultHumidityOut
        '
        Me.lblResultHumidityOut.AutoSize = True
        Me.lblResultHumidityOut.BackColor = System.Drawing.Color.Transparent
        Me.lblResultHumidityOut.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultHumidityOut.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultHumidityOut.Location = New System.Drawing.Point(244, 204)
        Me.lblResultHumidityOut.Name = "lblResultHumidityOut"
        Me.lblResultHumidityOut.Size = New System.Drawing.Size(0, 16)
        Me.lblResultHumidityOut.TabIndex = 201
        '
        'lblResultPressureDrop
        '
        Me.lblResultPressureDrop.AutoSize = True
        Me.lblResultPressureDrop.BackColor = System.Drawing.Color.Transparent
        Me.lblResultPressureDrop.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultPressureDrop.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultPressureDrop.Location = New System.Drawing.Point(244, 224)
        Me.lblResultPressureDrop.Name = "lblResultPressureDrop"
        Me.lblResultPressureDrop.Size = New System.Drawing.Size(0, 16)
        Me.lblResultPressureDrop.TabIndex = 202
        '
        'lblResultSHF
        '
        Me.lblResultSHF.AutoSize = True
        Me.lblResultSHF.BackColor = System.Drawing.Color.Transparent
        Me.lblResultSHF.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultSHF.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultSHF.Location = New System.Drawing.Point(244, 244)
        Me.lblResultSHF.Name = "lblResultSHF"
        Me.lblResultSHF.Size = New System.Drawing.Size(0, 16)
        Me.lblResultSHF.TabIndex = 203
        '
        'lblResultCondensedWater
        '
        Me.lblResultCondensedWater.AutoSize = True
        Me.lblResultCondensedWater.BackColor = System.Drawing.Color.Transparent
        Me.lblResultCondensedWater.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultCondensedWater.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultCondensedWater.Location = New System.Drawing.Point(244, 264)
        Me.lblResultCondensedWater.Name = "lblResultCondensedWater"
        Me.lblResultCondensedWater.Size = New System.Drawing.Size(0, 16)
        Me.lblResultCondensedWater.TabIndex = 204
        '
        'AirData
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Turquoise
        Me.Controls.Add(Me.lblResultCondensedWater)
        Me.Controls.Add(Me.lblResultSHF)
        Me.Controls.Add(Me.lblResultPressureDrop)
        Me.Controls.Add(Me.lblResultHumidityOut)
        Me.Controls.Add(Me.lblgs1)
        Me.Controls.Add(Me.lblPa1)
        Me.Controls.Add(Me.lblPerc2)
        Me.Controls.Add(Me.lblCondensedWater)
        Me.Controls.Add(Me.lblSHF)
        Me.Controls.Add(Me.lblPressureDrop)
        Me.Controls.Add(Me.lblHumidityOut)
        Me.Controls.Add(Me.lblResultTOut)
        Me.Controls.Add(Me.lblResultHumidityIn)
        Me.Controls.Add(Me.lblResultTin)
        Me.Controls.Add(Me.lblResultVelocity)
        Me.Controls.Add(Me.lblResultFlowRate)
        Me.Controls.Add(Me.lblDegree2)
        Me.Controls.Add(Me.txtTOut)
        Me.Controls.Add(Me.lblTOut)
        Me.Controls.Add(Me.lblPerc1)
        Me.Controls.Add(Me.txtHumidityIn)
        Me.Controls.Add(Me.lblHumidityIn)
        Me.Controls.Add(Me.cmbFlowRateUnit)
        Me.Controls.Add(Me.txtFlowRate)
        Me.Controls.Add(Me.lblDegree1)
        Me.Controls.Add(Me.lblMS1)
        Me.Controls.Add(Me.txtVelocity)
        Me.Controls.Add(Me.txtTin)
        Me.Controls.Add(Me.lblTIn)
        Me.Controls.Add(Me.lblVelocity)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblFlowRate)
        Me.Name = "AirData"
        Me.Size = New System.Drawing.Size(300, 287)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblFlowRate As System.Windows.Forms.Label
    Friend WithEvents lblVelocity As System.Windows.Forms.Label
    Friend WithEvents lblTIn As System.Windows.Forms.Label
    Friend WithEvents txtTin As System.Windows.Forms.TextBox
    Friend WithEvents txtVelocity As System.Windows.Forms.TextBox
    Friend WithEvents lblMS1 As System.Windows.Forms.Label
    Friend WithEvents lblDegree1 As System.Windows.Forms.Label
    Friend WithEvents txtFlowRate As System.Windows.Forms.TextBox
    Friend WithEvents cmbFlowRateUnit As System.Windows.Forms.ComboBox
    Friend WithEvents lblPerc1 As System.Windows.Forms.Label
    Friend WithEvents txtHumidityIn As System.Windows.Forms.TextBox
    Friend WithEvents lblHumidityIn As System.Windows.Forms.Label
    Friend WithEvents lblDegree2 As System.Windows.Forms.Label
    Friend WithEvents txtTOut As System.Windows.Forms.TextBox
    Friend WithEvents lblTOut As System.Windows.Forms.Label
    Friend WithEvents lblResultFlowRate As System.Windows.Forms.Label
    Friend WithEvents lblResultVelocity As System.Windows.Forms.Label
    Friend WithEvents lblResultTin As System.Windows.Forms.Label
    Friend WithEvents lblResultHumidityIn As System.Windows.Forms.Label
    Friend WithEvents lblResultTOut As System.Windows.Forms.Label
    Friend WithEvents lblCondensedWater As System.Windows.Forms.Label
    Friend WithEvents lblSHF As System.Windows.Forms.Label
    Friend WithEvents lblPressureDrop As System.Windows.Forms.Label
    Friend WithEvents lblHumidityOut As System.Windows.Forms.Label
    Friend WithEvents lblPerc2 As System.Windows.Forms.Label
    Friend WithEvents lblPa1 As System.Windows.Forms.Label
    Friend WithEvents lblgs1 As System.Windows.Forms.Label
    Friend WithEvents lblResultHumidityOut As System.Windows.Forms.Label
    Friend WithEvents lblResultPressureDrop As System.Windows.Forms.Label
    Friend WithEvents lblResultSHF As System.Windows.Forms.Label
    Friend WithEvents lblResultCondensedWater As System.Windows.Forms.Label

End Class
