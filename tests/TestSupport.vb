<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared steps of the tests: the main window as the program starts it, and modal windows
''' closed as soon as they show.
''' </summary>
Friend Module TestSupport

    ''' <summary>
    ''' The main window from the program's own start-up (MyApplication.OnCreateMainForm), shown.
    ''' </summary>
    Friend Function StartMainWindow() As frmFFXI
        Dim app As New FFXICalculator.My.MyApplication
        Dim appType As Type = app.GetType()
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main As frmFFXI = DirectCast(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), frmFFXI)
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Runs action, closing the first window that it opens (a modal dialog); returns that
    ''' window's title, or Nothing when none opened.
    ''' </summary>
    Friend Function CloseModal(ByVal action As Action) As String
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim shownTitle As String = Nothing
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    Dim shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f))
                                    If shown IsNot Nothing Then
                                        closer.Stop()
                                        shownTitle = shown.Text
                                        shown.Close()
                                    End If
                                End Sub
        closer.Start()
        action()
        closer.Stop()
        Return shownTitle
    End Function

    ''' <summary>
    ''' Runs action, typing fileName into the first file dialog that it opens and accepting it.
    ''' </summary>
    Friend Sub AnswerFileDialog(ByVal fileName As String, ByVal action As Action)
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Controls.OfType(Of ComboBox)().Any())
                                    If dialog Is Nothing Then Return
                                    answer.Stop()
                                    dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = fileName
                                    dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                                End Sub
        answer.Start()
        action()
        answer.Stop()
    End Sub

    ''' <summary>
    ''' Raises a control's event through its protected On... method (a label's Click, a key press,
    ''' a mouse button, a drop).
    ''' </summary>
    Friend Sub Raise(ByVal target As Control, ByVal onMethod As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

End Module
