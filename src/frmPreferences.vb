' Lets the user edit startup and shutdown preferences held in shared FFC settings values, and
' saves each change at once through SaveFFCSettings. On load the form copies the current settings
' into its controls. Checking a shutdown radio button fires its CheckedChanged handler, which
' rewrites the shared values and saves again. Both Select routines follow one pattern: a file
' dialog supplies a path, or a clear flag blanks it, and then the setting, the text box and the
' saved settings are updated together. Three radio buttons choose between prompting, auto-saving
' to a file or doing nothing at shutdown.
Option Strict Off
Option Explicit On

Imports System.IO

Public Class frmPreferences

    Private Sub frmPreferences_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtPreferencesDefaultFile.Text = FFCDefaultFile

        ' A save prompt takes precedence, and an auto-save file only counts when no prompt is set.
        If FFCSavePrompt Then
            radPreferencesShutdownSavePrompt.Checked = True
        Else
            If FFCAutoSaveFile <> "" Then
                ' Checking this fires the auto-save handler. That handler opens no dialog here
                ' because FFCAutoSaveFile is already non-empty.
                radPreferencesShutdownAutoSave.Checked = True
                txtPreferencesAutoSaveFile.Text = FFCAutoSaveFile
            Else
                radPreferencesShutdownDoNothing.Checked = True
            End If
        End If
    End Sub

#Region "Startup Options"

    Private Sub butPreferencesDefaultFileSelectFile_Click(sender As System.Object, e As System.EventArgs) Handles butPreferencesDefaultFileSelectFile.Click
        SelectDefaultFile()
    End Sub

    Private Sub butPreferencesDefaultFileClear_Click(sender As System.Object, e As System.EventArgs) Handles butPreferencesDefaultFileClear.Click
        SelectDefaultFile(True)
    End Sub

    Private Sub SelectDefaultFile(Optional clearDefaultFile As Boolean = False)
        Dim newFileName As String = ""

        If Not clearDefaultFile Then
            With OpenFile
                .FileName = ""
                .Filter = "FFXI Calculator files (*.ffc;*.ffcc)|*.ffc;*.ffcc|All files (*.*)|*.*"
                .FilterIndex = 1
                .Title = "Select FFXI Calculator File..."

                If .ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then newFileName = .FileName
            End With

            ' Cancelling leaves newFileName empty, which fails this check and leaves the setting
            ' unchanged. Only a path to an existing file is accepted.
            If File.Exists(newFileName) Then
                FFCDefaultFile = newFileName
                txtPreferencesDefaultFile.Text = newFileName
                SaveFFCSettings()
            End If
        Else
            FFCDefaultFile = ""
            txtPreferencesDefaultFile.Text = ""
            SaveFFCSettings()
        End If
    End Sub

#End Region

#Region "Shutdown Options"

    Private Sub SelectAutoSaveFile(Optional clearAutoSaveFile As Boolean = False)
        Dim newFileName As String = ""

        If Not clearAutoSaveFile Then
            With SaveFile
                .FileName = ""
                .Filter = "FFXI Calculator files (*.ffc;*.ffcc)|*.ffc;*.ffcc|All files (*.*)|*.*"
                .FilterIndex = 1
                .Title = "Select FFXI Calculator File..."

                If .ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then newFileName = .FileName
            End With

            ' A save dialog may return a file that does not exist yet, so only a non-empty path is
            ' needed. Cancelling keeps the previous file and shows the no-file label.
            If newFileName <> "" Then
                FFCAutoSaveFile = newFileName
                txtPreferencesAutoSaveFile.Text = newFileName
                lblAutoSaveNoFile.Visible = False
                SaveFFCSettings()
            Else
                lblAutoSaveNoFile.Visible = True
            End If
        Else
            FFCAutoSaveFile = ""
            txtPreferencesAutoSaveFile.Text = ""
            SaveFFCSettings()
        End If
    End Sub

    Private Sub butPreferencesAutoSaveClear_Click(sender As System.Object, e As System.EventArgs) Handles butPreferencesAutoSaveClear.Click
        SelectAutoSaveFile(True)
    End Sub

    Private Sub butPreferencesAutoSaveSelectFile_Click(sender As System.Object, e As System.EventArgs) Handles butPreferencesAutoSaveSelectFile.Click
        SelectAutoSaveFile()
    End Sub

    Private Sub radPreferencesShutdownDoNothing_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radPreferencesShutdownDoNothing.CheckedChanged
        If radPreferencesShutdownDoNothing.Checked Then
            FFCSavePrompt = False
            FFCAutoSaveFile = ""
            lblAutoSaveNoFile.Visible = False
        End If

        ' Runs when the button is checked and when it is unchecked, so one radio switch can save
        ' more than once.
        SaveFFCSettings()
    End Sub

    Private Sub radPreferencesShutdownSavePrompt_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radPreferencesShutdownSavePrompt.CheckedChanged
        If radPreferencesShutdownSavePrompt.Checked Then
            FFCSavePrompt = True
            lblAutoSaveNoFile.Visible = False
        Else
            FFCSavePrompt = False
        End If

        SaveFFCSettings()
    End Sub

    Private Sub radPreferencesShutdownAutoSave_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles radPreferencesShutdownAutoSave.CheckedChanged
        If radPreferencesShutdownAutoSave.Checked Then
            butPreferencesAutoSaveClear.Enabled = True
            butPreferencesAutoSaveSelectFile.Enabled = True

            ' Checking auto-save with no file opens the save dialog at once. If it is cancelled,
            ' the option stays checked with no file and the no-file label shows.
            If FFCAutoSaveFile = "" Then SelectAutoSaveFile()
        Else
            ' Leaving auto-save discards the chosen file, so choosing auto-save again asks for a
            ' new file.
            FFCAutoSaveFile = ""
            butPreferencesAutoSaveClear.Enabled = False
            butPreferencesAutoSaveSelectFile.Enabled = False
            txtPreferencesAutoSaveFile.Text = ""
        End If

        SaveFFCSettings()
    End Sub

#End Region
End Class
