Imports System.IO
Imports Xunit

' Each test fills the window as a user would, clicks, and reads what was written.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Registering the task named "SQL-Backup" writes its definition here, and no test removes it,
    ''' so each test that registers the task overwrites the same file.
    ''' </summary>
    Private Shared ReadOnly TaskFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Tasks", "SQL-Backup")
    ''' <summary>
    ''' A random folder name gives each test instance its own output folder, and the space in the
    ''' name checks that generated paths are quoted.
    ''' </summary>
    Private ReadOnly Ziel As String = Path.Combine(Path.GetTempPath(), "SQL Sicherung " & Path.GetRandomFileName())
    Private ReadOnly Form As New Form1

    Public Sub New()
        Form.Show()
        ' Two database names on separate lines; the second holds "]" and "'" so the expected
        ' scripts show "]" doubled inside brackets and "'" doubled inside SQL string literals.
        Form.Controls("RichTextBox1").Text = "Kanzlei" & vbLf & "Ak]te's"
        Form.Controls("tbxSQLServer").Text = "SRV\SQLEXPRESS"
        Form.Controls("mtbxlokal").Text = Ziel
        Form.Controls("mtbxRemote").Text = "\\nas\backup"
        ' This value becomes the trigger's StartBoundary, which the task file prints as
        ' 2026-12-16T21:30:00.
        CType(Form.Controls("DateTimePicker1"), DateTimePicker).Value = New Date(2026, 12, 16, 21, 30, 0)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        ' The recursive delete removes the scripts and any SQL_Backup subfolder; the check covers
        ' a test that never created the folder.
        If Directory.Exists(Ziel) Then Directory.Delete(Ziel, True)
    End Sub

    ''' <summary>
    ''' PerformClick raises the button's Click handler as a user click would; lookup is by control
    ''' name.
    ''' </summary>
    Private Sub Click(button As String)
        CType(Form.Controls(button), Button).PerformClick()
    End Sub

    Private Function Lines(name As String) As String()
        Return File.ReadAllLines(Path.Combine(Ziel, name))
    End Function

    <Fact>
    Public Sub ScriptErstellen_WritesTheScripts_WithAndWithoutLogin()
        Click("btnScript")

        Dim bat = Lines("vollbackup.bat")
        Assert.Equal("sqlcmd -S ""SRV\SQLEXPRESS"" -E -i """ & Ziel & "\vollBackup.sql"" -o """ & Ziel & "\SQL_Backup\vollBackup.txt""", bat(0))
        Assert.Contains("for /F ""delims="" %%I IN ('dir /AD /b /s """ & Ziel & "\""') DO rd ""%%I""", bat)
        Assert.Contains("net use u: \\nas\backup", bat)
        Assert.Equal({"BACKUP DATABASE [Kanzlei] TO DISK='" & Ziel & "\SQL_Backup\Kanzlei.bak' WITH INIT, NAME = N'SQL Vollsicherung'",
                      "BACKUP DATABASE [Ak]]te's] TO DISK='" & Ziel & "\SQL_Backup\Ak]te''s.bak' WITH INIT, NAME = N'SQL Vollsicherung'"}, Lines("vollbackup.sql"))
        Assert.Equal({"mkdir """ & Ziel & "\SQL_Backup""", """" & Ziel & "\vollbackup.bat"""}, Lines("start.sql.backup.bat"))
        Assert.Equal({"USE [Kanzlei] ;", "DBCC CHECKDB;", "USE [Ak]]te's] ;", "DBCC CHECKDB;"}, Lines("checkdb.sql"))

        Dim ohneAnmeldung = CType(Form.Controls("MaterialCheckBox1"), CheckBox)
        Dim login = {"Benutzername", "mtbxBenutzer", "lblKennwort", "mtbxKennwort"}
        ' The "without login" box starts checked, so the four login controls start disabled, and
        ' toggling it switches them.
        Assert.All(login, Sub(name) Assert.False(Form.Controls(name).Enabled))
        ohneAnmeldung.Checked = False
        Assert.All(login, Sub(name) Assert.True(Form.Controls(name).Enabled))
        Form.Controls("mtbxBenutzer").Text = "sicherung"
        Form.Controls("mtbxKennwort").Text = "geheim"
        Click("btnScript")
        ' With the box unchecked, user name and password are appended to the net use line.
        Assert.Contains("net use u: \\nas\backup /user:sicherung geheim", Lines("vollbackup.bat"))
        ohneAnmeldung.Checked = True
        Assert.All(login, Sub(name) Assert.False(Form.Controls(name).Enabled))
    End Sub

    <Fact>
    Public Sub TaskErstellen_RegistersTheWeekdayTask()
        Click("btnTask")

        ' The five weekday flags print as a comma list in value order; Arguments and
        ' WorkingDirectory stay empty.
        Assert.Equal({"Description: Startet das SQL Backup.",
                      "WeeklyTrigger: DaysOfWeek=Monday, Tuesday, Wednesday, Thursday, Friday; WeeksInterval=1; StartBoundary=2026-12-16T21:30:00",
                      "ExecAction: Path=" & Ziel & "\start.sql.backup.bat; Arguments=; WorkingDirectory="}, File.ReadAllLines(TaskFile))
    End Sub

    <Fact>
    Public Sub AllesErstellen_WritesTheScriptsAndRegistersTheTask()
        ' This button must both write the scripts and register the task, so one line from each
        ' output is checked.
        Click("MaterialFlatButton1")

        Assert.Equal({"mkdir """ & Ziel & "\SQL_Backup""", """" & Ziel & "\vollbackup.bat"""}, Lines("start.sql.backup.bat"))
        Assert.Contains("ExecAction: Path=" & Ziel & "\start.sql.backup.bat; Arguments=; WorkingDirectory=", File.ReadAllLines(TaskFile))
    End Sub

End Class
