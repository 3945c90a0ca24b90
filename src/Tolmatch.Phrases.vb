' Turns menu clicks into spoken Russian phrases. Each Click handler in this part of the Tolmatch
' form passes one fixed string to AxTextToSpeech1.Speak and does nothing else. Control goes from
' the Windows Forms menu, through the Handles clause that binds each MenuItem's Click event to its
' method, straight to the speech control. No handler reads sender or e or keeps any state, so
' clicks can come in any order and repeat freely. The phrases are mostly requests for things,
' largely food, led by Я ХОЧЮУУ, and a closing group of needs led by МНЕ НАДО.
Partial Public Class Tolmatch
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The Handles clause, not the method name, ties this method to MenuItem590's Click event. The
	''' language requires MenuItem590 to be a WithEvents field of Tolmatch, so renaming that field
	''' without updating this clause stops the build. Menu numbers in this file do not follow file
	''' order, so find a handler by searching for its MenuItem name rather than by position.
	''' </summary>
	Private Sub MenuItem590_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem590.Click
		' The whole literal, trailing space included, goes to Speak unchanged. Nothing trims,
		' formats or joins it first, so every character in these strings, stretched vowels
		' included, reaches the speech control exactly as written.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЧИНИТЬ КОЛЕСО ")
	End Sub
	''' <summary>
	''' Like every handler here, this one ignores sender and e. The same phrase is therefore spoken
	''' however the Click event is raised: by mouse, by keyboard selection of the menu item, or by
	''' code calling PerformClick.
	''' </summary>
	Private Sub MenuItem591_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem591.Click
		' This is a car-repair request, like the one above it. Together with the towel request
		' below, these three handlers stand apart from the food requests that begin with
		' MenuItem9.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЧИНИТЬ ЛОБОВОЕ СТЕКЛО ")
	End Sub
	Private Sub MenuItem592_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem592.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОЛОТЕНЦЕ ")
	End Sub
	
	''' <summary>
	''' The food requests start here. Most share the Я ХОЧЮУУ prefix, but each literal holds its own
	''' copy and no shared constant builds it. Any change to that wording has to be made in every
	''' string separately.
	''' </summary>
	Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ОМЛЕТ")
	End Sub
	
	Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
		' Letters such as Ё are stored directly in the literal. The source file's encoding must
		' preserve them, or the compiled string passed to Speak will contain different characters.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ВАРЁНЫЕ ЯЙЦА")
	End Sub
	
	Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
		' This phrase goes from Я straight to the food words, without the ХОЧЮУУ used by its
		' neighbours. The speech control receives it in exactly this form.
		AxTextToSpeech1.Speak("Я СМЕТАНУ С САХАРОМ")
	End Sub
	Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
		' One of the single-item requests. It follows the same one-line pattern: a fixed phrase,
		' no branching, and no dependence on which item was clicked before.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ АБРИКОС")
	End Sub
	Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ СПАРЖУУ")
	End Sub
	Private Sub MenuItem76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem76.Click
		' Several handlers in this run pair a food with bread (С ХЛЕБОМ). Each is a separate menu
		' entry and a separate literal, so the bread part is not added by any shared code.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КОЛБАСУ С ХЛЕБОМ")
	End Sub
	Private Sub MenuItem77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem77.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ СЫР С ХЛЕБОМ")
	End Sub
	Private Sub MenuItem78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem78.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ХЛЕБ С МАСЛОМ")
	End Sub
	Private Sub MenuItem80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem80.Click
		' Method order does not affect wiring, because each method is bound by its own Handles
		' clause. Moving this handler elsewhere in the class changes nothing at run time.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ИНДЮШКУ С ХЛЕБОМ")
	End Sub
	Private Sub MenuItem81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem81.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЖАРЕНУЮ РЫБУ")
	End Sub
	Private Sub MenuItem82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem82.Click
		' The lower-case есть is passed as written, not upper-cased to match the rest. How the
		' engine treats letter case is left entirely to the speech control.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ есть УХУУ")
	End Sub
	Private Sub MenuItem83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem83.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ГОВЯЖИЙ СУП")
	End Sub
	Private Sub MenuItem84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem84.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КУРИНЫЙ СУП")
	End Sub
	Private Sub MenuItem92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem92.Click
		' ГРИБНОЙСУП is passed as one unbroken run of letters. Nothing inserts a space between the
		' words before the text is spoken.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ГРИБНОЙСУП")
	End Sub
	Private Sub MenuItem93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem93.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЖАРЕНЫЕ ГРИБЫ")
	End Sub
	Private Sub MenuItem94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem94.Click
		' Both operands of & are string literals, so they form one constant expression. Speak
		' receives the single string with one space between the two words, the same as if it were
		' written as one literal.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ МЕКСИКАНСКУЮ " & "ЕДУ")
	End Sub
	Private Sub MenuItem104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem104.Click
		' MenuItem530 further down speaks the same words, with trailing spaces added. The two menu
		' items therefore produce the same request from different places in the menu.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ СОСИСКИ")
	End Sub
	Private Sub MenuItem105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem105.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КАРТОФЕЛЬНОЕ ПЮРЕ")
	End Sub
	Private Sub MenuItem106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem106.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ БЕЛЫЙ ХЛЕБ С МАСЛОМ")
	End Sub
	Private Sub MenuItem107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem107.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЧЁРНЫЙ ХЛЕБ")
	End Sub
	Private Sub MenuItem108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem108.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ БУЛКУ С ИКРОЙ")
	End Sub
	
	''' <summary>
	''' The ice-cream requests begin here. More flavours appear in the MenuItem411 to MenuItem416
	''' range further down, each with its own literal.
	''' </summary>
	Private Sub MenuItem113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem113.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ВАНИЛЬНОЕ МОРОЖЕНОЕ")
	End Sub
	Private Sub MenuItem114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem114.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ШОКОЛАДНОЕ МОРОЖЕНОЕ")
	End Sub
	Private Sub MenuItem115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem115.Click
		' The comma and the spaces around it are part of the spoken text. They reach the speech
		' control unchanged and separate the two parts of the phrase.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ МОРОЖЕНОЕ , ЭСКИМО")
	End Sub
	Private Sub MenuItem116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem116.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ШОКОЛАД")
	End Sub
	Private Sub MenuItem117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem117.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ШОКОЛАДНЫЕ КОНФЕТЫ")
	End Sub
	Private Sub MenuItem118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem118.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КЕКС")
	End Sub
	Private Sub MenuItem119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem119.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ СМЕТАНУ")
	End Sub
	Private Sub MenuItem121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem121.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЙОГУРТ")
	End Sub
	Private Sub MenuItem122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem122.Click
		' Unlike its neighbours, this literal holds only the food word, with no Я ХОЧЮУУ prefix.
		' Clicking MenuItem122 speaks just that word.
		AxTextToSpeech1.Speak("КРАКЕРЫ")
	End Sub
	Private Sub MenuItem123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem123.Click
		' The comma between the two food words is passed through as written, like the other
		' comma-separated pairs in this file.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПАСТА , СЫР")
	End Sub
	Private Sub MenuItem124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem124.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ БУБЛИКИ")
	End Sub
	Private Sub MenuItem125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem125.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ТВОРОГ")
	End Sub
	Private Sub MenuItem126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem126.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЛОБСТЕР")
	End Sub
	Private Sub MenuItem127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem127.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КРАБОВ")
	End Sub
	Private Sub MenuItem128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem128.Click
		' Two names for the same kind of food are spoken one after the other, separated by a
		' comma. The speech control receives both in a single Speak call.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ШРИМПЫ , КРЕВЕТКИ")
	End Sub
	Private Sub MenuItem129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem129.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ РАКОВ")
	End Sub
	Private Sub MenuItem130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem130.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КАЛЬМАРОВ")
	End Sub
	Private Sub MenuItem131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem131.Click
		' The dish name is followed by a descriptive phrase after the comma. The whole string is
		' still one Speak call, so both parts are spoken together.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ СУШИ , ЯПОНСКОЕ БЛЮДО")
	End Sub
	Private Sub MenuItem132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem132.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КАРТОШКУ ФРИ")
	End Sub
	
	Private Sub MenuItem133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem133.Click
		' The doubled final letter is kept in the literal, as with the other stretched spellings.
		' Changing it alters the text sent to the speech control.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ БЛИНЫЫ")
	End Sub
	Private Sub MenuItem134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem134.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЖАРЕНУЮ КУРЯАТИНУ")
	End Sub
	Private Sub MenuItem135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem135.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КОПЧЁНУЮ КОЛБАСУ")
	End Sub
	Private Sub MenuItem136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem136.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КОПЧЁНУЮ РЫБУ")
	End Sub
	
	Private Sub MenuItem137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem137.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ СЕМЕЧКИ")
	End Sub
	Private Sub MenuItem138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem138.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ОРЕХИ")
	End Sub
	Private Sub MenuItem139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem139.Click
		' The food word is written in a phonetic spelling. It reaches Speak unchanged, like every
		' other literal here.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПАПКООРН")
	End Sub
	Private Sub MenuItem140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem140.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КЛУБНИКУ")
	End Sub
	Private Sub MenuItem141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem141.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ГОЛУБИКУ")
	End Sub
	Private Sub MenuItem142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem142.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ МАЛИНУ")
	End Sub
	Private Sub MenuItem143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem143.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ВИНОГРАД")
	End Sub
	
	Private Sub MenuItem144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem144.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ АПЕЛЬСИНЫ")
	End Sub
	Private Sub MenuItem145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem145.Click
		' The fruit requests in this stretch differ only in the food word. Each handler is
		' independent of the others, so adding or removing one affects no other menu item.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЯБЛОЧКИ")
	End Sub
	Private Sub MenuItem146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem146.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ГРЕФРУТ")
	End Sub
	
	Private Sub MenuItem147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem147.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ГРУШИ")
	End Sub
	Private Sub MenuItem148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem148.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ АНАНАС")
	End Sub
	Private Sub MenuItem149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem149.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ДЫНЮ")
	End Sub
	Private Sub MenuItem150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem150.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ АРБУЗ")
	End Sub
	Private Sub MenuItem151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem151.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ГРАНАТ")
	End Sub
	Private Sub MenuItem152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem152.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ МАНГО")
	End Sub
	Private Sub MenuItem153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem153.Click
		' The repeated Й letters are part of the literal and are sent as is. Nothing normalises
		' repeated letters before speech.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПАПАЙЙЙЯ")
	End Sub
	Private Sub MenuItem154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem154.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ БАНАНЫ")
	End Sub
	Private Sub MenuItem155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem155.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ МАНДАРИНЫ")
	End Sub
	Private Sub MenuItem156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem156.Click
		' Grain and cereal requests follow, handled by MenuItem156 to MenuItem158. They share the
		' same single-call pattern as the rest.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ РИС")
	End Sub
	
	Private Sub MenuItem157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem157.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ОВСЯНКУ")
	End Sub
	Private Sub MenuItem158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem158.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ХЛОПЬЯ")
	End Sub
	
	''' <summary>
	''' MenuItem357 sits here although its number is far from its neighbours. Handles binds by name,
	''' so the gap in numbering has no effect on behaviour.
	''' </summary>
	Private Sub MenuItem357_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem357.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ БЕФСТРОГАНОВ")
	End Sub
	
	Private Sub MenuItem320_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem320.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ БАРАНИНУ")
	End Sub
	
	Private Sub MenuItem412_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem412.Click
		' Ice cream with pieces of fudge. The extra С КУСКАМИ phrase is part of this one literal,
		' not built from parts.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ МОРОЖЕНОЕ С КУСКАМИ ФАДЖЯ")
	End Sub
	Private Sub MenuItem415_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem415.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ МОРОЖЕНОЕ С КУСКАМИ ШОКОЛАДА")
	End Sub
	Private Sub MenuItem411_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem411.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ МОРОЖЕНОЕ , КЛУБНИЧНОЕ")
	End Sub
	
	''' <summary>
	''' The pizza requests start here and run through MenuItem356, then continue with MenuItem402 to
	''' MenuItem407 below. Every topping is a separate handler with a full literal.
	''' </summary>
	Private Sub MenuItem350_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem350.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИЦЦУ С ГРИБАМИ")
	End Sub
	
	Private Sub MenuItem351_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem351.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИЦЦУ С КОЛБАСОЙ")
	End Sub
	
	Private Sub MenuItem352_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem352.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИЦЦУ С РЫБОЙ ")
	End Sub
	
	Private Sub MenuItem353_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem353.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИЦЦУ С СОСИСКАМИ ")
	End Sub
	
	Private Sub MenuItem354_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem354.Click
		' The repeated С СЫРОМ, С РАЗНЫМ СЫРОМ wording is one string. The comma splits it into two
		' spoken parts within a single call.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИЦЦУ С СЫРОМ , С РАЗНЫМ СЫРОМ ")
	End Sub
	
	Private Sub MenuItem355_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem355.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИЦЦУ С ВЕТЧИНОЙ ")
	End Sub
	
	Private Sub MenuItem356_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem356.Click
		' The pepper-coloured pizza variants come in two handlers, this one and MenuItem407. They
		' differ only in the colour word.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИЦЦУ С ЗЕЛЁНЫМ БОЛГАРСКИМ ПЕРЦЕМ")
	End Sub
	
	Private Sub MenuItem407_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem407.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИЦЦУ С КРАСНЫМ БОЛГАРСКИМ ПЕРЦЕМ ")
	End Sub
	
	Private Sub MenuItem402_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem402.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИЦЦУ С БЭКОНОМ ")
	End Sub
	
	Private Sub MenuItem403_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem403.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИЦЦУ С АНАНАСОМ")
	End Sub
	
	Private Sub MenuItem404_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem404.Click
		' The doubled space after ХОЧЮУУ and the trailing spaces are sent along with the words.
		' Nothing in these handlers collapses runs of spaces.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ПИЦЦУ СО ШРИИМППМИ   ")
	End Sub
	
	Private Sub MenuItem405_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem405.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ПИЦЦУ С АНЧЁУСАМИ ")
	End Sub
	
	Private Sub MenuItem406_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem406.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ПИЦЦУ С ОЛИИВКАМИ ")
	End Sub
	
	Private Sub MenuItem413_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem413.Click
		' More ice-cream flavours. This group uses a comma between МОРОЖЕНОЕ and the flavour,
		' unlike the С-phrasing used by MenuItem412 and MenuItem415.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  МОРОЖЕНОЕ , ЛИМОННОЕ  ")
	End Sub
	
	Private Sub MenuItem414_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem414.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  МОРОЖЕНОЕ , ВИШНЁВОЕ   ")
	End Sub
	
	Private Sub MenuItem416_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem416.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  МОРОЖЕНОЕ С ПЕЧЕНЬЕМ   ")
	End Sub
	
	Private Sub MenuItem349_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem349.Click
		' MenuItem336 speaks exactly the same string, and MenuItem566 the same words without the
		' comma and extra spaces. Several menu items can therefore produce this one request.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ , УСТРИЦ   ")
	End Sub
	
	Private Sub MenuItem341_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem341.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ОСМИНОГА   ")
	End Sub
	
	Private Sub MenuItem319_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem319.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  КИИВИ   ")
	End Sub
	
	Private Sub MenuItem321_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem321.Click
		' The food word is spelled as it should sound. It is passed to Speak without change.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ЛЭЭТИС   ")
	End Sub
	
	Private Sub MenuItem323_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem323.Click
		' After the comma, the literal adds a short description of the fruit. The description is
		' spoken as part of the same request.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ЛАЙМ , РОД ЛИМОНА ЗЕЛЁНОГО ЦВЕТА   ")
	End Sub
	
	Private Sub MenuItem326_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem326.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  МАКАРОНЫ   ")
	End Sub
	
	Private Sub MenuItem329_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem329.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  МАРГАРИН   ")
	End Sub
	
	Private Sub MenuItem336_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem336.Click
		' This string matches MenuItem349's character for character. Editing one of the two does
		' not update the other.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ , УСТРИЦ   ")
	End Sub
	
	Private Sub MenuItem337_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem337.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ГОРЧИЦУ   ")
	End Sub
	
	Private Sub MenuItem338_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem338.Click
		' The adjective after the fruit name is part of the same literal. It is spoken in the same
		' call as the rest of the request.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ПЕРСИК ДУШЫСТЫЙ   ")
	End Sub
	
	Private Sub MenuItem367_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem367.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ПЕРЕЦ   ")
	End Sub
	
	Private Sub MenuItem368_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem368.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ФАЗАНА   ")
	End Sub
	
	Private Sub MenuItem369_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem369.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  СОЛЁНЫЙ ОГУРЕЦ   ")
	End Sub
	
	Private Sub MenuItem345_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem345.Click
		' The onion requests, MenuItem345 to MenuItem347, each put the colour or taste after a
		' comma. Only that last word differs between them.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЛУК , ЗЕЛЁНЫЙ   ")
	End Sub
	
	Private Sub MenuItem346_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem346.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ЛУК ,  ЖЁЛТЫЙ   ")
	End Sub
	
	Private Sub MenuItem347_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem347.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ЛУК , СЛАДКИЙ   ")
	End Sub
	
	Private Sub MenuItem370_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem370.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ПИРОГ   ")
	End Sub
	
	Private Sub MenuItem375_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem375.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  СЛИВУ   ")
	End Sub
	
	Private Sub MenuItem376_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem376.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  СВИНИНУ   ")
	End Sub
	
	Private Sub MenuItem377_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem377.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  СУШЁОНЫЕ СЛИВЫ   ")
	End Sub
	
	Private Sub MenuItem378_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem378.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ТЫКВУ   ")
	End Sub
	
	Private Sub MenuItem418_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem418.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  РЕДИСКУ   ")
	End Sub
	
	Private Sub MenuItem429_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem429.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ИЗЮМ   ")
	End Sub
	
	Private Sub MenuItem430_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem430.Click
		' Stretched vowels at the end of a word are kept as written here too. The speech control
		' receives the string exactly as it appears.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  СЛАДКИЙ ФАРШ ИЗ ОГУРЦААА   ")
	End Sub
	
	Private Sub MenuItem519_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem519.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  САЛАТ   ")
	End Sub
	
	Private Sub MenuItem520_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem520.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ГОРБУШУ   ")
	End Sub
	
	Private Sub MenuItem521_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem521.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  СОЛЬ   ")
	End Sub
	
	Private Sub MenuItem522_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem522.Click
		' This is a fixed word like all the others in the file. Nothing here looks up or computes
		' which sauce or item was chosen; the menu item alone decides the phrase.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ   САРДИНЫ  ")
	End Sub
	
	Private Sub MenuItem524_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem524.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ОСТРЫЙ СОУС   ")
	End Sub
	
	Private Sub MenuItem525_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem525.Click
		' The sauce requests, MenuItem524 to MenuItem529 and MenuItem535, vary only in the words
		' before СОУС. Spacing between words differs from string to string and is passed as is.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  НЕ ОЧЕНЬ  ОСТРЫЙ СОУС   ")
	End Sub
	
	Private Sub MenuItem526_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem526.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ НЕ  ОСТРЫЙ СОУС      ")
	End Sub
	
	Private Sub MenuItem527_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem527.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ СЛАДКИЙ СОУС    ")
	End Sub
	
	Private Sub MenuItem528_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem528.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  КИСЛЫЙ СОУС   ")
	End Sub
	
	Private Sub MenuItem529_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem529.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  КИСЛОСЛАДКИЙ СОУС   ")
	End Sub
	
	Private Sub MenuItem535_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem535.Click
		' The doubled letter and the hard sign are part of this literal. They are sent to Speak
		' unchanged.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ССОЕВЪЫЙ  СОУС ")
	End Sub
	
	Private Sub MenuItem530_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem530.Click
		' The same words as MenuItem104, with trailing spaces. The spoken request is the same
		' words from a second menu entry.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ СОСИСКИ    ")
	End Sub
	
	Private Sub MenuItem531_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem531.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  МОРСКУЮ ЕДУ   ")
	End Sub
	
	Private Sub MenuItem532_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem532.Click
		' Here ЕСТЬ is written in upper case, unlike the lower-case есть in MenuItem82. Each
		' literal keeps its own letter case.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЕСТЬ АКУЛУ   ")
	End Sub
	
	Private Sub MenuItem533_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem533.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  ЕСТЬ ЗМЕЮ   ")
	End Sub
	
	Private Sub MenuItem534_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem534.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  СПАГЕТТИ   ")
	End Sub
	
	Private Sub MenuItem536_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem536.Click
		' The comma inside the word is part of the literal. Removing it changes the text sent to
		' the speech control.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ  СПЕ,ЦИИ   ")
	End Sub
	
	Private Sub MenuItem600_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem600.Click
		' The dumpling requests, MenuItem600 to MenuItem603, differ only in the filling after С.
		' Each has its own spacing inside the string.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПЕЛЬМЕНИ С ГОВЯДИНОЙ    ")
	End Sub
	
	Private Sub MenuItem601_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem601.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПЕЛЬМЕНИ С  КУРИЦЕЙ ")
	End Sub
	
	Private Sub MenuItem602_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem602.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПЕЛЬМЕНИ С  РЫБОЙ  ")
	End Sub
	
	Private Sub MenuItem603_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem603.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПЕЛЬМЕНИ С СЫЫЫРОМ   ")
	End Sub
	
	Private Sub MenuItem537_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem537.Click
		' This handler takes no arguments from the event and performs no check before speaking.
		' The same phrase is produced on every click.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ШПИНАТ")
	End Sub
	
	Private Sub MenuItem538_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem538.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КАБАЧОК")
	End Sub
	
	Private Sub MenuItem539_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem539.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЖАРЕНОЕ МЯСО")
	End Sub
	
	Private Sub MenuItem540_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem540.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ СИРОП")
	End Sub
	
	Private Sub MenuItem541_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem541.Click
		' A longer phrase with several words after the food name. It is still a single Speak call.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПИРОЖЕНОЕ СО СВЕЖИМИ ЯГОДАМИ")
	End Sub
	
	Private Sub MenuItem542_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem542.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОДЖАРЕНЫЙ ХЛЕБ")
	End Sub
	
	Private Sub MenuItem547_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem547.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ПОМИДОР")
	End Sub
	
	Private Sub MenuItem548_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem548.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КУКУРУЗНЫЕ ЧИПСЫ")
	End Sub
	
	Private Sub MenuItem549_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem549.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ТУНЦА")
	End Sub
	
	Private Sub MenuItem550_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem550.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ РЕПУ")
	End Sub
	
	Private Sub MenuItem551_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem551.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЧЕРЕПАХУ")
	End Sub
	
	Private Sub MenuItem557_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem557.Click
		' As everywhere in this file, there is no error handling around Speak. Whatever the
		' control does on failure is what the click produces.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ОЛЕНИНУ")
	End Sub
	
	Private Sub MenuItem558_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem558.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ МИНДАЛЬ")
	End Sub
	
	Private Sub MenuItem552_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem552.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ГРЕЦКИЙ ОРЕХ")
	End Sub
	
	Private Sub MenuItem553_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem553.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КОЛБАСУ")
	End Sub
	
	Private Sub MenuItem554_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem554.Click
		' One of the later single-item requests. Like the rest, it needs nothing from earlier
		' clicks and leaves nothing behind for later ones.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ СЛАДКУЮ КАРТОШКУ")
	End Sub
	
	Private Sub MenuItem555_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem555.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЖЕЛТОК")
	End Sub
	
	Private Sub MenuItem556_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem556.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЗУКИНИ")
	End Sub
	
	Private Sub MenuItem559_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem559.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ СВЕКЛУ")
	End Sub
	
	Private Sub MenuItem560_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem560.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ БИСКВИТ")
	End Sub
	
	Private Sub MenuItem561_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem561.Click
		' The cooking method and the added ingredients are all written into this one literal. No
		' part of the phrase is assembled from other strings.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ЦВЕТНУЮ КАПУСТУ")
	End Sub
	
	Private Sub MenuItem562_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem562.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КОКОСОВЫЙ ОРЕХ")
	End Sub
	
	Private Sub MenuItem563_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem563.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КУКУРУЗУ")
	End Sub
	
	Private Sub MenuItem564_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem564.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ ФИГИ")
	End Sub
	
	Private Sub MenuItem565_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem565.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ МУКУУ ЖАРЕНУЮ С ЛУКОМ И СОЛЬЮ")
	End Sub
	
	Private Sub MenuItem566_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem566.Click
		' The same words as MenuItem349 and MenuItem336, without the comma and trailing spaces.
		' This is a third menu route to the same request.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ УСТРИЦ")
	End Sub
	
	Private Sub MenuItem567_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem567.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ АРАХИС")
	End Sub
	
	Private Sub MenuItem568_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem568.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КУРЯТИНУ")
	End Sub
	
	Private Sub MenuItem569_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem569.Click
		AxTextToSpeech1.Speak("Я ХОЧЮУУ КРЕВЕТОК")
	End Sub
	
	Private Sub MenuItem570_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem570.Click
		' This is the last food request. The handlers that follow switch to the МНЕ НАДО prefix.
		AxTextToSpeech1.Speak("Я ХОЧЮУУ МЁД")
	End Sub
	
	Private Sub MenuItem264_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem264.Click
		' The МНЕ НАДО group begins here and runs to the end of the class. It covers errands and
		' medical needs, with the same one-call structure as the food requests.
		AxTextToSpeech1.Speak("МНЕ НАДО ИДТИ НА РАБОТУ  ")
	End Sub
	
	Private Sub MenuItem261_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem261.Click
		' This request to call an ambulance is spoken like any other. Nothing here dials, alerts
		' or records anything; the handler only calls Speak.
		AxTextToSpeech1.Speak("МНЕ НАДО ПОЗВОНИТЬ В СКОРУЮ ПОМОЩЬ  ")
	End Sub
	
	Private Sub MenuItem270_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem270.Click
		' The repeated vowels and the comma inside the word are kept as written. They are part of
		' the text the speech control receives.
		AxTextToSpeech1.Speak("МНЕ НАДО  АНТИБИИИО,ТИК ")
	End Sub
	
	Private Sub MenuItem271_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem271.Click
		AxTextToSpeech1.Speak("МНЕ НАДО АНТИСЕПТИК  ")
	End Sub
	
	Private Sub MenuItem272_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem272.Click
		AxTextToSpeech1.Speak("МНЕ НАДО ИДТИ НА ВСТРЕЧУ  ")
	End Sub
	
	Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
		' MenuItem13 has a low number but belongs to the МНЕ НАДО group by its text. The Handles
		' clause, not the number, decides which click triggers it.
		AxTextToSpeech1.Speak("МНЕ НАДО ИДТИ В БАНК  ")
	End Sub
	Private Sub MenuItem322_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem322.Click
		' This is the last handler in the class. Adding a new phrase means declaring a WithEvents
		' MenuItem and writing one more method like this, with its own Handles clause and literal.
		AxTextToSpeech1.Speak("МНЕ НАДО КУПИТЬ НОМЕРА ДЛЯ МАШИНЫ  ")
	End Sub
	
End Class
