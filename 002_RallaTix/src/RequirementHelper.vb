Imports System.IO
Imports System.Net
Imports Microsoft.Win32

Friend Class RequirementHelper
	
	Private Const _dotNet8DownloadUrl As String = "https://builds.dotnet.microsoft.com/dotnet/WindowsDesktop/8.0.19/windowsdesktop-runtime-8.0.19-win-x64.exe"
	Private Const _installSwitch As String = "/install /passive /norestart"
	
	Friend Shared Function Is64BitOperatingSystem() As Boolean
		Return Environment.Is64BitOperatingSystem
	End Function
	
	''' <summary>
	''' Returns True on finding any enabled Windows Desktop runtime at version 8.0.0 or higher. A
	''' missing key yields False, and any exception is logged and also yields False.
	''' </summary>
	Friend Shared Function IsDotNetCore8OrLaterInstalled() As Boolean
		Try
			
			' Opens the 32-bit registry view and reads the x64 runtime list beneath it.
			Using _baseKey As RegistryKey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry32)
				Using _sharedFxKey As RegistryKey = _baseKey. _
					OpenSubKey("SOFTWARE\dotnet\Setup\InstalledVersions\x64\sharedfx\Microsoft.WindowsDesktop.App", False)
			
					Dim _targetVersion As New Version(8, 0, 0)
			
					If _sharedFxKey IsNot Nothing Then
						' Each value name is a version string, and only a value of "1" counts. So
						' "8.0.19" set to "1" returns True, while "6.0.5" set to "1" falls below
						' 8.0.0 and is skipped.
						For Each _versionString As String In _sharedFxKey.GetValueNames()
							Try
						
								Dim _value As String = _sharedFxKey.GetValue(_versionString, "0")?.ToString()
								If Not String.IsNullOrEmpty(_value) AndAlso _value = "1" Then
									Dim installedVersion As New Version(_versionString)
									If installedVersion >= _targetVersion Then
										Logger.Write($"Found .NET Core version {installedVersion} installed.")
										Return True
									End If
								End If
							Catch ex As Exception
								' A name that Version cannot parse is logged and skipped without
								' ending the scan.
								Logger.Write($"Cannot process version {_versionString}: {ex.Message}")
							End Try
						Next
					End If
				End Using
			End Using
		Catch ex As Exception
			Logger.Write($"An Error occurred While checking .NET version: {ex.Message}")
		End Try
		Return False
	End Function
	
	''' <summary>
	''' Downloads and installs .NET Core 8 runtime.
	''' </summary>
	Friend Shared Sub InstallDotNetCore8()
		
		Try
			
			Logger.Write("Downloading .NET Core 8...")
			' Each download overwrites the file with this fixed name in the user temp path.
			Dim _tempPath As String = Path.Combine(Path.GetTempPath(), "dotnet-runtime-8.0.19-win-x64.exe")
			Using _webClient As New WebClient()
				_webClient.DownloadFile(_dotNet8DownloadUrl, _tempPath)
			End Using
			
			Logger.Write("Download completed. Starting installation...")
			Using _process As Process = Process.Start(New ProcessStartInfo(_tempPath) With {
				.Arguments = _installSwitch
			})
			
				' Wait for the process to exit with a timeout of 10 minutes
				If Not _process.WaitForExit(CInt(TimeSpan.FromMinutes(10).TotalMilliseconds)) Then
					Try
						_process.Kill()
					Catch _killEx As Exception
						Logger.Write($"Cannot stop the installer: {_killEx.Message}")
					End Try
					Logger.Write("Installation timed out. Please install .NET Core 8 manually.")
					Throw New TimeoutException("Installation of .NET Core 8 timed out.")
				End If
			
				' Exit codes 0 and 3010 both count as success; any other is logged, and the method
				' returns without the success message.
				If _process.ExitCode <> 0 AndAlso _process.ExitCode <> 3010 Then
					Logger.Write($"Installation failed with exit code {_process.ExitCode}. Please install .NET Core 8 manually.")
					Return
				End If
			End Using
			
			Logger.Write("Installation completed successfully.")
		Catch ex As Exception When Not TypeOf ex Is TimeoutException
			Logger.Write($"An error occurred while installing .NET Core 8: {ex.Message}")
		End Try
	End Sub
	
End Class
