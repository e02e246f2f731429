''' <summary>
''' Immutable set of strings describing one installable application, stored at construction and read
''' back through properties. ToString and CompareTo both use the application name. Lists therefore
''' show entries by that name and sort them case-insensitively.
''' </summary>
Friend Class InstallationInfo

    Implements IComparable(Of InstallationInfo)

    ''' <summary>
    ''' All arguments are positional strings in the order checkbox name, switch, app name, download,
    ''' local file, shortcut, process, so swapping two still compiles.
    ''' </summary>
    Friend Sub New( _
        ByVal appCheckBoxName As String, _
        ByVal processSwitch As String, _
        ByVal appName As String, _
        ByVal download As String, _
        ByVal localFile As String, _
        ByVal shortcut As String, _
        ByVal process As String)
        ' Every Nothing argument becomes an empty string, so no property ever returns Nothing.
        Me._AppCheckBoxName = If(appCheckBoxName, String.Empty)
        Me._ProcessSwitch = If(processSwitch, String.Empty)
        Me._AppName = If(appName, String.Empty)
        Me._Download = If(download, String.Empty)
        Me._LocalFile = If(localFile, String.Empty)
        Me._Shortcut = If(shortcut, String.Empty)
        Me._Process = If(process, String.Empty)
    End Sub

    Public ReadOnly Property AppCheckBoxName As String
        Get
            Return Me._AppCheckBoxName
        End Get
    End Property
    Private _AppCheckBoxName As String

    Public ReadOnly Property ProcessSwitch As String
        Get
            Return Me._ProcessSwitch
        End Get
    End Property
    Private _ProcessSwitch As String

    Public ReadOnly Property AppName As String
        Get
            Return Me._AppName
        End Get
    End Property
    Private _AppName As String

    Public ReadOnly Property Download As String
        Get
            Return Me._Download
        End Get
    End Property
    Private _Download As String

    Public ReadOnly Property LocalFile As String
        Get
            Return Me._LocalFile
        End Get
    End Property
    Private _LocalFile As String

    Public ReadOnly Property Shortcut As String
        Get
            Return Me._Shortcut
        End Get
    End Property
    Private _Shortcut As String

    Public ReadOnly Property Process As String
        Get
            Return Me._Process
        End Get
    End Property
    Private _Process As String

    Public Overrides Function ToString() As String
        Return Me.AppName
    End Function

    ''' <summary>
    ''' Orders by AppName only, so two entries with equal names but different downloads compare as
    ''' 0.
    ''' </summary>
    Public Function CompareTo(ByVal other As InstallationInfo) As Integer Implements IComparable(Of InstallationInfo).CompareTo
        ' A missing other instance sorts first, so this instance compares greater.
        If IsNothing(other) Then
            Return 1
        ElseIf IsNothing(Me.AppName) AndAlso IsNothing(other.AppName) Then
            Return 0
        ElseIf IsNothing(other.AppName) Then
            Return 1
        Else
            ' The comparison ignores case: "alpha" against "Beta" is negative, and "App" against
            ' "app" is 0.
            Return String.Compare(Me.AppName, other.AppName, True)
        End If
    End Function

End Class
