' Declares the frmWoW form's WithEvents controls and the private state its methods share: a
' download thread, a guild experience array, a fixed daily limit and three string arrays. Because
' the class is Partial, any other declaration of frmWoW is merged with this one into a single
' class that can use these fields. Importing System.IO.File lets File's shared methods be called
' without the class name in this file.
Imports System.IO.File
Imports System.net
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWoW
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so any method with a matching Handles clause runs when
    ''' that control raises the event. Friend access lets other code in the same assembly reach the
    ''' control directly.
    ''' </summary>
    Friend WithEvents txtAPRWeaponSub As System.Windows.Forms.TextBox
    Friend WithEvents txtAPRDWDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtAPS As System.Windows.Forms.TextBox
    Friend WithEvents txtAPRDW As System.Windows.Forms.TextBox
    Friend WithEvents chkAPRWARSub As System.Windows.Forms.CheckBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtAPRDaken As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtActualAPS As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtActualDelay As System.Windows.Forms.TextBox
    Friend WithEvents lblDelay As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents txtResolutionTable As System.Windows.Forms.TextBox
    Friend WithEvents butResolution As System.Windows.Forms.Button
    Friend WithEvents txtResolutionEnd As System.Windows.Forms.TextBox
    Friend WithEvents txtResolutionStart As System.Windows.Forms.TextBox
    Friend WithEvents txtResolutionOther As System.Windows.Forms.TextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents btnBackup As System.Windows.Forms.Button
    Friend WithEvents txtBackupSource As System.Windows.Forms.TextBox
    Friend WithEvents txtBackupList As System.Windows.Forms.TextBox
    Friend WithEvents dtpBackup As System.Windows.Forms.DateTimePicker
    Friend WithEvents butMDFile As System.Windows.Forms.Button
    Friend WithEvents txtMDFile As System.Windows.Forms.TextBox
    Friend WithEvents rtbMDFile As System.Windows.Forms.RichTextBox
    Friend WithEvents butMDSearch As System.Windows.Forms.Button
    Friend WithEvents chkMDAU As System.Windows.Forms.CheckBox
    Friend WithEvents chkMDITA As System.Windows.Forms.CheckBox
    Friend WithEvents chkMDMOVIE As System.Windows.Forms.CheckBox
    Friend WithEvents chkMDUK As System.Windows.Forms.CheckBox
    Friend WithEvents chkMDUSA As System.Windows.Forms.CheckBox
    Friend WithEvents lblMDTotalResults As System.Windows.Forms.Label
    Friend WithEvents chkMDALL As System.Windows.Forms.CheckBox
    Friend WithEvents butMDLoad As System.Windows.Forms.Button
    Friend WithEvents butMDLoadDVD As System.Windows.Forms.Button
    Friend WithEvents radMDDVD As System.Windows.Forms.RadioButton
    Friend WithEvents radMDBD As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' A class-level Dim is Private, and this reference stays Nothing until a Thread is created and
    ''' assigned to it.
    ''' </summary>
    Dim DownloadThread As Thread
    ''' <summary>
    ''' The array is declared without bounds, so it is Nothing until assigned, and indexing it
    ''' before then throws a NullReferenceException.
    ''' </summary>
    Dim GuildExperiencePerLevel() As Integer
    ''' <summary>
    ''' As a Const, this value is fixed when the code is compiled and cannot be changed while the
    ''' program runs.
    ''' </summary>
    Const DailyLimit = 7807

    ''' <summary>
    ''' These three arrays also start as Nothing, so any method that reads one depends on another
    ''' method having filled it first.
    ''' </summary>
    Dim MDFile() As String
    Dim MDFileDVD() As String
    Dim SearchFile() As String

End Class
