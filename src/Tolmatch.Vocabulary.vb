' Handles the form's word-list events: recolouring the on-screen keys, moving focus through the
' letter boxes, speaking chosen entries through AxTextToSpeech1, and saving or removing the user's
' words. Saved words go both to ComboBox11 and to a file. The engtransDONE flag links two
' handlers: BtnAddTrans_Click sets it, and btnSave_Click reads it to decide whether to put the
' translation in front, then clears it. So the translation must be added before saving for it to
' be stored with the word.
Partial Public Class Tolmatch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the text colour changes, on Button7 through Button41, btn0 through btn9 and btnSpace;
    ''' back colours are left as they are.
    ''' </summary>
    Private Sub btnFyellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFyellow.Click
        Button7.ForeColor = Color.Yellow
        Button8.ForeColor = Color.Yellow
        Button9.ForeColor = Color.Yellow
        Button10.ForeColor = Color.Yellow
        Button11.ForeColor = Color.Yellow
        Button12.ForeColor = Color.Yellow
        Button13.ForeColor = Color.Yellow
        Button14.ForeColor = Color.Yellow
        Button15.ForeColor = Color.Yellow
        Button16.ForeColor = Color.Yellow
        Button17.ForeColor = Color.Yellow
        Button18.ForeColor = Color.Yellow
        Button19.ForeColor = Color.Yellow
        Button20.ForeColor = Color.Yellow
        Button21.ForeColor = Color.Yellow
        Button22.ForeColor = Color.Yellow
        Button23.ForeColor = Color.Yellow
        Button24.ForeColor = Color.Yellow
        Button25.ForeColor = Color.Yellow
        Button26.ForeColor = Color.Yellow
        Button27.ForeColor = Color.Yellow
        Button28.ForeColor = Color.Yellow
        Button29.ForeColor = Color.Yellow
        Button30.ForeColor = Color.Yellow
        Button31.ForeColor = Color.Yellow
        Button32.ForeColor = Color.Yellow
        Button33.ForeColor = Color.Yellow
        Button34.ForeColor = Color.Yellow
        Button35.ForeColor = Color.Yellow
        Button36.ForeColor = Color.Yellow
        Button37.ForeColor = Color.Yellow
        Button38.ForeColor = Color.Yellow
        Button39.ForeColor = Color.Yellow
        Button40.ForeColor = Color.Yellow
        Button41.ForeColor = Color.Yellow
        btn0.ForeColor = Color.Yellow
        btn1.ForeColor = Color.Yellow
        btn2.ForeColor = Color.Yellow
        btn3.ForeColor = Color.Yellow
        btn4.ForeColor = Color.Yellow
        btn5.ForeColor = Color.Yellow
        btn6.ForeColor = Color.Yellow
        btn7.ForeColor = Color.Yellow
        btn8.ForeColor = Color.Yellow
        btn9.ForeColor = Color.Yellow
        btnSpace.ForeColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Any text change, typed or set from code, moves focus on, so one character per box advances
    ''' the cursor through Text21 to Text27, and Text27 hands focus back to Text1.
    ''' </summary>
    Private Sub Text21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text21.TextChanged
        Text22.Focus()
    End Sub
    Private Sub Text22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text22.TextChanged
        Text23.Focus()
    End Sub
    Private Sub Text23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text23.TextChanged
        Text24.Focus()
    End Sub
    Private Sub Text24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text24.TextChanged
        Text25.Focus()
    End Sub
    Private Sub Text25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text25.TextChanged
        Text26.Focus()
    End Sub
    Private Sub Text26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text26.TextChanged
        Text27.Focus()
    End Sub
    Private Sub Text27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text27.TextChanged
        Text1.Focus()
    End Sub
    Private Sub ComboBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.TextChanged
        ' Label20 keeps the last chosen entry so ButtonPovtor can say it again; an empty entry is
        ' shown but not spoken, and speech errors are ignored here.
        Label20.Text = ComboBox11.Text
        If ComboBox11.Text <> "" Then
            Try
                AxTextToSpeech1.Speak(ComboBox11.Text)
            Catch ex As Exception
            End Try
        End If
        Label20.Focus()
    End Sub
    Private Sub ButtonPovtor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPovtor.Click
        If Label20.Text <> "" Then
            ' This Speak call is not inside a Try, so a speech error raised here leaves the
            ' handler as an exception.
            AxTextToSpeech1.Speak(Label20.Text)
        End If
    End Sub

    ''' <summary>
    ''' Shows the box for the English translation of the next saved word.
    ''' </summary>
    Private Sub BtnAddTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddTrans.Click
        boxEngTrans.Visible = True
        boxEngTrans.Focus()
        ' The flag is set as soon as the box is shown, so saving with the box still empty puts an
        ' empty translation and the ten-space gap in front of the word.
        engtransDONE = True
    End Sub

    ''' <summary>
    ''' Adds the word in the letter boxes, after its translation when one was added, to ComboBox11
    ''' and as one line to the file that Tolmatch_Load reads.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' MoznoGovorit copies the 27 boxes into textVboxe, which joins them as READ does.
        MoznoGovorit()
        ' For boxes holding "c", "a" and "t", SLOVO becomes "cat"; if all boxes are empty the
        ' handler ends here, and a pending engtransDONE stays set for the next save.
        SLOVO = String.Join("", textVboxe)
        If SLOVO = "" Then Exit Sub
        ' With translation "house" and word "dom", SLOVO is "house          dom": the two parts
        ' are joined by ten spaces.
        If engtransDONE = True Then SLOVO = boxEngTrans.Text & "          " & SLOVO
        ComboBox11.Items.Add(SLOVO)
        Try
            ' True appends, so each save adds one line; if the write fails, the entry still stays
            ' in ComboBox11 for this session.
            secondTimeWriter = New System.IO.StreamWriter("C:\Program Files\FriendRU\UsersWords.exe", True)
            secondTimeWriter.WriteLine(SLOVO)
            secondTimeWriter.Close()
        Catch ex As Exception
        End Try
        ' The translation box is reset only after a non-empty word has been handled.
        boxEngTrans.Clear()
        boxEngTrans.Visible = False
        engtransDONE = False
    End Sub

    ''' <summary>
    ''' Removes the chosen entry from ComboBox11 and writes the file again with the entries left.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        ' SelectedIndex is -1 when no entry is chosen, so nothing is removed or written.
        If ComboBox11.SelectedIndex = -1 Then Exit Sub
        ComboBox11.Items.RemoveAt(ComboBox11.SelectedIndex)
        Try
            ' False overwrites the file, so it is rebuilt from ComboBox11 alone, one line per
            ' entry left in the list.
            secondTimeWriter = New System.IO.StreamWriter("C:\Program Files\FriendRU\UsersWords.exe", False)
            For Each UserWord As String In ComboBox11.Items
                secondTimeWriter.WriteLine(UserWord)
            Next
            secondTimeWriter.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
