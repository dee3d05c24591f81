<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMacros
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMacros))
        Me.butMacrosClear = New System.Windows.Forms.Button()
        Me.butMacrosUndo = New System.Windows.Forms.Button()
        Me.butMacrosOpen = New System.Windows.Forms.Button()
        Me.butMacrosSave = New System.Windows.Forms.Button()
        Me.GroupBox206 = New System.Windows.Forms.GroupBox()
        Me.GroupBox208 = New System.Windows.Forms.GroupBox()
        Me.butMacrosInsert1 = New System.Windows.Forms.Button()
        Me.butMacrosInsert2 = New System.Windows.Forms.Button()
        Me.GroupBox207 = New System.Windows.Forms.GroupBox()
        Me.butMacrosTemplate1 = New System.Windows.Forms.Button()
        Me.butMacrosTemplate6 = New System.Windows.Forms.Button()
        Me.butMacrosTemplate2 = New System.Windows.Forms.Button()
        Me.butMacrosTemplate3 = New System.Windows.Forms.Button()
        Me.butMacrosTemplate5 = New System.Windows.Forms.Button()
        Me.butMacrosTemplate4 = New System.Windows.Forms.Button()
        Me.txtWindowerMacro = New System.Windows.Forms.TextBox()
        Me.GroupBox206.SuspendLayout()
        Me.GroupBox208.SuspendLayout()
        Me.GroupBox207.SuspendLayout()
        Me.SuspendLayout()
        '
        'butMacrosClear
        '
        Me.butMacrosClear.Location = New System.Drawing.Point(621, 526)
        Me.butMacrosClear.Name = "butMacrosClear"
        Me.butMacrosClear.Size = New System.Drawing.Size(75, 23)
        Me.butMacrosClear.TabIndex = 29
        Me.butMacrosClear.Text = "&Clear"
        Me.butMacrosClear.UseVisualStyleBackColor = True
        '
        'butMacrosUndo
        '
        Me.butMacrosUndo.Location = New System.Drawing.Point(540, 526)
        Me.butMacrosUndo.Name = "butMacrosUndo"
        Me.butMacrosUndo.Size = New System.Drawing.Size(75, 23)
        Me.butMacrosUndo.TabIndex = 30
        Me.butMacrosUndo.Text = "&Undo"
        Me.butMacrosUndo.UseVisualStyleBackColor = True
        '
        'butMacrosOpen
        '
        Me.butMacrosOpen.Location = New System.Drawing.Point(756, 526)
        Me.butMacrosOpen.Name = "butMacrosOpen"
        Me.butMacrosOpen.Size = New System.Drawing.Size(75, 23)
        Me.butMacrosOpen.TabIndex = 28
        Me.butMacrosOpen.Text = "&Open"
        Me.butMacrosOpen.UseVisualStyleBackColor = True
        '
        'butMacrosSave
        '
        Me.butMacrosSave.Location = New System.Drawing.Point(837, 526)
        Me.butMacrosSave.Name = "butMacrosSave"
        Me.butMacrosSave.Size = New System.Drawing.Size(75, 23)
        Me.butMacrosSave.TabIndex = 27
        Me.butMacrosSave.Text = "&Save"
        Me.butMacrosSave.UseVisualStyleBackColor = True
        '
        'GroupBox206
        '
        Me.GroupBox206.Controls.Add(Me.GroupBox208)
        Me.GroupBox206.Controls.Add(Me.GroupBox207)
        Me.GroupBox206.Controls.Add(Me.txtWindowerMacro)
        Me.GroupBox206.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox206.Name = "GroupBox206"
        Me.GroupBox206.Size = New System.Drawing.Size(900, 508)
        Me.GroupBox206.TabIndex = 26
        Me.GroupBox206.TabStop = False
        Me.GroupBox206.Text = "Windower Macro Editor"
        '
        'GroupBox208
        '
        Me.GroupBox208.Controls.Add(Me.butMacrosInsert1)
        Me.GroupBox208.Controls.Add(Me.butMacrosInsert2)
        Me.GroupBox208.Location = New System.Drawing.Point(745, 224)
        Me.GroupBox208.Name = "GroupBox208"
        Me.GroupBox208.Size = New System.Drawing.Size(149, 278)
        Me.GroupBox208.TabIndex = 12
        Me.GroupBox208.TabStop = False
        Me.GroupBox208.Text = "Insert"
        '
        'butMacrosInsert1
        '
        Me.butMacrosInsert1.Location = New System.Drawing.Point(14, 20)
        Me.butMacrosInsert1.Name = "butMacrosInsert1"
        Me.butMacrosInsert1.Size = New System.Drawing.Size(121, 23)
        Me.butMacrosInsert1.TabIndex = 18
        Me.butMacrosInsert1.Text = "/equip"
        Me.butMacrosInsert1.UseVisualStyleBackColor = True
        '
        'butMacrosInsert2
        '
        Me.butMacrosInsert2.Location = New System.Drawing.Point(14, 49)
        Me.butMacrosInsert2.Name = "butMacrosInsert2"
        Me.butMacrosInsert2.Size = New System.Drawing.Size(121, 23)
        Me.butMacrosInsert2.TabIndex = 19
        Me.butMacrosInsert2.Text = "pause"
        Me.butMacrosInsert2.UseVisualStyleBackColor = True
        '
        'GroupBox207
        '
        Me.GroupBox207.Controls.Add(Me.butMacrosTemplate1)
        Me.GroupBox207.Controls.Add(Me.butMacrosTemplate6)
        Me.GroupBox207.Controls.Add(Me.butMacrosTemplate2)
        Me.GroupBox207.Controls.Add(Me.butMacrosTemplate3)
        Me.GroupBox207.Controls.Add(Me.butMacrosTemplate5)
        Me.GroupBox207.Controls.Add(Me.butMacrosTemplate4)
        Me.GroupBox207.Location = New System.Drawing.Point(745, 20)
        Me.GroupBox207.Name = "GroupBox207"
        Me.GroupBox207.Size = New System.Drawing.Size(149, 198)
        Me.GroupBox207.TabIndex = 11
        Me.GroupBox207.TabStop = False
        Me.GroupBox207.Text = "Macro Templates"
        '
        'butMacrosTemplate1
        '
        Me.butMacrosTemplate1.Location = New System.Drawing.Point(14, 20)
        Me.butMacrosTemplate1.Name = "butMacrosTemplate1"
        Me.butMacrosTemplate1.Size = New System.Drawing.Size(121, 23)
        Me.butMacrosTemplate1.TabIndex = 16
        Me.butMacrosTemplate1.Text = "Perform Weapon Skill"
        Me.butMacrosTemplate1.UseVisualStyleBackColor = True
        '
        'butMacrosTemplate6
        '
        Me.butMacrosTemplate6.Location = New System.Drawing.Point(14, 165)
        Me.butMacrosTemplate6.Name = "butMacrosTemplate6"
        Me.butMacrosTemplate6.Size = New System.Drawing.Size(121, 23)
        Me.butMacrosTemplate6.TabIndex = 21
        Me.butMacrosTemplate6.Text = "Rest MP or HP"
        Me.butMacrosTemplate6.UseVisualStyleBackColor = True
        '
        'butMacrosTemplate2
        '
        Me.butMacrosTemplate2.Location = New System.Drawing.Point(14, 49)
        Me.butMacrosTemplate2.Name = "butMacrosTemplate2"
        Me.butMacrosTemplate2.Size = New System.Drawing.Size(121, 23)
        Me.butMacrosTemplate2.TabIndex = 17
        Me.butMacrosTemplate2.Text = "Equip Melee Gear"
        Me.butMacrosTemplate2.UseVisualStyleBackColor = True
        '
        'butMacrosTemplate3
        '
        Me.butMacrosTemplate3.Location = New System.Drawing.Point(14, 78)
        Me.butMacrosTemplate3.Name = "butMacrosTemplate3"
        Me.butMacrosTemplate3.Size = New System.Drawing.Size(121, 23)
        Me.butMacrosTemplate3.TabIndex = 18
        Me.butMacrosTemplate3.Text = "Activate Job Ability"
        Me.butMacrosTemplate3.UseVisualStyleBackColor = True
        '
        'butMacrosTemplate5
        '
        Me.butMacrosTemplate5.Location = New System.Drawing.Point(14, 136)
        Me.butMacrosTemplate5.Name = "butMacrosTemplate5"
        Me.butMacrosTemplate5.Size = New System.Drawing.Size(121, 23)
        Me.butMacrosTemplate5.TabIndex = 20
        Me.butMacrosTemplate5.Text = "Cast Spell"
        Me.butMacrosTemplate5.UseVisualStyleBackColor = True
        '
        'butMacrosTemplate4
        '
        Me.butMacrosTemplate4.Location = New System.Drawing.Point(14, 107)
        Me.butMacrosTemplate4.Name = "butMacrosTemplate4"
        Me.butMacrosTemplate4.Size = New System.Drawing.Size(121, 23)
        Me.butMacrosTemplate4.TabIndex = 19
        Me.butMacrosTemplate4.Text = "Situational Gear Swap"
        Me.butMacrosTemplate4.UseVisualStyleBackColor = True
        '
        'txtWindowerMacro
        '
        Me.txtWindowerMacro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWindowerMacro.Location = New System.Drawing.Point(6, 20)
        Me.txtWindowerMacro.Multiline = True
        Me.txtWindowerMacro.Name = "txtWindowerMacro"
        Me.txtWindowerMacro.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtWindowerMacro.Size = New System.Drawing.Size(733, 482)
        Me.txtWindowerMacro.TabIndex = 10
        '
        'frmMacros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(924, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.butMacrosClear)
        Me.Controls.Add(Me.butMacrosUndo)
        Me.Controls.Add(Me.butMacrosOpen)
        Me.Controls.Add(Me.butMacrosSave)
        Me.Controls.Add(Me.GroupBox206)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMacros"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmMacros"
        Me.GroupBox206.ResumeLayout(False)
        Me.GroupBox206.PerformLayout()
        Me.GroupBox208.ResumeLayout(False)
        Me.GroupBox207.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents butMacrosClear As System.Windows.Forms.Button
    Friend WithEvents butMacrosUndo As System.Windows.Forms.Button
    Friend WithEvents butMacrosOpen As System.Windows.Forms.Button
    Friend WithEvents butMacrosSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox206 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox208 As System.Windows.Forms.GroupBox
    Friend WithEvents butMacrosInsert1 As System.Windows.Forms.Button
    Friend WithEvents butMacrosInsert2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox207 As System.Windows.Forms.GroupBox
    Friend WithEvents butMacrosTemplate1 As System.Windows.Forms.Button
    Friend WithEvents butMacrosTemplate6 As System.Windows.Forms.Button
    Friend WithEvents butMacrosTemplate2 As System.Windows.Forms.Button
    Friend WithEvents butMacrosTemplate3 As System.Windows.Forms.Button
    Friend WithEvents butMacrosTemplate5 As System.Windows.Forms.Button
    Friend WithEvents butMacrosTemplate4 As System.Windows.Forms.Button
    Friend WithEvents txtWindowerMacro As System.Windows.Forms.TextBox
End Class
