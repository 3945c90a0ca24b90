''' <summary>
''' Each test writes the marker file or leaves it absent, shows a new Piton, and checks which
''' controls the first-run, trial-over or unlocked state leaves visible. RaiseTick steps Timer1 by
''' hand, and 64 ticks bring the intro to where the two mode buttons appear. Buttons that open modal
''' windows need FormTest.CloseNextDialog armed before the click.
''' </summary>
Public Class PitonTests
    Inherits FormTest

    ''' <summary>
    ''' On the Unix host these tests run on (PATH is joined with ':'), backslashes are plain
    ''' characters. This path therefore names a file in the per-test working directory, which starts
    ''' absent in each test.
    ''' </summary>
    Private Const Marker As String = "c:\windows\system32\ftvm.exe"

    Private Shared Function ShowPiton() As Piton
        Dim piton As New Piton()
        piton.Show()
        Return piton
    End Function

    ''' <summary>
    ''' OnTick is protected, so it is invoked by reflection. It raises Tick at once on the calling
    ''' thread, so nothing waits for the interval or a message loop. TolmatchTests uses it too.
    ''' </summary>
    Friend Shared Sub RaiseTick(ByVal timer As Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    Private Shared Sub AssertTrialOver(ByVal piton As Piton)
        Assert.True(piton.Label5.Visible)
        Assert.True(piton.btnByThisGame.Visible)
        Assert.True(piton.ExitGame.Visible)
        Assert.False(piton.Button6.Visible)
        Assert.False(piton.Button7.Visible)
        Assert.False(piton.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub FirstRunWritesMarkerAndShowsModeButtonsAfterIntro()
        Dim piton As Piton = ShowPiton()
        ' With no marker present, Piton writes today's day of year as the first line.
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

    <Fact>
    Public Sub ExpiredMarkerShowsTrialOverViewAndExitCloses()
        ' A first line of "500" gives the trial-over view whatever today's date is.
        File.WriteAllLines(Marker, {"500", "35", "KLD"})
        Dim piton As Piton = ShowPiton()
        AssertTrialOver(piton)
        piton.ExitGame.PerformClick()
        Assert.True(piton.IsDisposed)
    End Sub

    <Fact>
    Public Sub TrialEndsMoreThanTwoDaysAfterFirstRun()
        ' Three days before today is past the limit. Piton rewrites the first line as "500" and
        ' keeps the other two lines.
        File.WriteAllLines(Marker, {CStr(Now.DayOfYear - 3), "35", "KLD"})
        AssertTrialOver(ShowPiton())
        Assert.Equal({"500", "35", "KLD"}, File.ReadAllLines(Marker))
    End Sub

    <Fact>
    Public Sub UnlockedMarkerHidesPurchaseControls()
        ' A first line of "Jesus" counts as unlocked: no purchase controls or trial message are
        ' shown, and the intro timer runs.
        File.WriteAllLines(Marker, {"Jesus", "licence", "time"})
        Dim piton As Piton = ShowPiton()
        Assert.False(piton.btnByThisGame.Visible)
        Assert.False(piton.boxPS1.Visible)
        Assert.False(piton.boxRegistrationNumber.Visible)
        Assert.False(piton.Label5.Visible)
        Assert.True(piton.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub BuyButtonShowsRegistrationNumberAndWrongCodeClearsTheBoxes()
        File.WriteAllLines(Marker, {"500", "35", "KLD"})
        Dim piton As Piton = ShowPiton()
        piton.btnByThisGame.PerformClick()
        ' The registration number joins the marker's second and third lines.
        Assert.Equal("Registration number = 35KLD", piton.lblRegNumber.Text)
        Assert.True(piton.boxPS1.Visible)
        Assert.True(piton.boxRegistrationNumber.Visible)

        piton.boxPS1.Text = "A"
        piton.boxPS2.Text = "B"
        piton.boxPS3.Text = "C"
        piton.boxRegistrationNumber.Text = "123"
        Dim message As Form = Nothing
        ' The message box blocks PerformClick until it closes, so the closer must be armed first.
        ' Its text is then looked for among the dialog's non-public string fields.
        CloseNextDialog(Sub(f) message = f)
        piton.btnEnterRegNumber.PerformClick()
        Assert.Contains("WRONG PASSWORD", message.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Select(Function(f) TryCast(f.GetValue(message), String)))
        Assert.Equal("", piton.boxPS1.Text & piton.boxPS2.Text & piton.boxPS3.Text & piton.boxRegistrationNumber.Text)
        Assert.False(piton.IsDisposed)
    End Sub

    <Fact>
    Public Sub ModeButtonsOpenTheirWindowsAndEscCloses()
        Dim piton As Piton = ShowPiton()
        For tick As Integer = 1 To 64
            RaiseTick(piton.Timer1)
        Next
        Dim opened As Form = Nothing
        CloseNextDialog(Sub(f) opened = f)
        piton.Button7.PerformClick()
        Assert.IsType(Of Tolmatch)(opened)
        CloseNextDialog(Sub(f) opened = f)
        piton.Button6.PerformClick()
        Assert.IsType(Of TolmatchNS)(opened)
        piton.Button5.PerformClick()
        Assert.True(piton.IsDisposed)
    End Sub
End Class
