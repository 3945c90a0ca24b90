' Gives a speech control a set of things to say and converts cursor positions into numbers. On
' load it sets the speech speed, speaks a greeting, fills ComboBox11 from a text file and then
' calls alfaviteFILL. Four picture boxes read MousePosition, which is in screen coordinates, so
' their values depend on where the form sits on screen. They turn it into a scaled value, a
' height, a time of day and a temperature pair, passing the working values through form-level
' fields. Menu items speak fixed Russian phrases. Combo boxes speak their text as it changes and
' leave a copy in a label that a button can replay, while a timer keeps a clock label current.
Partial Public Class Tolmatch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler runs in three steps: a speech check, loading the user word list, and
    ''' alfaviteFILL. Close does not end this handler, so after a failed speech check the file read
    ''' and alfaviteFILL still run before the form goes away.
    ''' </summary>
    Private Sub Tolmatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Speed is set before Speak, so the greeting already uses it. If either call throws,
            ' control jumps to the message below.
            AxTextToSpeech1.Speed = 100
            AxTextToSpeech1.Speak("WELCOME!   ДОБРО ПОЖАЛОВАТЬ!   ")


        Catch ex As Exception
            ' The message is given in both English and Russian because at this point the speech
            ' engine may be unusable. It is shown for any exception from the two calls above.
            MessageBox.Show("You do not have WindowsXP with  Russian TextToSpeech engine : You can download it for free here http://www.microsoft.com/msagent/downloads/user.asp#tts  , У Вас нет WindowsXP с Руской версией ТекстВРечь блоком : Вы можете загрузить его бесплатно здесь http://www.microsoft.com/msagent/downloads/user.asp#tts ")
            Close()
        End Try


        ' Each line of the file becomes one item of ComboBox11, in file order, with blank and
        ' duplicate lines added as they are. Any exception is swallowed. If the read fails
        ' partway, the items added so far stay in the list.
        Try
            Dim objStreamReader As New System.IO.StreamReader("C:\Program Files\FriendRU\UsersWords.exe")
            ' Peek returns -1 at end of stream, so an empty file adds nothing and the loop stops
            ' after the last line.
            While objStreamReader.Peek() <> -1
                ' UserWordTemp is a form-level field, so after the loop it still holds the last
                ' line read.
                UserWordTemp = objStreamReader.ReadLine()
                ComboBox11.Items.Add(UserWordTemp)
            End While
            ' The reader is closed only when the loop finishes. An exception skips this line.
            objStreamReader.Close()

        Catch ex As Exception


        End Try

        ' Runs whatever happened in both Try blocks above.
        alfaviteFILL()

    End Sub

    ''' <summary>
    ''' The label is rewritten on every tick, so the clock only moves as often as the timer fires.
    ''' The time comes first, then the date, both in the current culture's long formats.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Text = Now.ToLongTimeString & " " & Now.ToLongDateString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a value from screen row and column. Rows above 520 give the whole part at one per
    ''' pixel. Columns right of 140 add 0.01 per pixel. Example: cursor at screen (140, 420) gives
    ''' 100 + 0 = 100 in TextBox3 and 100 * 2.2 = 220 in TextBox1.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        ' The row is negated so that moving up raises the value. Rows below 520 go negative and
        ' are clamped to zero on the next line.
        decVes = (MousePosition.Y - 520) * (-1)
        decVesD = (MousePosition.X - 140) * 0.01
        If decVes < 0 Then decVes = 0
        ' Columns left of 140 would subtract, so they are clamped to zero as well.
        If decVesD < 0 Then decVesD = 0
        decVes = CInt(decVes)
        decVes = decVes + decVesD
        TextBox3.Text = CStr(decVes)

        ' decVes is scaled only after TextBox3 has been written, so TextBox3 keeps the unscaled
        ' sum and TextBox1 gets the scaled one.
        decVes = decVes * 2.2

        TextBox1.Text = CStr(decVes)


    End Sub

    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        ' The value rises by 0.7 per pixel above screen row 520. Points below that row are clamped
        ' to zero, and points high enough to pass eight feet (8 * 30.5 = 244) are held at 244.
        decPoct = (MousePosition.Y - 520) * (-1)

        decPoct = decPoct * 0.7

        If decPoct < 0 Then decPoct = 0
        If decPoct > 244 Then decPoct = 244


        ' intPoct keeps the clamped value (0 to 244) for TextBox4 and for the remainder below,
        ' because decPoct is reused from here on for the step count.
        intPoct = decPoct

        TextBox4.Text = CStr(intPoct)


        ' Turns the clamped value into a count of whole 30.5 steps. Example: 154 / 30.5 is about
        ' 5.05, which the chain below reduces to 5.
        decPoct = decPoct / 30.5
        ' Each test is strict at both ends, so a quotient that lands exactly on a whole number,
        ' such as 61 / 30.5 = 2, passes every test and stays as it is.
        If decPoct > 0 And decPoct < 1 Then decPoct = 0

        If decPoct > 1 And decPoct < 2 Then decPoct = 1

        If decPoct > 2 And decPoct < 3 Then decPoct = 2

        If decPoct > 3 And decPoct < 4 Then decPoct = 3

        If decPoct > 4 And decPoct < 5 Then decPoct = 4

        If decPoct > 5 And decPoct < 6 Then decPoct = 5

        If decPoct > 6 And decPoct < 7 Then decPoct = 6

        ' Anything above 7, up to the 8 held above, is held at 7.
        If decPoct > 7 Then decPoct = 7

        ' TextBox2 receives the whole-step count, from 0 to 7. The remainder line below depends on
        ' this value, so changing the banding also changes TextBox5.
        TextBox2.Text = CStr(decPoct)


        ' This is the part of intPoct left after the whole 30.5 steps, divided by 2.5 (30.5 /
        ' 12.2). It runs from 0 to 12.2. Example: Y = 300 gives 154, quotient 5, remainder 154 -
        ' 152.5 = 1.5, shown as 0.6. Y = 100 gives 294, held at 244, and (244 - 213.5) / 2.5 = 12.2.
        TextBox5.Text = CStr((intPoct - decPoct * 30.5) / (30.5 / 12.2))

    End Sub

    ''' <summary>
    ''' Hours rise by one for every two pixels above screen row 130. Minutes rise by one for every
    ''' two pixels right of screen column 495. Example: cursor at (515, 90) gives 40 / 2 = 20 hours
    ''' and 20 / 2 = 10 minutes, shown as "20 : 10".
    ''' </summary>
    Private Sub PictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove

        intHour = (MousePosition.Y - 130) * (-1)

        ' CInt rounds halves to the even number, so an odd pixel count splits unevenly. 41 / 2 =
        ' 20.5 becomes 20, while 43 / 2 = 21.5 becomes 22. Minutes are rounded the same way.
        intHour = CInt(intHour / 2)

        If intHour > 23 Then intHour = 23

        intMinute = CInt((MousePosition.X - 495) / 2)

        ' Both values are clamped: hours to 0 to 23, minutes to 0 to 59. The two clamps do not
        ' depend on each other, so their order does not matter.
        If intMinute > 59 Then intMinute = 59
        If intMinute < 0 Then intMinute = 0
        If intHour < 0 Then intHour = 0

        TextBox6.Text = CStr(intHour) + " : " + CStr(intMinute)

        ' Only minutes get a leading zero, so (505, 116) shows "7 : 05". Hours are never padded.
        If intMinute < 10 Then TextBox6.Text = CStr(intHour) + " : " + "0" + CStr(intMinute)


    End Sub

    ''' <summary>
    ''' Temperature rises by 0.4 per pixel above screen row 430 and goes negative below it, with no
    ''' clamp. A fractional part of 0.01 per pixel right of screen column 8 is then added. Example:
    ''' cursor at (8, 380) gives 50 * 0.4 = 20 in TextBox8 and 20 * 1.8 + 32 = 68 in TextBox7.
    ''' </summary>
    Private Sub PictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        decTempC = (MousePosition.Y - 430) * (-0.4)
        decTempCD = (MousePosition.X - 8) * 0.01
        ' Fractions up to 0.1 are dropped. That covers the first ten pixels and any column left of
        ' 8, which would be negative. X = 18 gives exactly 0.1 and is zeroed, while X = 19 keeps
        ' 0.11.
        If decTempCD <= 0.1 Then decTempCD = 0
        ' The row part is rounded to a whole number before the fraction is added. Example: Y = 421
        ' gives 3.6, which becomes 4.
        decTempC = CInt(decTempC)

        decTempC = decTempC + decTempCD

        ' Applies the standard Celsius-to-Fahrenheit formula to the combined value, fraction
        ' included, so both boxes come from the same number.
        decTempF = decTempC * 1.8 + 32

        TextBox8.Text = CStr(decTempC)
        TextBox7.Text = CStr(decTempF)


    End Sub

    ''' <summary>
    ''' Each menu handler from here to the end of the class speaks one fixed Russian phrase through
    ''' the same control. None of these calls is inside a Try, so an exception from Speak is not
    ''' caught in these handlers.
    ''' </summary>
    Private Sub MenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem51.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ПЕПСИ ")
    End Sub

    ''' <summary>
    ''' Through MenuItem44 and MenuItem47, the water items differ only in the words after the verb:
    ''' plain, mineral, with ice or with lemon.
    ''' </summary>
    Private Sub MenuItem604_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem604.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ВОДУ ")

    End Sub

    Private Sub MenuItem56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem56.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ВИНО ")

    End Sub

    Private Sub MenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem40.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ МИНЕРАЛЬНУЮ ВОДУ ")


    End Sub

    Private Sub MenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem44.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ВОДУ СО ЛЬДОМ ")

    End Sub

    Private Sub MenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem47.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ВОДУ С ЛИМОНОМ")

    End Sub

    Private Sub MenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem49.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ГГАЗИРОВКУ ")

    End Sub

    ''' <summary>
    ''' The tea items, here and through MenuItem91, vary only in the sugar, cream, ice or lemon
    ''' wording of the same phrase.
    ''' </summary>
    Private Sub MenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem46.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ЧАЙ СО СЛИВКАМИ БЕЗ САХАРА ")

    End Sub

    Private Sub MenuItem169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem169.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ЧАЙ С САХАРОМ БЕЗ СЛИВОК ")

    End Sub

    Private Sub MenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem48.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ЧАЙ С САХАРОМ И СО СЛИВКАМИ ")

    End Sub

    Private Sub MenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem50.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ЧАЙ БЕЗ САХАРА И БЕЗ СЛИВОК ")

    End Sub

    Private Sub MenuItem65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem65.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ЧАЙ СО ЛЬДОМ ")

    End Sub

    Private Sub MenuItem91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem91.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ЧАЙ С ЛИМОНОМ ")

    End Sub

    ''' <summary>
    ''' The combo text is copied into Label14, then written back with leading spaces removed, and
    ''' the combo text is spoken. Label14 is the text Button2 replays later.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        Label14.Text = ComboBox1.Text
        ' Writing Text inside its own TextChanged handler can raise the event again when trimming
        ' changes the value. On that pass the text has no leading spaces left, so the assignment
        ' changes nothing more.
        ComboBox1.Text = Label14.Text.TrimStart()
        Try
            ' Speak is wrapped so that a speech failure while the user types does not stop the
            ' handler. An empty text is passed as it is.
            AxTextToSpeech1.Speak(ComboBox1.Text)
        Catch ex As Exception

        End Try
        Label14.Focus()
    End Sub

    ''' <summary>
    ''' Like ComboBox1 but without trimming. Label16 holds the copy, and Button4 replays it.
    ''' </summary>
    Private Sub ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        Label16.Text = ComboBox2.Text
        Try
            AxTextToSpeech1.Speak(ComboBox2.Text)
        Catch ex As Exception

        End Try
        Label16.Focus()
    End Sub

    ''' <summary>
    ''' Label15 holds the copy, and Button3 replays it. The label numbers do not follow the combo
    ''' box numbers, so check the pairs before renaming anything.
    ''' </summary>
    Private Sub ComboBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.TextChanged
        Label15.Text = ComboBox3.Text
        Try
            AxTextToSpeech1.Speak(ComboBox3.Text)
        Catch ex As Exception

        End Try
        Label15.Focus()
    End Sub

    ''' <summary>
    ''' The coffee items reuse the sugar and cream wording of the tea items.
    ''' </summary>
    Private Sub MenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem41.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ КОФЕ СО СЛИВКАМИ БЕЗ САХАРА ")

    End Sub

    Private Sub MenuItem170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem170.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ КОФЕ С САХАРОМ БЕЗ СЛИВОК ")

    End Sub

    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ КОФЕ С САХАРОМ И СО СЛИВКАМИ ")

    End Sub

    Private Sub MenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem43.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ КОФЕ БЕЗ САХАРА И БЕЗ СЛИВОК ")

    End Sub

    ''' <summary>
    ''' The items from here on cover beer, wine and spirits, then dairy drinks, then juices.
    ''' </summary>
    Private Sub MenuItem608_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem608.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ПРОСТО ПИВО ")

    End Sub

    Private Sub MenuItem69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem69.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ БЕЗАЛКОГОЛЬНОЕ ПИВО ")

    End Sub

    Private Sub MenuItem175_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem175.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ШАМПАНСКОЕ ")

    End Sub

    Private Sub MenuItem324_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem324.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ЛИКЁР ")

    End Sub

    Private Sub MenuItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem53.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ВОДКУ ")

    End Sub

    Private Sub MenuItem64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem64.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ КОНЬЯК ")

    End Sub

    Private Sub MenuItem73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem73.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ВИСКИ С СОДОВОЙ ")

    End Sub

    Private Sub MenuItem171_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem171.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ВИСКИ С СОДОВОЙ  СО ЛЬДОМ ")

    End Sub

    Private Sub MenuItem54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem54.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ МОЛОКО ")

    End Sub

    Private Sub MenuItem331_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem331.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ МОЛОЧНЫЙ КОКТЕЙЛЬ ")

    End Sub

    Private Sub MenuItem55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem55.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ КЕФИР ")

    End Sub

    Private Sub MenuItem74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem74.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ПРОСТОКВАШУ ")

    End Sub

    ''' <summary>
    ''' The juices come in pairs, one phrase with ice and one without. The two halves of a pair are
    ''' wired to separate handlers rather than sharing one.
    ''' </summary>
    Private Sub MenuItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem45.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ЯБЛОЧНЫЙ СОК  СО ЛЬДОМ ")

    End Sub

    Private Sub MenuItem609_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem609.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ЯБЛОЧНЫЙ СОК  БЕЗ ЛЬДА ")

    End Sub

    Private Sub MenuItem61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem61.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ АНАНАСОВЫЙ СОК  СО ЛЬДОМ ")

    End Sub

    Private Sub MenuItem610_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem610.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ АНАНАСОВЫЙ СОК  БЕЗ ЛЬДА ")

    End Sub

    Private Sub MenuItem63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem63.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ АПЕЛЬСИНОВЫЙ СОК  СО ЛЬДОМ ")

    End Sub

    Private Sub MenuItem614_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem614.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ АПЕЛЬСИНОВЫЙ СОК  БЕЗ ЛЬДА ")

    End Sub

    Private Sub MenuItem72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem72.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ БЕРЁЗОВЫЙ СОК  СО ЛЬДОМ ")

    End Sub

    Private Sub MenuItem612_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem612.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ БЕРЁЗОВЫЙ СОК  БЕЗ ЛЬДА ")

    End Sub

    Private Sub MenuItem71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem71.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ГРЕЙПФРУТОВЫЙ СОК  СО ЛЬДОМ ")

    End Sub

    Private Sub MenuItem613_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem613.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ГРЕЙПФРУТОВЫЙ СОК  БЕЗ ЛЬДА ")

    End Sub

    Private Sub MenuItem68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem68.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ КВАС ")

    End Sub

    Private Sub MenuItem62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem62.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ВИНОГРАДНЫЙ СОК  СО ЛЬДОМ ")

    End Sub

    Private Sub MenuItem611_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem611.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИИТЬ ВИНОГРАДНЫЙ СОК  БЕЗ ЛЬДА ")

    End Sub

    Private Sub MenuItem390_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem390.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  ДОМОЙ ")

    End Sub

    Private Sub MenuItem220_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem220.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  СПАТЬ ")

    End Sub

    Private Sub MenuItem221_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem221.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  ОТДОХНУТЬ ")

    End Sub

    Private Sub MenuItem222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem222.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  В ТУАЛЕТ ")

    End Sub

    Private Sub MenuItem223_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem223.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  ПРИНЯТЬ ДУШ ")

    End Sub

    Private Sub MenuItem224_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem224.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  ПРИНЯТЬ ВАННУ ")

    End Sub

    Private Sub MenuItem225_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem225.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  ЧИСТИТЬ ЗУБЫ ")

    End Sub

    Private Sub MenuItem226_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem226.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  ЧИСТИТЬ УШИ ")

    End Sub

    Private Sub MenuItem227_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem227.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  ПОГЛАДИТЬ ОДЕЖДУ ")

    End Sub

    Private Sub MenuItem228_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem228.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  ПОСТИРАТЬ ")

    End Sub

    Private Sub MenuItem229_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem229.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  СУШИТЬ ВОЛОСЫ ")

    End Sub

    Private Sub MenuItem230_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem230.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  СУШИТЬ ОДЕЖДУ ")

    End Sub

    Private Sub MenuItem231_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem231.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ  ОБСОХНУТЬ ")

    End Sub

    ''' <summary>
    ''' Phrases about watching, listening, singing and dancing begin here.
    ''' </summary>
    Private Sub MenuItem232_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem232.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ СМОТРЕТЬ ТЕЛЕВИЗОР ")

    End Sub

    Private Sub MenuItem233_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem233.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ СЛУШАТЬ МУЗЫКУ ")

    End Sub

    ''' <summary>
    ''' Speaks whatever Label14 holds, which is the last text ComboBox1 set. This call is not inside
    ''' a Try, unlike the one in the TextChanged handler.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AxTextToSpeech1.Speak(Label14.Text)

    End Sub

    ''' <summary>
    ''' Replays Label15, the copy made from ComboBox3.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AxTextToSpeech1.Speak(Label15.Text)

    End Sub

    ''' <summary>
    ''' Replays Label16, the copy made from ComboBox2.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        AxTextToSpeech1.Speak(Label16.Text)

    End Sub

    Private Sub MenuItem379_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem379.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ СЛУШАТЬ РАДИО")

    End Sub

    Private Sub MenuItem392_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem392.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПЕТЬ С ТОБОЙ ")

    End Sub

    Private Sub MenuItem393_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem393.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПЕТЬ ДЛЯ ТЕБЯ ")

    End Sub

    Private Sub MenuItem394_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem394.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ТАНЦЕВАТЬ С ТОБОЙ ")

    End Sub

    Private Sub MenuItem395_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem395.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ТАНЦЕВАТЬ ДЛЯ ТЕБЯ ")

    End Sub

    ''' <summary>
    ''' Phrases about going out to places and doing outdoor activities begin here.
    ''' </summary>
    Private Sub MenuItem235_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem235.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ В ТЕАТР ")

    End Sub

    Private Sub MenuItem236_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem236.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ В КИНОТЕАТР ")

    End Sub

    Private Sub MenuItem237_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem237.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ В ЗООПАРК ")

    End Sub

    Private Sub MenuItem238_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem238.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ В ПАРК ")

    End Sub

    Private Sub MenuItem239_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem239.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ В ПРОГУЛЯТЬСЯ ")

    End Sub

    Private Sub MenuItem240_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem240.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ В СПОРТЗАЛ ")

    End Sub

    Private Sub MenuItem241_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem241.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ В ПОПЛАВАТЬ ")

    End Sub

    Private Sub MenuItem242_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem242.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ В БАССЕЙН ")

    End Sub

    Private Sub MenuItem243_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem243.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ НА РЕЧКУ ")

    End Sub

    Private Sub MenuItem244_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem244.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ НА ОЗЕРО ")

    End Sub

    Private Sub MenuItem245_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem245.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ НА ОКЕАН ")

    End Sub

    Private Sub MenuItem246_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem246.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ НА МОРЕ ")

    End Sub

    Private Sub MenuItem247_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem247.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ НА РЫБАЛКУ ")

    End Sub

    Private Sub MenuItem248_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem248.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ НА ОХОТУ ")

    End Sub

    Private Sub MenuItem249_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem249.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ КАТАТЬСЯ НА ЛОШАДИ ")

    End Sub

    Private Sub MenuItem250_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem250.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ В ЛЕС ")

    End Sub

    Private Sub MenuItem251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem251.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ СОБИРАТЬ ГРИБЫ ")

    End Sub

    Private Sub MenuItem252_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem252.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ СОБИРАТЬ ЦВЕТЫ ")

    End Sub

    Private Sub MenuItem253_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem253.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ СОБИРАТЬ ЯГОДЫ ")

    End Sub

    Private Sub MenuItem254_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem254.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ В МАГАЗИН ")

    End Sub

    Private Sub MenuItem573_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem573.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ ПОД ПАРУСОМ")

    End Sub

    Private Sub MenuItem574_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem574.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ КАТАТЬСЯ НА ЛОДКЕ ")

    End Sub

    Private Sub MenuItem575_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem575.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ЛОВИТЬ ГОРБУШУ ")

    End Sub

    Private Sub MenuItem577_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem577.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ЕЗДИТЬ НА МОТОРОЛЛЕРЕ ")

    End Sub

    ''' <summary>
    ''' Phrases about fixing, selling and buying something, and about errands in town, begin here.
    ''' </summary>
    Private Sub MenuItem159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem159.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЧИНИТЬ ЭТО ")

    End Sub

    Private Sub MenuItem277_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem277.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПРОДАТЬ ЭТО ")

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ КУПИТЬ ЭТО ")

    End Sub

    Private Sub MenuItem278_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem278.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ИДТИ В БАНК ")

    End Sub

    Private Sub MenuItem279_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem279.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ИДТИ В ПАРИКМАХЕРСКУЮ")

    End Sub

    Private Sub MenuItem316_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem316.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ИДТИ В ШАЛАШ ")

    End Sub

    Private Sub MenuItem317_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem317.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ИДТИ В ОТЕЛЬ, В ГОСТИННИЦУ ")

    End Sub

    Private Sub MenuItem325_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem325.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ОБЕДАТЬ ")

    End Sub

    Private Sub MenuItem330_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem330.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ИДТИ ЖЕНИТЬСЯ, ЗАМУЖ ")

    End Sub

    Private Sub MenuItem371_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem371.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ИДТИ НА ПИРС")

    End Sub

    ''' <summary>
    ''' Phrases about instruments, sports and outings begin here.
    ''' </summary>
    Private Sub MenuItem380_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem380.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ИГРАТЬ НА ГИТАРЕ ")

    End Sub

    Private Sub MenuItem381_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem381.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ИГРАТЬ НА ПИАНИНО ")

    End Sub

    Private Sub MenuItem382_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem382.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ИГРАТЬ В ХОККЕЙ ")

    End Sub

    Private Sub MenuItem383_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem383.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ СМОТРЕТЬ ХОККЕЙ ")

    End Sub

    Private Sub MenuItem384_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem384.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ В ГОРЫ ")

    End Sub

    Private Sub MenuItem571_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem571.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ РАЗОГРЕТЬ ЭТО В СВЧ ПЕЧКЕ, В МИКРОВОЛНОВКЕ ")

    End Sub

    Private Sub MenuItem572_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem572.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ НА ПЛОТУ ")

    End Sub

    Private Sub MenuItem579_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem579.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ КАТАТЬСЯ НА КОНЬКАХ ")

    End Sub

    Private Sub MenuItem581_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem581.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ХОДИТЬ НА ЛЫЖАХ ")

    End Sub

    Private Sub MenuItem582_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem582.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПРЫГАТЬ СО СКАКАЛКОЙ ")

    End Sub

    Private Sub MenuItem583_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem583.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ КАТАТЬСЯ С ГОРКИ ")

    End Sub

    Private Sub MenuItem584_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem584.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ КАТАТЬСЯ С ГОРЫ ")

    End Sub

    Private Sub MenuItem585_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem585.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ КАТАТЬСЯ НА КАЧЕЛЯХ ")

    End Sub

    Private Sub MenuItem586_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem586.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЙТИ К ПОРТНОМУ ")

    End Sub

    ''' <summary>
    ''' This is the last phrase handler in the class.
    ''' </summary>
    Private Sub MenuItem587_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem587.Click
        AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОСМОТРЕТЬ НА ПРИЛИВ ")

    End Sub


End Class
