<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.btnTask = New MaterialSkin.Controls.MaterialFlatButton()
        Me.MaterialLabel1 = New MaterialSkin.Controls.MaterialLabel()
        Me.tbxSQLServer = New MaterialSkin.Controls.MaterialSingleLineTextField()
        Me.MaterialLabel2 = New MaterialSkin.Controls.MaterialLabel()
        Me.btnScript = New MaterialSkin.Controls.MaterialFlatButton()
        Me.MaterialLabel3 = New MaterialSkin.Controls.MaterialLabel()
        Me.mtbxlokal = New MaterialSkin.Controls.MaterialSingleLineTextField()
        Me.mtbxRemote = New MaterialSkin.Controls.MaterialSingleLineTextField()
        Me.MaterialLabel4 = New MaterialSkin.Controls.MaterialLabel()
        Me.Benutzername = New MaterialSkin.Controls.MaterialLabel()
        Me.mtbxBenutzer = New MaterialSkin.Controls.MaterialSingleLineTextField()
        Me.MaterialCheckBox1 = New MaterialSkin.Controls.MaterialCheckBox()
        Me.lblKennwort = New MaterialSkin.Controls.MaterialLabel()
        Me.mtbxKennwort = New MaterialSkin.Controls.MaterialSingleLineTextField()
        Me.MaterialLabel5 = New MaterialSkin.Controls.MaterialLabel()
        Me.MaterialFlatButton1 = New MaterialSkin.Controls.MaterialFlatButton()
        Me.MaterialLabel6 = New MaterialSkin.Controls.MaterialLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Roboto", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(273, 12)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(233, 109)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = "raEloakte" & Global.Microsoft.VisualBasic.ChrW(10) & "RAMICRO"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Roboto", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Roboto", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.Location = New System.Drawing.Point(241, 463)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(103, 29)
        Me.DateTimePicker1.TabIndex = 7
        Me.DateTimePicker1.Value = New Date(2016, 11, 1, 20, 0, 0, 0)
        '
        'btnTask
        '
        Me.btnTask.AutoSize = True
        Me.btnTask.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnTask.Depth = 0
        Me.btnTask.Location = New System.Drawing.Point(383, 456)
        Me.btnTask.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.btnTask.MouseState = MaterialSkin.MouseState.HOVER
        Me.btnTask.Name = "btnTask"
        Me.btnTask.Primary = False
        Me.btnTask.Size = New System.Drawing.Size(123, 36)
        Me.btnTask.TabIndex = 9
        Me.btnTask.Text = "Task erstellen"
        Me.btnTask.UseVisualStyleBackColor = True
        '
        'MaterialLabel1
        '
        Me.MaterialLabel1.AutoSize = True
        Me.MaterialLabel1.Depth = 0
        Me.MaterialLabel1.Font = New System.Drawing.Font("Roboto", 11.0!)
        Me.MaterialLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialLabel1.Location = New System.Drawing.Point(12, 9)
        Me.MaterialLabel1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel1.Name = "MaterialLabel1"
        Me.MaterialLabel1.Size = New System.Drawing.Size(184, 38)
        Me.MaterialLabel1.TabIndex = 18
        Me.MaterialLabel1.Text = "zu sichernde Datenbanken" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "eine pro Zeile"
        '
        'tbxSQLServer
        '
        Me.tbxSQLServer.Depth = 0
        Me.tbxSQLServer.Hint = ""
        Me.tbxSQLServer.Location = New System.Drawing.Point(273, 135)
        Me.tbxSQLServer.MouseState = MaterialSkin.MouseState.HOVER
        Me.tbxSQLServer.Name = "tbxSQLServer"
        Me.tbxSQLServer.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.tbxSQLServer.SelectedText = ""
        Me.tbxSQLServer.SelectionLength = 0
        Me.tbxSQLServer.SelectionStart = 0
        Me.tbxSQLServer.Size = New System.Drawing.Size(233, 23)
        Me.tbxSQLServer.TabIndex = 1
        Me.tbxSQLServer.UseSystemPasswordChar = False
        '
        'MaterialLabel2
        '
        Me.MaterialLabel2.AutoSize = True
        Me.MaterialLabel2.Depth = 0
        Me.MaterialLabel2.Font = New System.Drawing.Font("Roboto", 11.0!)
        Me.MaterialLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialLabel2.Location = New System.Drawing.Point(12, 139)
        Me.MaterialLabel2.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel2.Name = "MaterialLabel2"
        Me.MaterialLabel2.Size = New System.Drawing.Size(144, 19)
        Me.MaterialLabel2.TabIndex = 17
        Me.MaterialLabel2.Text = "SQL-Server[\Instanz]"
        '
        'btnScript
        '
        Me.btnScript.AutoSize = True
        Me.btnScript.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnScript.Depth = 0
        Me.btnScript.Location = New System.Drawing.Point(371, 417)
        Me.btnScript.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.btnScript.MouseState = MaterialSkin.MouseState.HOVER
        Me.btnScript.Name = "btnScript"
        Me.btnScript.Primary = False
        Me.btnScript.Size = New System.Drawing.Size(135, 36)
        Me.btnScript.TabIndex = 8
        Me.btnScript.Text = "Script erstellen"
        Me.btnScript.UseVisualStyleBackColor = True
        '
        'MaterialLabel3
        '
        Me.MaterialLabel3.AutoSize = True
        Me.MaterialLabel3.Depth = 0
        Me.MaterialLabel3.Font = New System.Drawing.Font("Roboto", 11.0!)
        Me.MaterialLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialLabel3.Location = New System.Drawing.Point(12, 189)
        Me.MaterialLabel3.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel3.Name = "MaterialLabel3"
        Me.MaterialLabel3.Size = New System.Drawing.Size(91, 19)
        Me.MaterialLabel3.TabIndex = 16
        Me.MaterialLabel3.Text = "Lokales Ziel"
        '
        'mtbxlokal
        '
        Me.mtbxlokal.Depth = 0
        Me.mtbxlokal.Hint = ""
        Me.mtbxlokal.Location = New System.Drawing.Point(273, 185)
        Me.mtbxlokal.MouseState = MaterialSkin.MouseState.HOVER
        Me.mtbxlokal.Name = "mtbxlokal"
        Me.mtbxlokal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.mtbxlokal.SelectedText = ""
        Me.mtbxlokal.SelectionLength = 0
        Me.mtbxlokal.SelectionStart = 0
        Me.mtbxlokal.Size = New System.Drawing.Size(233, 23)
        Me.mtbxlokal.TabIndex = 2
        Me.mtbxlokal.Text = "C:\SQL-Backup"
        Me.mtbxlokal.UseSystemPasswordChar = False
        '
        'mtbxRemote
        '
        Me.mtbxRemote.Depth = 0
        Me.mtbxRemote.Hint = ""
        Me.mtbxRemote.Location = New System.Drawing.Point(273, 246)
        Me.mtbxRemote.MouseState = MaterialSkin.MouseState.HOVER
        Me.mtbxRemote.Name = "mtbxRemote"
        Me.mtbxRemote.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.mtbxRemote.SelectedText = ""
        Me.mtbxRemote.SelectionLength = 0
        Me.mtbxRemote.SelectionStart = 0
        Me.mtbxRemote.Size = New System.Drawing.Size(233, 23)
        Me.mtbxRemote.TabIndex = 3
        Me.mtbxRemote.UseSystemPasswordChar = False
        '
        'MaterialLabel4
        '
        Me.MaterialLabel4.AutoSize = True
        Me.MaterialLabel4.Depth = 0
        Me.MaterialLabel4.Font = New System.Drawing.Font("Roboto", 11.0!)
        Me.MaterialLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialLabel4.Location = New System.Drawing.Point(16, 231)
        Me.MaterialLabel4.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel4.Name = "MaterialLabel4"
        Me.MaterialLabel4.Size = New System.Drawing.Size(237, 38)
        Me.MaterialLabel4.TabIndex = 15
        Me.MaterialLabel4.Text = "Netzwerkverzeichnis zum Sichern " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(\\SERVER\share]"
        '
        'Benutzername
        '
        Me.Benutzername.AutoSize = True
        Me.Benutzername.Depth = 0
        Me.Benutzername.Enabled = False
        Me.Benutzername.Font = New System.Drawing.Font("Roboto", 11.0!)
        Me.Benutzername.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Benutzername.Location = New System.Drawing.Point(12, 332)
        Me.Benutzername.MouseState = MaterialSkin.MouseState.HOVER
        Me.Benutzername.Name = "Benutzername"
        Me.Benutzername.Size = New System.Drawing.Size(104, 19)
        Me.Benutzername.TabIndex = 14
        Me.Benutzername.Text = "Benutzername"
        '
        'mtbxBenutzer
        '
        Me.mtbxBenutzer.Depth = 0
        Me.mtbxBenutzer.Enabled = False
        Me.mtbxBenutzer.Hint = ""
        Me.mtbxBenutzer.Location = New System.Drawing.Point(273, 328)
        Me.mtbxBenutzer.MouseState = MaterialSkin.MouseState.HOVER
        Me.mtbxBenutzer.Name = "mtbxBenutzer"
        Me.mtbxBenutzer.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.mtbxBenutzer.SelectedText = ""
        Me.mtbxBenutzer.SelectionLength = 0
        Me.mtbxBenutzer.SelectionStart = 0
        Me.mtbxBenutzer.Size = New System.Drawing.Size(233, 23)
        Me.mtbxBenutzer.TabIndex = 5
        Me.mtbxBenutzer.UseSystemPasswordChar = False
        '
        'MaterialCheckBox1
        '
        Me.MaterialCheckBox1.AutoSize = True
        Me.MaterialCheckBox1.Checked = True
        Me.MaterialCheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MaterialCheckBox1.Depth = 0
        Me.MaterialCheckBox1.Font = New System.Drawing.Font("Roboto", 10.0!)
        Me.MaterialCheckBox1.Location = New System.Drawing.Point(9, 283)
        Me.MaterialCheckBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.MaterialCheckBox1.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.MaterialCheckBox1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCheckBox1.Name = "MaterialCheckBox1"
        Me.MaterialCheckBox1.Ripple = True
        Me.MaterialCheckBox1.Size = New System.Drawing.Size(134, 30)
        Me.MaterialCheckBox1.TabIndex = 4
        Me.MaterialCheckBox1.Text = "ohne Anmeldung"
        Me.MaterialCheckBox1.ThreeState = True
        Me.MaterialCheckBox1.UseVisualStyleBackColor = True
        '
        'lblKennwort
        '
        Me.lblKennwort.AutoSize = True
        Me.lblKennwort.Depth = 0
        Me.lblKennwort.Enabled = False
        Me.lblKennwort.Font = New System.Drawing.Font("Roboto", 11.0!)
        Me.lblKennwort.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKennwort.Location = New System.Drawing.Point(12, 389)
        Me.lblKennwort.MouseState = MaterialSkin.MouseState.HOVER
        Me.lblKennwort.Name = "lblKennwort"
        Me.lblKennwort.Size = New System.Drawing.Size(72, 19)
        Me.lblKennwort.TabIndex = 13
        Me.lblKennwort.Text = "Kennwort"
        '
        'mtbxKennwort
        '
        Me.mtbxKennwort.Depth = 0
        Me.mtbxKennwort.Enabled = False
        Me.mtbxKennwort.Hint = ""
        Me.mtbxKennwort.Location = New System.Drawing.Point(273, 385)
        Me.mtbxKennwort.MouseState = MaterialSkin.MouseState.HOVER
        Me.mtbxKennwort.Name = "mtbxKennwort"
        Me.mtbxKennwort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.mtbxKennwort.SelectedText = ""
        Me.mtbxKennwort.SelectionLength = 0
        Me.mtbxKennwort.SelectionStart = 0
        Me.mtbxKennwort.Size = New System.Drawing.Size(233, 23)
        Me.mtbxKennwort.TabIndex = 6
        Me.mtbxKennwort.UseSystemPasswordChar = False
        '
        'MaterialLabel5
        '
        Me.MaterialLabel5.AutoSize = True
        Me.MaterialLabel5.Depth = 0
        Me.MaterialLabel5.Font = New System.Drawing.Font("Roboto", 11.0!)
        Me.MaterialLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialLabel5.Location = New System.Drawing.Point(12, 454)
        Me.MaterialLabel5.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel5.Name = "MaterialLabel5"
        Me.MaterialLabel5.Size = New System.Drawing.Size(167, 38)
        Me.MaterialLabel5.TabIndex = 12
        Me.MaterialLabel5.Text = "geplanten Task anlegen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MO-FR zum Zeitpunkt:"
        '
        'MaterialFlatButton1
        '
        Me.MaterialFlatButton1.AutoSize = True
        Me.MaterialFlatButton1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MaterialFlatButton1.Depth = 0
        Me.MaterialFlatButton1.Location = New System.Drawing.Point(377, 504)
        Me.MaterialFlatButton1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.MaterialFlatButton1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialFlatButton1.Name = "MaterialFlatButton1"
        Me.MaterialFlatButton1.Primary = False
        Me.MaterialFlatButton1.Size = New System.Drawing.Size(129, 36)
        Me.MaterialFlatButton1.TabIndex = 10
        Me.MaterialFlatButton1.Text = "Alles erstellen"
        Me.MaterialFlatButton1.UseVisualStyleBackColor = True
        '
        'MaterialLabel6
        '
        Me.MaterialLabel6.AutoSize = True
        Me.MaterialLabel6.Depth = 0
        Me.MaterialLabel6.Font = New System.Drawing.Font("Roboto", 11.0!)
        Me.MaterialLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialLabel6.Location = New System.Drawing.Point(3, 510)
        Me.MaterialLabel6.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialLabel6.Name = "MaterialLabel6"
        Me.MaterialLabel6.Size = New System.Drawing.Size(160, 19)
        Me.MaterialLabel6.TabIndex = 19
        Me.MaterialLabel6.Text = "© 2016 / Max Beispiel"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Roboto", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(3, 528)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(78, 19)
        Me.LinkLabel1.TabIndex = 11
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "beispiel.example"
        Me.LinkLabel1.Links(0).LinkData = "http://" & Me.LinkLabel1.Text
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 550)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.MaterialLabel6)
        Me.Controls.Add(Me.MaterialFlatButton1)
        Me.Controls.Add(Me.MaterialLabel5)
        Me.Controls.Add(Me.mtbxKennwort)
        Me.Controls.Add(Me.lblKennwort)
        Me.Controls.Add(Me.MaterialCheckBox1)
        Me.Controls.Add(Me.mtbxBenutzer)
        Me.Controls.Add(Me.Benutzername)
        Me.Controls.Add(Me.MaterialLabel4)
        Me.Controls.Add(Me.mtbxRemote)
        Me.Controls.Add(Me.tbxSQLServer)
        Me.Controls.Add(Me.mtbxlokal)
        Me.Controls.Add(Me.MaterialLabel3)
        Me.Controls.Add(Me.btnScript)
        Me.Controls.Add(Me.MaterialLabel2)
        Me.Controls.Add(Me.MaterialLabel1)
        Me.Controls.Add(Me.btnTask)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.Text = "SQL Express Backup Wizard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents btnTask As MaterialSkin.Controls.MaterialFlatButton
    Friend WithEvents MaterialLabel1 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents tbxSQLServer As MaterialSkin.Controls.MaterialSingleLineTextField
    Friend WithEvents MaterialLabel2 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents btnScript As MaterialSkin.Controls.MaterialFlatButton
    Friend WithEvents MaterialLabel3 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents mtbxlokal As MaterialSkin.Controls.MaterialSingleLineTextField
    Friend WithEvents mtbxRemote As MaterialSkin.Controls.MaterialSingleLineTextField
    Friend WithEvents MaterialLabel4 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents Benutzername As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents mtbxBenutzer As MaterialSkin.Controls.MaterialSingleLineTextField
    Friend WithEvents MaterialCheckBox1 As MaterialSkin.Controls.MaterialCheckBox
    Friend WithEvents lblKennwort As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents mtbxKennwort As MaterialSkin.Controls.MaterialSingleLineTextField
    Friend WithEvents MaterialLabel5 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents MaterialFlatButton1 As MaterialSkin.Controls.MaterialFlatButton
    Friend WithEvents MaterialLabel6 As MaterialSkin.Controls.MaterialLabel
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
