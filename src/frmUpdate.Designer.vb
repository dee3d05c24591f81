<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpdate))
        Me.butUpdateDownloadInstall = New System.Windows.Forms.Button()
        Me.butUpdateCheck = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblUpdateVersionSite = New System.Windows.Forms.Label()
        Me.lblUpdateVersionCurrent = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblUpdateNewVersion = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtUpdateHistory = New System.Windows.Forms.RichTextBox()
        Me.chkUpdateStartup = New System.Windows.Forms.CheckBox()
        Me.butCancelDownload = New System.Windows.Forms.Button()
        Me.prgUpdateDownload = New System.Windows.Forms.ProgressBar()
        Me.chkUpdateAutomatic = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'butUpdateDownloadInstall
        '
        Me.butUpdateDownloadInstall.Enabled = False
        Me.butUpdateDownloadInstall.Location = New System.Drawing.Point(67, 104)
        Me.butUpdateDownloadInstall.Name = "butUpdateDownloadInstall"
        Me.butUpdateDownloadInstall.Size = New System.Drawing.Size(120, 23)
        Me.butUpdateDownloadInstall.TabIndex = 1
        Me.butUpdateDownloadInstall.Text = "Download and Install"
        Me.butUpdateDownloadInstall.UseVisualStyleBackColor = True
        '
        'butUpdateCheck
        '
        Me.butUpdateCheck.Location = New System.Drawing.Point(67, 75)
        Me.butUpdateCheck.Name = "butUpdateCheck"
        Me.butUpdateCheck.Size = New System.Drawing.Size(120, 23)
        Me.butUpdateCheck.TabIndex = 0
        Me.butUpdateCheck.Text = "Check for Updates"
        Me.butUpdateCheck.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Location = New System.Drawing.Point(29, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 25)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Site:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpdateVersionSite
        '
        Me.lblUpdateVersionSite.AutoSize = True
        Me.lblUpdateVersionSite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpdateVersionSite.Location = New System.Drawing.Point(64, 25)
        Me.lblUpdateVersionSite.Name = "lblUpdateVersionSite"
        Me.lblUpdateVersionSite.Size = New System.Drawing.Size(108, 25)
        Me.lblUpdateVersionSite.TabIndex = 2
        Me.lblUpdateVersionSite.Text = "--"
        Me.lblUpdateVersionSite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUpdateVersionCurrent
        '
        Me.lblUpdateVersionCurrent.AutoSize = True
        Me.lblUpdateVersionCurrent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpdateVersionCurrent.Location = New System.Drawing.Point(64, 0)
        Me.lblUpdateVersionCurrent.Name = "lblUpdateVersionCurrent"
        Me.lblUpdateVersionCurrent.Size = New System.Drawing.Size(108, 25)
        Me.lblUpdateVersionCurrent.TabIndex = 3
        Me.lblUpdateVersionCurrent.Text = "x.yz.abcd.efgh"
        Me.lblUpdateVersionCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Location = New System.Drawing.Point(6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 25)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Installed:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpdateNewVersion
        '
        Me.lblUpdateNewVersion.AutoSize = True
        Me.lblUpdateNewVersion.Location = New System.Drawing.Point(60, 169)
        Me.lblUpdateNewVersion.Name = "lblUpdateNewVersion"
        Me.lblUpdateNewVersion.Size = New System.Drawing.Size(15, 13)
        Me.lblUpdateNewVersion.TabIndex = 9
        Me.lblUpdateNewVersion.Text = "--"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblUpdateVersionSite, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUpdateVersionCurrent, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(175, 50)
        Me.TableLayoutPanel1.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 169)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Status:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtUpdateHistory)
        Me.GroupBox1.Location = New System.Drawing.Point(193, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(329, 228)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Update Notes and History"
        '
        'txtUpdateHistory
        '
        Me.txtUpdateHistory.BackColor = System.Drawing.SystemColors.Control
        Me.txtUpdateHistory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUpdateHistory.Location = New System.Drawing.Point(6, 20)
        Me.txtUpdateHistory.Name = "txtUpdateHistory"
        Me.txtUpdateHistory.ReadOnly = True
        Me.txtUpdateHistory.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtUpdateHistory.Size = New System.Drawing.Size(317, 202)
        Me.txtUpdateHistory.TabIndex = 0
        Me.txtUpdateHistory.Text = ""
        '
        'chkUpdateStartup
        '
        Me.chkUpdateStartup.AutoSize = True
        Me.chkUpdateStartup.Location = New System.Drawing.Point(12, 206)
        Me.chkUpdateStartup.Name = "chkUpdateStartup"
        Me.chkUpdateStartup.Size = New System.Drawing.Size(173, 17)
        Me.chkUpdateStartup.TabIndex = 14
        Me.chkUpdateStartup.Text = "Check as FFXI Calculator loads"
        Me.chkUpdateStartup.UseVisualStyleBackColor = True
        '
        'butCancelDownload
        '
        Me.butCancelDownload.Enabled = False
        Me.butCancelDownload.Location = New System.Drawing.Point(67, 133)
        Me.butCancelDownload.Name = "butCancelDownload"
        Me.butCancelDownload.Size = New System.Drawing.Size(120, 23)
        Me.butCancelDownload.TabIndex = 15
        Me.butCancelDownload.Text = "Cancel Download"
        Me.butCancelDownload.UseVisualStyleBackColor = True
        Me.butCancelDownload.Visible = False
        '
        'prgUpdateDownload
        '
        Me.prgUpdateDownload.Location = New System.Drawing.Point(12, 185)
        Me.prgUpdateDownload.Name = "prgUpdateDownload"
        Me.prgUpdateDownload.Size = New System.Drawing.Size(175, 15)
        Me.prgUpdateDownload.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prgUpdateDownload.TabIndex = 17
        '
        'chkUpdateAutomatic
        '
        Me.chkUpdateAutomatic.AutoSize = True
        Me.chkUpdateAutomatic.Enabled = False
        Me.chkUpdateAutomatic.Location = New System.Drawing.Point(30, 223)
        Me.chkUpdateAutomatic.Name = "chkUpdateAutomatic"
        Me.chkUpdateAutomatic.Size = New System.Drawing.Size(128, 17)
        Me.chkUpdateAutomatic.TabIndex = 14
        Me.chkUpdateAutomatic.Text = "Update Automatically"
        Me.chkUpdateAutomatic.UseVisualStyleBackColor = True
        '
        'frmUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(534, 252)
        Me.Controls.Add(Me.prgUpdateDownload)
        Me.Controls.Add(Me.butCancelDownload)
        Me.Controls.Add(Me.chkUpdateAutomatic)
        Me.Controls.Add(Me.chkUpdateStartup)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.lblUpdateNewVersion)
        Me.Controls.Add(Me.butUpdateDownloadInstall)
        Me.Controls.Add(Me.butUpdateCheck)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUpdate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FFXI Calculator Update"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents butUpdateDownloadInstall As System.Windows.Forms.Button
    Friend WithEvents butUpdateCheck As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblUpdateVersionSite As System.Windows.Forms.Label
    Friend WithEvents lblUpdateVersionCurrent As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblUpdateNewVersion As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtUpdateHistory As System.Windows.Forms.RichTextBox
    Friend WithEvents chkUpdateStartup As System.Windows.Forms.CheckBox
    Friend WithEvents butCancelDownload As System.Windows.Forms.Button
    Friend WithEvents prgUpdateDownload As System.Windows.Forms.ProgressBar
    Friend WithEvents chkUpdateAutomatic As System.Windows.Forms.CheckBox
End Class
