' Stand-in for the Windows Installer program msiexec.exe (%SystemRoot%\system32\msiexec.exe), which
' this Linux/Mono machine does not have. It does an uninstaller's work here: for /x{GUID} (any
' casing, the GUID joined to the switch or as the next argument) it removes the Uninstall entry
' whose key is that GUID from HKLM, its Wow6432Node view and HKCU. Every run appends its command
' line to msiexec.log beside this program. Other switches are only logged.

Imports Microsoft.Win32

Module Msiexec

    Private ReadOnly UninstallPaths As String() = {
        "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\",
        "SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall\"}

    Function Main(args As String()) As Integer
        Dim log As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "msiexec.log")
        IO.File.AppendAllText(log, String.Join(" ", args) & Environment.NewLine)
        For i As Integer = 0 To args.Length - 1
            If args(i).StartsWith("/x", StringComparison.OrdinalIgnoreCase) Then
                Dim product As String = args(i).Substring(2)
                If product = "" AndAlso i + 1 < args.Length Then product = args(i + 1)
                For Each path As String In UninstallPaths
                    Registry.LocalMachine.DeleteSubKeyTree(path & product, False)
                Next
                Registry.CurrentUser.DeleteSubKeyTree(UninstallPaths(0) & product, False)
            End If
        Next
        Return 0
    End Function

End Module
