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
End Class
