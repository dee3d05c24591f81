Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDelayMartialArtsRing1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsAmmo As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsHands As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsBody As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsRanged As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsRing2 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tabCStatisticsDelayDWMA As System.Windows.Forms.TabControl
    Friend WithEvents tabStatisticsDelayDualWield As System.Windows.Forms.TabPage
    Friend WithEvents tabStatisticsDelayMartialArts As System.Windows.Forms.TabPage
    Friend WithEvents grpStatisticsMagicHealingVITPlus As System.Windows.Forms.GroupBox
    Friend WithEvents txtStatisticsMagicHealingVitalityMain As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityRing2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityRange As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityBody As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityHands As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityAmmo As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityWaist As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityRing1 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityEar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalitySub As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityHead As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityEar1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtStatisticsMagicHealingVitalityBack As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityLegs As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVitalityNeck As System.Windows.Forms.TextBox
    Friend WithEvents grpStatisticsMagicHealingMNDCHRPlus As System.Windows.Forms.GroupBox
    Friend WithEvents txtStatisticsMagicHealingMindMain As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindRing2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindRange As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMindBody As System.Windows.Forms.TextBox
End Class
