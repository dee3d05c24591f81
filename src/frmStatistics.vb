<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStatistics
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents txtStatisticsMagicHealingHealingSkillNeck As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox.Text is always a String, so any arithmetic on these healing-skill boxes has to parse
    ''' it first. An empty box makes Integer.Parse throw FormatException, while Integer.TryParse
    ''' returns False and yields 0.
    ''' </summary>
    Friend WithEvents txtStatisticsMagicHealingHealingSkillPlus As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Label cannot be edited by the user, unlike the TextBoxes around it, so the value shown
    ''' here changes only when code assigns its Text.
    ''' </summary>
    Friend WithEvents lblStatisticsMagicHealingHealingSkillTotal As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' The names arrange the nine boxes from here down as VIT, MND and HealingSkill, each with an
    ''' Atma, Other and Food entry. Each box is a separate field, so code that combines a group has
    ''' to name every box it reads.
    ''' </summary>
    Friend WithEvents txtStatisticsMagicHealingVITAtma As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVITOther As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingVITFood As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMNDAtma As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMNDOther As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingMNDFood As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillAtma As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillOther As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingHealingSkillFood As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These Labels are numbered only by the designer and carry no role in their names, so which
    ''' box each one captions can only be found from its Text and position.
    ''' </summary>
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ComboBox.SelectedIndex is -1 and SelectedItem is Nothing until an item is chosen, so code
    ''' reading these three Atma choices must handle an empty choice before using it.
    ''' </summary>
    Friend WithEvents cmbStatisticsMagicHealingAtmaOne As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatisticsMagicHealingAtmaThree As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatisticsMagicHealingAtmaTwo As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtDelayWeaponSkillTPCustom As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With AutoCheck on, RadioButtons clear each other only when they share a parent container. If
    ''' radDelayWeaponSkillTPWSHits and radDelayWeaponSkillTPCustom were split across containers,
    ''' both could be checked at once.
    ''' </summary>
    Friend WithEvents radDelayWeaponSkillTPWSHits As System.Windows.Forms.RadioButton
    Friend WithEvents radDelayWeaponSkillTPCustom As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so it must be converted before it is mixed into Integer
    ''' arithmetic. Setting Value outside Minimum to Maximum throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents numDelayWeaponSkillTPWSHits As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Switching between Ranged and Melee raises CheckedChanged on both buttons, first on the one
    ''' being cleared and then on the one being set. A handler wired to both therefore runs twice
    ''' per switch and should act only where Checked is True.
    ''' </summary>
    Friend WithEvents radAccuracyAccuracyTypeRanged As System.Windows.Forms.RadioButton
    Friend WithEvents radAccuracyAccuracyTypeMelee As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These two RadioButtons pick the healing magic type. The CheckBox declared after them is
    ''' independent and toggles on its own.
    ''' </summary>
    Friend WithEvents radStatisticsMagicHealingMagicTypeWaltz As System.Windows.Forms.RadioButton
    Friend WithEvents radStatisticsMagicHealingMagicTypeWhiteBlue As System.Windows.Forms.RadioButton
    Friend WithEvents chkStatisticsMagicHealingMagicTypeDNCMain As System.Windows.Forms.CheckBox
    Friend WithEvents lblStatisticsMagicHealingCureHPMP As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox.CheckedChanged fires whether the user clicks or code sets Checked. Setting any of
    ''' these accuracy boxes from code therefore also runs the handlers wired to them.
    ''' </summary>
    Friend WithEvents chkStatisticsAccuracyClosedPosition As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ComboBox left in the DropDown style lets the user type text that is not in its list; only
    ''' the DropDownList style restricts the value to listed items.
    ''' </summary>
    Friend WithEvents cmbStatisticsAccuracyAmbushMerits As System.Windows.Forms.ComboBox
    Friend WithEvents chkStatisticsAccuracyAmbush As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayHasteII As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Because Button1 is declared WithEvents, a method can attach to its Click event with a
    ''' Handles clause. If the field is reassigned, those handlers move to the new instance and the
    ''' old button no longer reaches them.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents chkDelayErraticFlutter As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayMarchH As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayCatastropheAG As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' txtDelayGeoGeomancy, txtDelayGeoHandbell and txtDelayGeoTotal are all plain TextBoxes.
    ''' Unless ReadOnly is set, the user can type over txtDelayGeoTotal like any input box.
    ''' </summary>
    Friend WithEvents txtDelayGeoGeomancy As System.Windows.Forms.TextBox
    Friend WithEvents chkDelayGeoGeo As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayGeoNepoteDunna As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayGeoIdris As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtDelayGeoHandbell As System.Windows.Forms.TextBox
    Friend WithEvents chkDelayHastegaII As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDelayGeoEA As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayGeoBoG As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayGeoSylvieUC As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayGeoCornelia As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayGeoBolster As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayGeoEntrust As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayGeoIndi As System.Windows.Forms.CheckBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtDelayGeoTotal As System.Windows.Forms.TextBox
    Friend WithEvents chkDelayBardTrust As System.Windows.Forms.CheckBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents chkDelayGeoEminent As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDelayMightyGuard As System.Windows.Forms.CheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents chkDelayEmbrava As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each of these gift CheckBoxes toggles on its own. Nothing in the control type stops two of
    ''' them being checked together.
    ''' </summary>
    Friend WithEvents chkDelayDualWield550JPGift As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayMartialArts550JPGiftPUP As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayMartialArts1200JPGiftMNK As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelayMartialArts100JPGiftMNK As System.Windows.Forms.CheckBox
    Friend WithEvents lblDelayMartialArtsJP As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a NumericUpDown, so Value is a Decimal and must stay within Minimum to Maximum,
    ''' otherwise the setter throws.
    ''' </summary>
    Friend WithEvents numDelayMartialArtsJP As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' CheckBoxes hold only a Boolean in Checked. Any amount tied to chkDelayKenkonken119III or to
    ''' the three Enhancing boxes below has to be supplied by code that reads them.
    ''' </summary>
    Friend WithEvents chkDelayKenkonken119III As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnhancingShedirSeraweels As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnhancingNodensGorget As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnhancingEarthcryEarring As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Controls placed on a TabPage are fields of the form, so they exist for the form's whole
    ''' life. Their values can be read even while this page is not the one shown.
    ''' </summary>
    Friend WithEvents tabMagicBlueMagic As System.Windows.Forms.TabPage
    ''' <summary>
    ''' CheckedListBox raises ItemCheck before the item's state changes. A count of CheckedItems
    ''' taken in that handler still reflects the old state unless e.NewValue is taken into account.
    ''' </summary>
    Friend WithEvents clbBlueMagicSpells As System.Windows.Forms.CheckedListBox
    ''' <summary>
    ''' Label.Text takes a String, so a percentage has to be formatted before it is shown. With VB's
    ''' / operator, 3 checked of 12 gives 0.25. An empty clbBlueMagicSpells gives 0 / 0, which
    ''' yields NaN rather than an exception.
    ''' </summary>
    Friend WithEvents lblBlueMagicChecklistPercent As System.Windows.Forms.Label
    ''' <summary>
    ''' ModernProgressBar is a control type from the FFXICalculator namespace, not a standard
    ''' Windows Forms control.
    ''' </summary>
    Friend WithEvents mpbBlueMagicChecklist As FFXICalculator.ModernProgressBar
    ''' <summary>
    ''' The total here and the percent above are separate Labels. Each one shows only what code last
    ''' assigned to it, so the two can disagree until both are refreshed.
    ''' </summary>
    Friend WithEvents lblBlueMagicChecklistTotal As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox5 is a container. RadioButtons placed directly in it would form their own mutually
    ''' exclusive group, apart from those in other GroupBoxes.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This second cure potency set carries II in every name and is a separate set of sixteen
    ''' boxes. Its values are not shared with the first set, and its ranged slot is named Range.
    ''' </summary>
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIRing2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIEar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIAmmo As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIILegs As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIRing1 As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIEar1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' In this set the ranged slot is the only one named Range. Code that walks the slots by name
    ''' has to spell it that way here.
    ''' </summary>
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIRange As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIBack As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIWaist As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIBody As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIHands As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIHead As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIINeck As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIISub As System.Windows.Forms.TextBox
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIIMain As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label43 is another designer-numbered caption. Its name says nothing about which of the II
    ''' boxes it labels.
    ''' </summary>
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' The total is a TextBox rather than a Label, so unless ReadOnly is set the user can type over
    ''' it. Its Text holds whatever the user or code last wrote, and it must be parsed like the slot
    ''' boxes before any arithmetic.
    ''' </summary>
    Friend WithEvents txtStatisticsMagicHealingCurePotencyIITotal As System.Windows.Forms.TextBox

End Class
