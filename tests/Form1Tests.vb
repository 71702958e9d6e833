' Every test drives one real Form1 through its controls, in the Data folder beside the runner.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    Private ReadOnly DataPath As String = Application.StartupPath & "\Data"

    ''' <summary>
    ''' Starts Form1 as the program does: Show raises Form1_Load.
    ''' </summary>
    Private Function StartForm() As HallucinationBot.Form1
        Dim Form As New HallucinationBot.Form1
        ' The form is shown but never closed, so each test leaves its form open while the next one
        ' starts.
        Form.Show()
        Return Form
    End Function

    ''' <summary>
    ''' Removes Data, so that Form1_Load falls into Newbot as on the first start.
    ''' </summary>
    Private Function FirstStart() As HallucinationBot.Form1
        ' The Exists check is needed because Directory.Delete throws when the folder is absent, as
        ' it is before the very first test. The True argument removes the subfolders and files
        ' left by earlier tests.
        If Directory.Exists(DataPath) Then Directory.Delete(DataPath, True)
        Return StartForm()
    End Function

    ''' <summary>
    ''' Button1 treats TextBox3 as the outgoing line. The tests expect the console RichTextBox5 to
    ''' gain a line ending in " : " plus the text, and TextBox3 to be emptied afterwards.
    ''' </summary>
    Private Sub Send(ByVal Form As HallucinationBot.Form1, ByVal text As String)
        Form.TextBox3.Text = text
        Form.Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' A button on a tab that is not shown takes no click, so the CDKeys tab is chosen first.
    ''' </summary>
    Private Sub AddKey(ByVal Form As HallucinationBot.Form1, ByVal game As RadioButton, ByVal key As String)
        Form.TabBox.SelectedTab = Form.TabPage9
        ' The checked radio button decides which game's key list receives the key that Button3
        ' stores.
        game.Checked = True
        Form.TextBox1.Text = key
        Form.Button3.PerformClick()
    End Sub

    <Fact>
    Public Sub FirstStartMakesTheDataFoldersAndBlankConfig()
        FirstStart()
        ' A first start is expected to create all four subfolders under Data, not just the Data
        ' folder itself.
        For Each folder As String In {"Logs", "Profiles", "Hashes", "CDKeys"}
            Assert.True(Directory.Exists(DataPath & "\" & folder), folder)
        Next
        Dim Config As New HallucinationBot.ApplicationSettings.AppSettings(DataPath & "\Config")
        ' Passing "missing" as the default lets an empty result prove the key was written with a
        ' blank value rather than left out of Config.
        Assert.Equal("", Config.GetSettingStr("Profile", "Username", "missing"))
        Assert.Equal("", Config.GetSettingStr("Server", "Battle.Net Server", "missing"))
        Assert.Equal("", Config.GetSettingStr("Profile", "E-Mail", "missing"))
        ' The Diablo II realm option is stored as the text "False", not as an empty value.
        Assert.Equal("False", Config.GetSettingStr("Game", "D2 Realms", "missing"))
    End Sub

    <Fact>
    Public Sub SendAddsPlainTextAndRunsTriggerCommands()
        Dim Form As HallucinationBot.Form1 = FirstStart()
        ' TextBox36 holds the trigger prefix. With ".", a line starting with a dot runs as a
        ' command, and any other line is echoed as plain text.
        Form.TextBox36.Text = "."
        Send(Form, "hello there")
        Assert.EndsWith(" : hello there", Form.RichTextBox5.Text)
        Assert.Equal("", Form.TextBox3.Text)
        Send(Form, ".dance")
        ' An unknown command is not sent as text; the console reports it as invalid instead.
        Assert.EndsWith(" : .dance is not a valid command", Form.RichTextBox5.Text)
        Send(Form, ".idle on")
        Assert.EndsWith(" : Idle Activated", Form.RichTextBox5.Text)
        ' ".idle on" records its state by checking RadioButton19, which the next test relies on.
        Assert.True(Form.RadioButton19.Checked)
        Send(Form, ".idle off")
        Assert.EndsWith(" : Idle Deactivated", Form.RichTextBox5.Text)
        ' ".unload" is expected to write nothing, so the console is snapshotted and compared
        ' whole.
        Dim Before As String = Form.RichTextBox5.Text
        Send(Form, ".unload")
        Assert.Equal(Before, Form.RichTextBox5.Text)
    End Sub

    <Fact>
    Public Sub IdleEnableAndDisableSetTheFlagTheIdleCommandsRead()
        Dim Form As HallucinationBot.Form1 = FirstStart()
        Form.TextBox36.Text = "."
        ' Because the idle commands read the radio buttons, pre-checking RadioButton19 makes
        ' ".idle on" a no-op. Likewise, RadioButton20 makes ".idle off" silent.
        Form.RadioButton19.Checked = True
        Dim Before As String = Form.RichTextBox5.Text
        Send(Form, ".idle on")
        Assert.Equal(Before, Form.RichTextBox5.Text)
        Form.RadioButton20.Checked = True
        Before = Form.RichTextBox5.Text
        Send(Form, ".idle off")
        Assert.Equal(Before, Form.RichTextBox5.Text)
    End Sub

    <Fact>
    Public Sub SavedLoginDetailsSurviveLaterStarts()
        Dim Form As HallucinationBot.Form1 = FirstStart()
        Form.TextBox11.Text = "Zenlebex"
        Form.TextBox10.Text = "secret"
        Form.ComboBox7.Text = "jbls.org"
        Form.ComboBox8.Text = "useast.battle.net"
        Form.ComboBox4.Text = "Starcraft"
        Form.ComboBox3.Text = "KEY-ONE"
        Form.ComboBox2.Text = "EXP-ONE"
        Form.TextBox6.Text = "Clan Home"
        Form.TextBox9.Text = "D3"
        Form.TextBox36.Text = "!"
        Form.TextBox8.Text = "zen@mail.example"
        Form.CheckBox11.Checked = True
        ' Button9 saves the profile, and its tab is selected first so that the click is taken.
        Form.TabBox.SelectedTab = Form.TabPage4
        Form.Button9.PerformClick()

        ' Running two later starts shows that a load does not overwrite the values it has just
        ' read. Each start also shows the welcome text in the console.
        For start As Integer = 1 To 2
            Form = StartForm()
            Assert.Contains("Welcome to Hallucination Bot", Form.RichTextBox5.Text)
            Assert.Equal({"Zenlebex", "secret", "jbls.org", "useast.battle.net", "Starcraft", "KEY-ONE", "EXP-ONE", "Clan Home", "D3", "!", "zen@mail.example"},
                         {Form.TextBox11.Text, Form.TextBox10.Text, Form.ComboBox7.Text, Form.ComboBox8.Text, Form.ComboBox4.Text, Form.ComboBox3.Text,
                          Form.ComboBox2.Text, Form.TextBox6.Text, Form.TextBox9.Text, Form.TextBox36.Text, Form.TextBox8.Text})
            Assert.True(Form.CheckBox11.Checked)
        Next
        ' Reading Config directly confirms which sections the saved values land in, apart from
        ' what the form displays.
        Dim Config As New HallucinationBot.ApplicationSettings.AppSettings(DataPath & "\Config")
        Assert.Equal("Zenlebex", Config.GetSettingStr("Profile", "Username", ""))
        Assert.Equal("useast.battle.net", Config.GetSettingStr("Server", "Battle.Net Server", ""))
    End Sub

    <Fact>
    Public Sub AddKeyStoresKeysThatTheViewBoxShows()
        Dim Form As HallucinationBot.Form1 = FirstStart()
        AddKey(Form, Form.RadioButton6, "W3X-ONE")
        AddKey(Form, Form.RadioButton6, "W3X-TWO")
        ' RadioButton9 files keys as the BETA key and RadioButton7 as Starcraft II, as the
        ' matching view selections below show.
        AddKey(Form, Form.RadioButton9, "BETA-ONE")
        AddKey(Form, Form.RadioButton7, "SC2-ONE")
        ' ComboBox1 picks which game's keys appear in RichTextBox3. The trailing "" in Lines means
        ' every key, including the last, is followed by a line break, so two keys give three
        ' lines.
        Form.ComboBox1.SelectedItem = "Warcraft III: Frozen Throne"
        Assert.Equal({"W3X-ONE", "W3X-TWO", ""}, Form.RichTextBox3.Lines)
        Form.ComboBox1.SelectedItem = "HallucinationBot BETA Key"
        Assert.Equal({"BETA-ONE", ""}, Form.RichTextBox3.Lines)
        Form.ComboBox1.SelectedItem = "Starcraft II"
        Assert.Equal({"SC2-ONE", ""}, Form.RichTextBox3.Lines)
    End Sub

    <Fact>
    Public Sub ClientListsTheStoredKeysOfThatGame()
        Dim Form As HallucinationBot.Form1 = FirstStart()
        AddKey(Form, Form.RadioButton6, "W3X-ONE")
        AddKey(Form, Form.RadioButton6, "W3X-TWO")
        ' Choosing a client in ComboBox4 refills ComboBox3 with that game's keys and no blank
        ' entry. A game with no stored keys leaves it empty.
        Form.ComboBox4.SelectedItem = "Warcraft III: Frozen Throne"
        Assert.Equal({"W3X-ONE", "W3X-TWO"}, Form.ComboBox3.Items.Cast(Of String))
        Form.ComboBox4.SelectedItem = "Diablo 3"
        Assert.Empty(Form.ComboBox3.Items)
    End Sub

    <Fact>
    Public Sub LogfilesAreListedOpenedAndDeleted()
        FirstStart()
        ' The log file is written before StartForm because the list is filled on load.
        File.WriteAllText(DataPath & "\Logs\01-02-2026", "an old session")
        Dim Form As HallucinationBot.Form1 = StartForm()
        ' Mono lists the name with a leading "/", which Open and Delete join back all the same.
        Assert.EndsWith("01-02-2026", Assert.Single(Form.lstLogfiles.Items))
        ' Buttons 6 and 7 sit on TabPage5, which must be shown for their clicks to act.
        Form.TabBox.SelectedTab = Form.TabPage5
        ' With no log selected, Open and Delete do nothing.
        Form.Button6.PerformClick()
        Form.Button7.PerformClick()
        Assert.True(File.Exists(DataPath & "\Logs\01-02-2026"))
        Form.lstLogfiles.SelectedIndex = 0
        ' Button6 loads the selected log into RichTextBox6, and Button7 deletes the file and drops
        ' it from the list.
        Form.Button6.PerformClick()
        Assert.Equal("an old session", Form.RichTextBox6.Text)
        Form.Button7.PerformClick()
        Assert.False(File.Exists(DataPath & "\Logs\01-02-2026"))
        Assert.Empty(Form.lstLogfiles.Items)
    End Sub

    <Fact>
    Public Sub LogWriteAppendsTheConsoleToTheDaysLog()
        Dim Form As HallucinationBot.Form1 = FirstStart()
        Send(Form, "hello")
        ' LogWrite takes the log file name, here the day's date string, and appends the whole
        ' console each call. For console lines "a" and "b", one call writes "a", CRLF, "b", CRLF,
        ' so two calls give that text twice.
        Form.LogWrite(DateString)
        Form.LogWrite(DateString)
        Dim Lines As String() = Form.RichTextBox5.Lines
        Dim Once As String = String.Join(vbCrLf, Lines) & vbCrLf
        Assert.Equal(Once & Once, File.ReadAllText(DataPath & "\Logs\" & DateString))
    End Sub

    <Fact>
    Public Sub HelpTopicShowsItsTextAndOtherTopicsKeepIt()
        ' The help and about checks call StartForm without FirstStart, so they do not depend on
        ' the state of Data.
        Dim Form As HallucinationBot.Form1 = StartForm()
        Form.CmbHelp.SelectedItem = "CDKeys"
        Assert.Equal("CDKeys", Form.lblTopic.Text)
        Assert.Contains("Add Key", Form.RichTextBox1.Text)
        ' Choosing "Other" updates the topic label but leaves the previous help text in
        ' RichTextBox1.
        Form.CmbHelp.SelectedItem = "Other"
        Assert.Equal("Other", Form.lblTopic.Text)
        Assert.Contains("Add Key", Form.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub AboutTextsAndImagesComeFromTheResources()
        Dim Form As HallucinationBot.Form1 = StartForm()
        Assert.Contains("Hallucination Bot", Form.RichTextBox2.Text)
        Assert.Contains("BraraZo", Form.Label3.Text)
        Assert.Contains("5 - Emergency", Form.Label29.Text)
        Assert.NotNull(Form.PictureBox1.Image)
        Assert.NotNull(Form.PictureBox2.Image)
        Assert.NotNull(Form.IcoSecurity.Icon)
    End Sub

    <Fact>
    Public Sub HideTabTogglesTheHeight()
        Dim Form As HallucinationBot.Form1 = StartForm()
        ' The height is set to 617 first, so the toggle is tested from a known value: it drops to
        ' 455, then returns to 617, with the caption switching each time.
        Form.Height = 617
        Form.butHidetab.PerformClick()
        Assert.Equal(455, Form.Height)
        Assert.Equal("Show Tab", Form.butHidetab.Text)
        Form.butHidetab.PerformClick()
        Assert.Equal(617, Form.Height)
        Assert.Equal("Hide Tab", Form.butHidetab.Text)
    End Sub

    <Fact>
    Public Sub LeavingSecurityLevelFiveTurnsRecruitingOff()
        Dim Form As HallucinationBot.Form1 = StartForm()
        ' RadioButton34 is checked first so that a later uncheck is visible. Per the test name,
        ' RadioButton29 is level five: it keeps RadioButton38 off, while moving to RadioButton30
        ' checks RadioButton38 and clears RadioButton34.
        Form.RadioButton34.Checked = True
        Form.RadioButton29.Checked = True
        Assert.False(Form.RadioButton38.Checked)
        Form.RadioButton30.Checked = True
        Assert.True(Form.RadioButton38.Checked)
        Assert.False(Form.RadioButton34.Checked)
    End Sub

    <Fact>
    Public Sub DelayKeepsDigitsOnly()
        Dim Form As HallucinationBot.Form1 = StartForm()
        Form.TextBox22.Text = "4500"
        Assert.Equal("4500", Form.TextBox22.Text)
        ' A single non-digit clears the whole field rather than stripping the letter, so "12a"
        ' becomes "" and not "12".
        Form.TextBox22.Text = "12a"
        Assert.Equal("", Form.TextBox22.Text)
    End Sub
End Class
