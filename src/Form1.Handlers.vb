' Drives the main window of a chat bot. On load it reads twelve profile, server and game settings
' into the controls, lists saved log files and prints a welcome banner to the console box; if any
' of that fails, it builds the Data folder tree and writes blank defaults. Text typed in the input
' boxes is either echoed to the console or, when it starts with the trigger in TextBox36,
' dispatched as a command. On a confirmed exit the console is appended to a per-day file under
' Data\Logs, and those files can be viewed or deleted from the log list. Other handlers save
' settings, store CD keys per game, toggle the lower area and swap tray icons.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents butHidetab As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents IcoRecruit As System.Windows.Forms.NotifyIcon
    Friend WithEvents IcoSecurity As System.Windows.Forms.NotifyIcon
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblTopic As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents CmbHelp As System.Windows.Forms.ComboBox
    Friend WithEvents lstLogfiles As System.Windows.Forms.ListBox
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TimIdle As System.Windows.Forms.Timer

    Dim Logs() As String
    Dim Trigger As String
    Dim interval As Integer

    Private Sub butHideTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHidetab.Click

        ' 617 is the full height and 455 hides the lower area. Any other height, such as one left
        ' by a manual resize, is treated as hidden and restored to 617.
        If Me.Height = 617 Then
            Me.Height = 455
            butHidetab.Text = "Show Tab"
        Else
            Me.Height = 617
            butHidetab.Text = "Hide Tab"
        End If
    End Sub

    Private Sub CmbHelp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbHelp.SelectedIndexChanged

        lblTopic.Text = CmbHelp.Text

        ' Only the two listed topics change the help text. Any other selection updates the label
        ' but leaves RichTextBox1 as it was.
        Select Case CmbHelp.SelectedItem
            Case "Reading Logfiles" : RichTextBox1.Text = My.Resources.Logfiles
            Case "CDKeys" : RichTextBox1.Text = My.Resources.CDKeys

        End Select

    End Sub
    ''' <summary>
    ''' Ends the program at once unless the machine name, user name and screen size all equal fixed
    ''' values, then shows a pre-alpha greeting.
    ''' </summary>
    Private Sub Testing()
        If My.Computer.Name <> "SYNETRO" Then End
        If My.User.Name <> "Synetro\Zenlebex" Then End
        If My.Computer.Screen.Bounds.Size.ToString <> "{Width=1280, Height=800}" Then End
        MsgBox("Welcome to the Pre-Alpha", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Pre-Alpha")
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any error below jumps to NewBot, such as a missing Logs folder in Directories or
        ' non-numeric text in TextBox22. The steps after the failing line are skipped, so on a
        ' first run the banner and the idle settings are not applied.
        On Error GoTo NewBot

        ' These twelve keys must match the ones written by SaveDefaultSettings and Button9_Click.
        ' A key renamed in only one place loads as its default.
        TextBox11.Text = Config.GetSettingStr("Profile", "Username", "")
        TextBox10.Text = Config.GetSettingStr("Profile", "Password", "")
        ComboBox7.Text = Config.GetSettingStr("Server", "BNLS Server", "")
        ComboBox8.Text = Config.GetSettingStr("Server", "Battle.Net Server", "")
        ComboBox4.Text = Config.GetSettingStr("Game", "Client", "")
        ComboBox3.Text = Config.GetSettingStr("Game", "CD-Key", "")
        ComboBox2.Text = Config.GetSettingStr("Game", "Expansion CD-Key", "")
        TextBox6.Text = Config.GetSettingStr("Profile", "Home Channel", "")
        TextBox9.Text = Config.GetSettingStr("Game", "Verbyte", "")
        TextBox36.Text = Config.GetSettingStr("Profile", "Trigger", "")
        TextBox8.Text = Config.GetSettingStr("Profile", "E-Mail", "")
        CheckBox11.Checked = Config.GetSettingBool("Game", "D2 Realms", False)

        ' Runs after the settings are loaded, so if the Data\Logs folder is missing, the loaded
        ' values are already in the controls before the jump to NewBot.
        Directories()
        ' DateString and TimeOfDay are read once, so every banner line carries the same timestamp.
        Dim datesent As String = DateString
        Dim timesent As String = CStr(TimeOfDay)

        'Welcome
        RichTextBox5.Text = RichTextBox5.Text & vbCrLf & datesent & " : " & timesent & " : " & "Welcome to Hallucination Bot"
        RichTextBox5.Text = RichTextBox5.Text & vbCrLf & datesent & " : " & timesent & " : " & "By: BraraZo AKA Synetro"
        RichTextBox5.Text = RichTextBox5.Text & vbCrLf & datesent & " : " & timesent & " : " & "Website: http://www.hallucination-bot.example"
        RichTextBox5.Text = RichTextBox5.Text & vbCrLf & datesent & " : " & timesent & " : " & "Project By : BelbeTor"
        RichTextBox5.Text = RichTextBox5.Text & vbCrLf & datesent & " : " & timesent & " : " & "Website: http://www.studio.example"
        RichTextBox5.Text = RichTextBox5.Text & vbCrLf & datesent & " : " & timesent & " : " & "___________________________________________________________________________________"

        If Idle = True Then RadioButton19.Checked = True Else RadioButton20.Checked = True
        If Greet = True Then RadioButton21.Checked = True Else RadioButton22.Checked = True

        ' The interval field keeps the entered value divided by 100, while the timer gets the raw
        ' value in milliseconds. For example, "60000" gives interval 600 and a 60 second timer.
        ' Int drops any fraction, and the division result is rounded to fit the Integer. A value
        ' below 1 makes the timer assignment throw, which also lands in NewBot.
        interval = CInt(Int(TextBox22.Text))
        interval = interval / 100
        TimIdle.Interval = CInt(TextBox22.Text)

        ' Without this exit, the normal path would fall through into the NewBot label and reset
        ' every setting to blank.
        Exit Sub
NewBot:
        Newbot()
    End Sub

    Private Sub Directories()
        Dim strLogFile As String
        Dim strFilename As String
        ' GetFiles returns full paths, and the folder prefix is stripped to leave bare file names.
        ' Button6_Click and Button7_Click join those names back onto the same folder path.
        ' GetFiles throws if the folder is missing, and Form1_Load catches that.
        For Each strLogFile In System.IO.Directory.GetFiles(Application.StartupPath & Chr(92) + "Data" + Chr(92) + "Logs" + Chr(92))
            strFilename = strLogFile.Replace(Application.StartupPath & Chr(92) + "Data" + Chr(92) + "Logs" + Chr(92), "")
            lstLogfiles.Items.Add(strFilename)
        Next
    End Sub

    Private Sub Newbot()
        ' CreateDirectory also creates missing parent folders and does nothing for folders that
        ' already exist, so this can run over an existing tree without error.
        System.IO.Directory.CreateDirectory(Application.StartupPath & Chr(92) + "Data")
        System.IO.Directory.CreateDirectory(Application.StartupPath & Chr(92) + "Data" + Chr(92) + "Logs")
        System.IO.Directory.CreateDirectory(Application.StartupPath & Chr(92) + "Data" + Chr(92) + "Profiles")
        System.IO.Directory.CreateDirectory(Application.StartupPath & Chr(92) + "Data" + Chr(92) + "Hashes")
        System.IO.Directory.CreateDirectory(Application.StartupPath & Chr(92) + "Data" + Chr(92) + "CDKeys")
        ' Overwrites all twelve settings with blanks and False, including any values that existed
        ' before the error that led here.
        SaveDefaultSettings()
    End Sub

    Private Sub SaveDefaultSettings()
        Config.SaveSettingStr("Profile", "Username", "")
        Config.SaveSettingStr("Profile", "Password", "")
        Config.SaveSettingStr("Server", "BNLS Server", "")
        Config.SaveSettingStr("Server", "Battle.Net Server", "")
        Config.SaveSettingStr("Game", "Client", "")
        Config.SaveSettingStr("Game", "CD-Key", "")
        Config.SaveSettingStr("Game", "Expansion CD-Key", "")
        Config.SaveSettingStr("Profile", "Home Channel", "")
        Config.SaveSettingStr("Game", "Verbyte", "")
        Config.SaveSettingStr("Profile", "Trigger", "")
        Config.SaveSettingStr("Profile", "E-Mail", "")
        Config.SaveSettingBool("Game", "D2 Realms", False)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim datesent As String = DateString

        Dim varExit As Integer

        ' MsgBox returns vbCancel when the user declines. Setting e.Cancel keeps the form open and
        ' skips the log write below.
        varExit = MsgBox("Would you like to Exit Hallucination Bot?", vbOKCancel, "Quit?")
        If varExit = vbCancel Then
            e.Cancel = True
        End If

        If e.Cancel = True Then
        Else
            ' The console is saved under a file named by today's DateString, so all sessions on
            ' one day append to one file. End then stops the process.
            LogWrite(datesent)

            End
        End If
    End Sub

    ''' <summary>
    ''' Turns slashes into hyphens, so "a/b/c" becomes "a-b-c". The ByRef argument itself is not
    ''' changed.
    ''' </summary>
    Private Function ConvertDatetime(ByRef timedate As String)
        Return timedate.Replace("/", "-")
    End Function

    Public Sub LogWrite(ByVal datesent As String)
        Dim intLine As Integer
        Dim arrLine() As String
        Dim varLogFile As String

        ' No extension is added, so the file name is exactly the date text, which is what
        ' Directories later lists back.
        varLogFile = Application.StartupPath & Chr(92) + "Data" + Chr(92) + "Logs" + Chr(92) & datesent
        ' True opens the file in append mode, creating it if needed. Each entry of Lines is
        ' written followed by CRLF, so the log keeps the console's line breaks.
        Using LogWriter As New System.IO.StreamWriter(varLogFile, True)
            arrLine = RichTextBox5.Lines
            For intLine = 0 To arrLine.Length - 1
                LogWriter.Write(arrLine(intLine))
                LogWriter.Write(vbCrLf)
            Next intLine
            LogWriter.Close()
        End Using

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Cleared first so that an earlier log does not stay on screen when nothing is selected.
        RichTextBox6.Text = ""

        ' With no log selected, nothing is opened.
        If lstLogfiles.SelectedItem Is Nothing Then Exit Sub
        Dim sr As New IO.StreamReader(Application.StartupPath & Chr(92) + "Data" + Chr(92) + "Logs" + Chr(92) & lstLogfiles.SelectedItem.ToString)
        RichTextBox6.Text = sr.ReadToEnd()
        sr.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim datesent As String = DateString
        Dim strtimesent As String = CStr(TimeOfDay)
        ' TextBox2's text is placed before TextBox3's and is kept between sends; only TextBox3 is
        ' cleared.
        Dim textsent As String = TextBox2.Text & TextBox3.Text
        TextBox3.Text = ""

        ' An empty trigger matches every string, so all input then goes to Functions. For example,
        ' with trigger "." the input ".Idle On" reaches Functions and matches ".idle on".
        If textsent.StartsWith(TextBox36.Text) Then
            Functions(textsent)
        Else
            RichTextBox5.Text = RichTextBox5.Text & vbCrLf & datesent & " : " & strtimesent & " : " & textsent
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Deletes the file first, then drops the same name from the list. If the delete throws,
        ' the list is left unchanged. With no log selected, nothing is deleted.
        If lstLogfiles.SelectedItem Is Nothing Then Exit Sub
        System.IO.File.Delete(Application.StartupPath & Chr(92) + "Data" + Chr(92) + "Logs" + Chr(92) & lstLogfiles.SelectedItem.ToString)
        lstLogfiles.Items.Remove(lstLogfiles.SelectedItem.ToString)
    End Sub

    Private Sub Functions(ByVal textsent As String)
        Dim datesent As String = DateString
        Dim strtimesent As String = CStr(TimeOfDay)
        ' Only the command after the trigger is lowercased; the trigger is compared exactly as it
        ' stands in TextBox36.
        Select Case TextBox36.Text & LCase(Mid(textsent, Len(TextBox36.Text) + 1))
            ' "unload" returns without printing anything. "quit" ends the process at once through
            ' End, so the exit prompt and the log write in Form1_FormClosing are not reached.
            Case TextBox36.Text & "unload" : Exit Sub
            Case TextBox36.Text & "quit" : End
            ' Only when Idle is currently off: checks Enable, which sets the flag, and prints.
            Case TextBox36.Text & "idle on" : If Idle = False Then RadioButton19.Checked = True : RichTextBox5.Text = RichTextBox5.Text & vbCrLf & datesent & " : " & strtimesent & " : Idle Activated"
            ' Only when Idle is currently on: checks Disable, which clears the flag, and prints.
            Case TextBox36.Text & "idle off" : If Idle = True Then RadioButton20.Checked = True : RichTextBox5.Text = RichTextBox5.Text & vbCrLf & datesent & " : " & strtimesent & " : Idle Deactivated"
            ' For example, with trigger "." the input ".dance" prints ".dance is not a valid
            ' command" in its original casing.
            Case Else : RichTextBox5.Text = RichTextBox5.Text & vbCrLf & datesent & " : " & strtimesent & " : " & textsent & " is not a valid command" 'Default
        End Select
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Writes the same twelve keys that Form1_Load reads. Nothing is checked, so blank fields
        ' are stored as blanks.
        Config.SaveSettingStr("Profile", "Username", TextBox11.Text)
        Config.SaveSettingStr("Profile", "Password", TextBox10.Text)
        Config.SaveSettingStr("Server", "BNLS Server", ComboBox7.Text)
        Config.SaveSettingStr("Server", "Battle.Net Server", ComboBox8.Text)
        Config.SaveSettingStr("Game", "Client", ComboBox4.Text)
        Config.SaveSettingStr("Game", "CD-Key", ComboBox3.Text)
        Config.SaveSettingStr("Game", "Expansion CD-Key", ComboBox2.Text)
        Config.SaveSettingStr("Profile", "Home Channel", TextBox6.Text)
        Config.SaveSettingStr("Game", "Verbyte", TextBox9.Text)
        Config.SaveSettingStr("Profile", "Trigger", TextBox36.Text)
        Config.SaveSettingStr("Profile", "E-Mail", TextBox8.Text)
        Config.SaveSettingBool("Game", "D2 Realms", CheckBox11.Checked)
    End Sub
#Region " Set ICons "

    Private Sub RadioButton29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton29.CheckedChanged
        ' When this option loses its check, RadioButton38 is checked, and its handler hides
        ' IcoRecruit.
        If RadioButton29.Checked = True Then
            IcoSecurity.Icon = My.Resources.Security_5_icon
        Else
            RadioButton38.Checked = True
        End If
    End Sub

    Private Sub RadioButton30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton30.CheckedChanged
        ' This handler and the next three run on both check and uncheck, so unchecking one of
        ' these options also sets its icon.
        IcoSecurity.Icon = My.Resources.Security_4_icon
    End Sub

    Private Sub RadioButton31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton31.CheckedChanged
        IcoSecurity.Icon = My.Resources.Security_3_icon
    End Sub

    Private Sub RadioButton32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton32.CheckedChanged
        IcoSecurity.Icon = My.Resources.Security_2_icon
    End Sub

    Private Sub RadioButton33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton33.CheckedChanged
        IcoSecurity.Icon = My.Resources.Security_1_icon
    End Sub

    Private Sub RadioButton34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton34.CheckedChanged
        ' RadioButton34 through RadioButton37 all set the same Recruiting_1_icon, so switching
        ' among them does not change the picture; each one fires on uncheck as well.
        IcoRecruit.Icon = My.Resources.Recruiting_1_icon
    End Sub

    Private Sub RadioButton35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton35.CheckedChanged
        IcoRecruit.Icon = My.Resources.Recruiting_1_icon
    End Sub

    Private Sub RadioButton36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton36.CheckedChanged
        IcoRecruit.Icon = My.Resources.Recruiting_1_icon
    End Sub

    Private Sub RadioButton37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton37.CheckedChanged
        IcoRecruit.Icon = My.Resources.Recruiting_1_icon
    End Sub

    ''' <summary>
    ''' Hides the recruit icon; choosing any other recruit option unchecks this one and shows it.
    ''' </summary>
    Private Sub RadioButton38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton38.CheckedChanged
        IcoRecruit.Visible = Not RadioButton38.Checked
    End Sub

#End Region

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only the first checked option is used. It adds the key to that option's in-memory list
        ' and appends the key as one line to its own file under Data\CDKeys, a folder that Newbot
        ' creates. With no option checked nothing happens, and blank text is stored like any other
        ' key.
        If RadioButton1.Checked = True Then
            strWarcraftIIKey.Add(TextBox1.Text)
            ' Append mode creates the file on first use and keeps the keys already stored in it.
            Using W2Keys As New System.IO.StreamWriter(Application.StartupPath + Chr(92) + "Data" + Chr(92) + "CDKeys" + Chr(92) + "WarcraftIIKeys", True)
                W2Keys.WriteLine(TextBox1.Text)
                W2Keys.Close()
            End Using
        ElseIf RadioButton2.Checked = True Then
            strStarcraftKey.Add(TextBox1.Text)
            Using StarKeys As New System.IO.StreamWriter(Application.StartupPath + Chr(92) + "Data" + Chr(92) + "CDKeys" + Chr(92) + "StarcraftKeys", True)
                StarKeys.WriteLine(TextBox1.Text)
                StarKeys.Close()
            End Using
        ElseIf RadioButton3.Checked = True Then
            strDiabloIIKey.Add(TextBox1.Text)
            Using D2Keys As New System.IO.StreamWriter(Application.StartupPath + Chr(92) + "Data" + Chr(92) + "CDKeys" + Chr(92) + "DiabloIIKeys", True)
                D2Keys.WriteLine(TextBox1.Text)
                D2Keys.Close()
            End Using
        ElseIf RadioButton4.Checked = True Then
            strDiabloIIExpKey.Add(TextBox1.Text)
            Using D2EXPKeys As New System.IO.StreamWriter(Application.StartupPath + Chr(92) + "Data" + Chr(92) + "CDKeys" + Chr(92) + "DiabloIIEXPKeys", True)
                D2EXPKeys.WriteLine(TextBox1.Text)
                D2EXPKeys.Close()
            End Using
        ElseIf RadioButton5.Checked = True Then
            strWarcraftIIIKey.Add(TextBox1.Text)
            Using W3Keys As New System.IO.StreamWriter(Application.StartupPath + Chr(92) + "Data" + Chr(92) + "CDKeys" + Chr(92) + "WarcraftIIIKeys", True)
                W3Keys.WriteLine(TextBox1.Text)
                W3Keys.Close()
            End Using
        ElseIf RadioButton6.Checked = True Then
            strWarcraftIIIEXPKey.Add(TextBox1.Text)
            Using W3EXPKeys As New System.IO.StreamWriter(Application.StartupPath + Chr(92) + "Data" + Chr(92) + "CDKeys" + Chr(92) + "WarcraftIIIEXPKeys", True)
                W3EXPKeys.WriteLine(TextBox1.Text)
                W3EXPKeys.Close()
            End Using
        ElseIf RadioButton7.Checked = True Then
            strStarcraftIIKey.Add(TextBox1.Text)
            Using SCIIKeys As New System.IO.StreamWriter(Application.StartupPath + Chr(92) + "Data" + Chr(92) + "CDKeys" + Chr(92) + "StarcraftIIKeys", True)
                SCIIKeys.WriteLine(TextBox1.Text)
                SCIIKeys.Close()
            End Using
        ElseIf RadioButton8.Checked = True Then
            strDiabloIIIKey.Add(TextBox1.Text)
            Using D3Keys As New System.IO.StreamWriter(Application.StartupPath + Chr(92) + "Data" + Chr(92) + "CDKeys" + Chr(92) + "DiabloIIIKeys", True)
                D3Keys.WriteLine(TextBox1.Text)
                D3Keys.Close()
            End Using
        ElseIf RadioButton9.Checked = True Then
            strHallucinationKey.Add(TextBox1.Text)
            Using HallucinationKeys As New System.IO.StreamWriter(Application.StartupPath + Chr(92) + "Data" + Chr(92) + "CDKeys" + Chr(92) + "HallucinationKeys", True)
                HallucinationKeys.WriteLine(TextBox1.Text)
                HallucinationKeys.Close()
            End Using
        End If
    End Sub

End Class
