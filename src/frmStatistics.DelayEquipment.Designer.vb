Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    Friend WithEvents chkDelayHasso As System.Windows.Forms.CheckBox
    Friend WithEvents cmbStatisticsDelaySnapshotMerits As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDelayDesperateBlowsMerits As System.Windows.Forms.ComboBox
    Friend WithEvents chkDelayDesperateBlows As System.Windows.Forms.CheckBox
    Friend WithEvents lblDelayPlus As System.Windows.Forms.Label
    Friend WithEvents grpStatisticsDelayHasteEquipment As System.Windows.Forms.GroupBox
    Friend WithEvents txtDelayHasteFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteRing2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteEar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteAmmo As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteLegs As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteRing1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteEar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteRanged As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteWaist As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteHands As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteNeck As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteSub As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteBack As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteBody As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteHead As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayHasteMain As System.Windows.Forms.TextBox
    Friend WithEvents Label546 As System.Windows.Forms.Label
    Friend WithEvents txtDelayWeaponSub As System.Windows.Forms.TextBox
    Friend WithEvents grpDelayDualWield As System.Windows.Forms.GroupBox
    Friend WithEvents chkDelayRaidersBoomerang As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayIgaZukin2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayIgaSet2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayDWAugmentBody3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayNuskusSash As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelaySarashi As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayCharisNecklace As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelaySuppanomimi As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayAuricDagger As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayKogaHakama As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayNinjaChainmail As System.Windows.Forms.CheckBox
End Class
