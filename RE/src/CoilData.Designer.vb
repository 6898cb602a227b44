<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CoilData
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblGeometry = New System.Windows.Forms.Label()
        Me.cmbGeometry = New System.Windows.Forms.ComboBox()
        Me.lblLength = New System.Windows.Forms.Label()
        Me.lblHeight = New System.Windows.Forms.Label()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.txtLength = New System.Windows.Forms.TextBox()
        Me.cmbNumberOfRows = New System.Windows.Forms.ComboBox()
        Me.lblNumberOfRows = New System.Windows.Forms.Label()
        Me.lblTubes = New System.Windows.Forms.Label()
        Me.lblTubesMaterialAndThickness = New System.Windows.Forms.Label()
        Me.cmbTubesMaterialAndThickness = New System.Windows.Forms.ComboBox()
        Me.cmbFinsSpacing = New System.Windows.Forms.ComboBox()
        Me.lblFinsSpacing = New System.Windows.Forms.Label()
        Me.lblFins = New System.Windows.Forms.Label()
        Me.cmbFinsMaterialAndThickness = New System.Windows.Forms.ComboBox()
        Me.lblFinsMaterialAndThickness = New System.Windows.Forms.Label()
        Me.cmbCircuits = New System.Windows.Forms.ComboBox()
        Me.lblCircuits = New System.Windows.Forms.Label()
        Me.cmbHeaderConfiguration = New System.Windows.Forms.ComboBox()
        Me.lblHeaderConfiguration = New System.Windows.Forms.Label()
        Me.cmbCircuitsFixed = New System.Windows.Forms.ComboBox()
        Me.lblMM1 = New System.Windows.Forms.Label()
        Me.lblMM2 = New System.Windows.Forms.Label()
        Me.lblMM3 = New System.Windows.Forms.Label()
        Me.lblMM4 = New System.Windows.Forms.Label()
        Me.lblMM5 = New System.Windows.Forms.Label()
        Me.chkXOption = New System.Windows.Forms.CheckBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.cmbHeaderMaterial = New System.Windows.Forms.ComboBox()
        Me.lblHeaderMaterial = New System.Windows.Forms.Label()
        Me.cmbHeaderDiameter = New System.Windows.Forms.ComboBox()
        Me.lblHeaderDiameter = New System.Windows.Forms.Label()
        Me.lblResultNumberOfRows = New System.Windows.Forms.Label()
        Me.lblResultCircuits = New System.Windows.Forms.Label()
        Me.lblResultHeader = New System.Windows.Forms.Label()
        Me.lnlMquadri1 = New System.Windows.Forms.Label()
        Me.lnlMquadri2 = New System.Windows.Forms.Label()
        Me.lblSecondarySurface = New System.Windows.Forms.Label()
        Me.lblPrimarySurface = New System.Windows.Forms.Label()
        Me.lblGeometricalParameters = New System.Windows.Forms.Label()
        Me.lblDmcubi1 = New System.Windows.Forms.Label()
        Me.lblKg1 = New System.Windows.Forms.Label()
        Me.lblExtimatedWeight = New System.Windows.Forms.Label()
        Me.lblInsideVolume = New System.Windows.Forms.Label()
        Me.lblResultPrimarySurface = New System.Windows.Forms.Label()
        Me.lblResultSecondarySurface = New System.Windows.Forms.Label()
        Me.lblResultInsideVolume = New System.Windows.Forms.Label()
        Me.lblResultExtimatedWeight = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(280, 20)
        Me.lblTitle.TabIndex = 155
        Me.lblTitle.Text = "Coil data"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblGeometry
        '
        Me.lblGeometry.BackColor = System.Drawing.Color.Transparent
        Me.lblGeometry.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblGeometry.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeometry.Location = New System.Drawing.Point(20, 24)
        Me.lblGeometry.Name = "lblGeometry"
        Me.lblGeometry.Size = New System.Drawing.Size(115, 19)
        Me.lblGeometry.TabIndex = 156
        Me.lblGeometry.Text = "Geometry"
        '
        'cmbGeometry
        '
        Me.cmbGeometry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGeometry.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbGeometry.FormattingEnabled = True
        Me.cmbGeometry.Location = New System.Drawing.Point(137, 21)
        Me.cmbGeometry.Name = "cmbGeometry"
        Me.cmbGeometry.Size = New System.Drawing.Size(91, 24)
        Me.cmbGeometry.TabIndex = 157
        '
        'lblLength
        '
        Me.lblLength.BackColor = System.Drawing.Color.Transparent
        Me.lblLength.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblLength.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLength.Location = New System.Drawing.Point(20, 49)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.Size = New System.Drawing.Size(115, 19)
        Me.lblLength.TabIndex = 158
        Me.lblLength.Text = "Length"
        '
        'lblHeight
        '
        Me.lblHeight.BackColor = System.Drawing.Color.Transparent
        Me.lblHeight.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblHeight.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeight.Location = New System.Drawing.Point(20, 74)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(115, 19)
        Me.lblHeight.TabIndex = 159
        Me.lblHeight.Text = "Height"
        '
        'txtHeight
        '
        Me.txtHeight.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtHeight.Location = New System.Drawing.Point(137, 71)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(92, 23)
        Me.txtHeight.TabIndex = 161
        '
        'txtLength
        '
        Me.txtLength.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.txtLength.Location = New System.Drawing.Point(137, 46)
        Me.txtLength.Name = "txtLength"
        Me.txtLength.Size = New System.Drawing.Size(92, 23)
        Me.txtLength.TabIndex = 159
        '
        'cmbNumberOfRows
        '
        Me.cmbNumberOfRows.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbNumberOfRows.FormattingEnabled = True
        Me.cmbNumberOfRows.Location = New System.Drawing.Point(137, 96)
        Me.cmbNumberOfRows.Name = "cmbNumberOfRows"
        Me.cmbNumberOfRows.Size = New System.Drawing.Size(91, 24)
        Me.cmbNumberOfRows.TabIndex = 163
        '
        'lblNumberOfRows
        '
        Me.lblNumberOfRows.BackColor = System.Drawing.Color.Transparent
        Me.lblNumberOfRows.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblNumberOfRows.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfRows.Location = New System.Drawing.Point(20, 99)
        Me.lblNumberOfRows.Name = "lblNumberOfRows"
        Me.lblNumberOfRows.Size = New System.Drawing.Size(115, 19)
        Me.lblNumberOfRows.TabIndex = 162
        Me.lblNumberOfRows.Text = "Number of rows"
        '
        'lblTubes
        '
        Me.lblTubes.BackColor = System.Drawing.Color.Transparent
        Me.lblTubes.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblTubes.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTubes.Location = New System.Drawing.Point(5, 241)
        Me.lblTubes.Name = "lblTubes"
        Me.lblTubes.Size = New System.Drawing.Size(115, 19)
        Me.lblTubes.TabIndex = 164
        Me.lblTubes.Text = "Tubes"
        '
        'lblTubesMaterialAndThickness
        '
        Me.lblTubesMaterialAndThickness.BackColor = System.Drawing.Color.Transparent
        Me.lblTubesMaterialAndThickness.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblTubesMaterialAndThickness.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTubesMaterialAndThickness.Location = New System.Drawing.Point(20, 266)
        Me.lblTubesMaterialAndThickness.Name = "lblTubesMaterialAndThickness"
        Me.lblTubesMaterialAndThickness.Size = New System.Drawing.Size(115, 33)
        Me.lblTubesMaterialAndThickness.TabIndex = 165
        Me.lblTubesMaterialAndThickness.Text = "Material and thickness"
        Me.lblTubesMaterialAndThickness.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTubesMaterialAndThickness
        '
        Me.cmbTubesMaterialAndThickness.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTubesMaterialAndThickness.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbTubesMaterialAndThickness.FormattingEnabled = True
        Me.cmbTubesMaterialAndThickness.Location = New System.Drawing.Point(137, 269)
        Me.cmbTubesMaterialAndThickness.Name = "cmbTubesMaterialAndThickness"
        Me.cmbTubesMaterialAndThickness.Size = New System.Drawing.Size(91, 24)
        Me.cmbTubesMaterialAndThickness.TabIndex = 171
        '
        'cmbFinsSpacing
        '
        Me.cmbFinsSpacing.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFinsSpacing.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbFinsSpacing.FormattingEnabled = True
        Me.cmbFinsSpacing.Location = New System.Drawing.Point(137, 330)
        Me.cmbFinsSpacing.Name = "cmbFinsSpacing"
        Me.cmbFinsSpacing.Size = New System.Drawing.Size(91, 24)
        Me.cmbFinsSpacing.TabIndex = 172
        '
        'lblFinsSpacing
        '
        Me.lblFinsSpacing.BackColor = System.Drawing.Color.Transparent
        Me.lblFinsSpacing.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblFinsSpacing.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinsSpacing.Location = New System.Drawing.Point(20, 331)
        Me.lblFinsSpacing.Name = "lblFinsSpacing"
        Me.lblFinsSpacing.Size = New System.Drawing.Size(115, 19)
        Me.lblFinsSpacing.TabIndex = 168
        Me.lblFinsSpacing.Text = "Spacing"
        '
        'lblFins
        '
        Me.lblFins.BackColor = System.Drawing.Color.Transparent
        Me.lblFins.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblFins.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFins.Location = New System.Drawing.Point(5, 306)
        Me.lblFins.Name = "lblFins"
        Me.lblFins.Size = New System.Drawing.Size(115, 19)
        Me.lblFins.TabIndex = 167
        Me.lblFins.Text = "Fins"
        '
        'cmbFinsMaterialAndThickness
        '
        Me.cmbFinsMaterialAndThickness.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFinsMaterialAndThickness.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbFinsMaterialAndThickness.FormattingEnabled = True
        Me.cmbFinsMaterialAndThickness.Location = New System.Drawing.Point(137, 363)
        Me.cmbFinsMaterialAndThickness.Name = "cmbFinsMaterialAndThickness"
        Me.cmbFinsMaterialAndThickness.Size = New System.Drawing.Size(91, 24)
        Me.cmbFinsMaterialAndThickness.TabIndex = 173
        '
        'lblFinsMaterialAndThickness
        '
        Me.lblFinsMaterialAndThickness.BackColor = System.Drawing.Color.Transparent
        Me.lblFinsMaterialAndThickness.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblFinsMaterialAndThickness.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinsMaterialAndThickness.Location = New System.Drawing.Point(20, 356)
        Me.lblFinsMaterialAndThickness.Name = "lblFinsMaterialAndThickness"
        Me.lblFinsMaterialAndThickness.Size = New System.Drawing.Size(115, 33)
        Me.lblFinsMaterialAndThickness.TabIndex = 170
        Me.lblFinsMaterialAndThickness.Text = "Material and thickness"
        Me.lblFinsMaterialAndThickness.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbCircuits
        '
        Me.cmbCircuits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCircuits.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbCircuits.FormattingEnabled = True
        Me.cmbCircuits.Location = New System.Drawing.Point(137, 121)
        Me.cmbCircuits.Name = "cmbCircuits"
        Me.cmbCircuits.Size = New System.Drawing.Size(91, 24)
        Me.cmbCircuits.TabIndex = 164
        '
        'lblCircuits
        '
        Me.lblCircuits.BackColor = System.Drawing.Color.Transparent
        Me.lblCircuits.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblCircuits.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCircuits.Location = New System.Drawing.Point(20, 124)
        Me.lblCircuits.Name = "lblCircuits"
        Me.lblCircuits.Size = New System.Drawing.Size(115, 19)
        Me.lblCircuits.TabIndex = 172
        Me.lblCircuits.Text = "Number circuits"
        '
        'cmbHeaderConfiguration
        '
        Me.cmbHeaderConfiguration.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHeaderConfiguration.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbHeaderConfiguration.FormattingEnabled = True
        Me.cmbHeaderConfiguration.Location = New System.Drawing.Point(137, 165)
        Me.cmbHeaderConfiguration.Name = "cmbHeaderConfiguration"
        Me.cmbHeaderConfiguration.Size = New System.Drawing.Size(91, 24)
        Me.cmbHeaderConfiguration.TabIndex = 168
        '
        'lblHeaderConfiguration
        '
        Me.lblHeaderConfiguration.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderConfiguration.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblHeaderConfiguration.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderConfiguration.Location = New System.Drawing.Point(20, 168)
        Me.lblHeaderConfiguration.Name = "lblHeaderConfiguration"
        Me.lblHeaderConfiguration.Size = New System.Drawing.Size(115, 19)
        Me.lblHeaderConfiguration.TabIndex = 174
        Me.lblHeaderConfiguration.Text = "Configuration"
        '
        'cmbCircuitsFixed
        '
        Me.cmbCircuitsFixed.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbCircuitsFixed.FormattingEnabled = True
        Me.cmbCircuitsFixed.Location = New System.Drawing.Point(137, 121)
        Me.cmbCircuitsFixed.Name = "cmbCircuitsFixed"
        Me.cmbCircuitsFixed.Size = New System.Drawing.Size(91, 24)
        Me.cmbCircuitsFixed.TabIndex = 165
        '
        'lblMM1
        '
        Me.lblMM1.AutoSize = True
        Me.lblMM1.BackColor = System.Drawing.Color.Transparent
        Me.lblMM1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblMM1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMM1.Location = New System.Drawing.Point(233, 49)
        Me.lblMM1.Name = "lblMM1"
        Me.lblMM1.Size = New System.Drawing.Size(30, 16)
        Me.lblMM1.TabIndex = 176
        Me.lblMM1.Text = "mm"
        '
        'lblMM2
        '
        Me.lblMM2.AutoSize = True
        Me.lblMM2.BackColor = System.Drawing.Color.Transparent
        Me.lblMM2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblMM2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMM2.Location = New System.Drawing.Point(233, 74)
        Me.lblMM2.Name = "lblMM2"
        Me.lblMM2.Size = New System.Drawing.Size(30, 16)
        Me.lblMM2.TabIndex = 177
        Me.lblMM2.Text = "mm"
        '
        'lblMM3
        '
        Me.lblMM3.AutoSize = True
        Me.lblMM3.BackColor = System.Drawing.Color.Transparent
        Me.lblMM3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblMM3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMM3.Location = New System.Drawing.Point(233, 272)
        Me.lblMM3.Name = "lblMM3"
        Me.lblMM3.Size = New System.Drawing.Size(30, 16)
        Me.lblMM3.TabIndex = 178
        Me.lblMM3.Text = "mm"
        '
        'lblMM4
        '
        Me.lblMM4.AutoSize = True
        Me.lblMM4.BackColor = System.Drawing.Color.Transparent
        Me.lblMM4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblMM4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMM4.Location = New System.Drawing.Point(233, 366)
        Me.lblMM4.Name = "lblMM4"
        Me.lblMM4.Size = New System.Drawing.Size(30, 16)
        Me.lblMM4.TabIndex = 179
        Me.lblMM4.Text = "mm"
        '
        'lblMM5
        '
        Me.lblMM5.AutoSize = True
        Me.lblMM5.BackColor = System.Drawing.Color.Transparent
        Me.lblMM5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblMM5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMM5.Location = New System.Drawing.Point(233, 333)
        Me.lblMM5.Name = "lblMM5"
        Me.lblMM5.Size = New System.Drawing.Size(30, 16)
        Me.lblMM5.TabIndex = 180
        Me.lblMM5.Text = "mm"
        '
        'chkXOption
        '
        Me.chkXOption.AutoSize = True
        Me.chkXOption.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.chkXOption.Location = New System.Drawing.Point(181, 393)
        Me.chkXOption.Name = "chkXOption"
        Me.chkXOption.Size = New System.Drawing.Size(82, 20)
        Me.chkXOption.TabIndex = 181
        Me.chkXOption.Text = "X option"
        Me.chkXOption.UseVisualStyleBackColor = True
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblHeader.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(5, 146)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(115, 19)
        Me.lblHeader.TabIndex = 182
        Me.lblHeader.Text = "Header"
        '
        'cmbHeaderMaterial
        '
        Me.cmbHeaderMaterial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHeaderMaterial.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbHeaderMaterial.FormattingEnabled = True
        Me.cmbHeaderMaterial.Location = New System.Drawing.Point(137, 190)
        Me.cmbHeaderMaterial.Name = "cmbHeaderMaterial"
        Me.cmbHeaderMaterial.Size = New System.Drawing.Size(91, 24)
        Me.cmbHeaderMaterial.TabIndex = 169
        '
        'lblHeaderMaterial
        '
        Me.lblHeaderMaterial.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderMaterial.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblHeaderMaterial.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderMaterial.Location = New System.Drawing.Point(20, 193)
        Me.lblHeaderMaterial.Name = "lblHeaderMaterial"
        Me.lblHeaderMaterial.Size = New System.Drawing.Size(115, 19)
        Me.lblHeaderMaterial.TabIndex = 184
        Me.lblHeaderMaterial.Text = "Material"
        '
        'cmbHeaderDiameter
        '
        Me.cmbHeaderDiameter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHeaderDiameter.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbHeaderDiameter.FormattingEnabled = True
        Me.cmbHeaderDiameter.Location = New System.Drawing.Point(137, 216)
        Me.cmbHeaderDiameter.Name = "cmbHeaderDiameter"
        Me.cmbHeaderDiameter.Size = New System.Drawing.Size(91, 24)
        Me.cmbHeaderDiameter.TabIndex = 170
        '
        'lblHeaderDiameter
        '
        Me.lblHeaderDiameter.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderDiameter.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblHeaderDiameter.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderDiameter.Location = New System.Drawing.Point(20, 219)
        Me.lblHeaderDiameter.Name = "lblHeaderDiameter"
        Me.lblHeaderDiameter.Size = New System.Drawing.Size(115, 19)
        Me.lblHeaderDiameter.TabIndex = 186
        Me.lblHeaderDiameter.Text = "Diameter"
        '
        'lblResultNumberOfRows
        '
        Me.lblResultNumberOfRows.AutoSize = True
        Me.lblResultNumberOfRows.BackColor = System.Drawing.Color.Transparent
        Me.lblResultNumberOfRows.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultNumberOfRows.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultNumberOfRows.Location = New System.Drawing.Point(233, 99)
        Me.lblResultNumberOfRows.Name = "lblResultNumberOfRows"
        Me.lblResultNumberOfRows.Size = New System.Drawing.Size(0, 16)
        Me.lblResultNumberOfRows.TabIndex = 190
        '
        'lblResultCircuits
        '
        Me.lblResultCircuits.AutoSize = True
        Me.lblResultCircuits.BackColor = System.Drawing.Color.Transparent
        Me.lblResultCircuits.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultCircuits.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultCircuits.Location = New System.Drawing.Point(233, 124)
        Me.lblResultCircuits.Name = "lblResultCircuits"
        Me.lblResultCircuits.Size = New System.Drawing.Size(0, 16)
        Me.lblResultCircuits.TabIndex = 191
        '
        'lblResultHeader
        '
        Me.lblResultHeader.AutoSize = True
        Me.lblResultHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblResultHeader.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultHeader.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultHeader.Location = New System.Drawing.Point(233, 219)
        Me.lblResultHeader.Name = "lblResultHeader"
        Me.lblResultHeader.Size = New System.Drawing.Size(0, 16)
        Me.lblResultHeader.TabIndex = 192
        '
        'lnlMquadri1
        '
        Me.lnlMquadri1.AutoSize = True
        Me.lnlMquadri1.BackColor = System.Drawing.Color.Transparent
        Me.lnlMquadri1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lnlMquadri1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnlMquadri1.Location = New System.Drawing.Point(191, 450)
        Me.lnlMquadri1.Name = "lnlMquadri1"
        Me.lnlMquadri1.Size = New System.Drawing.Size(26, 16)
        Me.lnlMquadri1.TabIndex = 197
        Me.lnlMquadri1.Text = "m²"
        '
        'lnlMquadri2
        '
        Me.lnlMquadri2.AutoSize = True
        Me.lnlMquadri2.BackColor = System.Drawing.Color.Transparent
        Me.lnlMquadri2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lnlMquadri2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnlMquadri2.Location = New System.Drawing.Point(191, 470)
        Me.lnlMquadri2.Name = "lnlMquadri2"
        Me.lnlMquadri2.Size = New System.Drawing.Size(26, 16)
        Me.lnlMquadri2.TabIndex = 196
        Me.lnlMquadri2.Text = "m²"
        '
        'lblSecondarySurface
        '
        Me.lblSecondarySurface.BackColor = System.Drawing.Color.Transparent
        Me.lblSecondarySurface.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblSecondarySurface.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondarySurface.Location = New System.Drawing.Point(20, 470)
        Me.lblSecondarySurface.Name = "lblSecondarySurface"
        Me.lblSecondarySurface.Size = New System.Drawing.Size(165, 19)
        Me.lblSecondarySurface.TabIndex = 195
        Me.lblSecondarySurface.Text = "Secondary surface"
        '
        'lblPrimarySurface
        '
        Me.lblPrimarySurface.BackColor = System.Drawing.Color.Transparent
        Me.lblPrimarySurface.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblPrimarySurface.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrimarySurface.Location = New System.Drawing.Point(20, 450)
        Me.lblPrimarySurface.Name = "lblPrimarySurface"
        Me.lblPrimarySurface.Size = New System.Drawing.Size(165, 19)
        Me.lblPrimarySurface.TabIndex = 194
        Me.lblPrimarySurface.Text = "Primary surface"
        '
        'lblGeometricalParameters
        '
        Me.lblGeometricalParameters.BackColor = System.Drawing.Color.Transparent
        Me.lblGeometricalParameters.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblGeometricalParameters.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeometricalParameters.Location = New System.Drawing.Point(5, 425)
        Me.lblGeometricalParameters.Name = "lblGeometricalParameters"
        Me.lblGeometricalParameters.Size = New System.Drawing.Size(255, 19)
        Me.lblGeometricalParameters.TabIndex = 193
        Me.lblGeometricalParameters.Text = "Geometrical parameters"
        '
        'lblDmcubi1
        '
        Me.lblDmcubi1.AutoSize = True
        Me.lblDmcubi1.BackColor = System.Drawing.Color.Transparent
        Me.lblDmcubi1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblDmcubi1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDmcubi1.Location = New System.Drawing.Point(191, 490)
        Me.lblDmcubi1.Name = "lblDmcubi1"
        Me.lblDmcubi1.Size = New System.Drawing.Size(34, 16)
        Me.lblDmcubi1.TabIndex = 201
        Me.lblDmcubi1.Text = "dm³"
        '
        'lblKg1
        '
        Me.lblKg1.AutoSize = True
        Me.lblKg1.BackColor = System.Drawing.Color.Transparent
        Me.lblKg1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblKg1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKg1.Location = New System.Drawing.Point(191, 510)
        Me.lblKg1.Name = "lblKg1"
        Me.lblKg1.Size = New System.Drawing.Size(23, 16)
        Me.lblKg1.TabIndex = 200
        Me.lblKg1.Text = "kg"
        '
        'lblExtimatedWeight
        '
        Me.lblExtimatedWeight.BackColor = System.Drawing.Color.Transparent
        Me.lblExtimatedWeight.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblExtimatedWeight.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtimatedWeight.Location = New System.Drawing.Point(20, 510)
        Me.lblExtimatedWeight.Name = "lblExtimatedWeight"
        Me.lblExtimatedWeight.Size = New System.Drawing.Size(165, 19)
        Me.lblExtimatedWeight.TabIndex = 199
        Me.lblExtimatedWeight.Text = "Extimated weight"
        '
        'lblInsideVolume
        '
        Me.lblInsideVolume.BackColor = System.Drawing.Color.Transparent
        Me.lblInsideVolume.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblInsideVolume.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInsideVolume.Location = New System.Drawing.Point(20, 490)
        Me.lblInsideVolume.Name = "lblInsideVolume"
        Me.lblInsideVolume.Size = New System.Drawing.Size(165, 19)
        Me.lblInsideVolume.TabIndex = 198
        Me.lblInsideVolume.Text = "Inside volume"
        '
        'lblResultPrimarySurface
        '
        Me.lblResultPrimarySurface.AutoSize = True
        Me.lblResultPrimarySurface.BackColor = System.Drawing.Color.Transparent
        Me.lblResultPrimarySurface.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultPrimarySurface.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultPrimarySurface.Location = New System.Drawing.Point(233, 450)
        Me.lblResultPrimarySurface.Name = "lblResultPrimarySurface"
        Me.lblResultPrimarySurface.Size = New System.Drawing.Size(0, 16)
        Me.lblResultPrimarySurface.TabIndex = 202
        '
        'lblResultSecondarySurface
        '
        Me.lblResultSecondarySurface.AutoSize = True
        Me.lblResultSecondarySurface.BackColor = System.Drawing.Color.Transparent
        Me.lblResultSecondarySurface.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultSecondarySurface.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultSecondarySurface.Location = New System.Drawing.Point(233, 470)
        Me.lblResultSecondarySurface.Name = "lblResultSecondarySurface"
        Me.lblResultSecondarySurface.Size = New System.Drawing.Size(0, 16)
        Me.lblResultSecondarySurface.TabIndex = 203
        '
        'lblResultInsideVolume
        '
        Me.lblResultInsideVolume.AutoSize = True
        Me.lblResultInsideVolume.BackColor = System.Drawing.Color.Transparent
        Me.lblResultInsideVolume.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultInsideVolume.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultInsideVolume.Location = New System.Drawing.Point(233, 490)
        Me.lblResultInsideVolume.Name = "lblResultInsideVolume"
        Me.lblResultInsideVolume.Size = New System.Drawing.Size(0, 16)
        Me.lblResultInsideVolume.TabIndex = 204
        '
        'lblResultExtimatedWeight
        '
        Me.lblResultExtimatedWeight.AutoSize = True
        Me.lblResultExtimatedWeight.BackColor = System.Drawing.Color.Transparent
        Me.lblResultExtimatedWeight.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblResultExtimatedWeight.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultExtimatedWeight.Location = New System.Drawing.Point(233, 510)
        Me.lblResultExtimatedWeight.Name = "lblResultExtimatedWeight"
        Me.lblResultExtimatedWeight.Size = New System.Drawing.Size(0, 16)
        Me.lblResultExtimatedWeight.TabIndex = 205
        '
        'CoilData
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Violet
        Me.Controls.Add(Me.lblResultExtimatedWeight)
        Me.Controls.Add(Me.lblResultInsideVolume)
        Me.Controls.Add(Me.lblResultSecondarySurface)
        Me.Controls.Add(Me.lblResultPrimarySurface)
        Me.Controls.Add(Me.lblDmcubi1)
        Me.Controls.Add(Me.lblKg1)
        Me.Controls.Add(Me.lblExtimatedWeight)
        Me.Controls.Add(Me.lblInsideVolume)
        Me.Controls.Add(Me.lnlMquadri1)
        Me.Controls.Add(Me.lnlMquadri2)
        Me.Controls.Add(Me.lblSecondarySurface)
        Me.Controls.Add(Me.lblPrimarySurface)
        Me.Controls.Add(Me.lblGeometricalParameters)
        Me.Controls.Add(Me.lblResultHeader)
        Me.Controls.Add(Me.lblResultCircuits)
        Me.Controls.Add(Me.lblResultNumberOfRows)
        Me.Controls.Add(Me.cmbHeaderDiameter)
        Me.Controls.Add(Me.lblHeaderDiameter)
        Me.Controls.Add(Me.cmbHeaderMaterial)
        Me.Controls.Add(Me.lblHeaderMaterial)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.chkXOption)
        Me.Controls.Add(Me.lblMM5)
        Me.Controls.Add(Me.lblMM4)
        Me.Controls.Add(Me.lblMM3)
        Me.Controls.Add(Me.lblMM2)
        Me.Controls.Add(Me.lblMM1)
        Me.Controls.Add(Me.cmbCircuitsFixed)
        Me.Controls.Add(Me.cmbHeaderConfiguration)
        Me.Controls.Add(Me.lblHeaderConfiguration)
        Me.Controls.Add(Me.cmbCircuits)
        Me.Controls.Add(Me.lblCircuits)
        Me.Controls.Add(Me.cmbFinsMaterialAndThickness)
        Me.Controls.Add(Me.lblFinsMaterialAndThickness)
        Me.Controls.Add(Me.cmbFinsSpacing)
        Me.Controls.Add(Me.lblFinsSpacing)
        Me.Controls.Add(Me.lblFins)
        Me.Controls.Add(Me.cmbTubesMaterialAndThickness)
        Me.Controls.Add(Me.lblTubesMaterialAndThickness)
        Me.Controls.Add(Me.lblTubes)
        Me.Controls.Add(Me.cmbNumberOfRows)
        Me.Controls.Add(Me.lblNumberOfRows)
        Me.Controls.Add(Me.txtLength)
        Me.Controls.Add(Me.txtHeight)
        Me.Controls.Add(Me.lblHeight)
        Me.Controls.Add(Me.lblLength)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.cmbGeometry)
        Me.Controls.Add(Me.lblGeometry)
        Me.Name = "CoilData"
        Me.Size = New System.Drawing.Size(280, 535)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblGeometry As System.Windows.Forms.Label
    Friend WithEvents cmbGeometry As System.Windows.Forms.ComboBox
    Friend WithEvents lblLength As System.Windows.Forms.Label
    Friend WithEvents lblHeight As System.Windows.Forms.Label
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtLength As System.Windows.Forms.TextBox
    Friend WithEvents cmbNumberOfRows As System.Windows.Forms.ComboBox
    Friend WithEvents lblNumberOfRows As System.Windows.Forms.Label
    Friend WithEvents lblTubes As System.Windows.Forms.Label
    Friend WithEvents lblTubesMaterialAndThickness As System.Windows.Forms.Label
    Friend WithEvents cmbTubesMaterialAndThickness As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFinsSpacing As System.Windows.Forms.ComboBox
    Friend WithEvents lblFinsSpacing As System.Windows.Forms.Label
    Friend WithEvents lblFins As System.Windows.Forms.Label
    Friend WithEvents cmbFinsMaterialAndThickness As System.Windows.Forms.ComboBox
    Friend WithEvents lblFinsMaterialAndThickness As System.Windows.Forms.Label
    Friend WithEvents cmbCircuits As System.Windows.Forms.ComboBox
    Friend WithEvents lblCircuits As System.Windows.Forms.Label
    Friend WithEvents cmbHeaderConfiguration As System.Windows.Forms.ComboBox
    Friend WithEvents lblHeaderConfiguration As System.Windows.Forms.Label
    Friend WithEvents cmbCircuitsFixed As System.Windows.Forms.ComboBox
    Friend WithEvents lblMM1 As System.Windows.Forms.Label
    Friend WithEvents lblMM2 As System.Windows.Forms.Label
    Friend WithEvents lblMM3 As System.Windows.Forms.Label
    Friend WithEvents lblMM4 As System.Windows.Forms.Label
    Friend WithEvents lblMM5 As System.Windows.Forms.Label
    Friend WithEvents chkXOption As System.Windows.Forms.CheckBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents cmbHeaderMaterial As System.Windows.Forms.ComboBox
    Friend WithEvents lblHeaderMaterial As System.Windows.Forms.Label
    Friend WithEvents cmbHeaderDiameter As System.Windows.Forms.ComboBox
    Friend WithEvents lblHeaderDiameter As System.Windows.Forms.Label
    Friend WithEvents lblResultNumberOfRows As System.Windows.Forms.Label
    Friend WithEvents lblResultCircuits As System.Windows.Forms.Label
    Friend WithEvents lblResultHeader As System.Windows.Forms.Label
    Friend WithEvents lnlMquadri1 As System.Windows.Forms.Label
    Friend WithEvents lnlMquadri2 As System.Windows.Forms.Label
    Friend WithEvents lblSecondarySurface As System.Windows.Forms.Label
    Friend WithEvents lblPrimarySurface As System.Windows.Forms.Label
    Friend WithEvents lblGeometricalParameters As System.Windows.Forms.Label
    Friend WithEvents lblDmcubi1 As System.Windows.Forms.Label
    Friend WithEvents lblKg1 As System.Windows.Forms.Label
    Friend WithEvents lblExtimatedWeight As System.Windows.Forms.Label
    Friend WithEvents lblInsideVolume As System.Windows.Forms.Label
    Friend WithEvents lblResultPrimarySurface As System.Windows.Forms.Label
    Friend WithEvents lblResultSecondarySurface As System.Windows.Forms.Label
    Friend WithEvents lblResultInsideVolume As System.Windows.Forms.Label
    Friend WithEvents lblResultExtimatedWeight As System.Windows.Forms.Label

End Class
