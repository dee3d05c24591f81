Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDelayStoreTPHands As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPNeck As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPSub As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPBack As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPBody As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPHead As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayStoreTPMain As System.Windows.Forms.TextBox
    Friend WithEvents Label1407 As System.Windows.Forms.Label
    Friend WithEvents txtDelayStoreTP As System.Windows.Forms.TextBox
    Friend WithEvents Label1405 As System.Windows.Forms.Label
    Friend WithEvents grpDelayCorsairRolls As System.Windows.Forms.GroupBox
    Friend WithEvents chkStatisticsDelayBlitzersRoll As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsDelaySamuraiRoll As System.Windows.Forms.CheckBox
    Friend WithEvents cmbStatisticsDelayBlitzersRoll As System.Windows.Forms.ComboBox
    Friend WithEvents chkStatisticsDelaySamuraiRollSAM As System.Windows.Forms.CheckBox
    Friend WithEvents cmbStatisticsDelaySamuraiRoll As System.Windows.Forms.ComboBox
    Friend WithEvents grpDelayMartialArts As System.Windows.Forms.GroupBox
    Friend WithEvents chkDelayShaolinBelt As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayCirqueNecklace As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayKenkonken As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayCirquePantaloni1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayWrestlersMantle As System.Windows.Forms.CheckBox
    Friend WithEvents grpDelayMiscellaneous As System.Windows.Forms.GroupBox
    Friend WithEvents chkDelaySpiritSurge As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayCatastrophe As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelaySwordStrap As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayConcentration As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayHasteBelt As System.Windows.Forms.CheckBox
    Friend WithEvents grpDelaySpells As System.Windows.Forms.GroupBox
    Friend WithEvents chkDelayHaste As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayRefueling As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayHastega As System.Windows.Forms.CheckBox
    Friend WithEvents grpDelayBardSongs As System.Windows.Forms.GroupBox
    Friend WithEvents chkDelayMarchI As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayMarchII As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelaySoulVoice As System.Windows.Forms.CheckBox
    Friend WithEvents grpDelayJobAbilityTrait As System.Windows.Forms.GroupBox
    Friend WithEvents chkStatisticsDelaySnapshot As System.Windows.Forms.CheckBox
    Friend WithEvents cmbDelayHasteSambaMerits As System.Windows.Forms.ComboBox
    Friend WithEvents chkDelayHasteSamba As System.Windows.Forms.CheckBox
End Class
