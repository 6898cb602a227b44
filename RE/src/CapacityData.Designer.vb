<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CapacityData
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CapacityData))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblCapacity = New System.Windows.Forms.Label()
        Me.txtCapacity = New System.Windows.Forms.TextBox()
        Me.lblKW = New System.Windows.Forms.Label()
        Me.lblKPa = New System.Windows.Forms.Label()
        Me.txtMaxPressureDrop = New System.Windows.Forms.TextBox()
        Me.lblMaxPressureDrop = New System.Windows.Forms.Label()
        Me.cmbAir = New System.Windows.Forms.ComboBox()
        Me.lblAir = New System.Windows.Forms.Label()
        Me.lblM = New System.Windows.Forms.Label()
        Me.txtAMSL = New System.Windows.Forms.TextBox()
        Me.lblAMSL = New System.Windows.Forms.Label()
        Me.lblPercentual = New System.Windows.Forms.Label()
        Me.txtSafetyFactor = New System.Windows.Forms.TextBox()
        Me.lblSafetyFactor = New System.Windows.Forms.Label()
        Me.txtFoulingFactor = New System.Windows.Forms.TextBox()
        Me.lblFoulingFactor = New System.Windows.Forms.Label()
        Me.lblM2KW = New System.Windows.Forms.Label()
        Me.lblKW2 = New System.Windows.Forms.Label()
        Me.lblMaxCapacity = New System.Windows.Forms.Label()
        Me.lblResultCapacity = New System.Windows.Forms.Label()
        Me.lblResultMaxCapacity = New System.Windows.Forms.Label()
        Me.lblResultSafetyFactor = New System.Windows.Forms.Label()
        Me.lblResultAirPressureDrop = New System.Windows.Forms.Label()
        Me.lblCoilCode = New System.Windows.Forms.Label()
        Me.lblResultCoilCode = New System.Windows.Forms.Label()
        Me.picCopyCoilCode = New System.Windows.Forms.PictureBox()
        CType(Me.picCopyCoilCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(270, 20)
        Me.lblTitle.TabIndex = 155
        Me.lblTitle.Text = "Technical parameters"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblCapacity
        '
        Me.lblCapacity.BackColor = System.Drawing.Color.Transparent
        Me.lblCapacity.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblCapacity.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapacity.Location = New System.Drawing.Point(0, 24)
        Me.lblCapacity.Name = "lblCapacity"
        Me.lblCapacity.Size = New System.Drawing.Size(115, 36)
        Me.lblCapacity.TabIndex = 156
        Me.lblCapacity.Text = "Nominal capacity"
        Me.lblCapacity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCapacity
        '
        Me.txtCapacity.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtCapacity.Location = New System.Drawing.Point(117, 29)
        Me.txtCapacity.Name = "txtCapacity"
        Me.txtCapacity.Size = New System.Drawing.Size(55, 23)
        Me.txtCapacity.TabIndex = 0
        '
        'lblKW
        '
        Me.lblKW.AutoSize = True
        Me.lblKW.BackColor = System.Drawing.Color.Transparent
        Me.lblKW.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKW.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKW.Location = New System.Drawing.Point(172, 32)
        Me.lblKW.Name = "lblKW"
        Me.lblKW.Size = New System.Drawing.Size(28, 16)
        Me.lblKW.TabIndex = 190
        Me.lblKW.Text = "kW"
        '
        'lblKPa
        '
        Me.lblKPa.AutoSize = True
        Me.lblKPa.BackColor = System.Drawing.Color.Transparent
        Me.lblKPa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKPa.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKPa.Location = New System.Drawing.Point(172, 104)
        Me.lblKPa.Name = "lblKPa"
        Me.lblKPa.Size = New System.Drawing.Size(31, 16)
        Me.lblKPa.TabIndex = 193
        Me.lblKPa.Text = "kPa"
        '
        'txtMaxPressureDrop
        '
        Me.txtMaxPressureDrop.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtMaxPressureDrop.Location = New System.Drawing.Point(117, 101)
        Me.txtMaxPressureDrop.Name = "txtMaxPressureDrop"
        Me.txtMaxPressureDrop.Size = New System.Drawing.Size(55, 23)
        Me.txtMaxPressureDrop.TabIndex = 1
        '
        'lblMaxPressureDrop
        '
        Me.lblMaxPressureDrop.BackColor = System.Drawing.Color.Transparent
        Me.lblMaxPressureDrop.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblMaxPressureDrop.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxPressureDrop.Location = New System.Drawing.Point(0, 96)
        Me.lblMaxPressureDrop.Name = "lblMaxPressureDrop"
        Me.lblMaxPressureDrop.Size = New System.Drawing.Size(115, 36)
        Me.lblMaxPressureDrop.TabIndex = 192
        Me.lblMaxPressureDrop.Text = "Max pressure drop"
        Me.lblMaxPressureDrop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbAir
        '
        Me.cmbAir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAir.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbAir.FormattingEnabled = True
        Me.cmbAir.Location = New System.Drawing.Point(118, 208)
        Me.cmbAir.Name = "cmbAir"
        Me.cmbAir.Size = New System.Drawing.Size(91, 24)
        Me.cmbAir.TabIndex = 4
        '
        'lblAir
        '
        Me.lblAir.BackColor = System.Drawing.Color.Transparent
        Me.lblAir.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAir.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAir.Location = New System.Drawing.Point(1, 204)
        Me.lblAir.Name = "lblAir"
        Me.lblAir.Size = New System.Drawing.Size(115, 36)
        Me.lblAir.TabIndex = 195
        Me.lblAir.Text = "Air"
        Me.lblAir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblM
        '
        Me.lblM.AutoSize = True
        Me.lblM.BackColor = System.Drawing.Color.Transparent
        Me.lblM.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblM.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM.Location = New System.Drawing.Point(172, 176)
        Me.lblM.Name = "lblM"
        Me.lblM.Size = New System.Drawing.Size(19, 16)
        Me.lblM.TabIndex = 198
        Me.lblM.Text = "m"
        '
        'txtAMSL
        '
        Me.txtAMSL.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtAMSL.Location = New System.Drawing.Point(117, 173)
        Me.txtAMSL.Name = "txtAMSL"
        Me.txtAMSL.Size = New System.Drawing.Size(55, 23)
        Me.txtAMSL.TabIndex = 3
        '
        'lblAMSL
        '
        Me.lblAMSL.BackColor = System.Drawing.Color.Transparent
        Me.lblAMSL.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblAMSL.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAMSL.Location = New System.Drawing.Point(0, 168)
        Me.lblAMSL.Name = "lblAMSL"
        Me.lblAMSL.Size = New System.Drawing.Size(115, 36)
        Me.lblAMSL.TabIndex = 197
        Me.lblAMSL.Text = "Height above sea level"
        Me.lblAMSL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercentual
        '
        Me.lblPercentual.AutoSize = True
        Me.lblPercentual.BackColor = System.Drawing.Color.Transparent
        Me.lblPercentual.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblPercentual.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentual.Location = New System.Drawing.Point(172, 140)
        Me.lblPercentual.Name = "lblPercentual"
        Me.lblPercentual.Size = New System.Drawing.Size(21, 16)
        Me.lblPercentual.TabIndex = 201
        Me.lblPercentual.Text = "%"
        '
        'txtSafetyFactor
        '
        Me.txtSafetyFactor.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtSafetyFactor.Location = New System.Drawing.Point(117, 137)
        Me.txtSafetyFactor.Name = "txtSafetyFactor"
        Me.txtSafetyFactor.Size = New System.Drawing.Size(55, 23)
        Me.txtSafetyFactor.TabIndex = 2
        '
        'lblSafetyFactor
        '
        Me.lblSafetyFactor.BackColor = System.Drawing.Color.Transparent
        Me.lblSafetyFactor.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblSafetyFactor.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSafetyFactor.Location = New System.Drawing.Point(0, 132)
        Me.lblSafetyFactor.Name = "lblSafetyFactor"
        Me.lblSafetyFactor.Size = New System.Drawing.Size(115, 36)
        Me.lblSafetyFactor.TabIndex = 200
        Me.lblSafetyFactor.Text = "Safety factor"
        Me.lblSafetyFactor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFoulingFactor
        '
        Me.txtFoulingFactor.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtFoulingFactor.Location = New System.Drawing.Point(117, 245)
        Me.txtFoulingFactor.Name = "txtFoulingFactor"
        Me.txtFoulingFactor.Size = New System.Drawing.Size(55, 23)
        Me.txtFoulingFactor.TabIndex = 5
        '
        'lblFoulingFactor
        '
        Me.lblFoulingFactor.BackColor = System.Drawing.Color.Transparent
        Me.lblFoulingFactor.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblFoulingFactor.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoulingFactor.Location = New System.Drawing.Point(0, 240)
        Me.lblFoulingFactor.Name = "lblFoulingFactor"
        Me.lblFoulingFactor.Size = New System.Drawing.Size(115, 36)
        Me.lblFoulingFactor.TabIndex = 203
        Me.lblFoulingFactor.Text = "Fouling factor"
        Me.lblFoulingFactor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblM2KW
        '
        Me.lblM2KW.AutoSize = True
        Me.lblM2KW.BackColor = System.Drawing.Color.Transparent
        Me.lblM2KW.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblM2KW.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM2KW.Location = New System.Drawing.Point(177, 248)
        Me.lblM2KW.Name = "lblM2KW"
        Me.lblM2KW.Size = New System.Drawing.Size(53, 16)
        Me.lblM2KW.TabIndex = 207
        Me.lblM2KW.Text = "m²K/W"
        '
        'lblKW2
        '
        Me.lblKW2.AutoSize = True
        Me.lblKW2.BackColor = System.Drawing.Color.Transparent
        Me.lblKW2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKW2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKW2.Location = New System.Drawing.Point(172, 68)
        Me.lblKW2.Name = "lblKW2"
        Me.lblKW2.Size = New System.Drawing.Size(28, 16)
        Me.lblKW2.TabIndex = 209
        Me.lblKW2.Text = "kW"
        '
        'lblMaxCapacity
        '
        Me.lblMaxCapacity.BackColor = System.Drawing.Color.Transparent
        Me.lblMaxCapacity.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblMaxCapacity.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxCapacity.Location = New System.Drawing.Point(0, 60)
        Me.lblMaxCapacity.Name = "lblMaxCapacity"
        Me.lblMaxCapacity.Size = New System.Drawing.Size(115, 36)
        Me.lblMaxCapacity.TabIndex = 208
        Me.lblMaxCapacity.Text = "Max capacity"
        Me.lblMaxCapacity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResultCapacity
        '
        Me.lblResultCapacity.AutoSize = True
        Me.lblResultCapacity.BackColor = System.Drawing.Color.Transparent
        Me.lblResultCapacity.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultCapacity.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultCapacity.Location = New System.Drawing.Point(204, 32)
        Me.lblResultCapacity.Name = "lblResultCapacity"
        Me.lblResultCapacity.Size = New System.Drawing.Size(0, 16)
        Me.lblResultCapacity.TabIndex = 211
        '
        'lblResultMaxCapacity
        '
        Me.lblResultMaxCapacity.AutoSize = True
        Me.lblResultMaxCapacity.BackColor = System.Drawing.Color.Transparent
        Me.lblResultMaxCapacity.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultMaxCapacity.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultMaxCapacity.Location = New System.Drawing.Point(204, 68)
        Me.lblResultMaxCapacity.Name = "lblResultMaxCapacity"
        Me.lblResultMaxCapacity.Size = New System.Drawing.Size(0, 16)
        Me.lblResultMaxCapacity.TabIndex = 212
        '
        'lblResultSafetyFactor
        '
        Me.lblResultSafetyFactor.AutoSize = True
        Me.lblResultSafetyFactor.BackColor = System.Drawing.Color.Transparent
        Me.lblResultSafetyFactor.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultSafetyFactor.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultSafetyFactor.Location = New System.Drawing.Point(204, 140)
        Me.lblResultSafetyFactor.Name = "lblResultSafetyFactor"
        Me.lblResultSafetyFactor.Size = New System.Drawing.Size(0, 16)
        Me.lblResultSafetyFactor.TabIndex = 213
        '
        'lblResultAirPressureDrop
        '
        Me.lblResultAirPressureDrop.AutoSize = True
        Me.lblResultAirPressureDrop.BackColor = System.Drawing.Color.Transparent
        Me.lblResultAirPressureDrop.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultAirPressureDrop.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultAirPressureDrop.Location = New System.Drawing.Point(204, 176)
        Me.lblResultAirPressureDrop.Name = "lblResultAirPressureDrop"
        Me.lblResultAirPressureDrop.Size = New System.Drawing.Size(0, 16)
        Me.lblResultAirPressureDrop.TabIndex = 214
        '
        'lblCoilCode
        '
        Me.lblCoilCode.BackColor = System.Drawing.Color.Transparent
        Me.lblCoilCode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblCoilCode.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoilCode.Location = New System.Drawing.Point(0, 294)
        Me.lblCoilCode.Name = "lblCoilCode"
        Me.lblCoilCode.Size = New System.Drawing.Size(270, 20)
        Me.lblCoilCode.TabIndex = 215
        Me.lblCoilCode.Text = "Coil code"
        Me.lblCoilCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultCoilCode
        '
        Me.lblResultCoilCode.BackColor = System.Drawing.Color.Transparent
        Me.lblResultCoilCode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultCoilCode.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultCoilCode.Location = New System.Drawing.Point(0, 314)
        Me.lblResultCoilCode.Name = "lblResultCoilCode"
        Me.lblResultCoilCode.Size = New System.Drawing.Size(270, 36)
        Me.lblResultCoilCode.TabIndex = 216
        Me.lblResultCoilCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picCopyCoilCode
        '
        Me.picCopyCoilCode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCopyCoilCode.Image = CType(resources.GetObject("picCopyCoilCode.Image"), System.Drawing.Image)
        Me.picCopyCoilCode.Location = New System.Drawing.Point(117, 353)
        Me.picCopyCoilCode.Name = "picCopyCoilCode"
        Me.picCopyCoilCode.Size = New System.Drawing.Size(32, 32)
        Me.picCopyCoilCode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCopyCoilCode.TabIndex = 217
        Me.picCopyCoilCode.TabStop = False
        '
        'CapacityData
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Wheat
        Me.Controls.Add(Me.picCopyCoilCode)
        Me.Controls.Add(Me.lblResultCoilCode)
        Me.Controls.Add(Me.lblCoilCode)
        Me.Controls.Add(Me.lblResultAirPressureDrop)
        Me.Controls.Add(Me.lblResultSafetyFactor)
        Me.Controls.Add(Me.lblResultMaxCapacity)
        Me.Controls.Add(Me.lblResultCapacity)
        Me.Controls.Add(Me.lblKW2)
        Me.Controls.Add(Me.lblMaxCapacity)
        Me.Controls.Add(Me.lblM2KW)
        Me.Controls.Add(Me.lblPercentual)
        Me.Controls.Add(Me.txtFoulingFactor)
        Me.Controls.Add(Me.lblFoulingFactor)
        Me.Controls.Add(Me.txtSafetyFactor)
        Me.Controls.Add(Me.lblSafetyFactor)
        Me.Controls.Add(Me.lblM)
        Me.Controls.Add(Me.txtAMSL)
        Me.Controls.Add(Me.lblAMSL)
        Me.Controls.Add(Me.cmbAir)
        Me.Controls.Add(Me.lblAir)
        Me.Controls.Add(Me.lblKPa)
        Me.Controls.Add(Me.txtMaxPressureDrop)
        Me.Controls.Add(Me.lblMaxPressureDrop)
        Me.Controls.Add(Me.lblKW)
        Me.Controls.Add(Me.txtCapacity)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblCapacity)
        Me.Name = "CapacityData"
        Me.Size = New System.Drawing.Size(270, 392)
        CType(Me.picCopyCoilCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblCapacity As System.Windows.Forms.Label
    Friend WithEvents txtCapacity As System.Windows.Forms.TextBox
    Friend WithEvents lblKW As System.Windows.Forms.Label
    Friend WithEvents lblKPa As System.Windows.Forms.Label
    Friend WithEvents txtMaxPressureDrop As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxPressureDrop As System.Windows.Forms.Label
    Friend WithEvents cmbAir As System.Windows.Forms.ComboBox
    Friend WithEvents lblAir As System.Windows.Forms.Label
    Friend WithEvents lblM As System.Windows.Forms.Label
    Friend WithEvents txtAMSL As System.Windows.Forms.TextBox
    Friend WithEvents lblAMSL As System.Windows.Forms.Label
    Friend WithEvents lblPercentual As System.Windows.Forms.Label
    Friend WithEvents txtSafetyFactor As System.Windows.Forms.TextBox
    Friend WithEvents lblSafetyFactor As System.Windows.Forms.Label
    Friend WithEvents txtFoulingFactor As System.Windows.Forms.TextBox
    Friend WithEvents lblFoulingFactor As System.Windows.Forms.Label
    Friend WithEvents lblM2KW As System.Windows.Forms.Label
    Friend WithEvents lblKW2 As System.Windows.Forms.Label
    Friend WithEvents lblMaxCapacity As System.Windows.Forms.Label
    Friend WithEvents lblResultCapacity As System.Windows.Forms.Label
    Friend WithEvents lblResultMaxCapacity As System.Windows.Forms.Label
    Friend WithEvents lblResultSafetyFactor As System.Windows.Forms.Label
    Friend WithEvents lblResultAirPressureDrop As System.Windows.Forms.Label
    Friend WithEvents lblCoilCode As System.Windows.Forms.Label
    Friend WithEvents lblResultCoilCode As System.Windows.Forms.Label
    Friend WithEvents picCopyCoilCode As System.Windows.Forms.PictureBox

End Class
