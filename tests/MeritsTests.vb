''' <summary>
''' Exercises the Merits window that the main window opens as an MDI child from its toolbar. xUnit
''' builds a new instance for each test, so each test gets its own main window from StartMainWindow.
''' The constructor clicks the Merits button, pumps messages so the child exists, and then takes the
''' single frmMerits child. Tests drive the window through PerformClick and through Mouse, which
''' calls the controls' protected mouse methods, and they read the results from label text, colours
''' and visibility. Dispose disposes the main window.
''' </summary>
Public Class MeritsTests
    Implements IDisposable

    Private ReadOnly Main As frmFFXI = StartMainWindow()
    Private ReadOnly Merits As frmMerits

    Public Sub New()
        Main.tsbMerits.PerformClick()
        Application.DoEvents()
        ' Single throws if the click opened no Merits child or more than one, so a failed open
        ' stops the test at construction.
        Merits = Main.MdiChildren.OfType(Of frmMerits)().Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    ''' <summary>
    ''' Raises a mouse event (OnMouseDown, OnMouseUp) on a control as the pointer would.
    ''' </summary>
    Private Shared Sub Mouse(ByVal target As Control, ByVal onEvent As String)
        ' Passes the left button, one click, the point (2, 2) inside the control and a wheel delta
        ' of 0. Raise calls the protected method by reflection, so onEvent must name a Control
        ' method that takes this one argument.
        Raise(target, onEvent, New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
    End Sub

    Private Shared Sub Click(ByVal button As Button, ByVal times As Integer)
        ' A count of 0 or less runs the loop zero times, so no click happens.
        For i As Integer = 1 To times
            button.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub RaisesAndLowersGeneralAndJobMeritsAndShowsTheTotal()
        Assert.Equal("Max HP", Merits.lblMeritsGeneral1.Text)
        ' Three raises and one lower leave Max HP at 2, and the expected total for that state is
        ' 3.
        Click(Merits.rbtMeritsGeneralPlus1, 3)
        Merits.rbtMeritsGeneralMinus1.PerformClick()
        Assert.Equal("2", Merits.lblMeritsGeneralValue1.Text)
        Assert.Equal("3", Merits.lblMeritsCurrent.Text)

        Assert.Equal("Tomahawk", Merits.lblMeritsJobSpecific22.Text)
        ' Two raises on row 22, plus a raise and a lower on row 11 that cancel out, take the total
        ' from 3 to 10.
        Click(Merits.rbtMeritsJobSpecificPlus22, 2)
        Merits.rbtMeritsJobSpecificPlus11.PerformClick()
        Merits.rbtMeritsJobSpecificMinus11.PerformClick()
        Assert.Equal("2", Merits.lblMeritsJobSpecificValue22.Text)
        Assert.Equal("0", Merits.lblMeritsJobSpecificValue11.Text)
        Assert.Equal("10", Merits.lblMeritsCurrent.Text)
    End Sub

    <Fact>
    Public Sub SwitchesCategoryAndTheItemAndCategoryCapsRefuseOneMore()
        ' A mouse down on a category label selects it: that label turns ButtonHighlight and the
        ' HP/MP label goes back to Control. The rows are relabelled, and row 6 is hidden for this
        ' category.
        Mouse(Merits.lblMeritsGeneralMeritsOthers, "OnMouseDown")
        Assert.Equal(SystemColors.ButtonHighlight, Merits.lblMeritsGeneralMeritsOthers.BackColor)
        Assert.Equal(SystemColors.Control, Merits.lblMeritsGeneralMeritsHPMP.BackColor)
        Assert.Equal("Enmity Increase", Merits.lblMeritsGeneral1.Text)
        Assert.False(Merits.rbtMeritsGeneralPlus6.Visible)

        ' Six clicks stop at 5, so the item cap refuses the sixth.
        Click(Merits.rbtMeritsGeneralPlus1, 6)
        Assert.Equal("5", Merits.lblMeritsGeneralValue1.Text)
        ' Rows 1 and 2 at 5 each make 10 in this category, and the click on row 3 is then refused,
        ' which is the category cap the test checks.
        Click(Merits.rbtMeritsGeneralPlus2, 5)
        Merits.rbtMeritsGeneralPlus3.PerformClick()
        Assert.Equal("5", Merits.lblMeritsGeneralValue2.Text)
        Assert.Equal("0", Merits.lblMeritsGeneralValue3.Text)
    End Sub

    <Fact>
    Public Sub SwitchesJobAndShowsItsRows()
        Mouse(Merits.lblMeritsJobSpecificMeritsNIN, "OnMouseDown")
        Assert.Equal(SystemColors.ButtonHighlight, Merits.lblMeritsJobSpecificMeritsNIN.BackColor)
        Assert.True(Merits.lblMeritsJobSpecific28.Visible)
        Assert.Equal("Suiton: San", Merits.lblMeritsJobSpecific28.Text)
        Merits.rbtMeritsJobSpecificPlus28.PerformClick()
        Assert.Equal("1", Merits.lblMeritsJobSpecificValue28.Text)

        ' Switching to DNC hides row 15 and relabels row 24, which shows 0; the earlier NIN click
        ' on row 28 does not carry over to it.
        Mouse(Merits.lblMeritsJobSpecificMeritsDNC, "OnMouseDown")
        Assert.False(Merits.lblMeritsJobSpecific15.Visible)
        Assert.Equal("Closed Position", Merits.lblMeritsJobSpecific24.Text)
        Assert.Equal("0", Merits.lblMeritsJobSpecificValue24.Text)
    End Sub

    <Fact>
    Public Sub SendsTheTotalToTheExperiencePointsScreen()
        Click(Merits.rbtMeritsGeneralPlus1, 2)
        ' Current is sent while Max HP is at 2, and the experience screen expects 3 for it. One
        ' more raise on row 2 then makes the desired value 4.
        Merits.butMeritsSetCurrent.PerformClick()
        Merits.rbtMeritsGeneralPlus2.PerformClick()
        Merits.butMeritsSetDesired.PerformClick()

        ' The experience screen is opened only after both sends, and it still shows them.
        Main.tsbExperiencePoints.PerformClick()
        Application.DoEvents()
        Dim exp As frmExperiencePoints = Main.MdiChildren.OfType(Of frmExperiencePoints)().Single()
        Assert.Equal("3", exp.txtExpMeritsCurrent.Text)
        Assert.Equal(4D, exp.numExpMeritsDesired.Value)
    End Sub

    <Fact>
    Public Sub ClearAndClearAllResetEveryMerit()
        Merits.rbtMeritsGeneralPlus1.PerformClick()
        Merits.rbtMeritsJobSpecificPlus21.PerformClick()
        ' The main window's Clear Merits zeroes general rows, job rows and the total alike.
        Main.tsmiClearMerits.PerformClick()
        Assert.Equal("0", Merits.lblMeritsGeneralValue1.Text)
        Assert.Equal("0", Merits.lblMeritsJobSpecificValue21.Text)
        Assert.Equal("0", Merits.lblMeritsCurrent.Text)

        Merits.rbtMeritsGeneralPlus2.PerformClick()
        ' Clear All also brings the total back to 0.
        Main.tsmiClearAll.PerformClick()
        Assert.Equal("0", Merits.lblMeritsCurrent.Text)
    End Sub

    <Fact>
    Public Sub PlusButtonRepeatsWhileHeldAndItsReleaseAddsNoMore()
        ' A mouse down with no matching up starts the hold. The loop pumps messages for 800 ms so
        ' the repeats can run on this thread, and the wide 3..10 range absorbs timing differences
        ' between machines.
        Mouse(Merits.rbtMeritsGeneralPlus3, "OnMouseDown")
        Dim held As Stopwatch = Stopwatch.StartNew()
        While held.ElapsedMilliseconds < 800
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Mouse(Merits.rbtMeritsGeneralPlus3, "OnMouseUp")
        Dim afterHold As Integer = CInt(Merits.lblMeritsGeneralValue3.Text)
        Assert.InRange(afterHold, 3, 10)

        ' The click that the release raises, then a plain click.
        Merits.rbtMeritsGeneralPlus3.PerformClick()
        ' The first click after the release adds nothing, so a hold ends with the count it
        ' reached.
        Assert.Equal(afterHold, CInt(Merits.lblMeritsGeneralValue3.Text))
        Merits.rbtMeritsGeneralPlus3.PerformClick()
        ' Only the second, ordinary click adds one.
        Assert.Equal(afterHold + 1, CInt(Merits.lblMeritsGeneralValue3.Text))
    End Sub

End Class
