Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtAccuracyEar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyRange As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyWaist As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyHands As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyNeck As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracySub As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyBack As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyBody As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyHead As System.Windows.Forms.TextBox
    Friend WithEvents txtAccuracyMain As System.Windows.Forms.TextBox
    Friend WithEvents Label756 As System.Windows.Forms.Label
    Friend WithEvents Label755 As System.Windows.Forms.Label
    Friend WithEvents txtAccuracyDexPlus As System.Windows.Forms.TextBox
    Friend WithEvents lblAccuracyTotal As System.Windows.Forms.Label
    Friend WithEvents grpAccuracyBlueMage As System.Windows.Forms.GroupBox
    Friend WithEvents chkAccuracyBlueMage As System.Windows.Forms.CheckBox
    Friend WithEvents Label754 As System.Windows.Forms.Label
    Friend WithEvents txtAccuracyEquipment As System.Windows.Forms.TextBox
    Friend WithEvents Label753 As System.Windows.Forms.Label
    Friend WithEvents txtAccuracyWeaponSkill As System.Windows.Forms.TextBox
    Friend WithEvents lblAccuracyAccuracyPlus As System.Windows.Forms.Label
    Friend WithEvents txtAccuracyDex As System.Windows.Forms.TextBox
    Friend WithEvents lblAccuracyDexAgi As System.Windows.Forms.Label
    Friend WithEvents Label618 As System.Windows.Forms.Label
    Friend WithEvents cmbAccuracySubJob As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAccuracyMainJob As System.Windows.Forms.ComboBox
    Friend WithEvents txtAccuracyLevel As System.Windows.Forms.TextBox
    Friend WithEvents tabStatisticsDelay As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label612 As System.Windows.Forms.Label
    Friend WithEvents lblDelayTPPerHitDescription As System.Windows.Forms.Label
    Friend WithEvents lblDelayTPH2HDescription As System.Windows.Forms.Label
    Friend WithEvents lblDelayTotal As System.Windows.Forms.Label
    Friend WithEvents lblDelayTP As System.Windows.Forms.Label
    Friend WithEvents lblDelayTPNoH2HSkill As System.Windows.Forms.Label
    Friend WithEvents chkDelayFootwork As System.Windows.Forms.CheckBox
    Friend WithEvents txtDelayDualWieldFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldRing2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldEar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldAmmo As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldLegs As System.Windows.Forms.TextBox
    Friend WithEvents txtDelayDualWieldRing1 As System.Windows.Forms.TextBox
End Class
