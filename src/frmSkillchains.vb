' Declares a Windows Forms window whose controls are kept in WithEvents fields: check boxes, combo
' boxes, text boxes, numeric up-downs, labels, buttons, panels, group boxes and a checked list
' box. Because the fields are WithEvents, any method in another part of this partial class that
' declares Handles on one of them is bound automatically when the field is assigned. Alongside the
' controls sit two Boolean re-entrancy flags, timing fields, text for a time display and two label
' references, all shared by code elsewhere in the class. Disposal releases the designer's
' component container before the base form disposes itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSkillchains
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to any WithEvents field detaches the Handles methods from the old
    ''' control and attaches them to the new one, so replacing a control at run time keeps its
    ''' handlers.
    ''' </summary>
    Friend WithEvents GroupBox353 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSkillchainsEmpyrean As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkillchainsRelic As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkillchainsMythic As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox113 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbSCPlayer2SubJob As System.Windows.Forms.ComboBox
    Friend WithEvents Label855 As System.Windows.Forms.Label
    Friend WithEvents cmbSCPlayer2MainJob As System.Windows.Forms.ComboBox
    Friend WithEvents txtSCPlayer2Level As System.Windows.Forms.TextBox
    Friend WithEvents cmbSCPlayer1SubJob As System.Windows.Forms.ComboBox
    Friend WithEvents Label854 As System.Windows.Forms.Label
    Friend WithEvents cmbSCPlayer1MainJob As System.Windows.Forms.ComboBox
    Friend WithEvents txtSCPlayer1Level As System.Windows.Forms.TextBox
    Friend WithEvents Label853 As System.Windows.Forms.Label
    Friend WithEvents chkWeaknessIce As System.Windows.Forms.CheckBox
    Friend WithEvents chkWeaknessDark As System.Windows.Forms.CheckBox
    Friend WithEvents chkWeaknessLight As System.Windows.Forms.CheckBox
    Friend WithEvents chkWeaknessLightning As System.Windows.Forms.CheckBox
    Friend WithEvents chkWeaknessWater As System.Windows.Forms.CheckBox
    Friend WithEvents chkWeaknessEarth As System.Windows.Forms.CheckBox
    Friend WithEvents chkWeaknessWind As System.Windows.Forms.CheckBox
    Friend WithEvents chkWeaknessFire As System.Windows.Forms.CheckBox
    Friend WithEvents chkLevel3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkLevel2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkLevel1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox355 As System.Windows.Forms.GroupBox
    Friend WithEvents butSCSwapWeapons As System.Windows.Forms.Button
    Friend WithEvents cmbWeaponSkill2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWeaponSkill1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWeapon2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSkillchainArrow As System.Windows.Forms.Label
    Friend WithEvents cmbWeapon1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbWeaponSkill4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWeaponSkill3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWeapon4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbWeapon3 As System.Windows.Forms.ComboBox
    Friend WithEvents chkSkillchainsSteps4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkillchainsSteps3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSkillchainsSteps2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox298 As System.Windows.Forms.GroupBox
    Friend WithEvents butLEClear As System.Windows.Forms.Button
    Friend WithEvents butLESave As System.Windows.Forms.Button
    Friend WithEvents butLEOpen As System.Windows.Forms.Button
    Friend WithEvents lblLE300Solo As System.Windows.Forms.Label
    Friend WithEvents lblLE300Level3 As System.Windows.Forms.Label
    Friend WithEvents lblLE300Level2 As System.Windows.Forms.Label
    Friend WithEvents lblLE300Level1 As System.Windows.Forms.Label
    Friend WithEvents numLESolo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label746 As System.Windows.Forms.Label
    Friend WithEvents lblLETotal As System.Windows.Forms.Label
    Friend WithEvents clbWeaponSkill6 As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblWeaponSkill6More As System.Windows.Forms.Label
    Friend WithEvents lblWeaponSkill6 As System.Windows.Forms.Label
    Friend WithEvents butWeaponSkill1More As System.Windows.Forms.Button
    Friend WithEvents butWeaponSkill2More As System.Windows.Forms.Button
    Friend WithEvents butWeaponSkill3More As System.Windows.Forms.Button
    Friend WithEvents butWeaponSkill4More As System.Windows.Forms.Button
    Friend WithEvents butWeaponSkill5More As System.Windows.Forms.Button
    Friend WithEvents butWeaponSkill6More As System.Windows.Forms.Button
    Friend WithEvents panWeaponSkillNumber1 As System.Windows.Forms.Panel
    Friend WithEvents lblWeaponSkillNumber1 As System.Windows.Forms.Label
    Friend WithEvents panWeaponSkillNumber2 As System.Windows.Forms.Panel
    Friend WithEvents lblWeaponSkillNumber2 As System.Windows.Forms.Label
    Friend WithEvents panWeaponSkillNumber3 As System.Windows.Forms.Panel
    Friend WithEvents lblWeaponSkillNumber3 As System.Windows.Forms.Label
    Friend WithEvents panWeaponSkillNumber4 As System.Windows.Forms.Panel
    Friend WithEvents lblWeaponSkillNumber4 As System.Windows.Forms.Label
    Friend WithEvents panWeaponSkillNumber5 As System.Windows.Forms.Panel
    Friend WithEvents lblWeaponSkillNumber5 As System.Windows.Forms.Label
    Friend WithEvents panWeaponSkillNumber6 As System.Windows.Forms.Panel
    Friend WithEvents lblWeaponSkillNumber6 As System.Windows.Forms.Label
    Friend WithEvents chkLevel4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkLevel4AM As System.Windows.Forms.CheckBox
    Friend WithEvents numLevel4AM As System.Windows.Forms.NumericUpDown
    'Used to prevent cascading of updates in the skillchains interface because one update triggers another
    Friend UpdatingSkillchainsInterface As Boolean = False
    ''' <summary>
    ''' A second guard, kept apart from UpdatingSkillchainsInterface so that each flag can be raised
    ''' without the other. Both are Friend, so other code in the assembly can read or set them.
    ''' </summary>
    Friend UpdatingSkillchainsInterfaceSwap As Boolean = False
    ''' <summary>
    ''' Dim at class level is Private, so this field and those below it are visible only inside
    ''' frmSkillchains and its other partial parts. StartTime holds Date.MinValue and SearchDuration
    ''' holds TimeSpan.Zero until they are assigned.
    ''' </summary>
    Dim StartTime As Date
    Dim SearchDuration As TimeSpan
    ''' <summary>
    ''' These Int32 fields start at 0 until something in the class assigns them.
    ''' </summary>
    Dim SearchMS As Int32
    Dim SearchS As Int32
    Dim TimeDisplay As String = ""
    ''' <summary>
    ''' These hold references to existing Label controls rather than copies, and stay Nothing until
    ''' they are assigned, so code that reads them must allow for Nothing.
    ''' </summary>
    Dim ActiveSwapStart As Label
    Dim ActiveSwapTarget As Label

    ''' <summary>
    ''' Code added to this constructor that touches a control field must come after
    ''' InitializeComponent, because every WithEvents field is Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form still disposes itself if disposing the
        ' component container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects must not be touched. The components field can also be Nothing when no
            ' designer component needed a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposes its child controls and releases its window handle, which is
            ' why this call has to run in every case.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
