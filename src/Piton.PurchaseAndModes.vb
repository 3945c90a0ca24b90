' Handles buying and registering the game on this form. gogo writes a three-line text file into
' the system folder, and the buy button later reads that file back to fill the registration labels
' and show the entry boxes. A lookup keyed on the current minute sets gameCode, three small boxes
' pass focus along as text arrives, and two buttons open modal windows and then cap the form size.
' The writer, reader, regNumber and gameCode fields are shared with the rest of the partial class,
' and the buy handler expects the line layout gogo writes.
Imports System.IO
Partial Public Class Piton
    Inherits System.Windows.Forms.Form

    Private Sub gogo()
        ' Every exception is swallowed here, so if the file cannot be created or written, the
        ' method returns silently and nothing is recorded.
        Try
            secondTimeWriter = New StreamWriter("c:\windows\system32\ftvm.exe")
            ' Line order matters: the buy handler skips line one, takes line two as the
            ' registration number and line three for Label3.
            secondTimeWriter.WriteLine("Jesus")
            secondTimeWriter.WriteLine("A single user license entitles you to use the SOFTWARE on a single computer only.")
            ' The third line holds the write time converted to UTC.
            secondTimeWriter.WriteLine(Now.ToUniversalTime)
            secondTimeWriter.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnByThisGame_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnByThisGame.Click
        btnByThisGame.Visible = False
        ' Stopping Timer1 halts whatever it drives while the registration boxes are shown.
        Timer1.Enabled = False
        ExitGame.Visible = True
        lblKontakt.Visible = True

        ' Reads the file in the order gogo writes it. With that layout, the second line is the
        ' licence sentence and the third is the UTC time.
        secondTimeReader = New StreamReader("c:\windows\system32\ftvm.exe")
        secondTimeReader.ReadLine()
        lblRegNumber.Text = secondTimeReader.ReadLine()
        regNumber = lblRegNumber.Text
        Label3.Text = secondTimeReader.ReadLine()
        secondTimeReader.Close()
        lblRegNumber.Visible = True
        ' Overwrites the raw text set above with a labelled string that joins the registration
        ' number and Label3's text.
        lblRegNumber.Text = "Registration number = " + CStr(regNumber) + Label3.Text
        boxRegistrationNumber.Visible = True
        boxPS1.Visible = True
        boxPS2.Visible = True
        boxPS3.Visible = True
        ' Focus starts at boxPS1 so the TextChanged chain below can carry the user through the
        ' three boxes to boxRegistrationNumber.
        boxPS1.Focus()
        btnEnterRegNumber.Visible = True


    End Sub
    Private Sub GameCodeGenerate()
        ' gameCode holds the minute as text, such as "7", and each comparison below converts it to
        ' a number. Once a branch matches, gameCode holds letters, but no later ElseIf is
        ' evaluated. Every minute from 0 to 59 has a branch, so gameCode always ends as a code:
        ' three letters for minutes 0 to 31 and four for 32 to 59. For example, at 10:07 the
        ' minute is 7 and the result is "POL".
        gameCode = CStr(Now.Minute)
        If gameCode = 0 Then
            gameCode = "KLD"
        ElseIf gameCode = 1 Then
            gameCode = "SDA"
        ElseIf gameCode = 2 Then
            gameCode = "KLN"
        ElseIf gameCode = 3 Then
            gameCode = "PPU"
        ElseIf gameCode = 4 Then
            gameCode = "RTE"
        ElseIf gameCode = 5 Then
            gameCode = "JFD"
        ElseIf gameCode = 6 Then
            gameCode = "SWA"
        ElseIf gameCode = 7 Then
            gameCode = "POL"
        ElseIf gameCode = 8 Then
            gameCode = "RUS"
        ElseIf gameCode = 9 Then
            gameCode = "USS"
        ElseIf gameCode = 10 Then
            gameCode = "FVM"
        ElseIf gameCode = 11 Then
            gameCode = "AWR"
        ElseIf gameCode = 12 Then
            gameCode = "GKS"
        ElseIf gameCode = 13 Then
            gameCode = "TTR"
        ElseIf gameCode = 14 Then
            gameCode = "BBD"
        ElseIf gameCode = 15 Then
            gameCode = "LLJ"
        ElseIf gameCode = 16 Then
            gameCode = "SOY"
        ElseIf gameCode = 17 Then
            gameCode = "KET"
        ElseIf gameCode = 18 Then
            gameCode = "WZN"
        ElseIf gameCode = 19 Then
            gameCode = "IJK"
        ElseIf gameCode = 20 Then
            gameCode = "DXL"
        ElseIf gameCode = 21 Then
            gameCode = "PFT"
        ElseIf gameCode = 22 Then
            gameCode = "WWX"
        ElseIf gameCode = 23 Then
            gameCode = "YMJ"
        ElseIf gameCode = 24 Then
            gameCode = "TRF"
        ElseIf gameCode = 25 Then
            gameCode = "SUT"
        ElseIf gameCode = 26 Then
            gameCode = "WSE"
        ElseIf gameCode = 27 Then
            gameCode = "PNF"
        ElseIf gameCode = 28 Then
            gameCode = "OPS"
        ElseIf gameCode = 29 Then
            gameCode = "POP"
        ElseIf gameCode = 30 Then
            gameCode = "CSD"
        ElseIf gameCode = 31 Then
            gameCode = "PUB"
        ElseIf gameCode = 32 Then
            gameCode = "PJUU"
        ElseIf gameCode = 33 Then
            gameCode = "ASPU"
        ElseIf gameCode = 34 Then
            gameCode = "DFPU"
        ElseIf gameCode = 35 Then
            gameCode = "WPYU"
        ElseIf gameCode = 36 Then
            gameCode = "ERPU"
        ElseIf gameCode = 37 Then
            gameCode = "DKPU"
        ElseIf gameCode = 38 Then
            gameCode = "TRPU"
        ElseIf gameCode = 39 Then
            gameCode = "GGPU"
        ElseIf gameCode = 40 Then
            gameCode = "DGTE"
        ElseIf gameCode = 41 Then
            gameCode = "YUTE"
        ElseIf gameCode = 42 Then
            gameCode = "POTE"
        ElseIf gameCode = 43 Then
            gameCode = "WETE"
        ElseIf gameCode = 44 Then
            gameCode = "UYTE"
        ElseIf gameCode = 45 Then
            gameCode = "QWTE"
        ElseIf gameCode = 46 Then
            gameCode = "STTE"
        ElseIf gameCode = 47 Then
            gameCode = "KLTE"
        ElseIf gameCode = 48 Then
            gameCode = "SDTE"
        ElseIf gameCode = 49 Then
            gameCode = "LOTE"
        ElseIf gameCode = 50 Then
            gameCode = "UIFD"
        ElseIf gameCode = 51 Then
            gameCode = "SSFD"
        ElseIf gameCode = 52 Then
            gameCode = "DDFD"
        ElseIf gameCode = 53 Then
            gameCode = "HHFD"
        ElseIf gameCode = 54 Then
            gameCode = "UYOD"
        ElseIf gameCode = 55 Then
            gameCode = "QWFD"
        ElseIf gameCode = 56 Then
            gameCode = "YYFD"
        ElseIf gameCode = 57 Then
            gameCode = "EEFD"
        ElseIf gameCode = 58 Then
            gameCode = "SFDD"
        ElseIf gameCode = 59 Then
            gameCode = "UUFD"
        End If
    End Sub

    Private Sub boxPS1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxPS1.TextChanged
        ' Any change to the text, even a single character, moves focus on, so each box takes
        ' effectively one keystroke before the next one gets focus.
        boxPS2.Focus()
    End Sub

    Private Sub boxPS2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxPS2.TextChanged
        boxPS3.Focus()
    End Sub

    Private Sub boxPS3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxPS3.TextChanged
        boxRegistrationNumber.Focus()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' ShowDialog blocks until the window closes, so the size check runs only afterwards.
        ' SetBounds places it at x 235, y 125, 315 wide and 285 high.
        Dim wind1 As New TolmatchNS
        wind1.SetBounds(235, 125, 315, 285)
        wind1.ShowDialog()
        ' If the form grew past 800 pixels high, it is reset to 800 by 600; the width is set to
        ' 600 whatever it was.
        If Me.Height > 800 Then
            Me.Height = 800
            Me.Width = 600
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Same flow as Button6, but opens Tolmatch instead of TolmatchNS.
        Dim wind1 As New Tolmatch
        wind1.SetBounds(235, 125, 315, 285)
        wind1.ShowDialog()
        If Me.Height > 800 Then
            Me.Height = 800
            Me.Width = 600
        End If
    End Sub
End Class
