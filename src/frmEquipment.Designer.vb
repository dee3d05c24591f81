<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEquipment
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtEquipmentStats = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtEquipmentStats
        '
        Me.txtEquipmentStats.Location = New System.Drawing.Point(290, 6)
        Me.txtEquipmentStats.Multiline = True
        Me.txtEquipmentStats.Name = "txtEquipmentStats"
        Me.txtEquipmentStats.ReadOnly = True
        Me.txtEquipmentStats.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEquipmentStats.Size = New System.Drawing.Size(400, 345)
        Me.txtEquipmentStats.TabIndex = 0
        '
        'frmEquipment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(924, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtEquipmentStats)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEquipment"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmEquipment"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtEquipmentStats As System.Windows.Forms.TextBox
End Class
