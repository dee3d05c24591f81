<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWSPoints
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
        Me.butLESave = New System.Windows.Forms.Button
        Me.butLEClear = New System.Windows.Forms.Button
        Me.txtLEInput = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.butLEOpen = New System.Windows.Forms.Button
        Me.lblLE300Solo = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblLE300Level3 = New System.Windows.Forms.Label
        Me.numLESolo = New System.Windows.Forms.NumericUpDown
        Me.lblLE300Level2 = New System.Windows.Forms.Label
        Me.lblLE300Level1 = New System.Windows.Forms.Label
        Me.Label746 = New System.Windows.Forms.Label
        Me.lblLETotal = New System.Windows.Forms.Label
        Me.numLELevel3 = New System.Windows.Forms.NumericUpDown
        Me.numLELevel2 = New System.Windows.Forms.NumericUpDown
        Me.Label541 = New System.Windows.Forms.Label
        Me.numLELevel1 = New System.Windows.Forms.NumericUpDown
        Me.Label542 = New System.Windows.Forms.Label
        Me.Label540 = New System.Windows.Forms.Label
        Me.chkLEAlwaysOnTop = New System.Windows.Forms.CheckBox
        CType(Me.numLESolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLELevel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLELevel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLELevel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'butLESave
        '
        Me.butLESave.Location = New System.Drawing.Point(121, 99)
        Me.butLESave.Name = "butLESave"
        Me.butLESave.Size = New System.Drawing.Size(103, 23)
        Me.butLESave.TabIndex = 63
        Me.butLESave.Text = "&Save Weapon"
        Me.butLESave.UseVisualStyleBackColor = True
        '
        'butLEClear
        '
        Me.butLEClear.Location = New System.Drawing.Point(231, 99)
        Me.butLEClear.Name = "butLEClear"
        Me.butLEClear.Size = New System.Drawing.Size(103, 23)
        Me.butLEClear.TabIndex = 64
        Me.butLEClear.Text = "&Clear Points"
        Me.butLEClear.UseVisualStyleBackColor = True
        '
        'txtLEInput
        '
        Me.txtLEInput.Location = New System.Drawing.Point(302, 72)
        Me.txtLEInput.MaxLength = 4
        Me.txtLEInput.Name = "txtLEInput"
        Me.txtLEInput.Size = New System.Drawing.Size(32, 21)
        Me.txtLEInput.TabIndex = 69
        Me.txtLEInput.Text = "500"
        Me.txtLEInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Remaining"
        '
        'butLEOpen
        '
        Me.butLEOpen.Location = New System.Drawing.Point(12, 99)
        Me.butLEOpen.Name = "butLEOpen"
        Me.butLEOpen.Size = New System.Drawing.Size(103, 23)
        Me.butLEOpen.TabIndex = 62
        Me.butLEOpen.Text = "&Open Weapon"
        Me.butLEOpen.UseVisualStyleBackColor = True
        '
        'lblLE300Solo
        '
        Me.lblLE300Solo.Location = New System.Drawing.Point(48, 75)
        Me.lblLE300Solo.Name = "lblLE300Solo"
        Me.lblLE300Solo.Size = New System.Drawing.Size(35, 13)
        Me.lblLE300Solo.TabIndex = 61
        Me.lblLE300Solo.Text = "500"
        Me.lblLE300Solo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Location = New System.Drawing.Point(74, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(260, 2)
        Me.Label6.TabIndex = 68
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 65
        Me.Label3.Text = "Current"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(74, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(260, 2)
        Me.Label4.TabIndex = 66
        '
        'lblLE300Level3
        '
        Me.lblLE300Level3.Location = New System.Drawing.Point(258, 75)
        Me.lblLE300Level3.Name = "lblLE300Level3"
        Me.lblLE300Level3.Size = New System.Drawing.Size(35, 13)
        Me.lblLE300Level3.TabIndex = 58
        Me.lblLE300Level3.Text = "100"
        Me.lblLE300Level3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numLESolo
        '
        Me.numLESolo.BackColor = System.Drawing.SystemColors.Control
        Me.numLESolo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numLESolo.Location = New System.Drawing.Point(40, 41)
        Me.numLESolo.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLESolo.Name = "numLESolo"
        Me.numLESolo.ReadOnly = True
        Me.numLESolo.Size = New System.Drawing.Size(43, 17)
        Me.numLESolo.TabIndex = 52
        Me.numLESolo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLE300Level2
        '
        Me.lblLE300Level2.Location = New System.Drawing.Point(188, 75)
        Me.lblLE300Level2.Name = "lblLE300Level2"
        Me.lblLE300Level2.Size = New System.Drawing.Size(35, 13)
        Me.lblLE300Level2.TabIndex = 57
        Me.lblLE300Level2.Text = "167"
        Me.lblLE300Level2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLE300Level1
        '
        Me.lblLE300Level1.Location = New System.Drawing.Point(118, 75)
        Me.lblLE300Level1.Name = "lblLE300Level1"
        Me.lblLE300Level1.Size = New System.Drawing.Size(35, 13)
        Me.lblLE300Level1.TabIndex = 54
        Me.lblLE300Level1.Text = "250"
        Me.lblLE300Level1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label746
        '
        Me.Label746.AutoSize = True
        Me.Label746.Location = New System.Drawing.Point(28, 25)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(55, 13)
        Me.Label746.TabIndex = 60
        Me.Label746.Text = "Solo/Start"
        '
        'lblLETotal
        '
        Me.lblLETotal.ForeColor = System.Drawing.Color.Green
        Me.lblLETotal.Location = New System.Drawing.Point(299, 25)
        Me.lblLETotal.Name = "lblLETotal"
        Me.lblLETotal.Size = New System.Drawing.Size(35, 18)
        Me.lblLETotal.TabIndex = 59
        Me.lblLETotal.Text = "0"
        Me.lblLETotal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'numLELevel3
        '
        Me.numLELevel3.BackColor = System.Drawing.SystemColors.Control
        Me.numLELevel3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numLELevel3.Location = New System.Drawing.Point(250, 41)
        Me.numLELevel3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numLELevel3.Name = "numLELevel3"
        Me.numLELevel3.ReadOnly = True
        Me.numLELevel3.Size = New System.Drawing.Size(43, 17)
        Me.numLELevel3.TabIndex = 56
        Me.numLELevel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numLELevel2
        '
        Me.numLELevel2.BackColor = System.Drawing.SystemColors.Control
        Me.numLELevel2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numLELevel2.Location = New System.Drawing.Point(180, 41)
        Me.numLELevel2.Maximum = New Decimal(New Integer() {333, 0, 0, 0})
        Me.numLELevel2.Name = "numLELevel2"
        Me.numLELevel2.ReadOnly = True
        Me.numLELevel2.Size = New System.Drawing.Size(43, 17)
        Me.numLELevel2.TabIndex = 55
        Me.numLELevel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Location = New System.Drawing.Point(182, 25)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(41, 13)
        Me.Label541.TabIndex = 50
        Me.Label541.Text = "Level 2"
        '
        'numLELevel1
        '
        Me.numLELevel1.BackColor = System.Drawing.SystemColors.Control
        Me.numLELevel1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numLELevel1.Location = New System.Drawing.Point(110, 41)
        Me.numLELevel1.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numLELevel1.Name = "numLELevel1"
        Me.numLELevel1.ReadOnly = True
        Me.numLELevel1.Size = New System.Drawing.Size(43, 17)
        Me.numLELevel1.TabIndex = 53
        Me.numLELevel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Location = New System.Drawing.Point(252, 25)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(41, 13)
        Me.Label542.TabIndex = 51
        Me.Label542.Text = "Level 3"
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Location = New System.Drawing.Point(112, 25)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(41, 13)
        Me.Label540.TabIndex = 49
        Me.Label540.Text = "Level 1"
        '
        'chkLEAlwaysOnTop
        '
        Me.chkLEAlwaysOnTop.AutoSize = True
        Me.chkLEAlwaysOnTop.Location = New System.Drawing.Point(12, 128)
        Me.chkLEAlwaysOnTop.Name = "chkLEAlwaysOnTop"
        Me.chkLEAlwaysOnTop.Size = New System.Drawing.Size(123, 17)
        Me.chkLEAlwaysOnTop.TabIndex = 70
        Me.chkLEAlwaysOnTop.Text = "Keep window on top"
        Me.chkLEAlwaysOnTop.UseVisualStyleBackColor = True
        '
        'frmWSPoints
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(346, 157)
        Me.Controls.Add(Me.chkLEAlwaysOnTop)
        Me.Controls.Add(Me.butLESave)
        Me.Controls.Add(Me.butLEClear)
        Me.Controls.Add(Me.txtLEInput)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.butLEOpen)
        Me.Controls.Add(Me.lblLE300Solo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblLE300Level3)
        Me.Controls.Add(Me.numLESolo)
        Me.Controls.Add(Me.lblLE300Level2)
        Me.Controls.Add(Me.lblLE300Level1)
        Me.Controls.Add(Me.Label746)
        Me.Controls.Add(Me.lblLETotal)
        Me.Controls.Add(Me.numLELevel3)
        Me.Controls.Add(Me.numLELevel2)
        Me.Controls.Add(Me.Label541)
        Me.Controls.Add(Me.numLELevel1)
        Me.Controls.Add(Me.Label542)
        Me.Controls.Add(Me.Label540)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmWSPoints"
        Me.ShowIcon = False
        Me.Text = "Weapon Skill Points"
        CType(Me.numLESolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLELevel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLELevel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLELevel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents butLESave As System.Windows.Forms.Button
    Friend WithEvents butLEClear As System.Windows.Forms.Button
    Friend WithEvents txtLEInput As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents butLEOpen As System.Windows.Forms.Button
    Friend WithEvents lblLE300Solo As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblLE300Level3 As System.Windows.Forms.Label
    Friend WithEvents numLESolo As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLE300Level2 As System.Windows.Forms.Label
    Friend WithEvents lblLE300Level1 As System.Windows.Forms.Label
    Friend WithEvents Label746 As System.Windows.Forms.Label
    Friend WithEvents lblLETotal As System.Windows.Forms.Label
    Friend WithEvents numLELevel3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLELevel2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label541 As System.Windows.Forms.Label
    Friend WithEvents numLELevel1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label542 As System.Windows.Forms.Label
    Friend WithEvents Label540 As System.Windows.Forms.Label
    Friend WithEvents chkLEAlwaysOnTop As System.Windows.Forms.CheckBox
End Class
