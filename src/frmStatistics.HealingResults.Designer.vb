Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblStatisticsMagicHealingCureIII As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCureIV As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCureV As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCureVI As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCure2 As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCure3 As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCure4 As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCure5 As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCure6 As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCure1HPMP As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCure2HPMP As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCure3HPMP As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCure4HPMP As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCure5HPMP As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingCure6HPMP As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingVITTotal As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingMNDTotal As System.Windows.Forms.Label
    Friend WithEvents txtStatisticsMagicHealingCurePotencyTotal As System.Windows.Forms.TextBox
    Friend WithEvents grpStatisticsMagicHealingCurePotencyPlus As System.Windows.Forms.GroupBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyRing2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyEar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyAmmo As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyLegs As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyRing1 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyEar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyRange As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyBack As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyWaist As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyBody As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyHands As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyHead As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyNeck As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencySub As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyMain As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingHealingSkill As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingTotalVitality As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsMagicHealingTotalMind As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
End Class
