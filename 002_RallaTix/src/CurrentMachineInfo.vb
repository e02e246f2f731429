''' <summary>
''' Reads the OS name and bitness once, when constructed; the values do not refresh.
''' </summary>
Friend Class CurrentMachineInfo
    Dim _Is64bit As Boolean
    Dim _isWin8OrHigher As Boolean
    Dim _isWin10OrHigher As Boolean
    Friend ReadOnly Property Is64bit As Boolean
        Get
            Return _Is64bit
        End Get
    End Property
    Friend Property IsWin8OrHigher As Boolean
        Get
            Return _isWin8OrHigher
        End Get
        Private Set(value As Boolean)
            _isWin8OrHigher = value
        End Set
    End Property
    Friend Property IsWin10OrHigher As Boolean
        Get
            Return _isWin10OrHigher
        End Get
        Set(value As Boolean)
            _isWin10OrHigher = value
        End Set
    End Property
    Private _OSCaptionName As String
    Friend ReadOnly Property OSCaptionName As String
        Get
            Return _OSCaptionName
        End Get
    End Property
    Friend Sub New()
        ' Also sets IsWin8OrHigher and IsWin10OrHigher as a side effect of matching.
        _OSCaptionName = GetOSCaptionNameFromOsFullName()
        ' True only in a 64-bit process; a 32-bit process on 64-bit Windows reports False.
        _Is64bit = IntPtr.Size = 8
    End Sub
    Private Function GetOSCaptionNameFromOsFullName() As String
        Dim defaultValue As String = String.Empty
        Try
            Dim osFullName As String = My.Computer.Info.OSFullName
            ' Built first so unmatched names fall back to "name Build: version"; stays empty if
            ' reading OSFullName throws.
            defaultValue = String.Format("{0} Build:   {1}", osFullName, My.Computer.Info.OSVersion)
            If osFullName.Contains("Win") Then
                ' Server is tested first so years such as 2008 are not taken for desktop versions
                ' by the "8" test.
                If osFullName.Contains("Server") Then
                    If osFullName.Contains("2003") Then
                        Return "Srv2003"
                    ElseIf osFullName.Contains("2008") Then
                        Return "Srv2008"
                    ElseIf osFullName.Contains("2011") Then
                        Return "Srv2011"
                    ElseIf osFullName.Contains("2012") Then
                        Return "Srv2012"
                    ElseIf osFullName.Contains("2016") Then
                        Return "Srv2016"
                    ElseIf osFullName.Contains("2019") Then
                        Return "Srv2019"
                    End If
                    Return GetOSCaptionNameFromOSVersion(defaultValue)
                Else
                    ' The first matching substring wins, so reordering these tests changes
                    ' results.
                    If osFullName.Contains("11") Then
                        IsWin8OrHigher = True
                        IsWin10OrHigher = True
                        Return "Win11"
                    ElseIf osFullName.Contains("10") Then
                        IsWin8OrHigher = True
                        IsWin10OrHigher = True
                        Return "Win10"
                    ElseIf osFullName.Contains("8") Then
                        IsWin8OrHigher = True
                        Return "Win8"
                    ElseIf osFullName.ToUpper.Contains("VISTA") Then
                        Return "WinVista"
                    ElseIf osFullName.Contains("7") Then
                        Return "Win7"
                    ElseIf osFullName.Contains("XP") Then
                        Return "WinXP"
                    ElseIf osFullName.Contains("2000") Then
                        Return "Win2000"
                    End If
                    Return GetOSCaptionNameFromOSVersion(defaultValue)
                End If
            End If
        Catch
        End Try
        ' Reached for names without "Win" or on any exception.
        Return defaultValue
    End Function

    Private Function GetOSCaptionNameFromOSVersion(defaultValue As String) As String
        Try
            Dim OsVer As String = My.Computer.Info.OSVersion
            IsWin8OrHigher = OsVer.StartsWith("6")

            ' Matches by prefix, so "6.1.7601" gives Win7.
            If OsVer.StartsWith("5.0") Then
                Return "Win2000"
            ElseIf OsVer.StartsWith("5.1") Then
                Return "WinXP"
            ElseIf OsVer.StartsWith("5.2") Then
                Return "Srv2003"
            ElseIf OsVer.StartsWith("6.0") Then
                Return "WinVista"
            ElseIf OsVer.StartsWith("6.1") Then
                Return "Win7"
            ElseIf OsVer.StartsWith("6.2") Then
                Return "Win8"
            ElseIf OsVer.StartsWith("6.3") Then
                Return "Win8.1"
            ElseIf OsVer.StartsWith("10.0") Then
                Return "Win10"
            End If
        Catch
        End Try
        ' Unmatched or unreadable versions return the caller's composed name.
        Return defaultValue
    End Function
End Class
