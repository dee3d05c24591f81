<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreferences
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreferences))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.butPreferencesDefaultFileClear = New System.Windows.Forms.Button()
        Me.butPreferencesDefaultFileSelectFile = New System.Windows.Forms.Button()
        Me.txtPreferencesDefaultFile = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.radPreferencesShutdownAutoSave = New System.Windows.Forms.RadioButton()
        Me.radPreferencesShutdownSavePrompt = New System.Windows.Forms.RadioButton()
        Me.radPreferencesShutdownDoNothing = New System.Windows.Forms.RadioButton()
        Me.lblAutoSaveNoFile = New System.Windows.Forms.Label()
        Me.butPreferencesAutoSaveClear = New System.Windows.Forms.Button()
        Me.butPreferencesAutoSaveSelectFile = New System.Windows.Forms.Button()
        Me.txtPreferencesAutoSaveFile = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.butPreferencesDefaultFileClear)
        Me.GroupBox1.Controls.Add(Me.butPreferencesDefaultFileSelectFile)
        Me.GroupBox1.Controls.Add(Me.txtPreferencesDefaultFile)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(410, 89)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "On Startup..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Load File"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butPreferencesDefaultFileClear
        '
        Me.butPreferencesDefaultFileClear.Location = New System.Drawing.Point(248, 60)
        Me.butPreferencesDefaultFileClear.Name = "butPreferencesDefaultFileClear"
        Me.butPreferencesDefaultFileClear.Size = New System.Drawing.Size(75, 23)
        Me.butPreferencesDefaultFileClear.TabIndex = 1
        Me.butPreferencesDefaultFileClear.Text = "Clear"
        Me.butPreferencesDefaultFileClear.UseVisualStyleBackColor = True
        '
        'butPreferencesDefaultFileSelectFile
        '
        Me.butPreferencesDefaultFileSelectFile.Location = New System.Drawing.Point(329, 60)
        Me.butPreferencesDefaultFileSelectFile.Name = "butPreferencesDefaultFileSelectFile"
        Me.butPreferencesDefaultFileSelectFile.Size = New System.Drawing.Size(75, 23)
        Me.butPreferencesDefaultFileSelectFile.TabIndex = 2
        Me.butPreferencesDefaultFileSelectFile.Text = "Select File"
        Me.butPreferencesDefaultFileSelectFile.UseVisualStyleBackColor = True
        '
        'txtPreferencesDefaultFile
        '
        Me.txtPreferencesDefaultFile.Location = New System.Drawing.Point(6, 33)
        Me.txtPreferencesDefaultFile.Name = "txtPreferencesDefaultFile"
        Me.txtPreferencesDefaultFile.ReadOnly = True
        Me.txtPreferencesDefaultFile.Size = New System.Drawing.Size(398, 21)
        Me.txtPreferencesDefaultFile.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radPreferencesShutdownAutoSave)
        Me.GroupBox2.Controls.Add(Me.radPreferencesShutdownSavePrompt)
        Me.GroupBox2.Controls.Add(Me.radPreferencesShutdownDoNothing)
        Me.GroupBox2.Controls.Add(Me.lblAutoSaveNoFile)
        Me.GroupBox2.Controls.Add(Me.butPreferencesAutoSaveClear)
        Me.GroupBox2.Controls.Add(Me.butPreferencesAutoSaveSelectFile)
        Me.GroupBox2.Controls.Add(Me.txtPreferencesAutoSaveFile)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 107)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(410, 145)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "On Shutdown..."
        '
        'radPreferencesShutdownAutoSave
        '
        Me.radPreferencesShutdownAutoSave.AutoSize = True
        Me.radPreferencesShutdownAutoSave.Location = New System.Drawing.Point(6, 66)
        Me.radPreferencesShutdownAutoSave.Name = "radPreferencesShutdownAutoSave"
        Me.radPreferencesShutdownAutoSave.Size = New System.Drawing.Size(221, 17)
        Me.radPreferencesShutdownAutoSave.TabIndex = 6
        Me.radPreferencesShutdownAutoSave.Text = "Automatically save data to Collection File"
        Me.radPreferencesShutdownAutoSave.UseVisualStyleBackColor = True
        '
        'radPreferencesShutdownSavePrompt
        '
        Me.radPreferencesShutdownSavePrompt.AutoSize = True
        Me.radPreferencesShutdownSavePrompt.Location = New System.Drawing.Point(6, 43)
        Me.radPreferencesShutdownSavePrompt.Name = "radPreferencesShutdownSavePrompt"
        Me.radPreferencesShutdownSavePrompt.Size = New System.Drawing.Size(195, 17)
        Me.radPreferencesShutdownSavePrompt.TabIndex = 5
        Me.radPreferencesShutdownSavePrompt.Text = "Show prompt to save Collection File"
        Me.radPreferencesShutdownSavePrompt.UseVisualStyleBackColor = True
        '
        'radPreferencesShutdownDoNothing
        '
        Me.radPreferencesShutdownDoNothing.AutoSize = True
        Me.radPreferencesShutdownDoNothing.Location = New System.Drawing.Point(6, 20)
        Me.radPreferencesShutdownDoNothing.Name = "radPreferencesShutdownDoNothing"
        Me.radPreferencesShutdownDoNothing.Size = New System.Drawing.Size(144, 17)
        Me.radPreferencesShutdownDoNothing.TabIndex = 4
        Me.radPreferencesShutdownDoNothing.Text = "Simply close the program"
        Me.radPreferencesShutdownDoNothing.UseVisualStyleBackColor = True
        '
        'lblAutoSaveNoFile
        '
        Me.lblAutoSaveNoFile.AutoSize = True
        Me.lblAutoSaveNoFile.ForeColor = System.Drawing.Color.DarkRed
        Me.lblAutoSaveNoFile.Location = New System.Drawing.Point(6, 113)
        Me.lblAutoSaveNoFile.Name = "lblAutoSaveNoFile"
        Me.lblAutoSaveNoFile.Size = New System.Drawing.Size(84, 13)
        Me.lblAutoSaveNoFile.TabIndex = 3
        Me.lblAutoSaveNoFile.Text = "No file selected!"
        Me.lblAutoSaveNoFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAutoSaveNoFile.Visible = False
        '
        'butPreferencesAutoSaveClear
        '
        Me.butPreferencesAutoSaveClear.Enabled = False
        Me.butPreferencesAutoSaveClear.Location = New System.Drawing.Point(248, 116)
        Me.butPreferencesAutoSaveClear.Name = "butPreferencesAutoSaveClear"
        Me.butPreferencesAutoSaveClear.Size = New System.Drawing.Size(75, 23)
        Me.butPreferencesAutoSaveClear.TabIndex = 1
        Me.butPreferencesAutoSaveClear.Text = "Clear"
        Me.butPreferencesAutoSaveClear.UseVisualStyleBackColor = True
        '
        'butPreferencesAutoSaveSelectFile
        '
        Me.butPreferencesAutoSaveSelectFile.Enabled = False
        Me.butPreferencesAutoSaveSelectFile.Location = New System.Drawing.Point(329, 116)
        Me.butPreferencesAutoSaveSelectFile.Name = "butPreferencesAutoSaveSelectFile"
        Me.butPreferencesAutoSaveSelectFile.Size = New System.Drawing.Size(75, 23)
        Me.butPreferencesAutoSaveSelectFile.TabIndex = 2
        Me.butPreferencesAutoSaveSelectFile.Text = "Select File"
        Me.butPreferencesAutoSaveSelectFile.UseVisualStyleBackColor = True
        '
        'txtPreferencesAutoSaveFile
        '
        Me.txtPreferencesAutoSaveFile.Location = New System.Drawing.Point(6, 89)
        Me.txtPreferencesAutoSaveFile.Name = "txtPreferencesAutoSaveFile"
        Me.txtPreferencesAutoSaveFile.ReadOnly = True
        Me.txtPreferencesAutoSaveFile.Size = New System.Drawing.Size(398, 21)
        Me.txtPreferencesAutoSaveFile.TabIndex = 0
        '
        'frmPreferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(434, 264)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPreferences"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FFXI Calculator Options"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents butPreferencesDefaultFileSelectFile As System.Windows.Forms.Button
    Friend WithEvents txtPreferencesDefaultFile As System.Windows.Forms.TextBox
    Friend WithEvents butPreferencesDefaultFileClear As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents butPreferencesAutoSaveClear As System.Windows.Forms.Button
    Friend WithEvents butPreferencesAutoSaveSelectFile As System.Windows.Forms.Button
    Friend WithEvents txtPreferencesAutoSaveFile As System.Windows.Forms.TextBox
    Friend WithEvents lblAutoSaveNoFile As System.Windows.Forms.Label
    Friend WithEvents radPreferencesShutdownAutoSave As System.Windows.Forms.RadioButton
    Friend WithEvents radPreferencesShutdownSavePrompt As System.Windows.Forms.RadioButton
    Friend WithEvents radPreferencesShutdownDoNothing As System.Windows.Forms.RadioButton
End Class
