' Stand-in for ffcinst4.exe, the installer that FFXI Calculator's update downloads and starts just
' before it closes (stubs/, not part of the program): it puts ffcnew.exe, the new version unpacked
' beside it, in place of FFXICalculator.exe.

Module Installer

    Sub Main()
        ' The calculator starts this as <its folder>\ffcinst4.exe; under Mono on Linux that "\" stays
        ' in the path as it is.
        Dim folder As String = Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly().Location.Replace("\"c, Path.DirectorySeparatorChar))
        Dim installed As String = Path.Combine(folder, "FFXICalculator.exe")
        ' Delete, then move: the closing program may still have its old file open.
        File.Delete(installed)
        File.Move(Path.Combine(folder, "ffcnew.exe"), installed)
    End Sub

End Module
