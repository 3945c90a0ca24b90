''' <summary>
''' One test puts the real cursor at fixed screen points over each picture box and checks the
''' converted readings. The handlers read Control.MousePosition, so these are screen pixels, not
''' positions inside the pictures.
''' </summary>
Public Class TolmatchNSTests
    Inherits FormTest

    <Fact>
    Public Sub PickersReadWeightHeightTimeAndTemperatureFromThePointer()
        Dim form As New TolmatchNS()
        form.Show()
        TolmatchTests.MoveOver(form.PictureBox1, 300, 420)
        Assert.Equal({"100.5", "221.1"}, {form.TextBox3.Text, form.TextBox1.Text})
        TolmatchTests.MoveOver(form.PictureBox2, 300, 320)
        Assert.Equal({"140", "4", "7.2"}, {form.TextBox4.Text, form.TextBox2.Text, form.TextBox5.Text})
        TolmatchTests.MoveOver(form.PictureBox2, 300, 100)
        ' Y=100 gives 294 cm, which is clamped to 244. That is 8 feet, capped to 7, leaving
        ' (244-213.5)/2.5 = 12.2 inches.
        Assert.Equal({"244", "7", "12.2"}, {form.TextBox4.Text, form.TextBox2.Text, form.TextBox5.Text})
        TolmatchTests.MoveOver(form.PictureBox3, 509, 100)
        Assert.Equal("15 : 07", form.TextBox6.Text)
        TolmatchTests.MoveOver(form.PictureBox4, 145, 380)
        Assert.Equal({"20.5", "68.9"}, {form.TextBox8.Text, form.TextBox7.Text})
    End Sub
End Class
