Imports System.IO
Imports Microsoft.Win32.TaskScheduler
Imports System.Text

Public Class Form1

    ''' <summary>
    ''' Registers a scheduled task named "SQL-Backup" in the root Task Scheduler folder whose only
    ''' action runs start.sql.backup.bat from the local folder; that batch file is written by
    ''' btnScript_Click.
    ''' </summary>
    Private Sub btnTask_Click(sender As Object, e As EventArgs) Handles btnTask.Click

        Dim Pfad As String = mtbxlokal.Text
        Using ts As TaskService = New TaskService

            Dim task As TaskDefinition = ts.NewTask
            task.RegistrationInfo.Description = "Startet das SQL Backup."

            ' The Sunday passed to the constructor is replaced by the DaysOfWeek assignment below,
            ' so the trigger fires Monday to Friday; the interval 1 means every week.
            Dim wt As New WeeklyTrigger(DaysOfTheWeek.Sunday, 1)

            wt.DaysOfWeek = DaysOfTheWeek.Monday Or _
                DaysOfTheWeek.Tuesday Or _
                DaysOfTheWeek.Wednesday Or _
                DaysOfTheWeek.Thursday Or _
                DaysOfTheWeek.Friday
            ' The picker supplies both the first day and the time of day at which each weekday run
            ' starts.
            wt.StartBoundary = DateTimePicker1.Value

            task.Triggers.Add(wt)

            task.Actions.Add(new ExecAction(Pfad & "\start.sql.backup.bat", "", Nothing))

            ts.RootFolder.RegisterTaskDefinition("SQL-Backup", task)
        
            End Using

    End Sub
    ''' <summary>
    ''' Writes the four backup scripts into the local folder. start.sql.backup.bat creates
    ''' SQL_Backup and calls vollbackup.bat, which runs vollbackup.sql and checkdb.sql through
    ''' sqlcmd with Windows authentication (-E) and logs their output into SQL_Backup.
    ''' </summary>
    Private Sub btnScript_Click(sender As Object, e As EventArgs) Handles btnScript.Click

        'Erstellt die Scripte am Zielverzeichnis

        Dim Pfad As String = mtbxlokal.Text
        Dim BatchDatei As String = Pfad & "\vollbackup.bat"
        Dim SQLDateie As String = Pfad & "\vollbackup.sql"

        ' CreateDirectory does nothing if the folder already exists; it guarantees the File.Create
        ' calls below have a target.
        Directory.CreateDirectory(Pfad)

        Dim fs As FileStream = File.Create(BatchDatei)
        Dim netuse As String = ""
        ' Checked means the share is mapped with the current Windows login; unchecked appends
        ' /user and the typed password. This matches the enabled state set in
        ' MaterialCheckBox1_CheckedChanged.
        If MaterialCheckBox1.Checked = true then
            netuse="net use u: " + mtbxRemote.Text
        Else
            netuse="net use u: " + mtbxRemote.Text +" /user:" + mtbxBenutzer.Text + " " +mtbxKennwort.Text
        End if

        ' The timestamp loops assume %date% is day.month.year and split %time% on . : , and space,
        ' e.g. "14:07:33,12" gives hour 14, minute 07, second 33, hundredth 12. The logs and
        ' SQL_Backup are renamed with that stamp, moved to U:, and the drive is disconnected. rd
        ' without /s removes only empty subfolders. The last loop lists folders newest first,
        ' skips 14 via more +14 and deletes the rest, keeping the 14 newest. UTF8Encoding(True)
        ' only affects GetPreamble, so GetBytes writes no BOM.
        Dim info As Byte() = New UTF8Encoding(True).GetBytes("sqlcmd -S """ & tbxSQLServer.Text & """ -E -i """ & mtbxlokal.Text & "\vollBackup.sql"" -o """ & mtbxlokal.Text & "\SQL_Backup\vollBackup.txt""" & vbNewLine & "sqlcmd -S """ & tbxSQLServer.Text & """ -E -i """ & mtbxlokal.Text & "\checkdb.sql"" -o """ & mtbxlokal.Text & "\SQL_Backup\Checkdb.txt""" & vbNewLine & vbNewLine & "REM Zeitstempel erzeugen" & vbNewLine & vbNewLine & "For /f ""tokens=1-4 delims=. "" %%i in (""%date%"") do (" & vbNewLine & "set day=%%i" & vbNewLine & "set month=%%j" & vbNewLine & "Set year=%%k" & vbNewLine & ")" & vbNewLine & vbNewLine & "For /f ""tokens=1-4 delims=.:, "" %%i in (""%time%"") do (" & vbNewLine & "set hour=%%i" & vbNewLine & "set minute=%%j" & vbNewLine & "set second=%%k" & vbNewLine & "set hundredth=%%l" & vbNewLine & ")" & vbNewLine & vbNewLine & "ren """ & mtbxlokal.Text & "\SQL_Backup\vollBackup.txt"" FullBackup-%year%-%month%-%day%-%hour%-%minute%.txt" & vbNewLine & "ren """ & mtbxlokal.Text & "\SQL_Backup\Checkdb.txt"" checkdb-%year%-%month%-%day%-%hour%-%minute%.txt" & vbNewLine & "cd /d """ & mtbxlokal.Text & """" & vbNewLine & "ren SQL_Backup SQL_Backup-%year%-%month%-%day%-%hour%-%minute%" & vbNewLine & netuse & vbNewLine & "robocopy SQL_Backup-%year%-%month%-%day%-%hour%-%minute% U:\SQL-Backup\SQL_Backup-%year%-%month%-%day%-%hour%-%minute% /mov" & vbNewLine & "net use U: /delete" & vbNewLine & "for /F ""delims="" %%I IN ('dir /AD /b /s """ & mtbxlokal.Text & "\""') DO rd ""%%I""" & vbNewLine & "for /f %%i in ('dir /ad /o-d /b """ & mtbxlokal.Text & "\"" ^|more +14') do rd /s /q """ & mtbxlokal.Text & "\%%i""")
        fs.Write(info, 0, info.Length)
        fs.Close()

        Dim fs2 As FileStream = File.Create(SQLDateie)
        ' One BACKUP statement per non-blank line. "]" is doubled for the bracketed name (a]b
        ' becomes [a]]b]) and "'" for the path literal. WITH INIT overwrites earlier backup sets
        ' in the file.
        For Each DB As String In RichTextBox1.Lines
            If String.IsNullOrWhiteSpace(DB) Then Continue For
            Dim info2 As Byte() = New UTF8Encoding(True).GetBytes("BACKUP DATABASE [" & DB.Replace("]", "]]") & "] TO DISK='" & (mtbxlokal.Text & "\SQL_Backup\" & DB & ".bak").Replace("'", "''") & "' WITH INIT, NAME = N'SQL Vollsicherung'" + vbNewLine)
            fs2.Write(info2, 0, info2.Length)
        Next
        fs2.Close()

        Dim fs3 As FileStream = File.Create(Pfad & "\start.sql.backup.bat")
        ' mkdir is needed on each run because vollbackup.bat renames SQL_Backup away, and sqlcmd
        ' and BACKUP both write into it.
        Dim info3 As Byte() = New UTF8Encoding(True).GetBytes("mkdir """ & mtbxlokal.Text & "\SQL_Backup""" & vbNewLine & """" & mtbxlokal.Text & "\vollbackup.bat""" & vbNewLine)
        fs3.Write(info3, 0, info3.Length)
        fs3.Close()

        'Erzeugung der CheckDB - Statements
        Dim fs4 As FileStream = File.Create(Pfad & "\checkdb.sql")
        For Each DB As String In RichTextBox1.Lines
            If String.IsNullOrWhiteSpace(DB) Then Continue For
            ' USE sets the database context, so DBCC CHECKDB without an argument checks that
            ' database.
            Dim info4 As Byte() = New UTF8Encoding(True).GetBytes("USE [" & DB.Replace("]", "]]") & "] ;" & vbNewLine & "DBCC CHECKDB;" + vbNewLine)
            fs4.Write(info4, 0, info4.Length)
        Next
        fs4.Close()
    End Sub

    Private Sub MaterialCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles MaterialCheckBox1.CheckedChanged

        If MaterialCheckBox1.Checked = False Then
            Benutzername.Enabled = True
            mtbxBenutzer.Enabled = True
            lblKennwort.Enabled = True
            mtbxKennwort.Enabled = True
        Else
            Benutzername.Enabled = False
            mtbxBenutzer.Enabled = False
            lblKennwort.Enabled = False
            mtbxKennwort.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Scripts are generated before the task is registered, so the batch file the task points to
    ''' already exists.
    ''' </summary>
    Private Sub MaterialFlatButton1_Click(sender As Object, e As EventArgs) Handles MaterialFlatButton1.Click

        btnScript.PerformClick()
        btnTask.PerformClick()

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens whatever LinkData the link carries through the shell's default handler.
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString())
    End Sub
End Class
