Partial Class frmStatistics
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStatistics))
        Me.TextBox31.Size = New System.Drawing.Size(26, 21)
        Me.TextBox31.TabIndex = 44
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(480, 700)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(26, 21)
        Me.TextBox32.TabIndex = 44
        '
        'frmStatistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(924, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkDelayKenkonken119III)
        Me.Controls.Add(Me.chkDelayTantraCyclas2)
        Me.Controls.Add(Me.chkDelayHasteBelt)
        Me.Controls.Add(Me.tabCStatisticsDelayDWMA)
        Me.Controls.Add(Me.cmbDelayFeet)
        Me.Controls.Add(Me.chkDelayKenkonkenTPReduction)
        Me.Controls.Add(Me.chkDelayThurandautChapeau)
        Me.Controls.Add(Me.cmbDelayKenkonken)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.chkDelaySkadiCuirie1)
        Me.Controls.Add(Me.chkDelayCirquePantaloni2)
        Me.Controls.Add(Me.cmbDelayWaist)
        Me.Controls.Add(Me.chkDelayShaolinBelt)
        Me.Controls.Add(Me.chkDelayNuskusSash)
        Me.Controls.Add(Me.chkDelayCirqueNecklace)
        Me.Controls.Add(Me.chkDelayUguisu)
        Me.Controls.Add(Me.chkDelayConcentration)
        Me.Controls.Add(Me.chkDelayCirquePantaloni1)
        Me.Controls.Add(Me.chkDelayIgaSet2)
        Me.Controls.Add(Me.chkDelayWrestlersMantle)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.cmbDelayRing2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.chkDelayIgaMimikazari)
        Me.Controls.Add(Me.cmbDelayHands)
        Me.Controls.Add(Me.chkDelayKogaHakama)
        Me.Controls.Add(Me.cmbDelayHead)
        Me.Controls.Add(Me.cmbDelayCharisCasaque)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.chkDelayCharisNecklace)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.cmbDelayKogaHakama)
        Me.Controls.Add(Me.cmbDelayLegs)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.chkDelayKogaChainmail2)
        Me.Controls.Add(Me.cmbDelayBack)
        Me.Controls.Add(Me.chkDelayNinjaChainmail)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.chkDelayCharisCasaque)
        Me.Controls.Add(Me.cmbDelayRing1)
        Me.Controls.Add(Me.chkDelayDWAugmentBody3)
        Me.Controls.Add(Me.cmbDelayBody)
        Me.Controls.Add(Me.chkDelayIgaZukin2)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.chkDelayAuricDagger)
        Me.Controls.Add(Me.cmbDelayAmmo)
        Me.Controls.Add(Me.chkDelaySarashi)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.cmbDelayEar2)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.cmbDelayRange)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.cmbDelayEar1)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.cmbDelaySub)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.cmbDelayNeck)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.cmbDelayMain)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.grpStatisticsDelayOutputDualWield)
        Me.Controls.Add(Me.tabCStatistics)
        Me.Controls.Add(Me.Label1405)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.GroupBox62)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label21)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStatistics"
        Me.ShowIcon = false
        Me.ShowInTaskbar = false
        Me.Text = "frmStatistics"
        Me.tabCStatistics.ResumeLayout(false)
        Me.tabStatisticsAccuracy.ResumeLayout(false)
        Me.tabStatisticsAccuracy.PerformLayout
        Me.TableLayoutPanel6.ResumeLayout(false)
        Me.TableLayoutPanel6.PerformLayout
        Me.GroupBox8.ResumeLayout(false)
        Me.GroupBox8.PerformLayout
        Me.GroupBox436.ResumeLayout(false)
        Me.GroupBox436.PerformLayout
        Me.grpAccuracyWeaponType.ResumeLayout(false)
        Me.grpAccuracyWeaponType.PerformLayout
        Me.GroupBox480.ResumeLayout(false)
        Me.GroupBox480.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.grpAccuracyFoodSongMelee.ResumeLayout(false)
        Me.GroupBox476.ResumeLayout(false)
        Me.GroupBox476.PerformLayout
        Me.GroupBox475.ResumeLayout(false)
        Me.GroupBox475.PerformLayout
        Me.grpAccuracyAccuracyPlus.ResumeLayout(false)
        Me.grpAccuracyAccuracyPlus.PerformLayout
        Me.grpAccuracyBlueMage.ResumeLayout(false)
        Me.grpAccuracyBlueMage.PerformLayout
        Me.tabStatisticsDelay.ResumeLayout(false)
        Me.tabStatisticsDelay.PerformLayout
        Me.grpDelayMartialArts.ResumeLayout(false)
        Me.grpDelayMartialArts.PerformLayout
        CType(Me.numDelayMartialArtsJP,System.ComponentModel.ISupportInitialize).EndInit
        Me.grpDelayDualWield.ResumeLayout(false)
        Me.grpDelayDualWield.PerformLayout
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        Me.GroupBox6.ResumeLayout(false)
        Me.GroupBox6.PerformLayout
        CType(Me.numDelayWeaponSkillTPWSHits,System.ComponentModel.ISupportInitialize).EndInit
        Me.grpStatisticsDelayOutputMeleeHaste.ResumeLayout(false)
        Me.grpStatisticsDelayOutputMeleeHaste.PerformLayout
        Me.grpDelayCorsairRolls.ResumeLayout(false)
        Me.grpDelayCorsairRolls.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.grpDelayBardSongs.ResumeLayout(false)
        Me.grpDelayBardSongs.PerformLayout
        CType(Me.trbStatisticsDelayMarchEnhancement,System.ComponentModel.ISupportInitialize).EndInit
        Me.grpDelaySpells.ResumeLayout(false)
        Me.grpDelaySpells.PerformLayout
        Me.grpDelayJobAbilityTrait.ResumeLayout(false)
        Me.grpDelayJobAbilityTrait.PerformLayout
        Me.grpDelayMiscellaneous.ResumeLayout(false)
        Me.grpDelayMiscellaneous.PerformLayout
        Me.grpStatisticsDelayHasteEquipment.ResumeLayout(false)
        Me.grpStatisticsDelayHasteEquipment.PerformLayout
        Me.TableLayoutPanel17.ResumeLayout(false)
        Me.TableLayoutPanel17.PerformLayout
        Me.GroupBox510.ResumeLayout(false)
        Me.GroupBox510.PerformLayout
        Me.tabStatisticsSkillCaps.ResumeLayout(false)
        Me.GroupBox552.ResumeLayout(false)
        Me.TableLayoutPanel5.ResumeLayout(false)
        Me.TableLayoutPanel5.PerformLayout
        Me.TableLayoutPanel4.ResumeLayout(false)
        Me.TableLayoutPanel4.PerformLayout
        Me.GroupBox549.ResumeLayout(false)
        Me.TableLayoutPanel3.ResumeLayout(false)
        Me.TableLayoutPanel3.PerformLayout
        Me.TableLayoutPanel2.ResumeLayout(false)
        Me.TableLayoutPanel2.PerformLayout
        Me.TableLayoutPanel1.ResumeLayout(false)
        Me.TableLayoutPanel1.PerformLayout
        Me.GroupBox112.ResumeLayout(false)
        Me.GroupBox112.PerformLayout
        Me.GroupBox52.ResumeLayout(false)
        Me.TableLayoutPanel103.ResumeLayout(false)
        Me.TableLayoutPanel103.PerformLayout
        Me.tabStatisticsMagic.ResumeLayout(false)
        Me.tabCMagic.ResumeLayout(false)
        Me.tabMagicEnhancing.ResumeLayout(false)
        Me.tabCEnhancing.ResumeLayout(false)
        Me.tabMagicEnhancingStoneskin.ResumeLayout(false)
        Me.tabMagicEnhancingStoneskin.PerformLayout
        Me.GroupBox371.ResumeLayout(false)
        Me.TableLayoutPanel13.ResumeLayout(false)
        Me.TableLayoutPanel13.PerformLayout
        Me.GroupBox95.ResumeLayout(false)
        Me.TableLayoutPanel12.ResumeLayout(false)
        Me.TableLayoutPanel12.PerformLayout
        Me.grpStoneskinDisplay.ResumeLayout(false)
        Me.GroupBox369.ResumeLayout(false)
        Me.TableLayoutPanel10.ResumeLayout(false)
        Me.TableLayoutPanel10.PerformLayout
        Me.TableLayoutPanel11.ResumeLayout(false)
        Me.TableLayoutPanel11.PerformLayout
        Me.tabMagicEnhancingEnSpell.ResumeLayout(false)
        Me.GroupBox545.ResumeLayout(false)
        Me.GroupBox545.PerformLayout
        Me.GroupBox542.ResumeLayout(false)
        Me.GroupBox544.ResumeLayout(false)
        Me.TableLayoutPanel14.ResumeLayout(false)
        Me.TableLayoutPanel14.PerformLayout
        Me.GroupBox543.ResumeLayout(false)
        Me.TableLayoutPanel15.ResumeLayout(false)
        Me.TableLayoutPanel15.PerformLayout
        Me.GroupBox534.ResumeLayout(false)
        Me.GroupBox534.PerformLayout
        Me.GroupBox535.ResumeLayout(false)
        Me.TableLayoutPanel16.ResumeLayout(false)
        Me.TableLayoutPanel16.PerformLayout
        Me.GroupBox372.ResumeLayout(false)
        Me.GroupBox372.PerformLayout
        Me.tabMagicHealing.ResumeLayout(false)
        Me.tabMagicHealing.PerformLayout
        Me.TableLayoutPanel8.ResumeLayout(false)
        Me.TableLayoutPanel8.PerformLayout
        Me.TableLayoutPanel7.ResumeLayout(false)
        Me.TableLayoutPanel7.PerformLayout
        Me.GroupBox9.ResumeLayout(false)
        Me.GroupBox9.PerformLayout
        Me.GroupBox7.ResumeLayout(false)
        Me.GroupBox7.PerformLayout
        Me.grpStatisticsMagicHealingWeather.ResumeLayout(false)
        Me.grpStatisticsMagicHealingWeather.PerformLayout
        Me.grpStatisticsMagicHealingHealingSkillPlus.ResumeLayout(false)
        Me.grpStatisticsMagicHealingHealingSkillPlus.PerformLayout
        Me.grpStatisticsMagicHealingDay.ResumeLayout(false)
        Me.grpStatisticsMagicHealingDay.PerformLayout
        Me.grpStatisticsMagicHealingJobAbilities.ResumeLayout(false)
        Me.grpStatisticsMagicHealingJobAbilities.PerformLayout
        Me.grpStatisticsMagicHealingVITPlus.ResumeLayout(false)
        Me.grpStatisticsMagicHealingVITPlus.PerformLayout
        Me.grpStatisticsMagicHealingMNDCHRPlus.ResumeLayout(false)
        Me.grpStatisticsMagicHealingMNDCHRPlus.PerformLayout
        Me.tlpStatisticsMagicHealingBlueMagic.ResumeLayout(false)
        Me.tlpStatisticsMagicHealingBlueMagic.PerformLayout
        Me.TableLayoutPanel104.ResumeLayout(false)
        Me.TableLayoutPanel104.PerformLayout
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox5.PerformLayout
        Me.grpStatisticsMagicHealingCurePotencyPlus.ResumeLayout(false)
        Me.grpStatisticsMagicHealingCurePotencyPlus.PerformLayout
        Me.tabMagicBlueMagic.ResumeLayout(false)
        Me.tabCStatisticsDelayDWMA.ResumeLayout(false)
        Me.tabStatisticsDelayDualWield.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
