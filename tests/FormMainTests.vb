''' <summary>
''' Drives FormMain as the program shows it: Load scrambles the sample text, and the buttons,
''' radio buttons and menu items are clicked as a user would.
''' </summary>
Public Class FormMainTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance of the test class for each test, so every test works on its own
    ''' freshly created form.
    ''' </summary>
    Private ReadOnly form As New FormMain()

    Public Sub New()
        ' Showing the form raises its Load event, so every test starts with both panes already
        ' filled by the sample scramble.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing a form opened with Show also disposes it, so no form is left over from one test
        ' to the next.
        form.Close()
    End Sub

    ''' <summary>
    ''' The method is selected before the left pane is filled, because changing the method clears
    ''' the right pane; clicking Scramble then refills the right pane, which is returned.
    ''' </summary>
    Private Function ScrambleWith(ByVal method As RadioButton, ByVal text As String) As String
        method.Checked = True
        form.TextBox1.Text = text
        form.scrambleButton.PerformClick()
        Return form.TextBox2.Text
    End Function

    ''' <summary>
    ''' Anagrams share one sorted key; for example, "pig" and "gip" both give "gip". CheckWords uses
    ''' this to confirm that letters were only rearranged.
    ''' </summary>
    Private Shared Function Sorted(ByVal word As String) As String
        Dim letters As Char() = word.ToCharArray()
        Array.Sort(letters)
        Return New String(letters)
    End Function

    ''' <summary>
    ''' Checks that out keeps every non-letter of text in place and that each word keeps its
    ''' letters and the ones the method fixes; returns the words of out.
    ''' </summary>
    Private Shared Function CheckWords(ByVal text As String, ByVal out As String, ByVal first As Boolean, ByVal last As Boolean) As List(Of String)
        ' The output is one character longer than the input; the loop below checks that this extra
        ' character, at index text.Length, is a space.
        Assert.Equal(text.Length + 1, out.Length)
        Dim words As New List(Of String)
        Dim start As Integer = 0
        ' The loop runs up to text.Length inclusive so that the last word, which has no separator
        ' after it, is still closed off.
        For i As Integer = 0 To text.Length
            ' A word is a run of Char.IsLetter characters, so "42" is not a word and the accented
            ' "café" is a single word.
            If i = text.Length OrElse Not Char.IsLetter(text(i)) Then
                Assert.Equal(If(i = text.Length, " "c, text(i)), out(i))
                ' Runs of zero length, such as between ", " or the two characters of a newline,
                ' are skipped.
                If i > start Then
                    Dim was As String = text.Substring(start, i - start)
                    Dim word As String = out.Substring(start, i - start)
                    Assert.Equal(Sorted(was), Sorted(word))
                    ' A two-letter word with a fixed end has no free letter left to move, so it
                    ' must come out unchanged; "up" tests this.
                    If word.Length = 2 AndAlso (first OrElse last) Then Assert.Equal(was, word)
                    If first Then Assert.Equal(was(0), word(0))
                    If last Then Assert.Equal(was(was.Length - 1), word(word.Length - 1))
                    words.Add(word)
                End If
                start = i + 1
            End If
        Next
        Return words
    End Function

    <Fact>
    Public Sub StartScramblesTheSampleText()
        Assert.Contains("Dralarel", form.TextBox1.Text)
        CheckWords(form.TextBox1.Text, form.TextBox2.Text, True, True)
        Assert.True(form.StatusStrip1.Visible)
        Assert.Equal("Ready", form.ToolStripStatusLabel1.Text)
    End Sub

    <Theory>
    <InlineData("scrambleAll", False, False)>
    <InlineData("firstFixed", True, False)>
    <InlineData("lastFixed", False, True)>
    <InlineData("firstlastFixed", True, True)>
    Public Sub ScrambleMethodsKeepLettersAndFixedEnds(ByVal method As String, ByVal first As Boolean, ByVal last As Boolean)
        Dim text As String = "A pig, 42 oxen" & ControlChars.NewLine & "and abcdefghijklmnopqrst! up"
        Dim words = CheckWords(text, ScrambleWith(CType(form.GroupBox1.Controls(method), RadioButton), text), first, last)
        ' The words are A, pig, oxen, and, abcdefghijklmnopqrst and up, so index 4 is the
        ' twenty-letter word; with that many letters, a result left in order means the method did
        ' not scramble.
        Assert.NotEqual("abcdefghijklmnopqrst", words(4))
    End Sub

    <Fact>
    Public Sub MirrorReversesEveryWord()
        ' Each letter run is reversed in place, while "A", "42" and the separators stay put, and a
        ' trailing space is added as CheckWords expects.
        Assert.Equal("A gip, 42 nexo" & ControlChars.NewLine & "pu! éfac ",
                     ScrambleWith(form.mirrorWords, "A pig, 42 oxen" & ControlChars.NewLine & "up! café"))
    End Sub

    <Fact>
    Public Sub EmptyInputLeavesTheRightPaneAndHidesTheStatus()
        Dim before As String = form.TextBox2.Text
        form.TextBox1.Text = ""
        form.scrambleButton.PerformClick()
        ' Empty input neither scrambles nor clears, so the right pane keeps the text that Load
        ' produced.
        Assert.Equal(before, form.TextBox2.Text)
        Assert.False(form.StatusStrip1.Visible)
    End Sub

    <Fact>
    Public Sub ChangingTheMethodClearsTheRightPane()
        ' This guard proves that the pane was filled before the method changed, so an empty pane
        ' afterwards must come from the change.
        Assert.NotEqual("", form.TextBox2.Text)
        form.mirrorWords.Checked = True
        Assert.Equal("", form.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub DeleteClearsBothPanes()
        form.DeleteButton.PerformClick()
        Assert.Equal("", form.TextBox1.Text)
        Assert.Equal("", form.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub DefaultResetsBothPanesAndTheSettings()
        Dim settings = sillywords.My.MySettings.Default
        Dim big As New Font(FontFamily.GenericSerif, 20)
        ' Each value is set away from its default, so every assertion below can pass only if
        ' Default reset it.
        For Each pane In {form.TextBox1, form.TextBox2}
            pane.Font = big : pane.ForeColor = Color.Red : pane.BackColor = Color.Red
        Next
        ' Set directly too, so that a binding that no longer writes back leaves Red behind.
        settings.leftFont = big : settings.rightFont = big
        settings.leftForeColor = Color.Red : settings.rightForeColor = Color.Red
        settings.leftBackColor = Color.Red : settings.rightBackColor = Color.Red

        form.DefaultToolStripMenuItem.PerformClick()

        For Each pane In {form.TextBox1, form.TextBox2}
            Assert.Equal(Control.DefaultFont, pane.Font)
            Assert.Equal(Color.Black, pane.ForeColor)
        Next
        ' The two panes share the same default font and foreground color but have different
        ' default backgrounds.
        Assert.Equal(Color.Wheat, form.TextBox1.BackColor)
        Assert.Equal(Color.PaleGreen, form.TextBox2.BackColor)
        Assert.Equal(Control.DefaultFont, settings.leftFont)
        Assert.Equal(Control.DefaultFont, settings.rightFont)
        Assert.Equal(Color.Black, settings.leftForeColor)
        Assert.Equal(Color.Black, settings.rightForeColor)
        Assert.Equal(Color.Wheat, settings.leftBackColor)
        Assert.Equal(Color.PaleGreen, settings.rightBackColor)
    End Sub

    <Fact>
    Public Sub FreewareShowsTheNoticeAndCloses()
        form.FreewareToolStripMenuItem.PerformClick()
        ' Single fails the test if the notice is not open or is open more than once.
        Dim freeware = Application.OpenForms.OfType(Of FormFreeware)().Single()
        Assert.Contains("freeware", freeware.TextBoxNagText.Text)
        freeware.ButtonClose.PerformClick()
        Assert.True(freeware.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersionAndOKCloses()
        form.AboutToolStripMenuItem.PerformClick()
        Dim about = Application.OpenForms.OfType(Of AboutSillyWords)().Single()
        Assert.Equal("SillyWords", about.LabelProductName.Text)
        ' Contains is used instead of Equal because the label puts "Version " before the number.
        Assert.Contains(GetType(FormMain).Assembly.GetName().Version.ToString(), about.LabelVersion.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

End Class
