Partial Class frmMerits
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblMeritsJobSpecific28 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue11 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue21 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue12 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue22 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue13 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue23 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue14 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue24 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue15 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue25 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue16 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue26 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue17 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue27 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificValue28 As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsGEO As System.Windows.Forms.Label
    Friend WithEvents lblMeritsJobSpecificMeritsRUN As System.Windows.Forms.Label
    Friend WithEvents tlpMeritsGeneralMerits As DBTableLayoutPanel
    Friend WithEvents DbTableLayoutPanel1 As DBTableLayoutPanel
    Friend WithEvents lblMeritsCategoryStatus As System.Windows.Forms.Label
    Friend WithEvents tlpMeritsJobSpecificGroup2Merits As DBTableLayoutPanel
    Friend WithEvents tlpMeritsJobSpecificGroup1Merits As DBTableLayoutPanel
    Friend WithEvents DbTableLayoutPanel3 As DBTableLayoutPanel
    Friend WithEvents lblMeritsJobSpecificGroup2Status As System.Windows.Forms.Label
    Friend WithEvents DbTableLayoutPanel2 As DBTableLayoutPanel
    Friend WithEvents lblMeritsJobSpecificGroup1Status As System.Windows.Forms.Label
    Friend WithEvents rbtMeritsGeneralPlus1 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus1 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus2 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus3 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus4 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus5 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus6 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus7 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus8 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus9 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus10 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus11 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus12 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus13 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus14 As FFXICalculator.RepeatButton
End Class
