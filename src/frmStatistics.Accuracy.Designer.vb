Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    Friend WithEvents tabCStatistics As System.Windows.Forms.TabControl
    Friend WithEvents tabStatisticsAccuracy As System.Windows.Forms.TabPage
    Friend WithEvents Label1415 As System.Windows.Forms.Label
    Friend WithEvents lblAccuracyHitRate As System.Windows.Forms.Label
    Friend WithEvents GroupBox436 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbStatisticsAccuracyMonsters As System.Windows.Forms.ComboBox
    Friend WithEvents chkStatisticsAccuracyFeint As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsAccuracyGravity As System.Windows.Forms.CheckBox
    Friend WithEvents txtAccuracyMonsterEvasion As System.Windows.Forms.TextBox
    Friend WithEvents Label1413 As System.Windows.Forms.Label
    Friend WithEvents txtAccuracyMonsterLevel As System.Windows.Forms.TextBox
    Friend WithEvents Label1411 As System.Windows.Forms.Label
    Friend WithEvents grpAccuracyWeaponType As System.Windows.Forms.GroupBox
    Friend WithEvents chkStatisticsAccuracyTwoHanded As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox480 As System.Windows.Forms.GroupBox
    Friend WithEvents chkStatisticsAccuracyYonin As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsAccuracyInnin As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbStatisticsAccuracyHunterRoll As System.Windows.Forms.ComboBox
    Friend WithEvents chkStatisticsAccuracyHunterRoll As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsAccuracyHunterRollRNG As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsAccuracyComposure As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsAccuracyHasso As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsAccuracyTempleCrown As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsAccuracyAggressor As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsAccuracyFocus As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsAccuracySouleater As System.Windows.Forms.CheckBox
    Friend WithEvents grpAccuracyFoodSongMelee As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox476 As System.Windows.Forms.GroupBox
    Friend WithEvents chkStatisticsAccuracySongI As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsAccuracySongII As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatisticsAccuracySoulVoice As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox475 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStatisticsAccuracyFood As System.Windows.Forms.TextBox
    Friend WithEvents cmbStatisticsAccuracyFood As System.Windows.Forms.ComboBox
    Friend WithEvents lblAccuracyTotalAccuracy As System.Windows.Forms.Label
    Friend WithEvents grpAccuracyAccuracyPlus As System.Windows.Forms.GroupBox
    Friend WithEvents txtAccuracyFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyRing2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyEar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyAmmo As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyLegs As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyRing1 As System.Windows.Forms.TextBox
End Class
