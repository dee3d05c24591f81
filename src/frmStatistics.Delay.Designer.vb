Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDelayDualWieldEar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldRanged As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldWaist As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldHands As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldNeck As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldSub As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldBack As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldBody As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldHead As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldMain As System.Windows.Forms.TextBox
    Friend WithEvents Label1456 As System.Windows.Forms.Label
    Friend WithEvents grpStatisticsDelayOutputMeleeHaste As System.Windows.Forms.GroupBox
    Friend WithEvents txtDelayHasteTotalPercent As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteDisplayEquipment As System.Windows.Forms.TextBox
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents txtDelayHasteDisplayJobAbilityPercent As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteDisplayJobAbility As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteDisplayEquipmentPercent As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteDisplayMagicPercent As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteDisplayMagic As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label775 As System.Windows.Forms.Label
    Friend WithEvents grpStatisticsDelayOutputDualWield As System.Windows.Forms.GroupBox
    Friend WithEvents txtDelayDualWieldDisplayJob As System.Windows.Forms.TextBox
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents txtDelayDualWieldDisplayOther As System.Windows.Forms.TextBox
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents txtDelayDualWieldDisplayJobPercent As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldDisplayOtherPercent As System.Windows.Forms.TextBox
    Friend WithEvents cmbDelayStoreTPMerits As System.Windows.Forms.ComboBox
    Friend WithEvents Label1409 As System.Windows.Forms.Label
    Friend WithEvents txtDelayStoreTPJob As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox510 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDelayStoreTPFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPRing2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPEar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPAmmo As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPLegs As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPRing1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPEar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPRanged As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPWaist As System.Windows.Forms.TextBox
End Class
