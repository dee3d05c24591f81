Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Friend WithEvents txtStatisticsMagicHealingMindHands As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindAmmo As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindWaist As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindRing1 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindEar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindSub As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindHead As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindEar1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtStatisticsMagicHealingMindBack As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindLegs As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindNeck As System.Windows.Forms.TextBox
    Friend WithEvents grpStatisticsMagicHealingHealingSkillPlus As System.Windows.Forms.GroupBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillMain As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillRing2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillRange As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillBody As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillHands As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillAmmo As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillWaist As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillRing1 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillEar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillSub As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillHead As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillEar1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtStatisticsMagicHealingHealingSkillBack As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillLegs As System.Windows.Forms.TextBox
#End Region
End Class
