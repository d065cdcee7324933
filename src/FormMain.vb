Imports System.IO
Imports System.Text

Public Class FormMain
    ''' <summary>
    ''' The same limit caps typed text in scrambleButton_Click and text loaded from a file.
    ''' </summary>
    Public maxtext As Integer = 8000 'max allowable text for a better user experience

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim sampletext As String = "Hello World!!!" & ControlChars.NewLine & "Read this scrambled text to qualify as a genuine Dralarel."
        TextBox1.Text = sampletext
        ' Fills the right pane at startup through the same path as a user click.
        scrambleButton.PerformClick()

    End Sub

    Private Sub scrambleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scrambleButton.Click

        'first check for max text input length
        'only truncate if length is > than the max allowed
        If Len(TextBox1.Text) > maxtext Then
            MsgBox("Maximum " & maxtext & " characters. Text was truncated.")
            ' Overwrites the left pane itself, so the user sees exactly what was scrambled.
            TextBox1.Text = Mid(TextBox1.Text, 1, maxtext)
        End If


        'appending a space at the end so that when it examines a word 
        'it will not examine up to the end of the string (and also add unwanted characters)
        Dim inputtext As String = TextBox1.Text & " "
        ' Checked after truncation. Empty input returns here and leaves the right pane as it was.
        ' Going on would give a one-character array and a zero divisor in the progress calculation.
        If TextBox1.Text = "" Then
            'empty input text so don't bother with output
            StatusStrip1.Visible = False
            Exit Sub
        Else
            TextBox2.Text = ""
            ' Repaints the cleared pane now, since the loop below holds the UI thread until it
            ' ends.
            TextBox2.Refresh()
            StatusStrip1.Visible = True
            ToolStripProgressBar1.Visible = True
            ToolStripStatusLabel1.Text = ""
        End If

        'variable used for iteration of the input text
        Dim i As Integer
        Dim c As Char

        'convert the input string into array of characters
        Dim inputChars() As Char = inputtext.ToCharArray()

        'declare stringbuilders for constructing words (variable length strings)
        'beside whitespace, so you will still have words and whitespaces
        Dim theWord As New StringBuilder("")

        'iterate through each character of the input text
        'it tries to find whole words and build it if whole words are found.
        For i = 0 To inputChars.Length - 1 Step 1
            ' Percent of characters processed, e.g. 5 characters with i = 2 gives 100 * 2 / 4 = 50.
            ' The divisor is at least 1 only because empty input exits before the loop.
            ToolStripProgressBar1.Value = CInt(100 * i / (inputChars.Length - 1))
            'get the current character
            c = inputChars(i)

            If Char.IsLetter(c) Then
                theWord.Append(c)
            Else

                ' A word is written out only when a non-letter follows it. The appended space
                ' flushes the last word, and that space is also copied to the output.
                If theWord.Length > 0 Then

                    'the word is supposed to be from the stringbuilders
                    'but for easier data manipulation the string type is used
                    Dim theWordStr As String = theWord.ToString
                    Dim firstLetter, lastLetter As Char
                    Dim middleWord As String

                    firstLetter = Nothing
                    lastLetter = Nothing
                    middleWord = ""

                    Dim wordLen As Integer = Len(theWordStr)
                    ' One-letter words pass through unchanged. Two-letter words change only under
                    ' "scramble entire word" or "mirror". The fixed-letter modes leave them as
                    ' they are.
                    If wordLen > 2 Then 'word should be at least 3 letters
                        'here is where the scrambling and transformation of the words occur
                        firstLetter = CChar(Mid(theWordStr, 1, 1))
                        middleWord = Mid(theWordStr, 2, wordLen - 2)
                        lastLetter = CChar(Mid(theWordStr, wordLen, 1))

                        ' The five radio buttons share one group box, so only one of these
                        ' branches runs. Each branch builds from the parts taken above, not from
                        ' theWordStr, so their order does not matter.
                        If mirrorWords.Checked Then
                            theWordStr = mirrorword(theWordStr)
                        End If
                        If scrambleAll.Checked Then
                            theWordStr = scramble(theWordStr)
                        End If
                        If firstFixed.Checked Then
                            ' Only the first letter stays put. The last letter is shuffled along
                            ' with the middle.
                            theWordStr = firstLetter & scramble(middleWord & lastLetter)
                        End If
                        If lastFixed.Checked Then
                            theWordStr = scramble(firstLetter & middleWord) & lastLetter
                        End If
                        If firstlastFixed.Checked Then
                            theWordStr = firstLetter & scramble(middleWord) & lastLetter
                        End If

                    ElseIf wordLen = 2 Then
                        If scrambleAll.Checked Then
                            theWordStr = scramble(theWordStr)
                        ElseIf mirrorWords.Checked Then
                            theWordStr = mirrorword(theWordStr)
                        End If
                    Else
                        theWordStr = theWordStr
                    End If

                    'reflect the word in the output text
                    TextBox2.Text &= theWordStr

                    ' clean up the stringbuilders, so can collect next word
                    theWord.Length = 0 ' fastest way to clear the stringbuilder
                End If

                'add whitespaces
                TextBox2.Text &= c
            End If

        Next i

        ToolStripProgressBar1.Visible = False
        ToolStripStatusLabel1.Text = "Ready"
    End Sub

    ''' <summary>
    ''' Swaps every position with a random one, so the result is a permutation of the input and may
    ''' equal it. Empty and one-character strings come back unchanged.
    ''' </summary>
    Private Function scramble(ByVal word As String) As String
        'scramble function
        Dim letters As Char()

        ' Static, so that words scrambled within one clock tick do not share a seed.
        Static generator As New Random
        ' The conversion gives a new array, so the swaps never touch the caller's string.
        letters = CType(word, Char())
        For y As Integer = 0 To letters.Length - 1
            Dim x As Integer
            ' Random.Next() is never negative, so x stays in 0 to Length - 1.
            x = generator.Next() Mod letters.Length
            Dim temp As Char = letters(y)
            letters(y) = letters(x)
            letters(x) = temp
        Next
        Return New String(letters)
    End Function

    ''' <summary>
    ''' "abc" gives "cba"; an empty string gives "".
    ''' </summary>
    Private Function mirrorword(ByVal aword As String) As String
        'concatenates backwards
        Dim tempword As String = ""
        Dim tempintI As Integer
        For tempintI = Len(aword) To 1 Step -1
            tempword = tempword & Mid(aword, tempintI, 1)
        Next
        Return tempword
    End Function

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim myStream As Stream = Nothing
        Dim fileDialog As New OpenFileDialog()

        fileDialog.InitialDirectory = "f:\my documents"
        fileDialog.Filter = "txt files (*.txt)|*.txt"
        fileDialog.FilterIndex = 2
        fileDialog.RestoreDirectory = True

        If fileDialog.ShowDialog() = DialogResult.OK Then
            Try
                myStream = fileDialog.OpenFile()
                If (myStream IsNot Nothing) Then

                    TextBox1.Text = ""
                    Dim tempreader As New System.IO.StreamReader(myStream)
                    Dim tempstring As String = ""
                    ' Stops once the length reaches maxtext. The last line read can overshoot,
                    ' which the Mid below trims. Every line gets a NewLine appended, including a
                    ' final line that had none.
                    While (Not tempreader.EndOfStream) And tempstring.Length < maxtext
                        tempstring = tempstring & tempreader.ReadLine & ControlChars.NewLine
                    End While
                    tempreader.Close()
                    TextBox1.Text = Mid(tempstring, 1, maxtext)

                End If
            Catch Ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If (myStream IsNot Nothing) Then
                    myStream.Close()
                End If
            End Try
        End If

    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutSillyWords.Show()
    End Sub


    ''' <summary>
    ''' The designer binds the pane's Font and ForeColor to My.Settings with OnPropertyChanged, so
    ''' the new values also go into those settings.
    ''' </summary>
    Private Sub LeftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftToolStripMenuItem.Click
        FontDialog1.Font = TextBox1.Font
        FontDialog1.Color = TextBox1.ForeColor
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.Font = FontDialog1.Font

            TextBox1.ForeColor = FontDialog1.Color
        End If

    End Sub


    Private Sub RightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightToolStripMenuItem.Click

        FontDialog1.Font = TextBox2.Font
        FontDialog1.Color = TextBox2.ForeColor
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox2.Font = FontDialog1.Font
            TextBox2.ForeColor = FontDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' The dialog starts from the left pane's font and colour, then both panes get the choice.
    ''' </summary>
    Private Sub BothLeftRightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BothLeftRightToolStripMenuItem.Click
        FontDialog1.Font = TextBox1.Font
        FontDialog1.Color = TextBox1.ForeColor
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.Font = FontDialog1.Font
            TextBox1.ForeColor = FontDialog1.Color
            TextBox2.Font = FontDialog1.Font
            TextBox2.ForeColor = FontDialog1.Color
        End If
    End Sub

    Private Sub LeftToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftToolStripMenuItem1.Click
        ColorDialog1.Color = TextBox1.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.BackColor = ColorDialog1.Color
        End If

    End Sub

    Private Sub RightToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightToolStripMenuItem1.Click
        ColorDialog1.Color = TextBox2.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox2.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub BothLeftRightToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BothLeftRightToolStripMenuItem1.Click
        ColorDialog1.Color = TextBox1.BackColor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.BackColor = ColorDialog1.Color
            TextBox2.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Clears output scrambled under the previous mode. CheckedChanged fires for both the button
    ''' losing and the button gaining the check.
    ''' </summary>
    Private Sub scrambleAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scrambleAll.CheckedChanged
        TextBox2.Text = ""
    End Sub

    Private Sub firstFixed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles firstFixed.CheckedChanged
        TextBox2.Text = ""
    End Sub

    Private Sub lastFixed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lastFixed.CheckedChanged
        TextBox2.Text = ""
    End Sub

    Private Sub firstlastFixed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles firstlastFixed.CheckedChanged
        TextBox2.Text = ""
    End Sub

    Private Sub Mirror_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mirrorWords.CheckedChanged
        TextBox2.Text = ""
    End Sub

    ''' <summary>
    ''' These assignments also write into the bound My.Settings values.
    ''' </summary>
    Private Sub DefaultToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultToolStripMenuItem.Click
        TextBox1.Font = Control.DefaultFont
        TextBox1.ForeColor = Color.Black
        TextBox1.BackColor = Color.Wheat
        TextBox2.Font = Control.DefaultFont
        TextBox2.ForeColor = Color.Black
        TextBox2.BackColor = Color.PaleGreen
    End Sub

    Private Sub TextBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.DoubleClick
        TextBox2.SelectAll()
    End Sub

    Private Sub TextBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick
        TextBox1.SelectAll()
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        ' A relative path, resolved against the current working directory.
        If My.Computer.FileSystem.FileExists("SillyWords help.chm") Then
            System.Diagnostics.Process.Start("SillyWords help.chm")
        Else
            MsgBox("Help file is missing!")
        End If

    End Sub

    Private Sub VisitDralarelWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitDralarelWebsiteToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.wordgames.example")
    End Sub

    Private Sub FreewareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreewareToolStripMenuItem.Click
        FormFreeware.Show()
    End Sub

End Class
