Public Class TolmatchTests
    Inherits FormTest

    Private Function OpenTolmatch() As Tolmatch
        Dim form As New Tolmatch()
        form.Show()
        Assert.Equal("WELCOME!   ДОБРО ПОЖАЛОВАТЬ!   ", SpokenTexts(1)(0))
        File.Delete(SpeechLog)
        form.Button6.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub ReadSpeaksTypedWordOnlyWhenEveryBoxHoldsAKeyboardCharacter()
        Dim form As Tolmatch = OpenTolmatch()
        form.Button28.PerformClick()
        form.Button23.PerformClick()
        form.Button5.PerformClick()
        Assert.Equal({"ДА"}, SpokenTexts(1))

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
        form.btn140.PerformClick()
        form.Button28.PerformClick()
        form.Button5.PerformClick()
        Assert.Equal({"-v ru --stdin -s 140|Д"}, Spoken(1))
    End Sub

    Friend Shared ReadOnly KeyNames As String() = Enumerable.Range(7, 35).Select(Function(n) "Button" & n).Concat(Enumerable.Range(0, 10).Select(Function(n) "btn" & n)).Concat({"btnSpace"}).ToArray()

    <Fact>
    Public Sub BackgroundColourKeyRecoloursAllKeys()
        Dim form As Tolmatch = OpenTolmatch()
        form.btnBlue.PerformClick()
        Assert.All(KeyNames, Sub(name) Assert.Equal(Color.Blue, form.Controls.Find(name, True)(0).BackColor))
    End Sub
End Class
