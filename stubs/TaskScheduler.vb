' Stand-in for the Windows Task Scheduler (the TaskScheduler package drives it through COM, which
' only Windows has), with only what Form1.btnTask_Click calls. Registering a task writes its
' definition, with every value set on it, to a file named after the task in the folder Tasks under
' the user's local application-data folder, replacing an earlier one of that name.
Imports System.IO

Namespace Global.Microsoft.Win32.TaskScheduler

    <Flags>
    Public Enum DaysOfTheWeek As Short
        Sunday = 1
        Monday = 2
        Tuesday = 4
        Wednesday = 8
        Thursday = 16
        Friday = 32
        Saturday = 64
    End Enum

    Public Class TaskService
        Implements IDisposable

        Public ReadOnly Property RootFolder As New TaskFolder

        Public Function NewTask() As TaskDefinition
            Return New TaskDefinition
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class TaskFolder
        Private Shared ReadOnly Folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Tasks")

        Public Sub RegisterTaskDefinition(path As String, definition As TaskDefinition)
            Dim lines As New List(Of String) From {"Description: " & definition.RegistrationInfo.Description}
            For Each trigger As WeeklyTrigger In definition.Triggers
                lines.Add("WeeklyTrigger: DaysOfWeek=" & trigger.DaysOfWeek.ToString() & "; WeeksInterval=" & trigger.WeeksInterval & "; StartBoundary=" & trigger.StartBoundary.ToString("s"))
            Next
            For Each action As ExecAction In definition.Actions
                lines.Add("ExecAction: Path=" & action.Path & "; Arguments=" & action.Arguments & "; WorkingDirectory=" & action.WorkingDirectory)
            Next
            Directory.CreateDirectory(Folder)
            File.WriteAllLines(IO.Path.Combine(Folder, path), lines)
        End Sub
    End Class

    Public Class TaskDefinition
        Public ReadOnly Property RegistrationInfo As New TaskRegistrationInfo
        Public ReadOnly Property Triggers As New List(Of WeeklyTrigger)
        Public ReadOnly Property Actions As New List(Of ExecAction)
    End Class

    Public Class TaskRegistrationInfo
        Public Property Description As String
    End Class

    Public Class WeeklyTrigger
        Public Property DaysOfWeek As DaysOfTheWeek
        Public Property WeeksInterval As Short
        Public Property StartBoundary As Date

        Public Sub New(daysOfWeek As DaysOfTheWeek, weeksInterval As Short)
            Me.DaysOfWeek = daysOfWeek
            Me.WeeksInterval = weeksInterval
        End Sub
    End Class

    Public Class ExecAction
        Public Property Path As String
        Public Property Arguments As String
        Public Property WorkingDirectory As String

        Public Sub New(path As String, arguments As String, workingDirectory As String)
            Me.Path = path
            Me.Arguments = arguments
            Me.WorkingDirectory = workingDirectory
        End Sub
    End Class

End Namespace
