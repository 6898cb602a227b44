<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAll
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAll))
        Me.lblHome = New System.Windows.Forms.Label()
        Me.lblBack = New System.Windows.Forms.Label()
        Me.lblError = New System.Windows.Forms.Label()
        Me.cmbMode = New System.Windows.Forms.ComboBox()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.lblTest = New System.Windows.Forms.Label()
        Me.lblActualCoil = New System.Windows.Forms.Label()
        Me.pnlLine = New System.Windows.Forms.Panel()
        Me.picMonorec = New System.Windows.Forms.PictureBox()
        Me.picCooling = New System.Windows.Forms.PictureBox()
        Me.picHeating = New System.Windows.Forms.PictureBox()
        Me.picEvaporating = New System.Windows.Forms.PictureBox()
        Me.picCondensing = New System.Windows.Forms.PictureBox()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.picMode = New System.Windows.Forms.PictureBox()
        Me.picMain = New System.Windows.Forms.PictureBox()
        CType(Me.picMonorec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCooling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHeating, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEvaporating, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCondensing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHome
        '
        Me.lblHome.BackColor = System.Drawing.Color.Transparent
        Me.lblHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHome.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHome.Location = New System.Drawing.Point(903, 673)
        Me.lblHome.Name = "lblHome"
        Me.lblHome.Size = New System.Drawing.Size(110, 20)
        Me.lblHome.TabIndex = 156
        Me.lblHome.Text = "Home"
        Me.lblHome.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblBack
        '
        Me.lblBack.BackColor = System.Drawing.Color.Transparent
        Me.lblBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBack.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBack.Location = New System.Drawing.Point(3, 673)
        Me.lblBack.Name = "lblBack"
        Me.lblBack.Size = New System.Drawing.Size(110, 20)
        Me.lblBack.TabIndex = 157
        Me.lblBack.Text = "Back"
        Me.lblBack.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblError
        '
        Me.lblError.BackColor = System.Drawing.Color.Transparent
        Me.lblError.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblError.ForeColor = System.Drawing.Color.Brown
        Me.lblError.Location = New System.Drawing.Point(0, 474)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(656, 71)
        Me.lblError.TabIndex = 158
        Me.lblError.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblError.Visible = False
        '
        'cmbMode
        '
        Me.cmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMode.Font = New System.Drawing.Font("Verdana", 9.75!)
        Me.cmbMode.FormattingEnabled = True
        Me.cmbMode.Items.AddRange(New Object() {"m³/s", "m³/h"})
        Me.cmbMode.Location = New System.Drawing.Point(117, 38)
        Me.cmbMode.Name = "cmbMode"
        Me.cmbMode.Size = New System.Drawing.Size(115, 24)
        Me.cmbMode.TabIndex = 160
        Me.cmbMode.Visible = False
        '
        'lblMode
        '
        Me.lblMode.BackColor = System.Drawing.Color.Transparent
        Me.lblMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblMode.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(117, 12)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(115, 23)
        Me.lblMode.TabIndex = 161
        Me.lblMode.Text = "Mode"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMode.Visible = False
        '
        'lblTest
        '
        Me.lblTest.BackColor = System.Drawing.Color.Transparent
        Me.lblTest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTest.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTest.Location = New System.Drawing.Point(534, 673)
        Me.lblTest.Name = "lblTest"
        Me.lblTest.Size = New System.Drawing.Size(110, 20)
        Me.lblTest.TabIndex = 162
        Me.lblTest.Text = "Test data"
        Me.lblTest.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblActualCoil
        '
        Me.lblActualCoil.AutoSize = True
        Me.lblActualCoil.BackColor = System.Drawing.Color.Transparent
        Me.lblActualCoil.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActualCoil.Location = New System.Drawing.Point(63, 80)
        Me.lblActualCoil.Name = "lblActualCoil"
        Me.lblActualCoil.Size = New System.Drawing.Size(0, 18)
        Me.lblActualCoil.TabIndex = 304
        '
        'pnlLine
        '
        Me.pnlLine.BackColor = System.Drawing.Color.Black
        Me.pnlLine.Location = New System.Drawing.Point(66, 101)
        Me.pnlLine.Name = "pnlLine"
        Me.pnlLine.Size = New System.Drawing.Size(200, 2)
        Me.pnlLine.TabIndex = 305
        '
        'picMonorec
        '
        Me.picMonorec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picMonorec.Image = CType(resources.GetObject("picMonorec.Image"), System.Drawing.Image)
        Me.picMonorec.ImageLocation = ""
        Me.picMonorec.Location = New System.Drawing.Point(700, 12)
        Me.picMonorec.Name = "picMonorec"
        Me.picMonorec.Size = New System.Drawing.Size(48, 48)
        Me.picMonorec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMonorec.TabIndex = 310
        Me.picMonorec.TabStop = False
        '
        'picCooling
        '
        Me.picCooling.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCooling.Image = CType(resources.GetObject("picCooling.Image"), System.Drawing.Image)
        Me.picCooling.Location = New System.Drawing.Point(850, 12)
        Me.picCooling.Name = "picCooling"
        Me.picCooling.Size = New System.Drawing.Size(48, 48)
        Me.picCooling.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCooling.TabIndex = 307
        Me.picCooling.TabStop = False
        '
        'picHeating
        '
        Me.picHeating.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picHeating.Image = CType(resources.GetObject("picHeating.Image"), System.Drawing.Image)
        Me.picHeating.ImageLocation = ""
        Me.picHeating.Location = New System.Drawing.Point(900, 12)
        Me.picHeating.Name = "picHeating"
        Me.picHeating.Size = New System.Drawing.Size(48, 48)
        Me.picHeating.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHeating.TabIndex = 306
        Me.picHeating.TabStop = False
        '
        'picEvaporating
        '
        Me.picEvaporating.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picEvaporating.Image = CType(resources.GetObject("picEvaporating.Image"), System.Drawing.Image)
        Me.picEvaporating.Location = New System.Drawing.Point(750, 12)
        Me.picEvaporating.Name = "picEvaporating"
        Me.picEvaporating.Size = New System.Drawing.Size(48, 48)
        Me.picEvaporating.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEvaporating.TabIndex = 308
        Me.picEvaporating.TabStop = False
        '
        'picCondensing
        '
        Me.picCondensing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCondensing.Image = CType(resources.GetObject("picCondensing.Image"), System.Drawing.Image)
        Me.picCondensing.Location = New System.Drawing.Point(800, 12)
        Me.picCondensing.Name = "picCondensing"
        Me.picCondensing.Size = New System.Drawing.Size(48, 48)
        Me.picCondensing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCondensing.TabIndex = 309
        Me.picCondensing.TabStop = False
        '
        'btnLoad
        '
        Me.btnLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoad.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.ForeColor = System.Drawing.Color.White
        Me.btnLoad.Image = My.Resources.Resources._next
        Me.btnLoad.Location = New System.Drawing.Point(726, 600)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(80, 46)
        Me.btnLoad.TabIndex = 302
        Me.btnLoad.Text = "Load"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Image = My.Resources.Resources._next
        Me.btnSave.Location = New System.Drawing.Point(825, 600)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 46)
        Me.btnSave.TabIndex = 303
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.White
        Me.btnPrint.Image = My.Resources.Resources._next
        Me.btnPrint.Location = New System.Drawing.Point(825, 550)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 46)
        Me.btnPrint.TabIndex = 299
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClear.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.White
        Me.btnClear.Image = My.Resources.Resources._next
        Me.btnClear.Location = New System.Drawing.Point(726, 550)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(80, 46)
        Me.btnClear.TabIndex = 298
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStart.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.White
        Me.btnStart.Image = My.Resources.Resources._next
        Me.btnStart.Location = New System.Drawing.Point(726, 500)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(179, 46)
        Me.btnStart.TabIndex = 297
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'picMode
        '
        Me.picMode.Image = My.Resources.Resources.project
        Me.picMode.Location = New System.Drawing.Point(47, 6)
        Me.picMode.Name = "picMode"
        Me.picMode.Size = New System.Drawing.Size(64, 64)
        Me.picMode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMode.TabIndex = 159
        Me.picMode.TabStop = False
        Me.picMode.Visible = False
        '
        'picMain
        '
        Me.picMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.picMain.Image = CType(resources.GetObject("picMain.Image"), System.Drawing.Image)
        Me.picMain.Location = New System.Drawing.Point(-1, 2)
        Me.picMain.Name = "picMain"
        Me.picMain.Size = New System.Drawing.Size(989, 688)
        Me.picMain.TabIndex = 3
        Me.picMain.TabStop = False
        '
        'FrmAll
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(1018, 697)
        Me.Controls.Add(Me.picMonorec)
        Me.Controls.Add(Me.picCooling)
        Me.Controls.Add(Me.picHeating)
        Me.Controls.Add(Me.picEvaporating)
        Me.Controls.Add(Me.picCondensing)
        Me.Controls.Add(Me.pnlLine)
        Me.Controls.Add(Me.lblActualCoil)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.lblTest)
        Me.Controls.Add(Me.cmbMode)
        Me.Controls.Add(Me.lblMode)
        Me.Controls.Add(Me.picMode)
        Me.Controls.Add(Me.lblBack)
        Me.Controls.Add(Me.lblHome)
        Me.Controls.Add(Me.picMain)
        Me.Controls.Add(Me.lblError)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmAll"
        Me.Text = "REcalc"
        CType(Me.picMonorec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCooling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHeating, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEvaporating, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCondensing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picMain As System.Windows.Forms.PictureBox
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents lblBack As System.Windows.Forms.Label
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents picMode As System.Windows.Forms.PictureBox
    Friend WithEvents cmbMode As System.Windows.Forms.ComboBox
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents lblTest As System.Windows.Forms.Label
    Private WithEvents btnStart As System.Windows.Forms.Button
    Private WithEvents btnClear As System.Windows.Forms.Button
    Private WithEvents btnPrint As System.Windows.Forms.Button
    Private WithEvents btnSave As System.Windows.Forms.Button
    Private WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents lblActualCoil As System.Windows.Forms.Label
    Friend WithEvents pnlLine As System.Windows.Forms.Panel
    Friend WithEvents picMonorec As System.Windows.Forms.PictureBox
    Friend WithEvents picCooling As System.Windows.Forms.PictureBox
    Friend WithEvents picHeating As System.Windows.Forms.PictureBox
    Friend WithEvents picEvaporating As System.Windows.Forms.PictureBox
    Friend WithEvents picCondensing As System.Windows.Forms.PictureBox
End Class
