Partial Class frmWoW
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtPvPHonorBackMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorRanged As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorTrinket1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorFinger1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorNeck As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorBack As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorOffhandMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorMainMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorFeetMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorWaistMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorWristMarks As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorOffhand As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorMain As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorWaist As System.Windows.Forms.TextBox
    Friend WithEvents txtPvPHonorWrist As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorSummaryES As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorSummaryAV As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorSummaryAB As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorSummaryWG As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorSummaryRemaining As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorSummaryEarned As System.Windows.Forms.Label
    Friend WithEvents lblPvPHonorSummarySelected As System.Windows.Forms.Label
    Friend WithEvents cmbPvPHonorRangedType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPvPHonorTrinket1Type As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPvPHonorFinger1Type As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPvPHonorNeckType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPvPHonorBackType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPvPHonorOffhandType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPvPHonorMainType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPvPHonorFeetType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPvPHonorWaistType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPvPHonorWristType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPvPHonorLegsType As System.Windows.Forms.ComboBox
End Class
