' Stand-in for the Windows program reg.exe. It does the two jobs RallaTix asks of it:
'   reg export <key> <file> [/Y]   writes the key, its values and its subkeys to <file>
'   reg import <file>              writes what such a file holds back into the registry
' on this machine's registry (Mono keeps it in files), in the .reg text format (REG_SZ and
' REG_DWORD values). Exit code 0 on success, 1 on failure, as reg.exe.
Imports System.IO
Imports System.Text
Imports Microsoft.Win32

Module Reg

    Function Main(args As String()) As Integer
        Try
            If args.Length >= 3 AndAlso args(0).ToUpper = "EXPORT" Then
                Dim text As New StringBuilder("Windows Registry Editor Version 5.00" & vbCrLf)
                Using key As RegistryKey = OpenKey(args(1), False)
                    If key Is Nothing Then Console.Error.WriteLine("ERROR: The system was unable to find the specified registry key or value.") : Return 1
                    ExportKey(key, text)
                End Using
                File.WriteAllText(LocalPath(args(2)), text.ToString, Encoding.Unicode)
            ElseIf args.Length >= 2 AndAlso args(0).ToUpper = "IMPORT" Then
                Dim key As RegistryKey = Nothing
                For Each line As String In File.ReadAllLines(LocalPath(args(1)))
                    line = line.Trim
                    If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                        If key IsNot Nothing Then key.Close()
                        key = OpenKey(line.Substring(1, line.Length - 2), True)
                    ElseIf line.StartsWith("""") AndAlso key IsNot Nothing Then
                        Dim split As Integer = line.IndexOf("""=", 1)
                        Dim name As String = Unescape(line.Substring(1, split - 1))
                        Dim data As String = line.Substring(split + 2)
                        If data.StartsWith("dword:") Then
                            key.SetValue(name, Convert.ToInt32(data.Substring(6), 16), RegistryValueKind.DWord)
                        Else
                            key.SetValue(name, Unescape(data.Substring(1, data.Length - 2)))
                        End If
                    End If
                Next
                If key IsNot Nothing Then key.Close()
            Else
                Console.Error.WriteLine("ERROR: Invalid syntax.")
                Return 1
            End If
            Console.WriteLine("The operation completed successfully.")
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("ERROR: " & ex.Message)
            Return 1
        End Try
    End Function

    ' "HKLM\Software\X" or "HKEY_LOCAL_MACHINE\Software\X"; create opens the key for writing,
    ' making it when missing.
    Function OpenKey(path As String, create As Boolean) As RegistryKey
        Dim root As String = path.Split("\"c)(0).ToUpper
        Dim subPath As String = path.Substring(path.IndexOf("\"c) + 1)
        Dim hive As RegistryKey = If(root = "HKCU" OrElse root = "HKEY_CURRENT_USER", Registry.CurrentUser, Registry.LocalMachine)
        Return If(create, hive.CreateSubKey(subPath), hive.OpenSubKey(subPath))
    End Function

    Sub ExportKey(key As RegistryKey, text As StringBuilder)
        text.Append(vbCrLf & "[" & key.Name & "]" & vbCrLf)
        For Each name As String In key.GetValueNames
            If key.GetValueKind(name) = RegistryValueKind.DWord Then
                text.Append(String.Format("""{0}""=dword:{1:x8}", Escape(name), CInt(key.GetValue(name))) & vbCrLf)
            Else
                text.Append(String.Format("""{0}""=""{1}""", Escape(name), Escape(key.GetValue(name).ToString)) & vbCrLf)
            End If
        Next
        For Each subName As String In key.GetSubKeyNames
            Using subKey As RegistryKey = key.OpenSubKey(subName)
                ExportKey(subKey, text)
            End Using
        Next
    End Sub

    Function Escape(s As String) As String
        Return s.Replace("\", "\\").Replace("""", "\""")
    End Function

    Function Unescape(s As String) As String
        Return s.Replace("\""", """").Replace("\\", "\")
    End Function

    ' RallaTix passes Windows paths; on this machine the folders are separated by "/".
    Function LocalPath(path As String) As String
        If IO.Path.DirectorySeparatorChar = "/"c Then Return path.Replace("\"c, "/"c)
        Return path
    End Function

End Module
