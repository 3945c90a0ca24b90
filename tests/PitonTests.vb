Public Class PitonTests
    Inherits FormTest

    Private Const Marker As String = "c:\windows\system32\ftvm.exe"

    <Fact>
    Public Sub FirstRunWritesMarkerAndShowsModeButtonsAfterIntro()
        Dim piton As New Piton()
        piton.Show()
        Assert.Equal(CStr(Now.DayOfYear), File.ReadAllLines(Marker)(0))
        Assert.False(piton.Label5.Visible)
        Assert.False(piton.ExitGame.Visible)
        Assert.True(piton.Timer1.Enabled)
        For tick As Integer = 1 To 64
            RaiseTick(piton.Timer1)
        Next
        Assert.True(piton.Button6.Visible)
        Assert.True(piton.Button7.Visible)
    End Sub

    Friend Shared Sub RaiseTick(ByVal timer As Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub
End Class
