' Lets the user produce speech in two ways: menu items that speak a fixed Russian phrase through
' the AxTextToSpeech1 control, and an on-screen keyboard that fills up to 27 one-character boxes
' and speaks their joined text. Each character key handler stores its character in the shared
' BUKVA field and calls BukvuNaMesto, which writes it into the first empty box. A TextChanged
' chain then moves focus along the boxes. Button5 joins the boxes into SLOVO, resets UcanSpeak and
' lets MoznoGovorit decide whether every box holds an accepted character before anything is
' spoken. Button6 empties the boxes, and the speed buttons set the control's Speed.
Imports System.Resources
Imports System.Drawing.Printing

Public Partial Class Tolmatch
	Inherits System.Windows.Forms.Form
	'основная форма фразового конструктора


Private Sub MenuItem327_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem327.Click
			' Each phrase menu handler passes its fixed text straight to the speech control, so it
			' never reads the boxes or goes through the MoznoGovorit check. The trailing spaces
			' are part of the string that is spoken.
			AxTextToSpeech1.Speak("МНЕ НАДО ПОСЛАТЬ ПИСЬМО  ")
End Sub
Private Sub MenuItem385_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem385.Click
			AxTextToSpeech1.Speak("МНЕ НАДО ИДТИ НА ПОЧТУ  ")
End Sub
Private Sub MenuItem386_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem386.Click
			AxTextToSpeech1.Speak("МНЕ НАДО НАВЕСТИТЬ РОДИТЕЛЕЙ  ")
End Sub
Private Sub MenuItem576_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem576.Click

			AxTextToSpeech1.Speak("МНЕ НАДО ПОЙТИ НА ВОКЗАЛ  ")
		
End Sub
Private Sub MenuItem578_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem578.Click

			AxTextToSpeech1.Speak("МНЕ НАДО СХОДИТЬ В ШКОЛУ  ")
		
End Sub
Private Sub MenuItem580_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem580.Click

			AxTextToSpeech1.Speak("МНЕ НАДО ПОДПИСАТЬ БУМАГИ  ")
		
End Sub
Private Sub MenuItem588_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem588.Click

			AxTextToSpeech1.Speak("МНЕ НАДО ВЫЗВАТЬ ТАКСИ  ")
		
End Sub
Private Sub MenuItem589_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem589.Click

			AxTextToSpeech1.Speak("МНЕ НАДО СХОДИТЬ ЗА БИЛЕТАМИ  ")
		
End Sub
Private Sub MenuItem595_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem595.Click

			AxTextToSpeech1.Speak("МНЕ НАДО ИДТИ НА ПОЕЗД  ")
		
End Sub
Private Sub MenuItem597_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem597.Click

			AxTextToSpeech1.Speak("МНЕ НАДО ИДТИ НА СВАДЬБУ  ")
		
End Sub
Private Sub MenuItem598_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem598.Click

			AxTextToSpeech1.Speak("МНЕ НАДО ИДТИ НА ПОХОРОНЫ  ")
		
End Sub
Private Sub MenuItem599_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem599.Click

			AxTextToSpeech1.Speak("МНЕ НАДО ИДТИ В ГОСПИТАЛЬ  ")
		
End Sub
''' <summary>
''' The medicine group works the same way as the errand phrases above: one fixed sentence per menu
''' item, spoken at the current Speed.
''' </summary>
Private Sub MenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem37.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ АЛЛЕРГИИ  ")
End Sub

Private Sub MenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem32.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ ГАЗОВ  ")
End Sub

Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ КААШЛЯ  ")
End Sub

Private Sub MenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem36.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ МОРСКОЙ БОЛЕЗНИ  ")
End Sub

Private Sub MenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem34.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ ПОНОСА  ")
End Sub

Private Sub MenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem29.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ ТЕМПЕРАТУРЫ  ")
End Sub

Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ ГОЛОВНОЙ БОЛИ  ")
End Sub

Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ ИЗЖОГИ  ")
End Sub

Private Sub MenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem35.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ БЕССОННИЦЫ  ")
End Sub

Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ НАСМОРКА  ")
		
End Sub

Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem28.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ БОЛИ В ГОРЛЕ  ")
End Sub

Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ ЗУБНОЙ БОЛИ  ")
End Sub

Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ  АСТМЫ ")
End Sub

Private Sub MenuItem318_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem318.Click
	AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ УКУСОВ КОМАРА  ")
End Sub

Private Sub MenuItem387_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem387.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ УКУСОВ СОБАКИ  ")
End Sub

Private Sub MenuItem388_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem388.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ УКУСОВ ЗМЕИ  ")
End Sub

Private Sub MenuItem389_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem389.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ УКУСОВ  ")
End Sub

Private Sub MenuItem328_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem328.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ МАЛЯРИИ  ")
End Sub

Private Sub MenuItem594_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem594.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ  ТОНЗИЛИТА ")
End Sub

Private Sub MenuItem596_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem596.Click
			AxTextToSpeech1.Speak("Я ХОЧУ ЛЕКАРСТВО ОТ УКУСОВ ОСЫ , ПЧЕЛЫ  ")
End Sub

Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
	' Joins the boxes in order from Text1 to Text27. Empty boxes add nothing, so gaps close up:
	' "Д", "", "А", "!" gives "ДА!". Words are separated only by boxes that hold the space
	' character.
	SLOVO = Text1.Text & Text2.Text & Text3.Text & Text4.Text & Text5.Text & Text6.Text & Text7.Text & Text8.Text & Text9.Text & Text10.Text & Text11.Text & Text12.Text & Text13.Text & Text14.Text & Text15.Text & Text16.Text & Text17.Text & Text18.Text & Text19.Text & Text20.Text & Text21.Text & Text22.Text & Text23.Text & Text24.Text & Text25.Text & Text26.Text & Text27.Text
	' Must be reset before the check, because MoznoGovorit only ever sets UcanSpeak to True and
	' never back to False. Without this line, a True left over from an earlier valid phrase would
	' let invalid text through.
	UcanSpeak = False
	MoznoGovorit()
	' Both conditions are needed. If every box is empty, the check still passes and SLOVO is "",
	' so the empty test alone prevents an empty Speak call.
	If (SLOVO <> "") And (UcanSpeak = True) Then AxTextToSpeech1.Speak(SLOVO)
End Sub

''' <summary>
''' Fills alfavite with the 44 characters the on-screen keys type, end marks aside: the letters of
''' Button7 to Button39, the digits of btn0 to btn9 and the space of btnSpace.
''' </summary>
Private Sub alfaviteFILL()
	' The letters follow the same order as the letter keys Button7 to Button39, so alfavite(0) is
	' "Ё" from Button7 and alfavite(32) is "Ю" from Button39. The digits 0 to 9 follow at indexes
	' 33 to 42, and the space is at 43.
	Dim bukvy As String = "ЁЙЦУКЕНГШЩЗХЪФЫВАПРОЛДЖЭЯЧСМИТЬБЮ0123456789 "
	Dim i As Integer
	' The upper bound 43 matches the 44-character string. Adding a character to bukvy also
	' requires raising this bound and the size of alfavite, otherwise the extra character is never
	' copied.
	For i = 0 To 43
		alfavite(i) = bukvy.Substring(i, 1)
	Next
End Sub

''' <summary>
''' Copies the 27 boxes into textVboxe(1 To 27) and sets UcanSpeak only when every box is empty or
''' holds one character from alfavite or one end mark, "!" or "?".
''' </summary>
Private Sub MoznoGovorit()
	' The boxes are copied into slots 1 to 27 so the loop below can address them by number. Slot 0
	' is not used here.
	textVboxe(1) = Text1.Text
	textVboxe(2) = Text2.Text
	textVboxe(3) = Text3.Text
	textVboxe(4) = Text4.Text
	textVboxe(5) = Text5.Text
	textVboxe(6) = Text6.Text
	textVboxe(7) = Text7.Text
	textVboxe(8) = Text8.Text
	textVboxe(9) = Text9.Text
	textVboxe(10) = Text10.Text
	textVboxe(11) = Text11.Text
	textVboxe(12) = Text12.Text
	textVboxe(13) = Text13.Text
	textVboxe(14) = Text14.Text
	textVboxe(15) = Text15.Text
	textVboxe(16) = Text16.Text
	textVboxe(17) = Text17.Text
	textVboxe(18) = Text18.Text
	textVboxe(19) = Text19.Text
	textVboxe(20) = Text20.Text
	textVboxe(21) = Text21.Text
	textVboxe(22) = Text22.Text
	textVboxe(23) = Text23.Text
	textVboxe(24) = Text24.Text
	textVboxe(25) = Text25.Text
	textVboxe(26) = Text26.Text
	textVboxe(27) = Text27.Text
	Dim i As Integer
	' Any non-empty text other than "!" or "?" must exactly equal one alfavite entry.
	' Array.IndexOf compares whole strings with String.Equals, so two characters in one box, or a
	' lowercase letter typed from the real keyboard, will not match. This check depends on
	' alfaviteFILL having filled alfavite beforehand.
	For i = 1 To 27
		If textVboxe(i) <> "" And textVboxe(i) <> "!" And textVboxe(i) <> "?" Then
			' Leaving early keeps UcanSpeak at the False that Button5 set. For example, a box
			' holding "ДА" ends the check at that box, and nothing is spoken.
			If Array.IndexOf(alfavite, textVboxe(i)) < 0 Then Exit Sub
		End If
	Next
	' Reached only when all 27 boxes passed, including when all of them are empty.
	UcanSpeak = True
End Sub
''' <summary>
''' Button6 empties every box and boxEngTrans so the next phrase starts again from Text1.
''' </summary>
Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

	Text1.Clear()
	Text2.Clear()
	Text3.Clear()
	Text4.Clear()
	Text5.Clear()
	Text6.Clear()
	Text7.Clear()
	Text8.Clear()
	Text9.Clear()
	Text10.Clear()
	Text11.Clear()
	Text12.Clear()
	Text13.Clear()
	Text14.Clear()
	Text15.Clear()
	Text16.Clear()
	Text17.Clear()
	Text18.Clear()
	Text19.Clear()
	Text20.Clear()
	Text21.Clear()
	Text22.Clear()
	Text23.Clear()
	Text24.Clear()
	Text25.Clear()
	Text26.Clear()
	Text27.Clear()
	boxEngTrans.Clear()
	' Focus is set last because each Clear that empties a filled box raises that box's TextChanged
	' handler, which moves focus one box forward. Setting focus earlier would be overridden by
	' those handlers.
	Text1.Focus()

End Sub

''' <summary>
''' Each TextChanged handler moves focus to the next box. It runs for any change, including the text
''' that BukvuNaMesto writes and the clearing done by Button6. For example, writing "П" into Text1
''' puts focus on Text2.
''' </summary>
Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
	Text2.Focus()
End Sub
Private Sub Text2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text2.TextChanged
	Text3.Focus()
End Sub
Private Sub Text3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text3.TextChanged
	Text4.Focus()
End Sub
Private Sub Text4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text4.TextChanged
	Text5.Focus()
End Sub
Private Sub Text5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text5.TextChanged
	Text6.Focus()
End Sub
Private Sub Text6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text6.TextChanged
	Text7.Focus()
End Sub
Private Sub Text7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text7.TextChanged
	Text8.Focus()
End Sub
Private Sub Text8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text8.TextChanged
	Text9.Focus()
End Sub
Private Sub Text9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text9.TextChanged
	Text10.Focus()
End Sub
Private Sub Text10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text10.TextChanged
	Text11.Focus()
End Sub
Private Sub Text11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text11.TextChanged
	Text12.Focus()
End Sub
Private Sub Text12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text12.TextChanged
	Text13.Focus()
End Sub
Private Sub Text13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text13.TextChanged
	Text14.Focus()
End Sub
Private Sub Text14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text14.TextChanged
	Text15.Focus()
End Sub
Private Sub Text15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text15.TextChanged
	Text16.Focus()
End Sub
Private Sub Text16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text16.TextChanged
	Text17.Focus()
End Sub
Private Sub Text17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text17.TextChanged
	Text18.Focus()
End Sub
Private Sub Text18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text18.TextChanged
	Text19.Focus()
End Sub
Private Sub Text19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text19.TextChanged
	Text20.Focus()
End Sub
Private Sub Text20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text20.TextChanged
	Text21.Focus()
End Sub

''' <summary>
''' Each letter key sets the shared BUKVA field and then calls BukvuNaMesto. BUKVA must be set
''' first, because BukvuNaMesto reads the character only from that field.
''' </summary>
Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
	'Ё
	BUKVA = "Ё"
	BukvuNaMesto()
End Sub

''' <summary>
''' Places BUKVA in the lowest-numbered empty box, searching from Text1 to Text27. This is the first
''' gap, not the box after the last filled one: with Text1 "П", Text2 emptied by hand and Text3 "Р",
''' the next key fills Text2. When all 27 boxes are filled, the character is dropped and nothing
''' changes.
''' </summary>
Private Sub BukvuNaMesto()
	' A box holding a space is not "", so it counts as filled and is skipped.
	If Text1.Text = "" Then
		Text1.Text = BUKVA
	ElseIf Text2.Text = "" Then
		Text2.Text = BUKVA
	ElseIf Text3.Text = "" Then
		Text3.Text = BUKVA
	ElseIf Text4.Text = "" Then
		Text4.Text = BUKVA
	ElseIf Text5.Text = "" Then
		Text5.Text = BUKVA
	ElseIf Text6.Text = "" Then
		Text6.Text = BUKVA
	ElseIf Text7.Text = "" Then
		Text7.Text = BUKVA
	ElseIf Text8.Text = "" Then
		Text8.Text = BUKVA
	ElseIf Text9.Text = "" Then
		Text9.Text = BUKVA
	ElseIf Text10.Text = "" Then
		Text10.Text = BUKVA
	ElseIf Text11.Text = "" Then
		Text11.Text = BUKVA
	ElseIf Text12.Text = "" Then
		Text12.Text = BUKVA
	ElseIf Text13.Text = "" Then
		Text13.Text = BUKVA
	ElseIf Text14.Text = "" Then
		Text14.Text = BUKVA
	ElseIf Text15.Text = "" Then
		Text15.Text = BUKVA
	ElseIf Text16.Text = "" Then
		Text16.Text = BUKVA
	ElseIf Text17.Text = "" Then
		Text17.Text = BUKVA
	ElseIf Text18.Text = "" Then
		Text18.Text = BUKVA
	ElseIf Text19.Text = "" Then
		Text19.Text = BUKVA
	ElseIf Text20.Text = "" Then
		Text20.Text = BUKVA
	ElseIf Text21.Text = "" Then
		Text21.Text = BUKVA
	ElseIf Text22.Text = "" Then
		Text22.Text = BUKVA
	ElseIf Text23.Text = "" Then
		Text23.Text = BUKVA
	ElseIf Text24.Text = "" Then
		Text24.Text = BUKVA
	ElseIf Text25.Text = "" Then
		Text25.Text = BUKVA
	ElseIf Text26.Text = "" Then
		Text26.Text = BUKVA
	ElseIf Text27.Text = "" Then
		Text27.Text = BUKVA
	End If
End Sub

Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
	'Й
	BUKVA = "Й"
	BukvuNaMesto()
End Sub
Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
	'Ц
	BUKVA = "Ц"
	BukvuNaMesto()
End Sub
Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
	'У
	BUKVA = "У"
	BukvuNaMesto()
End Sub
Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
	'К
	BUKVA = "К"
	BukvuNaMesto()
End Sub
Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
	'Е
	BUKVA = "Е"
	BukvuNaMesto()
End Sub
Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
	'Н
	BUKVA = "Н"
	BukvuNaMesto()
End Sub
Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
	'Г
	BUKVA = "Г"
	BukvuNaMesto()
End Sub
Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
	'Ш
	BUKVA = "Ш"
	BukvuNaMesto()
End Sub
Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
	'Щ
	BUKVA = "Щ"
	BukvuNaMesto()
End Sub
Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
	'З
	BUKVA = "З"
	BukvuNaMesto()
End Sub
Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
	'Х
	BUKVA = "Х"
	BukvuNaMesto()
End Sub
Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
	'Ъ
	BUKVA = "Ъ"
	BukvuNaMesto()
End Sub
Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
	'Ф
	BUKVA = "Ф"
	BukvuNaMesto()
End Sub
Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
	'Ы
	BUKVA = "Ы"
	BukvuNaMesto()
End Sub
Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
	'В
	BUKVA = "В"
	BukvuNaMesto()
End Sub
Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
	'А
	BUKVA = "А"
	BukvuNaMesto()
End Sub
Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
	'П
	BUKVA = "П"
	BukvuNaMesto()
End Sub
Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
	'Р
	BUKVA = "Р"
	BukvuNaMesto()
End Sub
Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
	'О
	BUKVA = "О"
	BukvuNaMesto()
End Sub
Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
	'Л
	BUKVA = "Л"
	BukvuNaMesto()
End Sub
Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
	'Д
	BUKVA = "Д"
	BukvuNaMesto()
End Sub
Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
	'Ж
	BUKVA = "Ж"
	BukvuNaMesto()
End Sub
Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
	'Э
	BUKVA = "Э"
	BukvuNaMesto()
End Sub
Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
	'Я
	BUKVA = "Я"
	BukvuNaMesto()
End Sub
Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
	'Ч
	BUKVA = "Ч"
	BukvuNaMesto()
End Sub
Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
	'С
	BUKVA = "С"
	BukvuNaMesto()
End Sub
Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
	'М
	BUKVA = "М"
	BukvuNaMesto()
End Sub
Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
	'И
	BUKVA = "И"
	BukvuNaMesto()
End Sub
Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
	'Т
	BUKVA = "Т"
	BukvuNaMesto()
End Sub
Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
	'Ь
	BUKVA = "Ь"
	BukvuNaMesto()
End Sub
Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
	'Б
	BUKVA = "Б"
	BukvuNaMesto()
End Sub
Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
	'Ю
	BUKVA = "Ю"
	BukvuNaMesto()
End Sub

Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click

	' The "!" key adds a mark only when none of Text1 to Text20 already holds "!" or "?". This
	' keeps those boxes to a single end mark: after "ДА" and "!", a later "?" press is ignored
	' because Text3 holds "!".
	If (Text1.Text <> "!") And (Text2.Text <> "!") And (Text3.Text <> "!") And (Text4.Text <> "!") And (Text5.Text <> "!") And (Text6.Text <> "!") And (Text7.Text <> "!") And (Text8.Text <> "!") And (Text9.Text <> "!") And (Text10.Text <> "!") And (Text11.Text <> "!") And (Text12.Text <> "!") And (Text13.Text <> "!") And (Text14.Text <> "!") And (Text15.Text <> "!") And (Text16.Text <> "!") And (Text17.Text <> "!") And (Text18.Text <> "!") And (Text19.Text <> "!") And (Text20.Text <> "!") Then
		If (Text1.Text <> "?") And (Text2.Text <> "?") And (Text3.Text <> "?") And (Text4.Text <> "?") And (Text5.Text <> "?") And (Text6.Text <> "?") And (Text7.Text <> "?") And (Text8.Text <> "?") And (Text9.Text <> "?") And (Text10.Text <> "?") And (Text11.Text <> "?") And (Text12.Text <> "?") And (Text13.Text <> "?") And (Text14.Text <> "?") And (Text15.Text <> "?") And (Text16.Text <> "?") And (Text17.Text <> "?") And (Text18.Text <> "?") And (Text19.Text <> "?") And (Text20.Text <> "?") Then

			' The mark goes through the same first-empty-box placement as a letter. MoznoGovorit
			' accepts "!" and "?" without looking them up in alfavite.
			BUKVA = "!"
			BukvuNaMesto()
		End If
	End If

End Sub
Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
	' The "?" key uses the same two-stage test as the "!" key, so either mark blocks both keys
	' once it appears in Text1 to Text20.
	If (Text1.Text <> "!") And (Text2.Text <> "!") And (Text3.Text <> "!") And (Text4.Text <> "!") And (Text5.Text <> "!") And (Text6.Text <> "!") And (Text7.Text <> "!") And (Text8.Text <> "!") And (Text9.Text <> "!") And (Text10.Text <> "!") And (Text11.Text <> "!") And (Text12.Text <> "!") And (Text13.Text <> "!") And (Text14.Text <> "!") And (Text15.Text <> "!") And (Text16.Text <> "!") And (Text17.Text <> "!") And (Text18.Text <> "!") And (Text19.Text <> "!") And (Text20.Text <> "!") Then
		If (Text1.Text <> "?") And (Text2.Text <> "?") And (Text3.Text <> "?") And (Text4.Text <> "?") And (Text5.Text <> "?") And (Text6.Text <> "?") And (Text7.Text <> "?") And (Text8.Text <> "?") And (Text9.Text <> "?") And (Text10.Text <> "?") And (Text11.Text <> "?") And (Text12.Text <> "?") And (Text13.Text <> "?") And (Text14.Text <> "?") And (Text15.Text <> "?") And (Text16.Text <> "?") And (Text17.Text <> "?") And (Text18.Text <> "?") And (Text19.Text <> "?") And (Text20.Text <> "?") Then
			BUKVA = "?"
			BukvuNaMesto()
		End If
	End If
End Sub

''' <summary>
''' Each speed button sets one fixed rate on the speech control. Any exception the control raises is
''' caught and ignored, so a value it refuses leaves the earlier speed in place and gives the user
''' no message.
''' </summary>
Private Sub btn180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn180.Click
	Try
		AxTextToSpeech1.Speed = 180
	Catch ex As Exception
	End Try

End Sub
Private Sub btn160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn160.Click
	Try
		AxTextToSpeech1.Speed = 160
	Catch ex As Exception
	End Try
End Sub
Private Sub btn140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn140.Click
	Try
		AxTextToSpeech1.Speed = 140
	Catch ex As Exception
	End Try
End Sub
Private Sub btn120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn120.Click
	Try
		AxTextToSpeech1.Speed = 120
	Catch ex As Exception
	End Try
End Sub
Private Sub btn100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn100.Click
	Try
		AxTextToSpeech1.Speed = 100
	Catch ex As Exception
	End Try
End Sub
Private Sub btn80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn80.Click
	Try
		AxTextToSpeech1.Speed = 80
	Catch ex As Exception
	End Try
End Sub
''' <summary>
''' Digit keys take the same path as letters. The digits are stored in alfavite at indexes 33 to 42,
''' so boxes holding them pass the MoznoGovorit check.
''' </summary>
Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
	BUKVA = "0"
	BukvuNaMesto()
End Sub
Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
	BUKVA = "1"
	BukvuNaMesto()
End Sub
Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
	BUKVA = "2"
	BukvuNaMesto()
End Sub
Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
	BUKVA = "3"
	BukvuNaMesto()
End Sub
Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
	BUKVA = "4"
	BukvuNaMesto()
End Sub
Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
	BUKVA = "5"
	BukvuNaMesto()
End Sub
Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
	BUKVA = "6"
	BukvuNaMesto()
End Sub
Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
	BUKVA = "7"
	BukvuNaMesto()
End Sub
Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
	BUKVA = "8"
	BukvuNaMesto()
End Sub
Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
	BUKVA = "9"
	BukvuNaMesto()
End Sub
''' <summary>
''' The space takes a box like any other character. It is alfavite(43), so it passes the check, and
''' it is the only thing that separates words in SLOVO: "Я", " ", "ТУТ" typed across boxes becomes
''' "Я ТУТ".
''' </summary>
Private Sub btnSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpace.Click
	BUKVA = " "
	BukvuNaMesto()
End Sub

End Class
