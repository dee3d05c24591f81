' Edits Windower macro scripts as plain text held in one textbox, txtWindowerMacro, which every
' method here reads or writes. Template buttons pass a number from 1 to 6 to SetWindowerTemplate,
' which replaces the whole text. Insert buttons pass 1 or 2 to InsertMacro, which appends a single
' line at the end. MacrosOpen and MacrosSave move the text to and from a file picked through the
' dialogs held by ffcGeneral, and MacrosClear empties it. The TextChanged handler keeps the undo
' button matched to the textbox's own undo state after each of these changes.
Imports System.IO

Public Class frmMacros

    ''' <summary>
    ''' Activated fires every time the form regains focus, not only when it first opens, so the main
    ''' form's record tracks whichever child window the user last switched to. The string "Macros"
    ''' is the name this form is recorded under by frmFFXI.MarkDisplayedForm.
    ''' </summary>
    Private Sub frmMacros_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        '=============================================================================================================================
        'Mark this form as the last displayed form on the main form.
        '=============================================================================================================================
        frmFFXI.MarkDisplayedForm("Macros")

    End Sub

    Private Sub frmMacros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Builds the whole template in a local string and assigns it to the textbox once at the end,
    ''' so the template replaces any text already there rather than being added to it. A
    ''' templateSelected outside 1 to 6 matches no Case, leaving templateText empty, so the textbox
    ''' is cleared.
    ''' </summary>
    Private Sub SetWindowerTemplate(ByVal templateSelected As Integer)

        '=============================================================================================================================
        'Declare local variables.
        '=============================================================================================================================
        Dim templateText As String = ""
        ' Holds the sixteen equip lines built below so that templates 1 and 3 can place the same
        ' gear block both before and after their action line.
        Dim commonGear As String

        '=============================================================================================================================
        'Set the common gear set macro lines for all the templates.
        '=============================================================================================================================
        templateText += "input /equip main "" "";" & vbCrLf
        ' In VB a doubled quote inside a literal is one quote character, so each line comes out as
        ' input /equip sub " "; with a single space between the quotes where the user types the
        ' item name.
        templateText += "input /equip sub "" "";" & vbCrLf
        templateText += "input /equip range "" "";" & vbCrLf
        ' The extra vbCrLf leaves an empty line after every fourth slot, so the sixteen slots
        ' appear as four blocks of four.
        templateText += "input /equip ammo "" "";" & vbCrLf & vbCrLf
        templateText += "input /equip ear1 "" "";" & vbCrLf
        templateText += "input /equip head "" "";" & vbCrLf
        templateText += "input /equip ear2 "" "";" & vbCrLf
        templateText += "input /equip neck "" "";" & vbCrLf & vbCrLf
        templateText += "input /equip ring1 "" "";" & vbCrLf
        templateText += "input /equip body "" "";" & vbCrLf
        templateText += "input /equip ring2 "" "";" & vbCrLf
        templateText += "input /equip hands "" "";" & vbCrLf & vbCrLf
        templateText += "input /equip back "" "";" & vbCrLf
        templateText += "input /equip waist "" "";" & vbCrLf
        templateText += "input /equip legs "" "";" & vbCrLf
        ' The gear block ends with vbCrLf here, so anything added after commonGear starts on a
        ' fresh line.
        templateText += "input /equip feet "" "";" & vbCrLf

        '=============================================================================================================================
        'Keep the common gear lines and clear the template text string.
        '=============================================================================================================================
        commonGear = templateText
        ' Every matched Case assigns commonGear again, so this reset only matters for a number
        ' with no matching Case, which then yields an empty template.
        templateText = ""

        '=============================================================================================================================
        'Select the template to add to the macro window.
        '=============================================================================================================================
        Select Case templateSelected

            ' Weaponskill layout: gear block, empty line, /ws line aimed at <t>, empty line, pause
            ' 3, empty line, then a second copy of the gear block with empty item names, giving
            ' one set to wear for the skill and one to return to afterwards.
            Case 1
                '=============================================================================================================================
                'Build the basic template for using a weaponskill.
                '=============================================================================================================================
                templateText = commonGear
                ' commonGear already ends in vbCrLf, so this second one leaves exactly one empty
                ' line between the last equip line (feet) and the action line.
                templateText = templateText & vbCrLf
                templateText = templateText & "input /ws "" "" <t>;" & vbCrLf
                templateText = templateText & vbCrLf
                ' The pause separates the action from the second gear block, so the swap back
                ' waits three seconds after the command is issued.
                templateText = templateText & "pause 3;" & vbCrLf & vbCrLf
                templateText = templateText & commonGear

            ' Produces the same text as Case 4, the gear block alone; only the button that asks
            ' for it differs.
            Case 2
                '=============================================================================================================================
                'Build the basic template for putting on the standard melee gear set.
                '=============================================================================================================================
                templateText = commonGear

            ' Same shape as Case 1, but the /ja line targets <me> instead of <t>.
            Case 3
                '=============================================================================================================================
                'Build the basic template for using a job ability.
                '=============================================================================================================================
                templateText = commonGear
                templateText = templateText & vbCrLf
                templateText = templateText & "input /ja "" "" <me>;" & vbCrLf
                templateText = templateText & vbCrLf
                templateText = templateText & "pause 3;" & vbCrLf & vbCrLf
                templateText = templateText & commonGear

            Case 4
                '=============================================================================================================================
                'Build the basic template for situational gear swapping.
                '=============================================================================================================================
                templateText = commonGear

            ' Unlike Cases 1 and 3, the spell template has no pause and no second gear block; the
            ' /recast line follows the cast directly.
            Case 5
                '=============================================================================================================================
                'Build the basic template for casting spells.
                '=============================================================================================================================
                templateText = commonGear
                templateText = templateText & vbCrLf
                templateText = templateText & "input /ma "" "" <t>;" & vbCrLf
                templateText = templateText & "input /recast "" "";" & vbCrLf

            ' Gear block, one empty line, then /heal on, with nothing after it.
            Case 6
                '=============================================================================================================================
                'Build the basic template for resting.
                '=============================================================================================================================
                templateText = commonGear
                templateText = templateText & vbCrLf
                templateText = templateText & "input /heal on;" & vbCrLf

        End Select

        '=============================================================================================================================
        'Copy the template text to the Windower macro window for editing.
        '=============================================================================================================================
        txtWindowerMacro.Text = templateText

    End Sub

    ''' <summary>
    ''' The numbers these six handlers pass are the only link between a button and a Case in
    ''' SetWindowerTemplate, so renumbering either side means changing the other to match.
    ''' </summary>
    Private Sub butMacrosTemplate1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosTemplate1.Click

        '=============================================================================================================================
        'Build and display weaponskill template.
        '=============================================================================================================================
        SetWindowerTemplate(1)

    End Sub

    Private Sub butMacrosTemplate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosTemplate2.Click

        '=============================================================================================================================
        'Build and display melee gear set template.
        '=============================================================================================================================
        SetWindowerTemplate(2)

    End Sub

    Private Sub butMacrosTemplate3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosTemplate3.Click

        '=============================================================================================================================
        'Build and display job ability template.
        '=============================================================================================================================
        SetWindowerTemplate(3)

    End Sub

    Private Sub butMacrosTemplate4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosTemplate4.Click

        '=============================================================================================================================
        'Build and display gear swap template.
        '=============================================================================================================================
        SetWindowerTemplate(4)

    End Sub

    Private Sub butMacrosTemplate5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosTemplate5.Click

        '=============================================================================================================================
        'Build and display casting spell template.
        '=============================================================================================================================
        SetWindowerTemplate(5)

    End Sub

    Private Sub butMacrosTemplate6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosTemplate6.Click

        '=============================================================================================================================
        'Build and display resting template.
        '=============================================================================================================================
        SetWindowerTemplate(6)

    End Sub

    ''' <summary>
    ''' AppendText adds at the end of the text, not at the caret, so an inserted line always lands
    ''' after everything already in the textbox. The leading vbCrLf starts a new line even when the
    ''' text does not end in a break; when it does, an empty line appears before the inserted one.
    ''' Any insertType other than 1 or 2 changes nothing.
    ''' </summary>
    Public Sub InsertMacro(ByVal insertType As Integer)

        Select Case insertType

            Case 1
                ' PUT-TYPE-HERE stands where the user writes the slot name, and the quoted space
                ' is where the item name goes, matching the template equip lines.
                txtWindowerMacro.AppendText(vbCrLf & "input /equip PUT-TYPE-HERE "" "";" & vbCrLf)

            Case 2
                ' PUT-SECONDS-HERE takes the wait in seconds, the same unit as the pause 3 lines
                ' in the templates.
                txtWindowerMacro.AppendText(vbCrLf & "pause PUT-SECONDS-HERE;" & vbCrLf)

        End Select

    End Sub


    ''' <summary>
    ''' Passes 1, the equip line in InsertMacro; the insert numbers are separate from the template
    ''' numbers.
    ''' </summary>
    Private Sub butMacrosInsert1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosInsert1.Click

        '=============================================================================================================================
        'Insert the equip macro command.
        '=============================================================================================================================
        InsertMacro(1)

    End Sub

    Private Sub butMacrosInsert2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosInsert2.Click

        '=============================================================================================================================
        'Insert the pause command.
        '=============================================================================================================================
        InsertMacro(2)

    End Sub


    ''' <summary>
    ''' When the dialog is cancelled, fileName stays empty and File.Exists returns False for it, so
    ''' the textbox keeps its current text. The same holds for a path that does not exist when the
    ''' check runs.
    ''' </summary>
    Friend Sub MacrosOpen()

        '=============================================================================================================================
        'Declare local variables.
        '=============================================================================================================================
        Dim fileName As String = ""

        '=============================================================================================================================
        'Setup the open file dialog.
        '=============================================================================================================================
        ffcGeneral.OpenFile.FileName = ""
        ' A dialog filter is pairs of description and pattern separated by |, and FilterIndex is
        ' one-based, so 1 preselects the *.txt entry. FileName is reset first so an earlier choice
        ' is not shown in the dialog.
        ffcGeneral.OpenFile.Filter = "Windower Macro files (*.txt)|*.txt|All files (*.*)|*.*"
        ffcGeneral.OpenFile.FilterIndex = 1
        ffcGeneral.OpenFile.Title = "Open Windower Macro File..."

        '=============================================================================================================================
        'Show the open file dialog.
        '=============================================================================================================================
        If ffcGeneral.OpenFile.ShowDialog() <> DialogResult.Cancel Then
            ' The result is compared against Cancel only, so any other result from the dialog is
            ' treated as a choice.
            fileName = ffcGeneral.OpenFile.FileName
        End If

        '=============================================================================================================================
        'If a file was selected, then load it into the Windower Macro window.
        '=============================================================================================================================
        If System.IO.File.Exists(fileName) Then
            ' The path-only StreamReader constructor reads UTF-8 by default and switches encoding
            ' if the file starts with a byte order mark.
            Dim fileHandle As StreamReader = New StreamReader(fileName)

            ' The old text is cleared only once the file is known to exist, so a cancelled open
            ' leaves the editor unchanged.
            txtWindowerMacro.Text = ""

            '=============================================================================================================================
            'Process each line in the file.
            '=============================================================================================================================
            While fileHandle.Peek() <> -1
                ' ReadLine strips the line ending, which may be CRLF, LF or CR, and vbCrLf is
                ' added back, so every loaded line ends in CRLF. For example, a file holding a,
                ' LF, b with no final break becomes a, CRLF, b, CRLF in the textbox. An empty file
                ' leaves the textbox empty, since Peek returns -1 at once.
                txtWindowerMacro.Text += fileHandle.ReadLine() & vbCrLf

            End While

            '=============================================================================================================================
            'File is now read in, so we can close it.
            '=============================================================================================================================
            fileHandle.Close()

        End If

    End Sub

    ''' <summary>
    ''' Writes the editor text to the chosen file, with one line break after it unless the text
    ''' already ends with one. A file opened and saved again does not gain an empty line at the
    ''' end.
    ''' </summary>
    Friend Sub MacrosSave()

        '=============================================================================================================================
        'Declare local variables.
        '=============================================================================================================================
        Dim fileName As String = ""

        '=============================================================================================================================
        'Setup the save file dialog.
        '=============================================================================================================================
        ffcGeneral.SaveFile.FileName = ""
        ' Uses the same filter and index as MacrosOpen, so both dialogs offer *.txt first.
        ffcGeneral.SaveFile.Filter = "Windower Macro files (*.txt)|*.txt|All files (*.*)|*.*"
        ffcGeneral.SaveFile.FilterIndex = 1
        ffcGeneral.SaveFile.Title = "Save Windower Macro File..."

        '=============================================================================================================================
        'Show the save file dialog.
        '=============================================================================================================================
        If ffcGeneral.SaveFile.ShowDialog() <> DialogResult.Cancel Then
            ' As in MacrosOpen, a cancelled dialog leaves fileName empty, and the check below then
            ' skips writing.
            fileName = ffcGeneral.SaveFile.FileName
        End If

        '=============================================================================================================================
        'If a file was named, then save it from the Windower Macro window.
        '=============================================================================================================================
        If Not fileName = "" Then
            ' The False argument truncates an existing file rather than appending to it, and the
            ' path-only StreamWriter writes UTF-8 without a byte order mark.
            Dim fileHandle As StreamWriter = New StreamWriter(fileName, False)

            '=============================================================================================================================
            'Write the line to the file.
            '=============================================================================================================================
            If txtWindowerMacro.Text.EndsWith(vbCrLf) Then fileHandle.Write(txtWindowerMacro.Text) Else fileHandle.WriteLine(txtWindowerMacro.Text)

            '=============================================================================================================================
            'File writing is now finished, so we can close it.
            '=============================================================================================================================
            fileHandle.Close()

        End If

    End Sub

    ''' <summary>
    ''' Declared Friend, like MacrosOpen and MacrosSave, so code elsewhere in the assembly can use
    ''' it as well as the Clear button.
    ''' </summary>
    Friend Sub MacrosClear()

        '=============================================================================================================================
        'Clear the textbox display.
        '=============================================================================================================================
        txtWindowerMacro.Clear()

    End Sub


    Private Sub butMacrosOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosOpen.Click

        '=============================================================================================================================
        'Open and load the macro.
        '=============================================================================================================================
        MacrosOpen()

    End Sub


    Private Sub butMacrosSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosSave.Click

        '=============================================================================================================================
        'Save the macro.
        '=============================================================================================================================
        MacrosSave()

    End Sub


    Private Sub butMacrosClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosClear.Click

        '=============================================================================================================================
        'Clear the macro window.
        '=============================================================================================================================
        MacrosClear()

    End Sub


    ''' <summary>
    ''' A standard TextBox keeps a single level of undo, so pressing this button again reverses the
    ''' previous undo instead of going further back. The change raises TextChanged, which
    ''' re-evaluates the button state below.
    ''' </summary>
    Private Sub butMacrosUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMacrosUndo.Click

        '=============================================================================================================================
        'Undo the last change.
        '=============================================================================================================================
        txtWindowerMacro.Undo()

    End Sub

    ''' <summary>
    ''' TextChanged fires for code changes as well as typing, including templates, inserts, file
    ''' loads and Clear, so the undo button is rechecked after every change to the text.
    ''' </summary>
    Private Sub txtWindowerMacro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWindowerMacro.TextChanged

        '=============================================================================================================================
        'Set the undo button based on the state of the textbox.
        '=============================================================================================================================
        If txtWindowerMacro.CanUndo = True Then
            ' CanUndo is True when the textbox holds an edit that Undo can reverse.
            butMacrosUndo.Enabled = True

        Else
            ' With nothing to undo the button is disabled, so butMacrosUndo_Click only runs when
            ' CanUndo was True at the last text change.
            butMacrosUndo.Enabled = False

        End If

    End Sub

End Class
