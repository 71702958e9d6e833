' Loads per-title key lists from text files in the Data\CDKeys folder under the application's
' startup path and shows them two ways: as one block of text in RichTextBox3, or as one ComboBox3
' item per line. Each dropdown handler maps the chosen item text to a file name, checks that the
' file exists, then reads it, and both handlers write the shared blnExists flag. Four radio button
' handlers set the Idle and Greet flags. A text box handler empties its contents as soon as any
' character other than a digit appears.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Choosing an item here fills RichTextBox3 with the whole matching key file.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Receives the full text of the selected key file, with its line breaks kept.
    ''' </summary>
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Holds whether the key file of the game just chosen exists.
    ''' </summary>
    Dim blnExists As Boolean
    ''' <summary>
    ''' Shows the chosen title's key file as raw text. If the file is missing, a message box appears
    ''' and the previous contents of RichTextBox3 stay as they were.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Case labels must match the item text exactly, including spaces and capitals. String
        ' Select Case follows the Option Compare setting, which is Binary unless set otherwise.
        Select Case ComboBox1.Text
            Case "Warcraft II"
                ' Checking first turns a missing file into a message instead of the
                ' FileNotFoundException that the StreamReader constructor would throw.
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\WarcraftIIKeys")
                If blnExists Then
                    ' The True argument turns on byte order mark detection, so files saved as
                    ' UTF-16 or UTF-8 with a BOM decode correctly. Files without a BOM are read as
                    ' UTF-8. The Using block closes the file as soon as it has been read.
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\WarcraftIIKeys", True) ' Loads WarcraftIIKeys file.
                        ' ReadToEnd replaces the box's entire contents rather than appending to
                        ' them.
                        RichTextBox3.Text = SR.ReadToEnd()
                    End Using
                Else
                    ' Every case repeats the same pattern. Adding a title needs a new Case whose
                    ' text matches the dropdown item and the file name, plus the same case in the
                    ' ComboBox4 handler below.
                    MsgBox("There are no Warcraft II CD Keys", MsgBoxStyle.Information, "Error: Not Found")
                End If
            Case "Starcraft"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\StarcraftKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\StarcraftKeys", True) ' Loads StarcraftKeys file.
                        RichTextBox3.Text = SR.ReadToEnd()
                    End Using
                Else
                    MsgBox("There are no Starcraft CD Keys", MsgBoxStyle.Information, "Error: Not Found")
                End If
            Case "Diablo II"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\DiabloIIKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\DiabloIIKeys", True) ' Loads DiabloIIKeys file.
                        RichTextBox3.Text = SR.ReadToEnd()
                    End Using
                Else
                    MsgBox("There are no Diablo II CD Keys", MsgBoxStyle.Information, "Error: Not Found")
                End If
            Case "Diablo II: Lord of Destruction"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\DiabloIIEXPKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\DiabloIIEXPKeys", True) ' Loads DiabloIIEXPKeys file.
                        RichTextBox3.Text = SR.ReadToEnd()
                    End Using
                Else
                    MsgBox("There are no Diablo II: Lord of Destruction CD Keys", MsgBoxStyle.Information, "Error: Not Found")
                End If
            Case "Warcraft III: Reign of Chaos"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\WarcraftIIIKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\WarcraftIIIKeys", True) ' Loads WarcraftIIIKeys file.
                        RichTextBox3.Text = SR.ReadToEnd()
                    End Using
                Else
                    MsgBox("There are no Warcraft III: Reign of Chaos CD Keys", MsgBoxStyle.Information, "Error: Not Found")
                End If
            Case "Warcraft III: Frozen Throne"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\WarcraftIIIEXPKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\WarcraftIIIEXPKeys", True) ' Loads WarcraftIIIEXPKeys file.
                        RichTextBox3.Text = SR.ReadToEnd()
                    End Using
                Else
                    MsgBox("There are no Warcraft III: Frozen Throne CD Keys", MsgBoxStyle.Information, "Error: Not Found")
                End If
            Case "Starcraft II"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\StarcraftIIKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\StarcraftIIKeys", True) ' Loads StarcraftIIKeys file.
                        RichTextBox3.Text = SR.ReadToEnd()
                    End Using
                Else
                    MsgBox("There are no Starcraft II CD Keys", MsgBoxStyle.Information, "Error: Not Found")
                End If
            Case "Diablo 3"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\DiabloIIIKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\DiabloIIIKeys", True) ' Loads DiabloIIIKeys file.
                        RichTextBox3.Text = SR.ReadToEnd()
                    End Using
                Else
                    MsgBox("There are no Diablo 3 CD Keys", MsgBoxStyle.Information, "Error: Not Found")
                End If
            Case "HallucinationBot BETA Key"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\HallucinationKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\HallucinationKeys", True) ' Loads HallucinationKeys file.
                        RichTextBox3.Text = SR.ReadToEnd()
                    End Using
                Else
                    MsgBox("There are no Hallucination BETA Keys", MsgBoxStyle.Information, "Error: Not Found")
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Lists the chosen title's keys one per line in ComboBox3, using the same title-to-file
    ''' mapping as the ComboBox1 handler.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' Clearing first makes a new title replace the old list instead of adding to it. A missing
        ' file or unmatched text leaves ComboBox3 empty, and unlike the handler above, no message
        ' is shown.
        ComboBox3.Items.Clear()
        Select Case ComboBox4.Text
            Case "Warcraft II"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\WarcraftIIKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\WarcraftIIKeys", True) ' Loads WarcraftIIKeys file.
                        ' Each ReadLine returns one line without its line ending. A blank line in
                        ' the middle becomes an empty item, but a final line ending does not add
                        ' one. For example, "A\r\nB\r\n" gives the items "A" and "B", while
                        ' "A\r\n\r\nB" gives three items with an empty one in the middle.
                        Do While SR.EndOfStream = False
                            ComboBox3.Items.Add(SR.ReadLine())
                        Loop
                    End Using
                End If
            Case "Starcraft"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\StarcraftKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\StarcraftKeys", True) ' Loads StarcraftKeys file.
                        Do While SR.EndOfStream = False
                            ComboBox3.Items.Add(SR.ReadLine())
                        Loop
                    End Using
                End If
            Case "Diablo II"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\DiabloIIKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\DiabloIIKeys", True) ' Loads DiabloIIKeys file.
                        Do While SR.EndOfStream = False
                            ComboBox3.Items.Add(SR.ReadLine())
                        Loop
                    End Using
                End If
            Case "Diablo II: Lord of Destruction"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\DiabloIIEXPKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\DiabloIIEXPKeys", True) ' Loads DiabloIIEXPKeys file.
                        Do While SR.EndOfStream = False
                            ComboBox3.Items.Add(SR.ReadLine())
                        Loop
                    End Using
                End If
            Case "Warcraft III: Reign of Chaos"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\WarcraftIIIKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\WarcraftIIIKeys", True) ' Loads WarcraftIIIKeys file.
                        Do While SR.EndOfStream = False
                            ComboBox3.Items.Add(SR.ReadLine())
                        Loop
                    End Using
                End If
            Case "Warcraft III: Frozen Throne"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\WarcraftIIIEXPKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\WarcraftIIIEXPKeys", True) ' Loads WarcraftIIIEXPKeys file.
                        Do While SR.EndOfStream = False
                            ComboBox3.Items.Add(SR.ReadLine())
                        Loop
                    End Using
                End If
            Case "Starcraft II"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\StarcraftIIKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\StarcraftIIKeys", True) ' Loads StarcraftIIKeys file.
                        Do While SR.EndOfStream = False
                            ComboBox3.Items.Add(SR.ReadLine())
                        Loop
                    End Using
                End If
            Case "Diablo 3"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\DiabloIIIKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\DiabloIIIKeys", True) ' Loads DiabloIIIKeys file.
                        Do While SR.EndOfStream = False
                            ComboBox3.Items.Add(SR.ReadLine())
                        Loop
                    End Using
                End If
            ' The item text and the file name share less wording here than in the other cases, so
            ' both must be kept in step by hand with the ComboBox1 handler.
            Case "HallucinationBot BETA Key"
                blnExists = System.IO.File.Exists(Application.StartupPath & "\Data\CDKeys\HallucinationKeys")
                If blnExists Then
                    Using SR As StreamReader = New StreamReader(Application.StartupPath & "\Data\CDKeys\HallucinationKeys", True) ' Loads HallucinationKeys file.
                        Do While SR.EndOfStream = False
                            ComboBox3.Items.Add(SR.ReadLine())
                        Loop
                    End Using

                End If
        End Select
    End Sub
    Private Sub TimIdle_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimIdle.Tick

    End Sub
    ''' <summary>
    ''' RadioButton19 and RadioButton20 form the on and off pair for Idle. CheckedChanged is raised
    ''' both when a button becomes checked and when it becomes unchecked, and neither handler reads
    ''' Checked.
    ''' </summary>
    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        Idle = True
    End Sub
    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        Idle = False
    End Sub
    ''' <summary>
    ''' RadioButton21 and RadioButton22 are the matching on and off pair for Greet, with the same
    ''' raising rule as the Idle pair.
    ''' </summary>
    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        Greet = True
    End Sub
    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        Greet = False
    End Sub
    ''' <summary>
    ''' Keeps TextBox22 digits only by scanning every character after each change. For "12a",
    ''' positions 1 and 2 pass, position 3 fails, and the whole text is cleared. Empty text makes
    ''' the loop run zero times, because For 1 To 0 never enters.
    ''' </summary>
    Private Sub TextBox22_Textchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        Dim intLength As Integer
        Dim X As Integer
        Dim strnum As String
        intLength = TextBox22.TextLength
        ' X counts from 1, so Substring(X - 1, 1) reads zero-based positions 0 through length
        ' minus 1.
        For X = 1 To intLength
            strnum = TextBox22.Text.Substring(X - 1, 1)
            ' VB's Or evaluates all ten comparisons without short-circuiting. The test is still
            ' true only for the ASCII characters 0 to 9, so digits from other scripts, signs,
            ' spaces and decimal points all clear the box.
            If Not (strnum = "1" Or strnum = "2" Or strnum = "3" Or strnum = "4" Or strnum = "5" Or strnum = "6" Or strnum = "7" Or strnum = "8" Or strnum = "9" Or strnum = "0") Then
                ' The whole text is cleared, not just the offending character, so pasting "12x"
                ' leaves nothing. Setting Text raises TextChanged again while this handler is
                ' still running. That nested call sees empty text, finds nothing to scan, and
                ' returns.
                TextBox22.Text = ""
                ' Leaving the loop here is required. intLength still holds the old length, so
                ' reading the next position of the now-empty text would throw
                ' ArgumentOutOfRangeException.
                Exit For
            End If
        Next X
    End Sub
End Class
