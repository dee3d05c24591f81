''' <summary>
''' Checks the main window's title, toolbar and menus. Open, Save and the Clear items act on
''' whichever child window is active, and Help and Tools open their dialogs. Each test starts its
''' own main window and disposes it; the closing test also sets and resets the shared FFCSavePrompt
''' flag.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Private ReadOnly Main As frmFFXI = StartMainWindow()

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    <Fact>
    Public Sub StartsWithTheMainWindowTitledWithTheVersion()
        Assert.True(Main.IsMdiContainer)
        ' The title carries a version with exactly two digits after the point.
        Assert.Matches("^FFXI Calculator \d+\.\d\d$", Main.Text)
    End Sub

    <Fact>
    Public Sub ToolbarShowsMacrosAndOpenAndClearActOnIt()
        Main.tsbMacros.PerformClick()
        Application.DoEvents()
        Dim macros As frmMacros = Main.MdiChildren.OfType(Of frmMacros)().Single()
        Assert.True(macros.Visible)
        ' A child window opens at the parent's top-left corner.
        Assert.Equal(Point.Empty, macros.Location)
        Assert.Equal("Open Windower Macro File...", CloseModal(Sub() Main.tsbOpen.PerformClick()))

        macros.txtWindowerMacro.Text = "/echo hi"
        Main.tsmiClearMacros.PerformClick()
        Assert.Equal("", macros.txtWindowerMacro.Text)
    End Sub

    <Fact>
    Public Sub ToolbarShowsFFXISettingsAndSaveAndClearAllActOnIt()
        Main.tsbMacros.PerformClick()
        ' Settings, opened after Macros, becomes the active child, so Save acts on it.
        Main.tsbFFXISettings.PerformClick()
        Application.DoEvents()
        Dim settings As frmFFXISettings = Main.MdiChildren.OfType(Of frmFFXISettings)().Single()
        Assert.Equal(Point.Empty, settings.Location)
        Assert.Equal("Save FFXI Calculator FFXI Settings File...", CloseModal(Sub() Main.tsbSave.PerformClick()))

        settings.txtSettingsDisplayWidth.Text = "1920"
        Main.tsmiClearAll.PerformClick()
        Assert.Equal("", settings.txtSettingsDisplayWidth.Text)
    End Sub

    <Fact>
    Public Sub HelpShowsAboutAndToolsShowsOptions()
        Assert.Equal("About FFXI Calculator", CloseModal(Sub() Main.tsmiAboutFFXICalculator.PerformClick()))
        Assert.Equal("FFXI Calculator Options", CloseModal(Sub() Main.tsmiToolsOptions.PerformClick()))
    End Sub

    <Fact>
    Public Sub ClosingOffersSaveOnlyForAScreenThatSaves()
        ffcGeneral.FFCSavePrompt = True
        Try
            Main.tsbMacros.PerformClick()
            Application.DoEvents()
            ' Macros can save, so with the prompt on, closing brings up a dialog the test expects
            ' to read "FFXI Calculator".
            Assert.Equal("FFXI Calculator", CloseModal(Sub() Main.Close()))

            Main.tsbEquipment.PerformClick()
            Application.DoEvents()
            ' Equipment does not save, so Save shows no dialog.
            Assert.Null(CloseModal(Sub() Main.tsbSave.PerformClick()))

            Main.tsbMacros.PerformClick()
            Main.tsbBattleEvents.PerformClick()
            Application.DoEvents()
            ' Battle Events is now active over Macros and closing shows no prompt, so the check
            ' goes by the active child.
            Assert.Null(CloseModal(Sub() Main.Close()))
        Finally
            ' Resets the shared flag even when an assertion fails, so later tests close without a
            ' prompt.
            ffcGeneral.FFCSavePrompt = False
        End Try
    End Sub

End Class
