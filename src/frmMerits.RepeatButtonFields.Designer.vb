Partial Class frmMerits
    Inherits System.Windows.Forms.Form

    Friend WithEvents rbtMeritsGeneralMinus15 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus16 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus17 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus18 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralMinus19 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus2 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus3 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus4 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus5 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus6 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus7 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus8 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus9 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus10 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus11 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus12 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus13 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus14 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus15 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus16 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus17 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus18 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsGeneralPlus19 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus21 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus22 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus23 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus24 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus25 As FFXICalculator.RepeatButton
    Friend WithEvents rbtMeritsJobSpecificMinus26 As FFXICalculator.RepeatButton

End Class
