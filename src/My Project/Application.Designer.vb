Namespace My

    ''' <summary>
    ''' Start-up: frmSplash2 shows while frmFFXI, the main window, loads.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FFXICalculator.frmFFXI
        End Sub

        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.FFXICalculator.frmSplash2
        End Sub

    End Class

End Namespace
