<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblSafetyPerc As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblRecommendedUnit As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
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
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSafety = New System.Windows.Forms.TextBox()
        Me.lblSafetyPerc = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRecommended = New System.Windows.Forms.TextBox()
        Me.lblRecommendedUnit = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMaxDp = New System.Windows.Forms.TextBox()
        Me.lblMaxDpUnit = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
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
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtSafety)
        Me.GroupBox1.Controls.Add(Me.lblSafetyPerc)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 96)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 48)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fattore di Sicurezza"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(180, 16)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Fattore di Sicurezza"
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
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtRecommended)
        Me.GroupBox3.Controls.Add(Me.lblRecommendedUnit)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtMaxDp)
        Me.GroupBox3.Controls.Add(Me.lblMaxDpUnit)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 252)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(368, 100)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Limiti di Progetto"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(352, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Lato Fluido"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 16)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Caduta Pressione Max."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(128, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Consigliata"
        '
        'txtRecommended
        '
        Me.txtRecommended.Location = New System.Drawing.Point(248, 40)
        Me.txtRecommended.Name = "txtRecommended"
        Me.txtRecommended.ReadOnly = True
        Me.txtRecommended.Size = New System.Drawing.Size(56, 20)
        Me.txtRecommended.TabIndex = 21
        Me.txtRecommended.TabStop = False
        '
        'lblRecommendedUnit
        '
        Me.lblRecommendedUnit.Location = New System.Drawing.Point(310, 44)
        Me.lblRecommendedUnit.Name = "lblRecommendedUnit"
        Me.lblRecommendedUnit.Size = New System.Drawing.Size(48, 16)
        Me.lblRecommendedUnit.TabIndex = 22
        Me.lblRecommendedUnit.Text = "kPa"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 16)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Caduta Pressione Max."
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(128, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 16)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Massima Ammessa"
        '
        'txtMaxDp
        '
        Me.txtMaxDp.Location = New System.Drawing.Point(248, 68)
        Me.txtMaxDp.Name = "txtMaxDp"
        Me.txtMaxDp.Size = New System.Drawing.Size(56, 20)
        Me.txtMaxDp.TabIndex = 25
        '
        'lblMaxDpUnit
        '
        Me.lblMaxDpUnit.Location = New System.Drawing.Point(310, 72)
        Me.lblMaxDpUnit.Name = "lblMaxDpUnit"
        Me.lblMaxDpUnit.Size = New System.Drawing.Size(48, 16)
        Me.lblMaxDpUnit.TabIndex = 26
        Me.lblMaxDpUnit.Text = "kPa"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(146, 364)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 32)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "OK"
        '
        'Form10
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(384, 408)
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
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form10"
        Me.ShowIcon = False
        Me.Text = "Dati Tecnici"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
