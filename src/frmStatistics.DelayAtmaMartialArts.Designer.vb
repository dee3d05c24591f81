Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtStatisticsMagicHealingHealingSkill As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVITPlus As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVIT As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMNDPlus As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMND As System.Windows.Forms.TextBox
    Friend WithEvents chkDelayCharisCasaque As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayBlueMageStoreTP As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDelayAtmaWingedEnigma As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayAtmaNightmares As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayAtmaDunes As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayAtmaDeepDevourer As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayAtmaFutureFabulous As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayCirquePantaloni2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnhancingHavenHose As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnhancingSiegelSash As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayAnimatingWail As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayAtmaAscendingOne As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbDelayKenkonken As System.Windows.Forms.ComboBox
    Friend WithEvents chkDelayKenkonkenTPReduction As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDelayMartialArtsDisplayJob As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDelayMartialArtsDisplayOther As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDelayMartialArtsDisplayRank As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsMain As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsWaist As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsEar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsEar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsBack As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsNeck As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsLegs As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtDelayMartialArtsHead As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayMartialArtsSub As System.Windows.Forms.TextBox
End Class
