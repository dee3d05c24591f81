Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblStatisticsSkillCapsHandtoHand As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsSkillCapsDagger As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsSkillCapsSword As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsSkillCapsGreatSword As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsSkillCapsAxe As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsSkillCapsGreatAxe As System.Windows.Forms.Label
    Friend WithEvents lblStatisticsSkillCapsScythe As System.Windows.Forms.Label
    Friend WithEvents GroupBox112 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel103 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtStatisticsSkillCapsSkillEnhancements5Gear As System.Windows.Forms.TextBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements4Merits As System.Windows.Forms.ComboBox
    Friend WithEvents txtStatisticsSkillCapsSkillEnhancements4Gear As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements1Merits As System.Windows.Forms.ComboBox
    Friend WithEvents txtStatisticsSkillCapsSkillEnhancements1Gear As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsSkillCapsSkillEnhancements3Gear As System.Windows.Forms.TextBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements3Merits As System.Windows.Forms.ComboBox
    Friend WithEvents txtStatisticsSkillCapsSkillEnhancements2Gear As System.Windows.Forms.TextBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements2Merits As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements5Merits As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements6Merits As System.Windows.Forms.ComboBox
    Friend WithEvents txtStatisticsSkillCapsSkillEnhancements6Gear As System.Windows.Forms.TextBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatisticsSkillCapsSkillEnhancements7Merits As System.Windows.Forms.ComboBox
    Friend WithEvents txtStatisticsSkillCapsSkillEnhancements7Gear As System.Windows.Forms.TextBox
    Friend WithEvents Label768 As System.Windows.Forms.Label
    Friend WithEvents cmbStatisticsSkillCapsJob3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtStatisticsSkillCapsLevel3 As System.Windows.Forms.TextBox
    Friend WithEvents Label366 As System.Windows.Forms.Label
End Class
