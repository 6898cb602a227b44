Imports RE
Namespace Global.LANVEBEX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGeometry
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents radioS2208 As System.Windows.Forms.RadioButton
    Friend WithEvents radioS2210 As System.Windows.Forms.RadioButton
    Friend WithEvents radioS3012 As System.Windows.Forms.RadioButton
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents radioS3512 As System.Windows.Forms.RadioButton
    Friend WithEvents radioS2207 As System.Windows.Forms.RadioButton
    Friend WithEvents radioS3616 As System.Windows.Forms.RadioButton
    Friend WithEvents radioS6016 As System.Windows.Forms.RadioButton
    Friend WithEvents radioL5016 As System.Windows.Forms.RadioButton
    Friend WithEvents radioS5016 As System.Windows.Forms.RadioButton
    Friend WithEvents radioL3516 As System.Windows.Forms.RadioButton
    Friend WithEvents radioS3516 As System.Windows.Forms.RadioButton
    Friend WithEvents radioS2203 As System.Windows.Forms.RadioButton
    Friend WithEvents radio51916 As System.Windows.Forms.RadioButton
    Friend WithEvents radio51913 As System.Windows.Forms.RadioButton
    Friend WithEvents radio52525 As System.Windows.Forms.RadioButton
    Friend WithEvents radio52512 As System.Windows.Forms.RadioButton
    Friend WithEvents radio52522 As System.Windows.Forms.RadioButton
    Friend WithEvents radio51816 As System.Windows.Forms.RadioButton
    Friend WithEvents radio52017 As System.Windows.Forms.RadioButton
    Friend WithEvents radioL3510 As System.Windows.Forms.RadioButton
    Friend WithEvents radioL3012_0 As System.Windows.Forms.RadioButton
    Friend WithEvents radioL3512 As System.Windows.Forms.RadioButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGeometry))
        Me.radioS3012 = New System.Windows.Forms.RadioButton()
        Me.radioS2210 = New System.Windows.Forms.RadioButton()
        Me.radioS2208 = New System.Windows.Forms.RadioButton()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.radioS3512 = New System.Windows.Forms.RadioButton()
        Me.radioL3512 = New System.Windows.Forms.RadioButton()
        Me.radioS2207 = New System.Windows.Forms.RadioButton()
        Me.radioS3616 = New System.Windows.Forms.RadioButton()
        Me.radioS6016 = New System.Windows.Forms.RadioButton()
        Me.radioL5016 = New System.Windows.Forms.RadioButton()
        Me.radioS5016 = New System.Windows.Forms.RadioButton()
        Me.radioL3516 = New System.Windows.Forms.RadioButton()
        Me.radioS3516 = New System.Windows.Forms.RadioButton()
        Me.radioS2203 = New System.Windows.Forms.RadioButton()
        Me.radio51916 = New System.Windows.Forms.RadioButton()
        Me.radio51913 = New System.Windows.Forms.RadioButton()
        Me.radio52525 = New System.Windows.Forms.RadioButton()
        Me.radio52512 = New System.Windows.Forms.RadioButton()
        Me.radio52522 = New System.Windows.Forms.RadioButton()
        Me.radio51816 = New System.Windows.Forms.RadioButton()
        Me.radio52017 = New System.Windows.Forms.RadioButton()
        Me.radioL3510 = New System.Windows.Forms.RadioButton()
        Me.radioL3012_0 = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'radioS3012
        '
        Me.radioS3012.AutoSize = True
        Me.radioS3012.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioS3012.Location = New System.Drawing.Point(48, 96)
        Me.radioS3012.Name = "radioS3012"
        Me.radioS3012.Size = New System.Drawing.Size(65, 17)
        Me.radioS3012.TabIndex = 2
        Me.radioS3012.Text = "S30-12"
        '
        'radioS2210
        '
        Me.radioS2210.AutoSize = True
        Me.radioS2210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioS2210.Location = New System.Drawing.Point(48, 56)
        Me.radioS2210.Name = "radioS2210"
        Me.radioS2210.Size = New System.Drawing.Size(65, 17)
        Me.radioS2210.TabIndex = 1
        Me.radioS2210.Text = "S22-10"
        '
        'radioS2208
        '
        Me.radioS2208.AutoSize = True
        Me.radioS2208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioS2208.Location = New System.Drawing.Point(48, 16)
        Me.radioS2208.Name = "radioS2208"
        Me.radioS2208.Size = New System.Drawing.Size(58, 17)
        Me.radioS2208.TabIndex = 0
        Me.radioS2208.Text = "S22-8"
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(36, 175)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 32)
        Me.btnOK.TabIndex = 100
        Me.btnOK.Text = "OK"
        '
        'radioS3512
        '
        Me.radioS3512.AutoSize = True
        Me.radioS3512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioS3512.Location = New System.Drawing.Point(48, 226)
        Me.radioS3512.Name = "radioS3512"
        Me.radioS3512.Size = New System.Drawing.Size(65, 17)
        Me.radioS3512.TabIndex = 4
        Me.radioS3512.Text = "S35-12"
        Me.radioS3512.Visible = False
        '
        'radioL3512
        '
        Me.radioL3512.AutoSize = True
        Me.radioL3512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioL3512.Location = New System.Drawing.Point(48, 136)
        Me.radioL3512.Name = "radioL3512"
        Me.radioL3512.Size = New System.Drawing.Size(64, 17)
        Me.radioL3512.TabIndex = 3
        Me.radioL3512.Text = "L35-12"
        '
        'radioS2207
        '
        Me.radioS2207.AutoSize = True
        Me.radioS2207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioS2207.Location = New System.Drawing.Point(48, 286)
        Me.radioS2207.Name = "radioS2207"
        Me.radioS2207.Size = New System.Drawing.Size(58, 17)
        Me.radioS2207.TabIndex = 5
        Me.radioS2207.Text = "S22-7"
        Me.radioS2207.Visible = False
        '
        'radioS3616
        '
        Me.radioS3616.AutoSize = True
        Me.radioS3616.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioS3616.Location = New System.Drawing.Point(48, 316)
        Me.radioS3616.Name = "radioS3616"
        Me.radioS3616.Size = New System.Drawing.Size(65, 17)
        Me.radioS3616.TabIndex = 6
        Me.radioS3616.Text = "S36-16"
        Me.radioS3616.Visible = False
        '
        'radioS6016
        '
        Me.radioS6016.AutoSize = True
        Me.radioS6016.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioS6016.Location = New System.Drawing.Point(48, 346)
        Me.radioS6016.Name = "radioS6016"
        Me.radioS6016.Size = New System.Drawing.Size(65, 17)
        Me.radioS6016.TabIndex = 7
        Me.radioS6016.Text = "S60-16"
        Me.radioS6016.Visible = False
        '
        'radioL5016
        '
        Me.radioL5016.AutoSize = True
        Me.radioL5016.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioL5016.Location = New System.Drawing.Point(48, 376)
        Me.radioL5016.Name = "radioL5016"
        Me.radioL5016.Size = New System.Drawing.Size(64, 17)
        Me.radioL5016.TabIndex = 8
        Me.radioL5016.Text = "L50-16"
        Me.radioL5016.Visible = False
        '
        'radioS5016
        '
        Me.radioS5016.AutoSize = True
        Me.radioS5016.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioS5016.Location = New System.Drawing.Point(48, 406)
        Me.radioS5016.Name = "radioS5016"
        Me.radioS5016.Size = New System.Drawing.Size(65, 17)
        Me.radioS5016.TabIndex = 9
        Me.radioS5016.Text = "S50-16"
        Me.radioS5016.Visible = False
        '
        'radioL3516
        '
        Me.radioL3516.AutoSize = True
        Me.radioL3516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioL3516.Location = New System.Drawing.Point(48, 466)
        Me.radioL3516.Name = "radioL3516"
        Me.radioL3516.Size = New System.Drawing.Size(64, 17)
        Me.radioL3516.TabIndex = 11
        Me.radioL3516.Text = "L35-16"
        Me.radioL3516.Visible = False
        '
        'radioS3516
        '
        Me.radioS3516.AutoSize = True
        Me.radioS3516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioS3516.Location = New System.Drawing.Point(48, 436)
        Me.radioS3516.Name = "radioS3516"
        Me.radioS3516.Size = New System.Drawing.Size(65, 17)
        Me.radioS3516.TabIndex = 10
        Me.radioS3516.Text = "S35-16"
        Me.radioS3516.Visible = False
        '
        'radioS2203
        '
        Me.radioS2203.AutoSize = True
        Me.radioS2203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioS2203.Location = New System.Drawing.Point(48, 256)
        Me.radioS2203.Name = "radioS2203"
        Me.radioS2203.Size = New System.Drawing.Size(58, 17)
        Me.radioS2203.TabIndex = 4
        Me.radioS2203.Text = "S22-3"
        Me.radioS2203.Visible = False
        '
        'radio51916
        '
        Me.radio51916.AutoSize = True
        Me.radio51916.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio51916.Location = New System.Drawing.Point(143, 256)
        Me.radio51916.Name = "radio51916"
        Me.radio51916.Size = New System.Drawing.Size(60, 17)
        Me.radio51916.TabIndex = 102
        Me.radio51916.Text = "51916"
        Me.radio51916.Visible = False
        '
        'radio51913
        '
        Me.radio51913.AutoSize = True
        Me.radio51913.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio51913.Location = New System.Drawing.Point(143, 406)
        Me.radio51913.Name = "radio51913"
        Me.radio51913.Size = New System.Drawing.Size(60, 17)
        Me.radio51913.TabIndex = 107
        Me.radio51913.Text = "51913"
        Me.radio51913.Visible = False
        '
        'radio52525
        '
        Me.radio52525.AutoSize = True
        Me.radio52525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio52525.Location = New System.Drawing.Point(143, 376)
        Me.radio52525.Name = "radio52525"
        Me.radio52525.Size = New System.Drawing.Size(60, 17)
        Me.radio52525.TabIndex = 106
        Me.radio52525.Text = "52525"
        Me.radio52525.Visible = False
        '
        'radio52512
        '
        Me.radio52512.AutoSize = True
        Me.radio52512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio52512.Location = New System.Drawing.Point(143, 346)
        Me.radio52512.Name = "radio52512"
        Me.radio52512.Size = New System.Drawing.Size(60, 17)
        Me.radio52512.TabIndex = 105
        Me.radio52512.Text = "52512"
        Me.radio52512.Visible = False
        '
        'radio52522
        '
        Me.radio52522.AutoSize = True
        Me.radio52522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio52522.Location = New System.Drawing.Point(143, 316)
        Me.radio52522.Name = "radio52522"
        Me.radio52522.Size = New System.Drawing.Size(60, 17)
        Me.radio52522.TabIndex = 104
        Me.radio52522.Text = "52522"
        Me.radio52522.Visible = False
        '
        'radio51816
        '
        Me.radio51816.AutoSize = True
        Me.radio51816.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio51816.Location = New System.Drawing.Point(143, 286)
        Me.radio51816.Name = "radio51816"
        Me.radio51816.Size = New System.Drawing.Size(60, 17)
        Me.radio51816.TabIndex = 103
        Me.radio51816.Text = "51816"
        Me.radio51816.Visible = False
        '
        'radio52017
        '
        Me.radio52017.AutoSize = True
        Me.radio52017.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio52017.Location = New System.Drawing.Point(143, 226)
        Me.radio52017.Name = "radio52017"
        Me.radio52017.Size = New System.Drawing.Size(60, 17)
        Me.radio52017.TabIndex = 101
        Me.radio52017.Text = "52017"
        Me.radio52017.Visible = False
        '
        'radioL3510
        '
        Me.radioL3510.AutoSize = True
        Me.radioL3510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioL3510.Location = New System.Drawing.Point(143, 436)
        Me.radioL3510.Name = "radioL3510"
        Me.radioL3510.Size = New System.Drawing.Size(64, 17)
        Me.radioL3510.TabIndex = 108
        Me.radioL3510.Text = "L35-10"
        Me.radioL3510.Visible = False
        '
        'radioL3012_0
        '
        Me.radioL3012_0.AutoSize = True
        Me.radioL3012_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioL3012_0.Location = New System.Drawing.Point(143, 466)
        Me.radioL3012_0.Name = "radioL3012_0"
        Me.radioL3012_0.Size = New System.Drawing.Size(65, 17)
        Me.radioL3012_0.TabIndex = 109
        Me.radioL3012_0.Text = "S30-12.0"
        Me.radioL3012_0.Visible = False
        '
        'frmGeometry
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(254, 505)
        Me.Controls.Add(Me.radioL3012_0)
        Me.Controls.Add(Me.radioL3510)
        Me.Controls.Add(Me.radio51916)
        Me.Controls.Add(Me.radio51913)
        Me.Controls.Add(Me.radio52525)
        Me.Controls.Add(Me.radio52512)
        Me.Controls.Add(Me.radio52522)
        Me.Controls.Add(Me.radio51816)
        Me.Controls.Add(Me.radio52017)
        Me.Controls.Add(Me.radioS2203)
        Me.Controls.Add(Me.radioL3516)
        Me.Controls.Add(Me.radioS3516)
        Me.Controls.Add(Me.radioS5016)
        Me.Controls.Add(Me.radioL5016)
        Me.Controls.Add(Me.radioS6016)
        Me.Controls.Add(Me.radioS3616)
        Me.Controls.Add(Me.radioS2207)
        Me.Controls.Add(Me.radioL3512)
        Me.Controls.Add(Me.radioS3512)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.radioS3012)
        Me.Controls.Add(Me.radioS2208)
        Me.Controls.Add(Me.radioS2210)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(260, 530)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(160, 262)
        Me.Name = "frmGeometry"
        Me.Text = "Geometria"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
