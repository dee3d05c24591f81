Partial Class frmWoW
    Inherits System.Windows.Forms.Form

    Friend WithEvents tabCWoWMain As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabPvPHonor As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPvPHonorESMarks As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPvPHonorAVMarks As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPvPHonorABMarks As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPvPHonorWGMarks As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPvPHonorToday As System.Windows.Forms.TextBox
    Friend WithEvents Label1186 As System.Windows.Forms.Label
    Friend WithEvents txtPvPHonorStored As System.Windows.Forms.TextBox
    Friend WithEvents Label787 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbPvPHonorHeadType As System.Windows.Forms.ComboBox
    Friend WithEvents lblPvPHonorTrinket1 As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorFinger1 As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorGem As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorNeck As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorBack As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorMain As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorFeet As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorOffhand As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorWaist As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorWrist As System.Windows.Forms.Label
    Friend WithEvents txtPvPHonorLegsMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorHandsMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorChestMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorShoulderMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorHeadMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorLegs As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorHands As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorChest As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorShoulder As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorHead As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPvPHonorRangedMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorTrinket1Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorFinger1Marks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorNeckMarks As System.Windows.Forms.TextBox
End Class
