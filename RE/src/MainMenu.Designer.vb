<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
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
        Me.picMonorec = New System.Windows.Forms.PictureBox()
        Me.lblMonorec = New System.Windows.Forms.Label()
        Me.picEvaporating = New System.Windows.Forms.PictureBox()
        Me.lblEvaporating = New System.Windows.Forms.Label()
        Me.picCondensing = New System.Windows.Forms.PictureBox()
        Me.lblCondensing = New System.Windows.Forms.Label()
        Me.picCooling = New System.Windows.Forms.PictureBox()
        Me.lblCooling = New System.Windows.Forms.Label()
        Me.picHeating = New System.Windows.Forms.PictureBox()
        Me.lblHeating = New System.Windows.Forms.Label()
        CType(Me.picMonorec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEvaporating, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCondensing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCooling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHeating, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picMonorec
        '
        Me.picMonorec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picMonorec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picMonorec.Location = New System.Drawing.Point(8, 0)
        Me.picMonorec.Name = "picMonorec"
        Me.picMonorec.Size = New System.Drawing.Size(90, 90)
        Me.picMonorec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMonorec.TabIndex = 10
        Me.picMonorec.TabStop = False
        '
        'lblMonorec
        '
        Me.lblMonorec.BackColor = System.Drawing.Color.Transparent
        Me.lblMonorec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMonorec.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonorec.Location = New System.Drawing.Point(0, 94)
        Me.lblMonorec.Name = "lblMonorec"
        Me.lblMonorec.Size = New System.Drawing.Size(107, 40)
        Me.lblMonorec.TabIndex = 11
        Me.lblMonorec.Text = "Monorec"
        Me.lblMonorec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picEvaporating
        '
        Me.picEvaporating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picEvaporating.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picEvaporating.Location = New System.Drawing.Point(115, 0)
        Me.picEvaporating.Name = "picEvaporating"
        Me.picEvaporating.Size = New System.Drawing.Size(90, 90)
        Me.picEvaporating.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEvaporating.TabIndex = 12
        Me.picEvaporating.TabStop = False
        '
        'lblEvaporating
        '
        Me.lblEvaporating.BackColor = System.Drawing.Color.Transparent
        Me.lblEvaporating.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEvaporating.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvaporating.Location = New System.Drawing.Point(107, 94)
        Me.lblEvaporating.Name = "lblEvaporating"
        Me.lblEvaporating.Size = New System.Drawing.Size(107, 40)
        Me.lblEvaporating.TabIndex = 13
        Me.lblEvaporating.Text = "Evaporating coil"
        Me.lblEvaporating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picCondensing
        '
        Me.picCondensing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picCondensing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCondensing.Location = New System.Drawing.Point(222, 0)
        Me.picCondensing.Name = "picCondensing"
        Me.picCondensing.Size = New System.Drawing.Size(90, 90)
        Me.picCondensing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCondensing.TabIndex = 14
        Me.picCondensing.TabStop = False
        '
        'lblCondensing
        '
        Me.lblCondensing.BackColor = System.Drawing.Color.Transparent
        Me.lblCondensing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCondensing.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondensing.Location = New System.Drawing.Point(214, 94)
        Me.lblCondensing.Name = "lblCondensing"
        Me.lblCondensing.Size = New System.Drawing.Size(107, 40)
        Me.lblCondensing.TabIndex = 15
        Me.lblCondensing.Text = "Condensing coil"
        Me.lblCondensing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picCooling
        '
        Me.picCooling.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picCooling.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCooling.Location = New System.Drawing.Point(329, 0)
        Me.picCooling.Name = "picCooling"
        Me.picCooling.Size = New System.Drawing.Size(90, 90)
        Me.picCooling.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCooling.TabIndex = 16
        Me.picCooling.TabStop = False
        '
        'lblCooling
        '
        Me.lblCooling.BackColor = System.Drawing.Color.Transparent
        Me.lblCooling.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCooling.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCooling.Location = New System.Drawing.Point(321, 94)
        Me.lblCooling.Name = "lblCooling"
        Me.lblCooling.Size = New System.Drawing.Size(107, 40)
        Me.lblCooling.TabIndex = 17
        Me.lblCooling.Text = "Cooling coil"
        Me.lblCooling.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picHeating
        '
        Me.picHeating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picHeating.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picHeating.Location = New System.Drawing.Point(436, 0)
        Me.picHeating.Name = "picHeating"
        Me.picHeating.Size = New System.Drawing.Size(90, 90)
        Me.picHeating.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHeating.TabIndex = 18
        Me.picHeating.TabStop = False
        '
        'lblHeating
        '
        Me.lblHeating.BackColor = System.Drawing.Color.Transparent
        Me.lblHeating.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHeating.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeating.Location = New System.Drawing.Point(428, 94)
        Me.lblHeating.Name = "lblHeating"
        Me.lblHeating.Size = New System.Drawing.Size(107, 40)
        Me.lblHeating.TabIndex = 19
        Me.lblHeating.Text = "Heating coil"
        Me.lblHeating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainMenu
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.picMonorec)
        Me.Controls.Add(Me.lblMonorec)
        Me.Controls.Add(Me.picEvaporating)
        Me.Controls.Add(Me.lblEvaporating)
        Me.Controls.Add(Me.picCondensing)
        Me.Controls.Add(Me.lblCondensing)
        Me.Controls.Add(Me.picCooling)
        Me.Controls.Add(Me.lblCooling)
        Me.Controls.Add(Me.picHeating)
        Me.Controls.Add(Me.lblHeating)
        Me.Name = "MainMenu"
        Me.Size = New System.Drawing.Size(535, 134)
        CType(Me.picMonorec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEvaporating, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCondensing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCooling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHeating, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picMonorec As System.Windows.Forms.PictureBox
    Friend WithEvents lblMonorec As System.Windows.Forms.Label
    Friend WithEvents picEvaporating As System.Windows.Forms.PictureBox
    Friend WithEvents lblEvaporating As System.Windows.Forms.Label
    Friend WithEvents picCondensing As System.Windows.Forms.PictureBox
    Friend WithEvents lblCondensing As System.Windows.Forms.Label
    Friend WithEvents picCooling As System.Windows.Forms.PictureBox
    Friend WithEvents lblCooling As System.Windows.Forms.Label
    Friend WithEvents picHeating As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeating As System.Windows.Forms.Label

End Class
