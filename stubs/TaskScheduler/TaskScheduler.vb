' Stand-in for the Windows Task Scheduler managed API (Microsoft.Win32.TaskScheduler), written so
' that RallaTix can run on this Linux/Mono machine, which has no Windows Task Scheduler.
' It holds only the types and members RallaTix calls. Each task is an XML file named after the
' task in one folder: the environment variable RALLATIX_TASKS_DIR if set, otherwise
' <CommonApplicationData>/TaskScheduler. Nothing here ever starts a task.

Imports System.Globalization
Imports System.IO
Imports System.Xml.Linq

Namespace Microsoft.Win32.TaskScheduler

    ''' <summary>How a task's account logs on. The values are those of the real API.</summary>
    Public Enum TaskLogonType
        None = 0
        Password = 1
        S4U = 2
        InteractiveToken = 3
        Group = 4
        ServiceAccount = 5
        InteractiveTokenOrPassword = 6
    End Enum

    ''' <summary>What RegisterTaskDefinition may do. The values are those of the real API.</summary>
    Public Enum TaskCreation
        Create = 2
        Update = 4
        CreateOrUpdate = 6
    End Enum

    ''' <summary>Entry point. Opens the folder where the task files are kept.</summary>
    Public Class TaskService
        Implements IDisposable

        Private ReadOnly _dir As String

        Public Sub New()
            _dir = TaskStore.StoreDirectory()
        End Sub

        ''' <summary>The task with this name, or Nothing when there is none.</summary>
        Public Function GetTask(ByVal taskPath As String) As Task
            Return TaskStore.Load(_dir, taskPath)
        End Function

        Public ReadOnly Property RootFolder As TaskFolder
            Get
                Return New TaskFolder(_dir)
            End Get
        End Property

        ''' <summary>A new, empty definition, not yet registered.</summary>
        Public Function NewTask() As TaskDefinition
            Return New TaskDefinition()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Nothing is held open between calls.
        End Sub
    End Class

    ''' <summary>The root task folder. Every task lives directly in it.</summary>
    Public Class TaskFolder

        Private ReadOnly _dir As String

        Friend Sub New(ByVal dir As String)
            _dir = dir
        End Sub

        ''' <summary>Creates or replaces the task. The user is the definition's Principal.UserId.</summary>
        Public Function RegisterTaskDefinition(ByVal path As String, ByVal definition As TaskDefinition) As Task
            If definition Is Nothing Then Throw New ArgumentNullException("definition")
            Return RegisterTaskDefinition(path, definition, TaskCreation.CreateOrUpdate, definition.Principal.UserId, Nothing, definition.Principal.LogonType)
        End Function

        ''' <summary>
        ''' Registers the task under userId with logonType. The password is not stored: this
        ''' stand-in runs nothing, so it has no use for it. An empty userId means the current user.
        ''' </summary>
        Public Function RegisterTaskDefinition(ByVal path As String, ByVal definition As TaskDefinition, ByVal createType As TaskCreation, ByVal userId As String, Optional ByVal password As String = Nothing, Optional ByVal logonType As TaskLogonType = TaskLogonType.S4U, Optional ByVal sddl As String = Nothing) As Task
            If definition Is Nothing Then Throw New ArgumentNullException("definition")
            Dim file As String = TaskStore.FileFor(_dir, path)
            Dim exists As Boolean = System.IO.File.Exists(file)
            If exists AndAlso (createType And TaskCreation.Update) = 0 Then
                Throw New IOException("Cannot create a task that already exists: " & path)
            End If
            If Not exists AndAlso (createType And TaskCreation.Create) = 0 Then
                Throw New FileNotFoundException("The task does not exist: " & path, file)
            End If

            If String.IsNullOrEmpty(userId) Then userId = Environment.UserDomainName & "\" & Environment.UserName
            definition.Principal.UserId = userId
            definition.Principal.LogonType = logonType

            ' Updating a task keeps its run history.
            Dim lastRun As DateTime = DateTime.MinValue
            Dim missed As Integer = 0
            If exists Then
                Dim old As Task = TaskStore.Load(_dir, path)
                lastRun = old.LastRunTime
                missed = old.NumberOfMissedRuns
            End If

            Dim t As New Task(TaskStore.TaskName(path), file, definition, lastRun, missed)
            TaskStore.Save(t)
            Return t
        End Function

        ''' <summary>Removes the task. A missing task raises an error unless exceptionOnNotExists is False.</summary>
        Public Sub DeleteTask(ByVal name As String, Optional ByVal exceptionOnNotExists As Boolean = True)
            Dim file As String = TaskStore.FileFor(_dir, name)
            If System.IO.File.Exists(file) Then
                System.IO.File.Delete(file)
            ElseIf exceptionOnNotExists Then
                Throw New FileNotFoundException("The task does not exist: " & name, file)
            End If
        End Sub
    End Class

    ''' <summary>A registered task, as read from its file.</summary>
    Public Class Task

        Private ReadOnly _name As String
        Private ReadOnly _file As String
        Private ReadOnly _definition As TaskDefinition
        Private ReadOnly _lastRun As DateTime
        Private ReadOnly _missed As Integer

        Friend Sub New(ByVal name As String, ByVal file As String, ByVal definition As TaskDefinition, ByVal lastRun As DateTime, ByVal missed As Integer)
            _name = name
            _file = file
            _definition = definition
            _lastRun = lastRun
            _missed = missed
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property Definition As TaskDefinition
            Get
                Return _definition
            End Get
        End Property

        ''' <summary>Whether the task may run. Setting it saves the task file at once.</summary>
        Public Property Enabled As Boolean
            Get
                Return _definition.Settings.Enabled
            End Get
            Set(ByVal value As Boolean)
                _definition.Settings.Enabled = value
                TaskStore.Save(Me)
            End Set
        End Property

        ''' <summary>
        ''' The earliest next run over the enabled triggers, or DateTime.MinValue when the task is
        ''' disabled or has no enabled trigger.
        ''' </summary>
        Public ReadOnly Property NextRunTime As DateTime
            Get
                If Not Enabled Then Return DateTime.MinValue
                Dim now As DateTime = DateTime.Now
                Dim best As DateTime = DateTime.MinValue
                For Each trig As DailyTrigger In _definition.Triggers
                    If trig.Enabled Then
                        Dim n As DateTime = trig.NextRunAfter(now)
                        If best = DateTime.MinValue OrElse n < best Then best = n
                    End If
                Next
                Return best
            End Get
        End Property

        ''' <summary>When the task last ran, or DateTime.MinValue when it never has.</summary>
        Public ReadOnly Property LastRunTime As DateTime
            Get
                Return _lastRun
            End Get
        End Property

        Public ReadOnly Property NumberOfMissedRuns As Integer
            Get
                Return _missed
            End Get
        End Property

        ''' <summary>Saves changes made to Definition since the task was read.</summary>
        Public Sub RegisterChanges()
            TaskStore.Save(Me)
        End Sub

        Friend ReadOnly Property FilePath As String
            Get
                Return _file
            End Get
        End Property
    End Class

    ''' <summary>Everything that describes a task.</summary>
    Public Class TaskDefinition
        Public ReadOnly Property Actions As New ActionCollection()
        Public ReadOnly Property Triggers As New TriggerCollection()
        Public ReadOnly Property Settings As New TaskSettings()
        Public ReadOnly Property Principal As New TaskPrincipal()
        Public ReadOnly Property RegistrationInfo As New TaskRegistrationInfo()
    End Class

    Public Class TaskSettings
        Public Property Enabled As Boolean = True
        ''' <summary>Run as soon as possible after a start time was missed.</summary>
        Public Property StartWhenAvailable As Boolean = False
    End Class

    Public Class TaskPrincipal
        ''' <summary>The account the task runs as, e.g. "SYSTEM".</summary>
        Public Property UserId As String = ""
        Public Property LogonType As TaskLogonType = TaskLogonType.S4U
    End Class

    Public Class TaskRegistrationInfo
        Public Property Description As String = ""
        Public Property Author As String = ""
    End Class

    ''' <summary>Runs a program with arguments.</summary>
    Public Class ExecAction
        Public Property Path As String = ""
        Public Property Arguments As String = ""
        Public Property WorkingDirectory As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal path As String, Optional ByVal arguments As String = Nothing, Optional ByVal workingDirectory As String = Nothing)
            Me.Path = If(path, "")
            Me.Arguments = If(arguments, "")
            Me.WorkingDirectory = If(workingDirectory, "")
        End Sub

        ''' <summary>The command line: the path, then the arguments if there are any.</summary>
        Public Overrides Function ToString() As String
            If Arguments = "" Then Return Path
            Return Path & " " & Arguments
        End Function
    End Class

    Public Class ActionCollection
        Inherits System.Collections.ObjectModel.Collection(Of ExecAction)

        ''' <summary>Adds the action and returns it.</summary>
        Public Shadows Function Add(ByVal action As ExecAction) As ExecAction
            MyBase.Add(action)
            Return action
        End Function

        ''' <summary>Adds an ExecAction made from these values and returns it.</summary>
        Public Shadows Function Add(ByVal path As String, Optional ByVal arguments As String = Nothing, Optional ByVal workingDirectory As String = Nothing) As ExecAction
            Return Add(New ExecAction(path, arguments, workingDirectory))
        End Function

        ''' <summary>Like the real API: the one action's text, or a note when there are several.</summary>
        Public Overrides Function ToString() As String
            If Count = 1 Then Return Item(0).ToString()
            If Count > 1 Then Return "Multiple actions defined"
            Return ""
        End Function
    End Class

    ''' <summary>Starts the task at the time of StartBoundary every DaysInterval days.</summary>
    Public Class DailyTrigger

        Private _days As Short = 1

        ''' <summary>The first start. It defaults to now, to the second.</summary>
        Public Property StartBoundary As DateTime = NowToTheSecond()
        Public Property Enabled As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal daysInterval As Short)
            Me.DaysInterval = daysInterval
        End Sub

        Private Shared Function NowToTheSecond() As DateTime
            Dim now As DateTime = DateTime.Now
            Return New DateTime(now.Ticks - now.Ticks Mod TimeSpan.TicksPerSecond)
        End Function

        ''' <summary>Days between runs, 1 or more.</summary>
        Public Property DaysInterval As Short
            Get
                Return _days
            End Get
            Set(ByVal value As Short)
                If value < 1 Then Throw New ArgumentOutOfRangeException("DaysInterval", "DaysInterval must be 1 or more.")
                _days = value
            End Set
        End Property

        ''' <summary>The first start time StartBoundary + k * DaysInterval days that is later than now.</summary>
        Friend Function NextRunAfter(ByVal now As DateTime) As DateTime
            If StartBoundary > now Then Return StartBoundary
            Dim k As Long = CLng(Math.Floor((now - StartBoundary).TotalDays / DaysInterval))
            Dim t As DateTime = StartBoundary.AddDays(k * DaysInterval)
            While t <= now
                t = t.AddDays(DaysInterval)
            End While
            Return t
        End Function

        ''' <summary>E.g. "At 3:00 PM every day" or "At 3:00 AM every 2 days".</summary>
        Public Overrides Function ToString() As String
            Dim time As String = StartBoundary.ToString("h:mm tt", CultureInfo.InvariantCulture)
            If DaysInterval = 1 Then Return "At " & time & " every day"
            Return "At " & time & " every " & DaysInterval & " days"
        End Function
    End Class

    Public Class TriggerCollection
        Inherits System.Collections.ObjectModel.Collection(Of DailyTrigger)

        ''' <summary>Adds the trigger and returns it.</summary>
        Public Shadows Function Add(ByVal trigger As DailyTrigger) As DailyTrigger
            MyBase.Add(trigger)
            Return trigger
        End Function

        ''' <summary>Like the real API: the one trigger's text, or a note when there are several.</summary>
        Public Overrides Function ToString() As String
            If Count = 1 Then Return Item(0).ToString()
            If Count > 1 Then Return "Multiple triggers defined"
            Return ""
        End Function
    End Class

    ''' <summary>Reads and writes the task files.</summary>
    Friend NotInheritable Class TaskStore

        Private Const TimeFormat As String = "yyyy-MM-ddTHH:mm:ss"

        Private Sub New()
        End Sub

        Friend Shared Function StoreDirectory() As String
            Dim dir As String = Environment.GetEnvironmentVariable("RALLATIX_TASKS_DIR")
            If String.IsNullOrEmpty(dir) Then
                dir = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "TaskScheduler")
            End If
            Return dir
        End Function

        ''' <summary>The task name without a leading "\" (the root folder).</summary>
        Friend Shared Function TaskName(ByVal taskPath As String) As String
            If String.IsNullOrEmpty(taskPath) Then Throw New ArgumentException("A task needs a name.", "taskPath")
            Dim name As String = taskPath.TrimStart("\"c)
            If name = "" Then Throw New ArgumentException("A task needs a name.", "taskPath")
            Return name
        End Function

        Friend Shared Function FileFor(ByVal dir As String, ByVal taskPath As String) As String
            Dim name As String = TaskName(taskPath)
            For Each c As Char In Path.GetInvalidFileNameChars()
                name = name.Replace(c, "_"c)
            Next
            name = name.Replace("\"c, "_"c).Replace("/"c, "_"c)
            Return Path.Combine(dir, name & ".xml")
        End Function

        Friend Shared Function Load(ByVal dir As String, ByVal taskPath As String) As Task
            Dim file As String = FileFor(dir, taskPath)
            If Not System.IO.File.Exists(file) Then Return Nothing

            Dim root As XElement = XDocument.Load(file).Root
            Dim def As New TaskDefinition()

            Dim reg As XElement = root.Element("RegistrationInfo")
            If reg IsNot Nothing Then
                def.RegistrationInfo.Description = Text(reg, "Description", "")
                def.RegistrationInfo.Author = Text(reg, "Author", "")
            End If

            Dim pri As XElement = root.Element("Principal")
            If pri IsNot Nothing Then
                def.Principal.UserId = Text(pri, "UserId", "")
                def.Principal.LogonType = CType([Enum].Parse(GetType(TaskLogonType), Text(pri, "LogonType", "S4U")), TaskLogonType)
            End If

            Dim st As XElement = root.Element("Settings")
            If st IsNot Nothing Then
                def.Settings.Enabled = Boolean.Parse(Text(st, "Enabled", "true"))
                def.Settings.StartWhenAvailable = Boolean.Parse(Text(st, "StartWhenAvailable", "false"))
            End If

            Dim trs As XElement = root.Element("Triggers")
            If trs IsNot Nothing Then
                For Each e As XElement In trs.Elements("DailyTrigger")
                    Dim d As New DailyTrigger()
                    d.StartBoundary = ParseTime(Text(e, "StartBoundary", ""))
                    d.DaysInterval = Short.Parse(Text(e, "DaysInterval", "1"), CultureInfo.InvariantCulture)
                    d.Enabled = Boolean.Parse(Text(e, "Enabled", "true"))
                    def.Triggers.Add(d)
                Next
            End If

            Dim acs As XElement = root.Element("Actions")
            If acs IsNot Nothing Then
                For Each e As XElement In acs.Elements("Exec")
                    def.Actions.Add(Text(e, "Command", ""), Text(e, "Arguments", ""), Text(e, "WorkingDirectory", ""))
                Next
            End If

            ' Nothing on this machine runs tasks, so these change only if something writes them
            ' into the file.
            Dim lastRun As DateTime = DateTime.MinValue
            Dim lastText As String = Text(root, "LastRunTime", "")
            If lastText <> "" Then lastRun = ParseTime(lastText)
            Dim missed As Integer = Integer.Parse(Text(root, "NumberOfMissedRuns", "0"), CultureInfo.InvariantCulture)

            Return New Task(Text(root, "Name", TaskName(taskPath)), file, def, lastRun, missed)
        End Function

        Friend Shared Sub Save(ByVal t As Task)
            Dim def As TaskDefinition = t.Definition

            Dim trs As New XElement("Triggers")
            For Each d As DailyTrigger In def.Triggers
                trs.Add(New XElement("DailyTrigger",
                    New XElement("StartBoundary", d.StartBoundary.ToString(TimeFormat, CultureInfo.InvariantCulture)),
                    New XElement("DaysInterval", d.DaysInterval.ToString(CultureInfo.InvariantCulture)),
                    New XElement("Enabled", Flag(d.Enabled))))
            Next

            Dim acs As New XElement("Actions")
            For Each a As ExecAction In def.Actions
                acs.Add(New XElement("Exec",
                    New XElement("Command", a.Path),
                    New XElement("Arguments", a.Arguments),
                    New XElement("WorkingDirectory", a.WorkingDirectory)))
            Next

            Dim root As New XElement("Task",
                New XElement("Name", t.Name),
                New XElement("RegistrationInfo",
                    New XElement("Description", def.RegistrationInfo.Description),
                    New XElement("Author", def.RegistrationInfo.Author)),
                New XElement("Principal",
                    New XElement("UserId", def.Principal.UserId),
                    New XElement("LogonType", def.Principal.LogonType.ToString())),
                New XElement("Settings",
                    New XElement("Enabled", Flag(def.Settings.Enabled)),
                    New XElement("StartWhenAvailable", Flag(def.Settings.StartWhenAvailable))),
                trs,
                acs)
            If t.LastRunTime <> DateTime.MinValue Then
                root.Add(New XElement("LastRunTime", t.LastRunTime.ToString(TimeFormat, CultureInfo.InvariantCulture)))
            End If
            root.Add(New XElement("NumberOfMissedRuns", t.NumberOfMissedRuns.ToString(CultureInfo.InvariantCulture)))

            Directory.CreateDirectory(Path.GetDirectoryName(t.FilePath))
            Dim doc As New XDocument(root)
            doc.Save(t.FilePath)
        End Sub

        Private Shared Function Text(ByVal parent As XElement, ByVal name As String, ByVal fallback As String) As String
            Dim e As XElement = parent.Element(name)
            If e Is Nothing Then Return fallback
            Return e.Value
        End Function

        Private Shared Function Flag(ByVal value As Boolean) As String
            If value Then Return "true"
            Return "false"
        End Function

        Private Shared Function ParseTime(ByVal value As String) As DateTime
            Return DateTime.ParseExact(value, TimeFormat, CultureInfo.InvariantCulture)
        End Function
    End Class

End Namespace
