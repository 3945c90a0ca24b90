''' <summary>
''' The tests press Tolmatch's keys and lists with PerformClick and check what reached espeak-ng
''' through the speech log that FormTest's recording script writes. They also check the word file.
''' OpenTolmatch takes up the welcome phrase spoken on show and deletes the log, so later counts
''' start from zero. It then clicks Button6 to empty the letter boxes. MoveOver is shared with
''' TolmatchNSTests.
''' </summary>
Public Class TolmatchTests
    Inherits FormTest

    Private Function OpenTolmatch() As Tolmatch
        Dim form As New Tolmatch()
        form.Show()
        ' The test waits for the welcome phrase here, so it cannot turn up later in a test's own
        ' log.
        Assert.Equal("WELCOME!   ДОБРО ПОЖАЛОВАТЬ!   ", SpokenTexts(1)(0))
        File.Delete(SpeechLog)
        form.Button6.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub ReadSpeaksTypedWordOnlyWhenEveryBoxHoldsAKeyboardCharacter()
        Dim form As Tolmatch = OpenTolmatch()
        ' Each letter key fills the next empty box. Button28 then Button23 give "ДА".
        form.Button28.PerformClick()
        form.Button23.PerformClick()
        form.Button5.PerformClick()
        Assert.Equal({"ДА"}, SpokenTexts(1))

        ' "X" is not a keyboard character, so READ speaks nothing. The later Spoken(2) returning
        ' exactly two texts proves it.
        form.Text3.Text = "X"
        form.Button5.PerformClick()
        form.Text3.Clear()
        form.Button41.PerformClick()
        form.Button5.PerformClick()
        Assert.Equal({"ДА", "ДА?"}, SpokenTexts(2))
    End Sub

    <Fact>
    Public Sub DigitAndSpaceKeysTypeIntoTheWordThatReadSpeaks()
        Dim form As Tolmatch = OpenTolmatch()
        form.Button28.PerformClick()
        form.Button23.PerformClick()
        form.btnSpace.PerformClick()
        form.btn2.PerformClick()
        Assert.Equal(" ", form.Text3.Text)
        Assert.Equal("2", form.Text4.Text)
        form.Button5.PerformClick()
        Assert.Equal({"ДА 2"}, SpokenTexts(1))
    End Sub

    <Fact>
    Public Sub SpeedKeySetsTheRateHandedToEspeak()
        Dim form As Tolmatch = OpenTolmatch()
        ' The rate reaches espeak-ng as "-s 140" in its arguments. Spoken, unlike SpokenTexts,
        ' keeps the "arguments|text" line whole.
        form.btn140.PerformClick()
        form.Button28.PerformClick()
        form.Button5.PerformClick()
        Assert.Equal({"-v ru --stdin -s 140|Д"}, Spoken(1))
    End Sub

    ''' <summary>
    ''' Range(7, 35) gives Button7 to Button41. With btn0 to btn9 and btnSpace that makes 46 keys,
    ''' and the colour tests check only these.
    ''' </summary>
    Friend Shared ReadOnly KeyNames As String() = Enumerable.Range(7, 35).Select(Function(n) "Button" & n).Concat(Enumerable.Range(0, 10).Select(Function(n) "btn" & n)).Concat({"btnSpace"}).ToArray()

    <Fact>
    Public Sub BackgroundColourKeyRecoloursAllKeys()
        Dim form As Tolmatch = OpenTolmatch()
        form.btnBlue.PerformClick()
        ' With searchAllChildren True, Find also reaches keys placed inside nested containers.
        Assert.All(KeyNames, Sub(name) Assert.Equal(Color.Blue, form.Controls.Find(name, True)(0).BackColor))
    End Sub

    ''' <summary>
    ''' As with Piton's marker, this is a file in the per-test working directory, so each test
    ''' starts without it.
    ''' </summary>
    Private Const Words As String = "C:\Program Files\FriendRU\UsersWords.exe"

    <Fact>
    Public Sub SaveKeepsWordsWithAndWithoutTranslationForTheNextStart()
        Dim form As Tolmatch = OpenTolmatch()
        form.Button28.PerformClick()
        form.Button23.PerformClick()
        form.BtnAddTrans.PerformClick()
        Assert.True(form.boxEngTrans.Visible)
        form.boxEngTrans.Text = "YES"
        ' The translation and ten spaces go in front of the word. Saving then hides and clears the
        ' box and resets engtransDONE, so the second save below has no prefix.
        form.btnSave.PerformClick()
        Assert.False(form.boxEngTrans.Visible)
        Assert.Equal("", form.boxEngTrans.Text)
        form.Button6.PerformClick()
        form.Button28.PerformClick()
        form.btnSave.PerformClick()

        Dim saved As String() = {"YES          ДА", "Д"}
        Assert.Equal(saved, File.ReadAllLines(Words))
        ' The file keeps save order, but the combo box is compared after sorting, so the test does
        ' not depend on the list's own ordering.
        Assert.Equal(saved.OrderBy(Function(w) w), form.ComboBox11.Items.Cast(Of String)().OrderBy(Function(w) w))
        ' A second Tolmatch loads the same file when shown.
        Dim nextStart As New Tolmatch()
        nextStart.Show()
        Assert.Equal(saved.OrderBy(Function(w) w), nextStart.ComboBox11.Items.Cast(Of String)().OrderBy(Function(w) w))
    End Sub

    <Fact>
    Public Sub RemoveTakesOutOnlyTheChosenEntry()
        File.WriteAllLines(Words, {"ДА", "НЕТ"})
        Dim form As Tolmatch = OpenTolmatch()
        ' With nothing selected, SelectedIndex is -1 and btnRemove returns before the file is
        ' rewritten.
        form.btnRemove.PerformClick()
        Assert.Equal(2, form.ComboBox11.Items.Count)
        Assert.Equal({"ДА", "НЕТ"}, File.ReadAllLines(Words))

        form.ComboBox11.SelectedItem = "НЕТ"
        form.btnRemove.PerformClick()
        Assert.Equal({"ДА"}, form.ComboBox11.Items.Cast(Of String)())
        Assert.Equal({"ДА"}, File.ReadAllLines(Words))
    End Sub

    <Fact>
    Public Sub SaveWithEmptyBoxesSavesNothing()
        Dim form As Tolmatch = OpenTolmatch()
        ' The boxes are empty, so the joined word is "" and btnSave returns before the translation
        ' is used or the file is created.
        form.BtnAddTrans.PerformClick()
        form.boxEngTrans.Text = "YES"
        form.btnSave.PerformClick()
        Assert.Equal(0, form.ComboBox11.Items.Count)
        Assert.False(File.Exists(Words))
    End Sub

    <Fact>
    Public Sub MenuItemSpeaksItsPhrase()
        Dim form As Tolmatch = OpenTolmatch()
        form.MenuItem51.PerformClick()
        Assert.Equal({"Я ХОЧЮУУ ПИИТЬ ПЕПСИ "}, SpokenTexts(1))
    End Sub

    <Fact>
    Public Sub ChosenListPhraseIsSpokenKeptAndRepeated()
        Dim form As Tolmatch = OpenTolmatch()
        ' Choosing index 0 puts the phrase in Label14 and speaks it. Button2 speaks the same
        ' phrase again.
        form.ComboBox1.SelectedIndex = 0
        Dim phrase As String = "Any luck?                                                УДАЧНО?"
        Assert.Equal(phrase, form.Label14.Text)
        Assert.Equal({phrase}, SpokenTexts(1))
        form.Button2.PerformClick()
        Assert.Equal({phrase, phrase}, SpokenTexts(2))
    End Sub

    <Fact>
    Public Sub ChosenVocabularyWordIsSpokenAndRepeated()
        File.WriteAllLines(Words, {"ДА"})
        Dim form As Tolmatch = OpenTolmatch()
        ' Choosing the entry fires ComboBox11_TextChanged, which copies it to Label20 and speaks
        ' it. ButtonPovtor then speaks Label20.
        form.ComboBox11.SelectedIndex = 0
        Assert.Equal({"ДА"}, SpokenTexts(1))
        form.ButtonPovtor.PerformClick()
        Assert.Equal({"ДА", "ДА"}, SpokenTexts(2))
    End Sub

    <Fact>
    Public Sub EndMarkKeysPlaceOneMarkAndClearEmptiesTheBoxes()
        Dim form As Tolmatch = OpenTolmatch()
        form.Button28.PerformClick()
        ' Once "!" is placed after the letter, the later "?" and "!" add nothing, so Text3 stays
        ' empty.
        form.Button40.PerformClick()
        form.Button41.PerformClick()
        form.Button40.PerformClick()
        Assert.Equal("!", form.Text2.Text)
        Assert.Equal("", form.Text3.Text)
        form.Button6.PerformClick()
        Assert.Equal("", form.Text1.Text & form.Text2.Text)
    End Sub

    <Fact>
    Public Sub LetteringColourKeyRecoloursAllKeys()
        Dim form As Tolmatch = OpenTolmatch()
        form.btnFred.PerformClick()
        Assert.All(KeyNames, Sub(name) Assert.Equal(Color.Red, form.Controls.Find(name, True)(0).ForeColor))
    End Sub

    ''' <summary>
    ''' The real cursor is moved because the handlers read Control.MousePosition, not the event's
    ''' coordinates. OnMouseMove is then raised by reflection with zeroed arguments.
    ''' </summary>
    Friend Shared Sub MoveOver(ByVal picture As PictureBox, ByVal x As Integer, ByVal y As Integer)
        Cursor.Position = New Point(x, y)
        GetType(Control).GetMethod("OnMouseMove", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(picture, {New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0)})
    End Sub

    <Fact>
    Public Sub PickersReadWeightHeightTimeAndTemperatureFromThePointer()
        Dim form As Tolmatch = OpenTolmatch()
        ' Tolmatch's pickers use other screen offsets than TolmatchNS. For example, 20.5 °C comes
        ' at X=58 here but at X=145 there.
        MoveOver(form.PictureBox1, 190, 400)
        Assert.Equal({"120.5", "265.1"}, {form.TextBox3.Text, form.TextBox1.Text})
        MoveOver(form.PictureBox2, 190, 300)
        Assert.Equal({"154", "5", "0.6"}, {form.TextBox4.Text, form.TextBox2.Text, form.TextBox5.Text})
        MoveOver(form.PictureBox2, 190, 100)
        Assert.Equal({"244", "7", "12.2"}, {form.TextBox4.Text, form.TextBox2.Text, form.TextBox5.Text})
        MoveOver(form.PictureBox3, 509, 100)
        Assert.Equal("15 : 07", form.TextBox6.Text)
        MoveOver(form.PictureBox4, 58, 380)
        Assert.Equal({"20.5", "68.9"}, {form.TextBox8.Text, form.TextBox7.Text})
    End Sub

    <Fact>
    Public Sub ClockShowsTimeAndDate()
        Dim form As Tolmatch = OpenTolmatch()
        PitonTests.RaiseTick(form.Timer1)
        ' Only the date part is checked, since the time can change between the tick and the
        ' assertion.
        Assert.EndsWith(" " & Now.ToLongDateString, form.Label1.Text)
    End Sub
End Class
