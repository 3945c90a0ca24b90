' Runs a trial-period check when the form loads and drives a timed intro. On load, a three-line
' state file is read holding a day-of-year, a registration line and a game code. If it cannot be
' read, a fresh file is written with today's values and the checks are skipped. A stored 500, or a
' start day more than two days back or in the future, hides the play buttons and shows the
' purchase and exit controls. Timer1 then counts ticks in startGame to reveal controls, and
' Button1 opens the Tolmatch dialog.
Imports System.IO

Partial Public Class Piton
    Inherits System.Windows.Forms.Form

    Private Sub Piton_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PictureBox17.SetBounds(300, 200, 200, 200)
        Label5.Visible = False
        ExitGame.Visible = False
        Try

            ' Any failure opening or reading the file, including its absence on first run, lands
            ' in the Catch, which creates it.
            secondTimeReader = New StreamReader("c:\windows\system32\ftvm.exe")
            Label2.Text = secondTimeReader.ReadLine
            lblRegNumber.Text = secondTimeReader.ReadLine
            Label3.Text = secondTimeReader.ReadLine

            secondTimeReader.Close()

        Catch ex As Exception
            btnByGameVisiable = False
            btnByThisGame.Visible = False
            secondTimeWriter = New StreamWriter("c:\windows\system32\ftvm.exe")
            ' The first line stores the day of year, so a start on day 100 is later compared
            ' against the current day.
            secondTimeWriter.WriteLine(Now.DayOfYear)
            dayOfWeek = Now.DayOfWeek
            ' DayOfWeek gives 0 for Sunday, and mapping it to 7 keeps the digit in 1–7. The second
            ' line joins it with the current second, so Tuesday at second 5 gives "25".
            If dayOfWeek = 0 Then
                dayOfWeek = 7
            End If
            secondTimeWriter.WriteLine(dayOfWeek & Now.Second)
            ' GameCodeGenerate sets gameCode, which becomes the third line.
            GameCodeGenerate()
            secondTimeWriter.WriteLine(gameCode)
            secondTimeWriter.Close()
            Try
                secondTimeWriter = New StreamWriter("c:\Program files\RalriMex\friendEULA.exe")
                secondTimeWriter.WriteLine("A single user license entitles you to use the SOFTWARE on a single computer only.")
                secondTimeWriter.Close()
            Catch ex0 As Exception

            End Try
            ' A freshly written file needs no checks, so control jumps to the sizing code.
            GoTo 1
        End Try


        ' This literal as the first line hides the purchase and registration controls and skips
        ' both expiry checks.
        If Label2.Text = "Jesus" Then
            btnByGameVisiable = False
            btnByThisGame.Enabled = False
            btnByThisGame.Visible = False
            boxPS1.Visible = False
            boxPS2.Visible = False
            boxPS3.Visible = False
            boxRegistrationNumber.Visible = False
            GoTo 3
        End If
        ' CDbl throws if the first line is neither the literal nor numeric, and nothing here
        ' catches it.
        If CDbl(Label2.Text) = 500 Then
            Button6.Visible = False
            Button7.Visible = False
            PictureBox17.Visible = False
            Timer1.Enabled = False
            ExitGame.Visible = True
            Label5.Visible = True
            lblKontakt.Visible = True
            btnByThisGame.Visible = True
        End If
        ' With a start day of 100, days 100–102 pass, while day 103 or any earlier day locks. The
        ' rewrite keeps lines two and three but replaces the day with 500, so the lock holds on
        ' later launches.
        If (Now.DayOfYear - CDbl(Label2.Text) > 2 Or Now.DayOfYear - CDbl(Label2.Text) < 0) Then
            Button6.Visible = False
            Button7.Visible = False
            PictureBox17.Visible = False
            secondTimeWriter = New StreamWriter("c:\windows\system32\ftvm.exe")
            secondTimeWriter.WriteLine("500")
            secondTimeWriter.WriteLine(lblRegNumber.Text)
            secondTimeWriter.WriteLine(Label3.Text)
            secondTimeWriter.Close()
            Timer1.Enabled = False
            ExitGame.Visible = True
            Label5.Visible = True
            lblKontakt.Visible = True
            btnByThisGame.Visible = True

        End If

1:
3:
        Label1.Width = Width
        Label1.Height = Height

        ' This only checks that the license text file opens. On failure it tries the program
        ' folder and then writes a copy directly under Program Files outside any Try.
        Try
            secondTimeReader = New StreamReader("c:\Program files\RalriMex\friendEULA.exe")
            secondTimeReader.Close()

        Catch ex1 As Exception
            Try
                secondTimeWriter = New StreamWriter("c:\Program files\RalriMex\friendEULA.exe")
                secondTimeWriter.WriteLine("A single user license entitles you to use the SOFTWARE on a single computer only.")
                secondTimeWriter.Close()
            Catch ex2 As Exception

            End Try
            secondTimeWriter = New StreamWriter("c:\Program files\friendEULA.exe")
            secondTimeWriter.WriteLine("A single user license entitles you to use the SOFTWARE on a single computer only.")
            secondTimeWriter.Close()

        End Try

2:
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        btnByThisGame.Visible = False
        ' allreadyStartet stops a later timer tick from re-showing the play buttons.
        allreadyStartet = True
        TextBox1.Visible = False
        Dim tolmatchform As New Tolmatch()

        ' ShowDialog blocks until the Tolmatch form closes.
        tolmatchform.ShowDialog()

    End Sub

    ''' <summary>
    ''' After 57 ticks the intro picture hides, and after 58 the purchase button appears if allowed
    ''' and the interval becomes one second. After 62 the timer stops and the play buttons appear,
    ''' unless Button1 already started the game.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PictureBox17.SetBounds(300, 200, 200, 200)

        If startGame > 57 Then
            PictureBox17.Visible = False
        End If
        If startGame > 58 Then
            If btnByGameVisiable = True Then
                btnByThisGame.Visible = True
                Timer1.Interval = 1000
            End If
        End If
        If startGame > 62 And allreadyStartet = False Then
            Timer1.Enabled = False
            PictureBoxGlobus.Visible = True
            btnByThisGame.Visible = False

            Button6.Visible = True
            Button7.Visible = True

        End If
        startGame += 1

    End Sub

#Region "Games"

    Private Sub ExitGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitGame.Click

        Close()

    End Sub

#End Region

End Class
