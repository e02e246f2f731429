' Stand-in for an app's installer (the .exe that RallaTix downloads from the feed and runs with the
' app's silent switch). It does an installer's work here: it writes the Uninstall entry
' (DisplayName, DisplayVersion) of the app that its package names, and appends its command line to
' installer.log beside itself. The package is a trailer appended to a copy of this program:
'     <newline>RALLATIX-PACKAGE<tab><DisplayName><tab><DisplayVersion><newline>
' (stubs/make_installers.py makes one copy per download of stubs/feed/definitions.xml). As an
' update does, it removes the entries that already carry the DisplayName (HKLM, its Wow6432Node
' view, HKCU) and writes the new version's entry, ...\Uninstall\<DisplayName> <DisplayVersion>, in
' HKLM, or in HKCU when the removed entry was there (as a per-user installer does).
' (A new key, not new values in the old one: Mono keeps a key that a running program has open in
' that program's memory, so only a new key is seen by its rescan.)
' Exit code 0 on success, 1 when the file has no package trailer.

Imports Microsoft.Win32

Module Installer

    Private Const Marker As String = "RALLATIX-PACKAGE" & vbTab
    Private Const UninstallPath As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"

    Function Main(args As String()) As Integer
        Dim self As String = Reflection.Assembly.GetExecutingAssembly().Location
        IO.File.AppendAllText(IO.Path.Combine(IO.Path.GetDirectoryName(self), "installer.log"),
                              IO.Path.GetFileName(self) & " " & String.Join(" ", args) & Environment.NewLine)
        Dim bytes As Byte() = IO.File.ReadAllBytes(self)
        Dim tailLength As Integer = Math.Min(4096, bytes.Length)
        Dim tail As String = Text.Encoding.UTF8.GetString(bytes, bytes.Length - tailLength, tailLength)
        Dim start As Integer = tail.LastIndexOf(Marker, StringComparison.Ordinal)
        If start < 0 Then Return 1
        Dim package As String() = tail.Substring(start + Marker.Length).Trim().Split(vbTab(0))
        Dim name As String = package(0)
        Dim version As String = package(1)

        Dim target As RegistryKey = Registry.LocalMachine
        For Each hive As RegistryKey In {Registry.LocalMachine, Registry.CurrentUser}
            For Each path As String In {UninstallPath, UninstallPath.Replace("SOFTWARE\", "SOFTWARE\Wow6432Node\")}
                Using uninstall As RegistryKey = hive.OpenSubKey(path, True)
                    If uninstall Is Nothing Then Continue For
                    For Each keyName As String In uninstall.GetSubKeyNames()
                        Dim displayName As Object
                        Using entry As RegistryKey = uninstall.OpenSubKey(keyName, False)
                            displayName = entry.GetValue("DisplayName")
                        End Using
                        If Not name.Equals(displayName) Then Continue For
                        uninstall.DeleteSubKeyTree(keyName)
                        If hive Is Registry.CurrentUser Then target = hive
                    Next
                End Using
            Next
        Next
        Using entry As RegistryKey = target.CreateSubKey(UninstallPath & "\" & name & " " & version)
            entry.SetValue("DisplayName", name)
            entry.SetValue("DisplayVersion", version)
        End Using
        Return 0
    End Function

End Module
