Imports System.IO
Imports Microsoft.Win32

Public Class MigrationHandler

    ''' <summary>
    ''' InstallModernHomeUpdater writes this verbose msiexec log into the machine temp folder.
    ''' </summary>
    Public Shared LOG_FILENAME As String = "RallaTix-Modern-Home-Updater_Installer.log"
    Public Shared REMOVER_FILENAME As String = "RallaTix-HomeUpdater-Remover.exe"

    Public Shared MODERN_HOME_UPDATER_URL As New Uri("https://homeupdater.rallatix.com/public/RallaTix-HomeUpdater.msi")
    Public Shared MODERN_HOME_UPDATER_PREVIEW_URL As New Uri("https://homeupdater.rallatix.com/public/beta/RallaTix-HomeUpdater-Preview.msi")

    ''' <summary>
    ''' Scans each uninstall entry under HKLM and returns True on the first one whose DisplayName
    ''' contains the searched substring. The inner Try skips any entry that cannot be opened or
    ''' read.
    ''' </summary>
    Public Shared Function IsModernHomeUpdaterInstalled() As Boolean
        Using lm As RegistryKey = Microsoft.Win32.Registry.LocalMachine
            Using subKey As RegistryKey = lm.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\", False)
                For Each subItemName As String In subKey.GetSubKeyNames
                    Try
                        Using softwareKey As RegistryKey = subKey.OpenSubKey(subItemName, False)
                            ' A missing DisplayName falls back to an empty string, which never
                            ' matches.
                            If CBool(softwareKey.GetValue("DisplayName", String.Empty).Contains("Home Updater")) Then
                                Return True
                            End If
                        End Using
                    Catch ex As Exception
                    End Try
                Next
            End Using
        End Using
        Return False
    End Function

    Public Shared Sub DownloadModernHomeUpdater(url As Uri, destinationFile As String)
        ' The existing file is removed first, so a stale installer is never reused, even if the
        ' download then fails.
        If IO.File.Exists(destinationFile) Then
            IO.File.Delete(destinationFile)
        End If
        Using wc As New Net.WebClient
            wc.DownloadFile(url, destinationFile)
        End Using
    End Sub
    ''' <summary>
    ''' Writes folderPath as the PATH value of the subkey created or opened under HKLM\SOFTWARE,
    ''' which needs write access to the local machine hive.
    ''' </summary>
    Public Shared Sub TagRegistry(folderPath As String)
        Using localMachine As RegistryKey = Registry.LocalMachine
            Using subKey As RegistryKey = localMachine.CreateSubKey("SOFTWARE\RallaTix")
                If subKey Is Nothing Then
                    Throw New InvalidOperationException("Unable to open or create HKLM\SOFTWARE\RallaTix to set the PATH" & ChrW(&H202F) & " value.")
                End If

                subKey.SetValue("PATH", folderPath)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Runs msiexec on the package and returns its exit code. With C:\My Files\setup.msi and
    ''' Silent, the arguments are /i "C:\My Files\setup.msi" /qn /L*v followed by the log path.
    ''' ProgressBar swaps /qn for /qb.
    ''' </summary>
    Public Shared Function InstallModernHomeUpdater(installerPath As String, Optional interactionLevel As InteractionLevel = InteractionLevel.Silent) As Integer
        Dim tempFolder As String = GetTempFolderPath()
        Dim logFilePath As String = Path.Combine(tempFolder, LOG_FILENAME)

        ' Define the command
        Dim command As String = "MsiExec.exe"

        ' Define the arguments
        Dim arguments = $"/i {QuotePathIfRequired(installerPath)} {If(interactionLevel = InteractionLevel.Silent, "/qn", "/qb")} /L*v {QuotePathIfRequired(logFilePath)}"
        ' Start the process
        Using installProcess As Process = Process.Start(New ProcessStartInfo(command, arguments))
            ' Wait for the process to exit with a timeout of 10 minutes
            If Not installProcess.WaitForExit(CInt(TimeSpan.FromMinutes(10).TotalMilliseconds)) Then ' Timeout of 10 minutes
                ' If the process has not exited after 600000 ms, a TimeoutException is raised
                ' instead of returning an exit code.
                Throw New TimeoutException("The installer did not finish within 10 minutes.")
            End If
            ' Return the exit code
            Return installProcess.ExitCode
        End Using
    End Function

    ''' <summary>
    ''' Adds double quotes only when the path contains a space, so C:\Temp\a.msi comes back
    ''' unchanged; a Nothing path throws on Contains.
    ''' </summary>
    Public Shared Function QuotePathIfRequired(ByVal path As String) As String
        If path.Contains(" ") Then
            Return $"""{path}"""
        Else
            Return path
        End If
    End Function

    ''' <summary>
    ''' Writes the embedded remover into a fresh, randomly named folder under the machine temp path.
    ''' It then starts the remover with the quoted installation path as its only argument and does
    ''' not wait for it to finish.
    ''' </summary>
    Public Shared Sub RemoveLegacyHomeUpdater(installationPath As String)
        Dim tempFolder As String = Path.Combine(GetTempFolderPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(tempFolder)

        Dim filePath As String = Path.Combine(tempFolder, REMOVER_FILENAME)

        ' Delete any previous copy of the file
        If File.Exists(filePath) Then
            File.Delete(filePath)
        End If

        ' Write the executable to the file
        Dim fileBytes As Byte() = My.Resources.Legacy_Home_Updater_Remover
        File.WriteAllBytes(filePath, fileBytes)

        Dim _Path As String = Path.Combine(tempFolder, REMOVER_FILENAME)
        Dim _Arguments = $"""{installationPath}"""
        Process.Start(New ProcessStartInfo(_Path, _Arguments))
    End Sub


    ''' <summary>
    ''' Prefers the machine-level Temp variable and falls back to the fixed Windows temp path when
    ''' that variable is unset, empty or unreadable. Creates the folder if it does not exist.
    ''' </summary>
    Public Shared Function GetTempFolderPath() As String
        Dim result As String = "C:\Windows\Temp"
        Try
            result = Environment.GetEnvironmentVariable("Temp", EnvironmentVariableTarget.Machine)
            If String.IsNullOrEmpty(result) Then
                result = "C:\Windows\Temp"
            End If
        Catch
        End Try

        If Not Directory.Exists(result) Then
            Directory.CreateDirectory(result)
        End If

        Return result
    End Function

    ''' <summary>
    ''' Reads the stored PATH value and returns that file's directory only when the value names an
    ''' existing file. A missing key, missing value or nonexistent file yields an empty string.
    ''' </summary>
    Public Shared Function GetInstallationFolder() As String
        Try
            Using localMachineKey As RegistryKey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Default)
                Using subKey As RegistryKey = localMachineKey.OpenSubKey("SOFTWARE\RallaTix", False)
                    Dim _RegeyKeyValue = subKey.GetValue("PATH", String.Empty)
                    Dim _Path As String = _RegeyKeyValue.ToString
                    If Not String.IsNullOrEmpty(_Path) AndAlso File.Exists(_Path) Then
                        Return Path.GetDirectoryName(_Path)
                    End If
                End Using
            End Using
        Catch ex As Exception
        End Try
        Return String.Empty
    End Function

    Public Enum InteractionLevel
        Silent
        ProgressBar
    End Enum

End Class
