<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash2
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
    Friend WithEvents ApplicationTitle As System.Windows.Forms.Label
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents Copyright As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplash2))
        Me.MainLayoutPanel = New FFXICalculator.DBTableLayoutPanel()
        Me.DbTableLayoutPanel1 = New FFXICalculator.DBTableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ApplicationTitle = New System.Windows.Forms.Label()
        Me.DbTableLayoutPanel2 = New FFXICalculator.DBTableLayoutPanel()
        Me.DisplayLayoutPanel = New FFXICalculator.DBTableLayoutPanel()
        Me.Version = New System.Windows.Forms.Label()
        Me.Copyright = New System.Windows.Forms.Label()
        Me.DbTableLayoutPanel3 = New FFXICalculator.DBTableLayoutPanel()
        Me.Loading = New System.Windows.Forms.Label()
        Me.mpbLoading = New FFXICalculator.ModernProgressBar()
        Me.MainLayoutPanel.SuspendLayout()
        Me.DbTableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DbTableLayoutPanel2.SuspendLayout()
        Me.DisplayLayoutPanel.SuspendLayout()
        Me.DbTableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainLayoutPanel
        '
        Me.MainLayoutPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainLayoutPanel.ColumnCount = 1
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayoutPanel.Controls.Add(Me.DbTableLayoutPanel1, 0, 0)
        Me.MainLayoutPanel.Controls.Add(Me.DbTableLayoutPanel2, 0, 1)
        Me.MainLayoutPanel.Controls.Add(Me.DbTableLayoutPanel3, 0, 2)
        Me.MainLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainLayoutPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.MainLayoutPanel.Name = "MainLayoutPanel"
        Me.MainLayoutPanel.RowCount = 3
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 42.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.MainLayoutPanel.Size = New System.Drawing.Size(448, 248)
        Me.MainLayoutPanel.TabIndex = 4
        '
        'DbTableLayoutPanel1
        '
        Me.DbTableLayoutPanel1.ColumnCount = 2
        Me.DbTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.0!))
        Me.DbTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 62.0!))
        Me.DbTableLayoutPanel1.Controls.Add(Me.PictureBox1, 0, 0)
        Me.DbTableLayoutPanel1.Controls.Add(Me.ApplicationTitle, 1, 0)
        Me.DbTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DbTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DbTableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.DbTableLayoutPanel1.Name = "DbTableLayoutPanel1"
        Me.DbTableLayoutPanel1.RowCount = 1
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DbTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 104.0!))
        Me.DbTableLayoutPanel1.Size = New System.Drawing.Size(448, 104)
        Me.DbTableLayoutPanel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.rev
        Me.PictureBox1.Location = New System.Drawing.Point(95, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'ApplicationTitle
        '
        Me.ApplicationTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ApplicationTitle.AutoSize = True
        Me.ApplicationTitle.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationTitle.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplicationTitle.Location = New System.Drawing.Point(173, 75)
        Me.ApplicationTitle.Name = "ApplicationTitle"
        Me.ApplicationTitle.Size = New System.Drawing.Size(174, 29)
        Me.ApplicationTitle.TabIndex = 0
        Me.ApplicationTitle.Text = "FFXI Calculator"
        Me.ApplicationTitle.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'DbTableLayoutPanel2
        '
        Me.DbTableLayoutPanel2.ColumnCount = 2
        Me.DbTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.0!))
        Me.DbTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 59.0!))
        Me.DbTableLayoutPanel2.Controls.Add(Me.DisplayLayoutPanel, 1, 0)
        Me.DbTableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DbTableLayoutPanel2.Location = New System.Drawing.Point(0, 104)
        Me.DbTableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.DbTableLayoutPanel2.Name = "DbTableLayoutPanel2"
        Me.DbTableLayoutPanel2.RowCount = 1
        Me.DbTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DbTableLayoutPanel2.Size = New System.Drawing.Size(448, 91)
        Me.DbTableLayoutPanel2.TabIndex = 1
        '
        'DisplayLayoutPanel
        '
        Me.DisplayLayoutPanel.ColumnCount = 1
        Me.DisplayLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DisplayLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DisplayLayoutPanel.Controls.Add(Me.Version, 0, 0)
        Me.DisplayLayoutPanel.Controls.Add(Me.Copyright, 0, 1)
        Me.DisplayLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DisplayLayoutPanel.Location = New System.Drawing.Point(186, 3)
        Me.DisplayLayoutPanel.Name = "DisplayLayoutPanel"
        Me.DisplayLayoutPanel.RowCount = 2
        Me.DisplayLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DisplayLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DisplayLayoutPanel.Size = New System.Drawing.Size(259, 85)
        Me.DisplayLayoutPanel.TabIndex = 3
        '
        'Version
        '
        Me.Version.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Version.AutoSize = True
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.Location = New System.Drawing.Point(3, 14)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(253, 14)
        Me.Version.TabIndex = 1
        Me.Version.Text = "Version"
        Me.Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Copyright
        '
        Me.Copyright.AutoSize = True
        Me.Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Copyright.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Copyright.Location = New System.Drawing.Point(3, 42)
        Me.Copyright.Name = "Copyright"
        Me.Copyright.Size = New System.Drawing.Size(59, 14)
        Me.Copyright.TabIndex = 2
        Me.Copyright.Text = "Copyright"
        '
        'DbTableLayoutPanel3
        '
        Me.DbTableLayoutPanel3.ColumnCount = 3
        Me.DbTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DbTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.DbTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.DbTableLayoutPanel3.Controls.Add(Me.Loading, 1, 0)
        Me.DbTableLayoutPanel3.Controls.Add(Me.mpbLoading, 1, 1)
        Me.DbTableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DbTableLayoutPanel3.Location = New System.Drawing.Point(0, 195)
        Me.DbTableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.DbTableLayoutPanel3.Name = "DbTableLayoutPanel3"
        Me.DbTableLayoutPanel3.RowCount = 3
        Me.DbTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 44.0!))
        Me.DbTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 31.0!))
        Me.DbTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.DbTableLayoutPanel3.Size = New System.Drawing.Size(448, 53)
        Me.DbTableLayoutPanel3.TabIndex = 2
        '
        'Loading
        '
        Me.Loading.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Loading.AutoSize = True
        Me.Loading.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loading.Location = New System.Drawing.Point(92, 9)
        Me.Loading.Name = "Loading"
        Me.Loading.Size = New System.Drawing.Size(49, 14)
        Me.Loading.TabIndex = 5
        Me.Loading.Text = "Loading"
        Me.Loading.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'mpbLoading
        '
        Me.mpbLoading.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.mpbLoading.BorderColor = System.Drawing.Color.Black
        Me.mpbLoading.BorderExists = False
        Me.mpbLoading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mpbLoading.Location = New System.Drawing.Point(92, 26)
        Me.mpbLoading.Maximum = 100
        Me.mpbLoading.Name = "mpbLoading"
        Me.mpbLoading.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.mpbLoading.Size = New System.Drawing.Size(262, 10)
        Me.mpbLoading.TabIndex = 6
        Me.mpbLoading.Value = 0
        '
        'frmSplash2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(448, 248)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainLayoutPanel)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSplash2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MainLayoutPanel.ResumeLayout(False)
        Me.DbTableLayoutPanel1.ResumeLayout(False)
        Me.DbTableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DbTableLayoutPanel2.ResumeLayout(False)
        Me.DisplayLayoutPanel.ResumeLayout(False)
        Me.DisplayLayoutPanel.PerformLayout()
        Me.DbTableLayoutPanel3.ResumeLayout(False)
        Me.DbTableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DisplayLayoutPanel As FFXICalculator.DBTableLayoutPanel
    Friend WithEvents MainLayoutPanel As FFXICalculator.DBTableLayoutPanel
    Friend WithEvents DbTableLayoutPanel1 As FFXICalculator.DBTableLayoutPanel
    Friend WithEvents DbTableLayoutPanel2 As FFXICalculator.DBTableLayoutPanel
    Friend WithEvents DbTableLayoutPanel3 As FFXICalculator.DBTableLayoutPanel
    Friend WithEvents Loading As System.Windows.Forms.Label
    Friend WithEvents mpbLoading As FFXICalculator.ModernProgressBar
End Class
