<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form30
    Inherits frmTechData

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'The common controls (GroupBox1, txtAltitude ... Button1) are declared in frmTechData.
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblAltitudeUnit As System.Windows.Forms.Label
    Friend WithEvents lblFoulingUnit As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblSafetyPerc As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtSuperheat As System.Windows.Forms.TextBox
    Friend WithEvents lblSuperheatUnit As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtCondensing As System.Windows.Forms.TextBox
    Friend WithEvents lblCondensingUnit As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtSubcooling As System.Windows.Forms.TextBox
    Friend WithEvents lblSubcoolingUnit As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblRecommendedUnit As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblMaxDpUnit As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtAltitude = New System.Windows.Forms.TextBox()
        Me.lblAltitudeUnit = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFouling = New System.Windows.Forms.TextBox()
        Me.lblFoulingUnit = New System.Windows.Forms.Label()
        Me.lblDehumidification = New System.Windows.Forms.Label()
        Me.txtDehumidification = New System.Windows.Forms.TextBox()
        Me.lblDehumidificationPerc = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtSafety = New System.Windows.Forms.TextBox()
        Me.lblSafetyPerc = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSuperheat = New System.Windows.Forms.TextBox()
        Me.lblSuperheatUnit = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtCondensing = New System.Windows.Forms.TextBox()
        Me.lblCondensingUnit = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSubcooling = New System.Windows.Forms.TextBox()
        Me.lblSubcoolingUnit = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtRecommended = New System.Windows.Forms.TextBox()
        Me.lblRecommendedUnit = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtMaxDp = New System.Windows.Forms.TextBox()
        Me.lblMaxDpUnit = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(184, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Altitudine s.l.m."
        '
        'txtAltitude
        '
        Me.txtAltitude.Location = New System.Drawing.Point(200, 12)
        Me.txtAltitude.Name = "txtAltitude"
        Me.txtAltitude.Size = New System.Drawing.Size(56, 20)
        Me.txtAltitude.TabIndex = 1
        '
        'lblAltitudeUnit
        '
        Me.lblAltitudeUnit.Location = New System.Drawing.Point(262, 16)
        Me.lblAltitudeUnit.Name = "lblAltitudeUnit"
        Me.lblAltitudeUnit.Size = New System.Drawing.Size(110, 16)
        Me.lblAltitudeUnit.TabIndex = 2
        Me.lblAltitudeUnit.Text = "m"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Fattore di Sporcamento"
        '
        'txtFouling
        '
        Me.txtFouling.Location = New System.Drawing.Point(200, 40)
        Me.txtFouling.Name = "txtFouling"
        Me.txtFouling.Size = New System.Drawing.Size(56, 20)
        Me.txtFouling.TabIndex = 4
        '
        'lblFoulingUnit
        '
        Me.lblFoulingUnit.Location = New System.Drawing.Point(262, 44)
        Me.lblFoulingUnit.Name = "lblFoulingUnit"
        Me.lblFoulingUnit.Size = New System.Drawing.Size(110, 16)
        Me.lblFoulingUnit.TabIndex = 5
        Me.lblFoulingUnit.Text = "*10^-4 m²K/W"
        '
        'lblDehumidification
        '
        Me.lblDehumidification.Location = New System.Drawing.Point(12, 72)
        Me.lblDehumidification.Name = "lblDehumidification"
        Me.lblDehumidification.Size = New System.Drawing.Size(184, 16)
        Me.lblDehumidification.TabIndex = 6
        Me.lblDehumidification.Text = "Deumidificazione"
        '
        'txtDehumidification
        '
        Me.txtDehumidification.Location = New System.Drawing.Point(200, 68)
        Me.txtDehumidification.Name = "txtDehumidification"
        Me.txtDehumidification.Size = New System.Drawing.Size(56, 20)
        Me.txtDehumidification.TabIndex = 7
        Me.txtDehumidification.Text = "100"
        '
        'lblDehumidificationPerc
        '
        Me.lblDehumidificationPerc.Location = New System.Drawing.Point(262, 72)
        Me.lblDehumidificationPerc.Name = "lblDehumidificationPerc"
        Me.lblDehumidificationPerc.Size = New System.Drawing.Size(110, 16)
        Me.lblDehumidificationPerc.TabIndex = 8
        Me.lblDehumidificationPerc.Text = "%"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.txtSafety)
        Me.GroupBox1.Controls.Add(Me.lblSafetyPerc)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 96)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 48)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fattore di Sicurezza"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(180, 16)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Fattore di Sicurezza"
        '
        'txtSafety
        '
        Me.txtSafety.Location = New System.Drawing.Point(192, 16)
        Me.txtSafety.Name = "txtSafety"
        Me.txtSafety.Size = New System.Drawing.Size(56, 20)
        Me.txtSafety.TabIndex = 11
        '
        'lblSafetyPerc
        '
        Me.lblSafetyPerc.Location = New System.Drawing.Point(254, 20)
        Me.lblSafetyPerc.Name = "lblSafetyPerc"
        Me.lblSafetyPerc.Size = New System.Drawing.Size(64, 16)
        Me.lblSafetyPerc.TabIndex = 12
        Me.lblSafetyPerc.Text = "%"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton7)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 92)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Definizione Aria"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(8, 18)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(352, 20)
        Me.RadioButton5.TabIndex = 14
        Me.RadioButton5.Text = "Aria alle Condizioni Reali"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(8, 42)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(352, 20)
        Me.RadioButton6.TabIndex = 15
        Me.RadioButton6.Text = "Aria Standard"
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(8, 66)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(352, 20)
        Me.RadioButton7.TabIndex = 16
        Me.RadioButton7.Text = "Aria Standard (70 °F)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txtSuperheat)
        Me.GroupBox3.Controls.Add(Me.lblSuperheatUnit)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.txtCondensing)
        Me.GroupBox3.Controls.Add(Me.lblCondensingUnit)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtSubcooling)
        Me.GroupBox3.Controls.Add(Me.lblSubcoolingUnit)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 252)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(368, 100)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Refrigerante"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(180, 16)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Surriscaldamento"
        '
        'txtSuperheat
        '
        Me.txtSuperheat.Location = New System.Drawing.Point(192, 16)
        Me.txtSuperheat.Name = "txtSuperheat"
        Me.txtSuperheat.Size = New System.Drawing.Size(56, 20)
        Me.txtSuperheat.TabIndex = 19
        '
        'lblSuperheatUnit
        '
        Me.lblSuperheatUnit.Location = New System.Drawing.Point(254, 20)
        Me.lblSuperheatUnit.Name = "lblSuperheatUnit"
        Me.lblSuperheatUnit.Size = New System.Drawing.Size(64, 16)
        Me.lblSuperheatUnit.TabIndex = 20
        Me.lblSuperheatUnit.Text = "K"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(180, 16)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Temp. Condensazione"
        '
        'txtCondensing
        '
        Me.txtCondensing.Location = New System.Drawing.Point(192, 42)
        Me.txtCondensing.Name = "txtCondensing"
        Me.txtCondensing.Size = New System.Drawing.Size(56, 20)
        Me.txtCondensing.TabIndex = 22
        '
        'lblCondensingUnit
        '
        Me.lblCondensingUnit.Location = New System.Drawing.Point(254, 46)
        Me.lblCondensingUnit.Name = "lblCondensingUnit"
        Me.lblCondensingUnit.Size = New System.Drawing.Size(64, 16)
        Me.lblCondensingUnit.TabIndex = 23
        Me.lblCondensingUnit.Text = "°C"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(180, 16)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Sottoraffreddamento"
        '
        'txtSubcooling
        '
        Me.txtSubcooling.Location = New System.Drawing.Point(192, 68)
        Me.txtSubcooling.Name = "txtSubcooling"
        Me.txtSubcooling.Size = New System.Drawing.Size(56, 20)
        Me.txtSubcooling.TabIndex = 25
        '
        'lblSubcoolingUnit
        '
        Me.lblSubcoolingUnit.Location = New System.Drawing.Point(254, 72)
        Me.lblSubcoolingUnit.Name = "lblSubcoolingUnit"
        Me.lblSubcoolingUnit.Size = New System.Drawing.Size(64, 16)
        Me.lblSubcoolingUnit.TabIndex = 26
        Me.lblSubcoolingUnit.Text = "K"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.txtRecommended)
        Me.GroupBox4.Controls.Add(Me.lblRecommendedUnit)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.txtMaxDp)
        Me.GroupBox4.Controls.Add(Me.lblMaxDpUnit)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 360)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(368, 100)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Limiti di Progetto"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(352, 16)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Lato Fluido"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Caduta Pressione Max."
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(128, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 16)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Consigliata"
        '
        'txtRecommended
        '
        Me.txtRecommended.Location = New System.Drawing.Point(248, 40)
        Me.txtRecommended.Name = "txtRecommended"
        Me.txtRecommended.ReadOnly = True
        Me.txtRecommended.Size = New System.Drawing.Size(56, 20)
        Me.txtRecommended.TabIndex = 31
        Me.txtRecommended.TabStop = False
        '
        'lblRecommendedUnit
        '
        Me.lblRecommendedUnit.Location = New System.Drawing.Point(310, 44)
        Me.lblRecommendedUnit.Name = "lblRecommendedUnit"
        Me.lblRecommendedUnit.Size = New System.Drawing.Size(48, 16)
        Me.lblRecommendedUnit.TabIndex = 32
        Me.lblRecommendedUnit.Text = "kPa"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 16)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Caduta Pressione Max."
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(128, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 16)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Massima Ammessa"
        '
        'txtMaxDp
        '
        Me.txtMaxDp.Location = New System.Drawing.Point(248, 68)
        Me.txtMaxDp.Name = "txtMaxDp"
        Me.txtMaxDp.Size = New System.Drawing.Size(56, 20)
        Me.txtMaxDp.TabIndex = 35
        '
        'lblMaxDpUnit
        '
        Me.lblMaxDpUnit.Location = New System.Drawing.Point(310, 72)
        Me.lblMaxDpUnit.Name = "lblMaxDpUnit"
        Me.lblMaxDpUnit.Size = New System.Drawing.Size(48, 16)
        Me.lblMaxDpUnit.TabIndex = 36
        Me.lblMaxDpUnit.Text = "kPa"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(146, 472)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 32)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "OK"
        '
        'Form30
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(384, 516)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtAltitude)
        Me.Controls.Add(Me.lblAltitudeUnit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFouling)
        Me.Controls.Add(Me.lblFoulingUnit)
        Me.Controls.Add(Me.lblDehumidification)
        Me.Controls.Add(Me.txtDehumidification)
        Me.Controls.Add(Me.lblDehumidificationPerc)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form30"
        Me.ShowIcon = False
        Me.Text = "Dati Tecnici"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
