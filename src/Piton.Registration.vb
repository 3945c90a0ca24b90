Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.Reflection.Emit

Partial Public Class Piton
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' Handles the registration button. Two checks run in order: the code shown in Label3 must pair
	''' with the three entered letters, then regNumber must pair with the serial text. Either
	''' failure shows the same message and resets all four boxes, so the user is never told which
	''' check failed.
	''' </summary>
	Private Sub btnEnterRegNumber_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEnterRegNumber.Click
		' Both operands are String, so + concatenates them. Only the joined text is compared.
		' Letters split unevenly across the boxes, such as two in the first box and none in the
		' third, still match. An empty box simply shortens the result, and a result of other than
		' three letters matches no pair.
		game3Litters = Me.boxPS1.Text + Me.boxPS2.Text + Me.boxPS3.Text
		' VB And binds tighter than Or, so each continued line reads as one pair: the Label3 code
		' together with the joined letters. And and Or do not short-circuit, so every pair is
		' tested on each click even after one has matched. Changing them to AndAlso and OrElse
		' would change only the work done, not the result. Label3 codes are three or four letters
		' long, but the expected letters are always three. The pair that matched is not kept. The
		' serial check below depends only on regNumber and the serial box, so any listed pair
		' opens the way for any valid regNumber and serial combination. String = follows the
		' Option Compare setting. Under the default Binary mode the match is exact and
		' case-sensitive, and stray spaces also make it fail.
		If Me.Label3.Text = "KLD" And game3Litters = "JFR" _
			Or Me.Label3.Text = "SDA" And game3Litters = "LFS" _
			Or Me.Label3.Text = "KLN" And game3Litters = "SAR" _
			Or Me.Label3.Text = "PPU" And game3Litters = "AAL" _
			Or Me.Label3.Text = "RTE" And game3Litters = "HFD" _
			Or Me.Label3.Text = "JFD" And game3Litters = "KND" _
			Or Me.Label3.Text = "SWA" And game3Litters = "PNS" _
			Or Me.Label3.Text = "POL" And game3Litters = "WTE" _
			Or Me.Label3.Text = "RUS" And game3Litters = "RVK" _
			Or Me.Label3.Text = "USS" And game3Litters = "BMO" _
			Or Me.Label3.Text = "FVM" And game3Litters = "PWJ" _
			Or Me.Label3.Text = "AWR" And game3Litters = "TRK" _
			Or Me.Label3.Text = "GKS" And game3Litters = "LHS" _
			Or Me.Label3.Text = "TTR" And game3Litters = "BBC" _
			Or Me.Label3.Text = "BBD" And game3Litters = "ESU" _
			Or Me.Label3.Text = "LLJ" And game3Litters = "CXZ" _
			Or Me.Label3.Text = "SOY" And game3Litters = "NAS" _
			Or Me.Label3.Text = "KET" And game3Litters = "PUR" _
			Or Me.Label3.Text = "WZN" And game3Litters = "BLD" _
			Or Me.Label3.Text = "IJK" And game3Litters = "KES" _
			Or Me.Label3.Text = "DXL" And game3Litters = "USK" _
			Or Me.Label3.Text = "PFT" And game3Litters = "YUH" _
			Or Me.Label3.Text = "WWX" And game3Litters = "KAZ" _
			Or Me.Label3.Text = "YMJ" And game3Litters = "HHG" _
			Or Me.Label3.Text = "TRF" And game3Litters = "AWK" _
			Or Me.Label3.Text = "SUT" And game3Litters = "PLS" _
			Or Me.Label3.Text = "WSE" And game3Litters = "ANF" _
			Or Me.Label3.Text = "PNF" And game3Litters = "FAW" _
			Or Me.Label3.Text = "OPS" And game3Litters = "VER" _
			Or Me.Label3.Text = "POP" And game3Litters = "WAW" _
			Or Me.Label3.Text = "CSD" And game3Litters = "ERS" _
			Or Me.Label3.Text = "PUB" And game3Litters = "XZH" _
			Or Me.Label3.Text = "PJUU" And game3Litters = "LAR" _
			Or Me.Label3.Text = "ASPU" And game3Litters = "KLR" _
			Or Me.Label3.Text = "DFPU" And game3Litters = "KJF" _
			Or Me.Label3.Text = "WPYU" And game3Litters = "KFW" _
			Or Me.Label3.Text = "ERPU" And game3Litters = "XZS" _
			Or Me.Label3.Text = "DKPU" And game3Litters = "RTD" _
			Or Me.Label3.Text = "TRPU" And game3Litters = "OPD" _
			Or Me.Label3.Text = "GGPU" And game3Litters = "TOR" _
			Or Me.Label3.Text = "DGTE" And game3Litters = "ROM" _
			Or Me.Label3.Text = "YUTE" And game3Litters = "MOB" _
			Or Me.Label3.Text = "POTE" And game3Litters = "DDB" _
			Or Me.Label3.Text = "WETE" And game3Litters = "DBB" _
			Or Me.Label3.Text = "UYTE" And game3Litters = "BBD" _
			Or Me.Label3.Text = "QWTE" And game3Litters = "EOE" _
			Or Me.Label3.Text = "STTE" And game3Litters = "TOY" _
			Or Me.Label3.Text = "KLTE" And game3Litters = "OUY" _
			Or Me.Label3.Text = "SDTE" And game3Litters = "KJT" _
			Or Me.Label3.Text = "LOTE" And game3Litters = "KSI" _
			Or Me.Label3.Text = "UIFD" And game3Litters = "EWA" _
			Or Me.Label3.Text = "SSFD" And game3Litters = "EVL" _
			Or Me.Label3.Text = "DDFD" And game3Litters = "JKA" _
			Or Me.Label3.Text = "HHFD" And game3Litters = "DAB" _
			Or Me.Label3.Text = "UYOD" And game3Litters = "HUD" _
			Or Me.Label3.Text = "QWFD" And game3Litters = "MAD" _
			Or Me.Label3.Text = "YYFD" And game3Litters = "FAD" _
			Or Me.Label3.Text = "EEFD" And game3Litters = "TOD" _
			Or Me.Label3.Text = "SFDD" And game3Litters = "GTR" _
			Or Me.Label3.Text = "UUFD" And game3Litters = "KOL" Then
			' This is reached only when some listed pair matched, and regNumber is used as it
			' stands. It is never set here. Accepted values come in seven groups. Each is a group
			' digit g from 1 to 7, followed by a tail of 0 to 9 or 10 to 59. For example, group 3
			' gives 30 to 39 and 310 to 359. That makes 60 values per group and 420 in all. Each
			' regNumber appears in one branch only, so branch order does not decide which serial
			' applies. Some serial texts are listed under more than one regNumber, for example
			' under 135 and 235, so a serial alone does not identify its regNumber. A regNumber
			' outside these values, or a serial that differs by even one character, falls to the
			' Else branch.
			If regNumber = 10 And Me.boxRegistrationNumber.Text = "569sze287" Then
				' Every success branch calls gogo and then falls through to the shared message and
				' Close after End If. A branch added here that did not call gogo would still
				' report success.
				gogo()
			ElseIf regNumber = 11 And Me.boxRegistrationNumber.Text = "9955sea48" Then
				' The ElseIf chain stops at the first condition that is True. For regNumber 11
				' typed with the serial listed here, the test for 10 fails on its regNumber side
				' and this branch runs. Because And does not short-circuit, every earlier branch
				' still reads boxRegistrationNumber.Text and compares it, even after its regNumber
				' side has already ruled it out.
				gogo()
			ElseIf regNumber = 12 And Me.boxRegistrationNumber.Text = "8934res4529" Then
				' Branches are ordered by group and then by tail, so a value's place in the chain
				' is (g - 1) * 60 + tail + 1. For regNumber 12, g is 1 and the tail is 2, which
				' gives place 3. For regNumber 759, g is 7 and the tail is 59, which gives place
				' 420. The last listed value is therefore reached only after 419 failed tests.
				gogo()
			ElseIf regNumber = 13 And Me.boxRegistrationNumber.Text = "926yin7636" Then
				' Each branch pairs one regNumber with one serial. If a regNumber were listed in
				' two branches, both of its serials would succeed. A mismatch on the earlier
				' serial makes that branch False, and the chain then goes on to the later one. A
				' regNumber must appear only once to keep one serial per value.
				gogo()
			ElseIf regNumber = 14 And Me.boxRegistrationNumber.Text = "579g468fg5" Then
				gogo()
			ElseIf regNumber = 15 And Me.boxRegistrationNumber.Text = "43nyr56" Then
				' Values the chain never lists, such as 0, 1 to 9, 80, 100, 160 or any negative
				' number, fail the regNumber side of every branch. Every ElseIf is then False, and
				' the Else branch reports a wrong password whatever serial was typed.
				gogo()
			ElseIf regNumber = 16 And Me.boxRegistrationNumber.Text = "48fiog235" Then
				' Serials mix lowercase letters and digits. Under the default Binary compare the
				' serial test is case-sensitive, just like the letter test. Typing the listed text
				' in capitals, or with a leading or trailing space, leaves this branch and every
				' other one False.
				gogo()
			ElseIf regNumber = 17 And Me.boxRegistrationNumber.Text = "umk3ta25" Then
				' This handler reads regNumber but never assigns it. Its value at the moment of
				' the click therefore decides which single serial can pass, and a second click
				' with the same regNumber still expects that same serial.
				gogo()
			ElseIf regNumber = 18 And Me.boxRegistrationNumber.Text = "m8t987ht6" Then
				' gogo takes no arguments. When it runs, regNumber, boxRegistrationNumber.Text and
				' the three letter boxes still hold the accepted values, because nothing on the
				' success path clears them before the message and Close.
				gogo()
			ElseIf regNumber = 19 And Me.boxRegistrationNumber.Text = "67nj578a64" Then
				' The branch for 19 ends the one-digit tails of group 1. The next branch jumps to
				' 110, not to 20, because group 1 goes on with its two-digit tails 10 to 59 before
				' group 2 starts.
				gogo()
			ElseIf regNumber = 110 And Me.boxRegistrationNumber.Text = "45wes423695" Then
				' The value 110 is group 1 with tail 10. A group numbered 11 with tail 0 would
				' also produce 110 and collide with this branch, which would make two serials
				' valid for that one value. Any new group number must keep every resulting value
				' distinct from the ones already listed.
				gogo()
			ElseIf regNumber = 111 And Me.boxRegistrationNumber.Text = "86gmk2389" Then
				' No listed serial is empty. An empty serial box therefore makes the serial side
				' of every branch False, and control reaches the Else branch no matter what
				' regNumber holds.
				gogo()
			ElseIf regNumber = 112 And Me.boxRegistrationNumber.Text = "w45tm79w67" Then
				gogo()
			ElseIf regNumber = 113 And Me.boxRegistrationNumber.Text = "32irt25678" Then
				gogo()
			ElseIf regNumber = 114 And Me.boxRegistrationNumber.Text = "77yjm577a27" Then
				gogo()
			ElseIf regNumber = 115 And Me.boxRegistrationNumber.Text = "44br324eg43" Then
				gogo()
			ElseIf regNumber = 116 And Me.boxRegistrationNumber.Text = "45ymjy764477" Then
				gogo()
			ElseIf regNumber = 117 And Me.boxRegistrationNumber.Text = "5igdr65v" Then
				gogo()
			ElseIf regNumber = 118 And Me.boxRegistrationNumber.Text = "79srtmymid79" Then
				gogo()
			ElseIf regNumber = 119 And Me.boxRegistrationNumber.Text = "34567enu2" Then
				gogo()
			ElseIf regNumber = 120 And Me.boxRegistrationNumber.Text = "8kj56477y" Then
				gogo()
			ElseIf regNumber = 121 And Me.boxRegistrationNumber.Text = "asd56ukogt6g" Then
				gogo()
			ElseIf regNumber = 122 And Me.boxRegistrationNumber.Text = "967hn289" Then
				gogo()
			ElseIf regNumber = 123 And Me.boxRegistrationNumber.Text = "765e6x5939" Then
				gogo()
			ElseIf regNumber = 124 And Me.boxRegistrationNumber.Text = "1878yr348" Then
				gogo()
			ElseIf regNumber = 125 And Me.boxRegistrationNumber.Text = "86dty4637" Then
				gogo()
			ElseIf regNumber = 126 And Me.boxRegistrationNumber.Text = "567tkr675" Then
				gogo()
			ElseIf regNumber = 127 And Me.boxRegistrationNumber.Text = "28cbot52" Then
				gogo()
			ElseIf regNumber = 128 And Me.boxRegistrationNumber.Text = "76iuka231" Then
				gogo()
			ElseIf regNumber = 129 And Me.boxRegistrationNumber.Text = "17dgvb365" Then
				gogo()
			ElseIf regNumber = 130 And Me.boxRegistrationNumber.Text = "k5476hg337" Then
				gogo()
			ElseIf regNumber = 131 And Me.boxRegistrationNumber.Text = "67vf5l76" Then
				gogo()
			ElseIf regNumber = 132 And Me.boxRegistrationNumber.Text = "dfrt3aft397" Then
				gogo()
			ElseIf regNumber = 133 And Me.boxRegistrationNumber.Text = "klo6oiu2" Then
				gogo()
			ElseIf regNumber = 134 And Me.boxRegistrationNumber.Text = "pu89jk85" Then
				gogo()
			ElseIf regNumber = 135 And Me.boxRegistrationNumber.Text = "awe342j497" Then
				' Typing this serial with regNumber 135 succeeds here, and with 235 it succeeds
				' further down. With any other regNumber it fails, because the regNumber side of
				' each branch must match as well.
				gogo()
			ElseIf regNumber = 136 And Me.boxRegistrationNumber.Text = "92ophr86" Then
				gogo()
			ElseIf regNumber = 137 And Me.boxRegistrationNumber.Text = "a76267fnh3" Then
				gogo()
			ElseIf regNumber = 138 And Me.boxRegistrationNumber.Text = "k9kjnhg8" Then
				' The serial texts for 138, 139 and 140 appear again under 238, 239 and 240. Each
				' is still accepted only with the regNumber of its own branch, so the serial in
				' this branch fails when regNumber is 139.
				gogo()
			ElseIf regNumber = 139 And Me.boxRegistrationNumber.Text = "vzkk667" Then
				gogo()
			ElseIf regNumber = 140 And Me.boxRegistrationNumber.Text = "f78nb5y84" Then
				gogo()
			ElseIf regNumber = 141 And Me.boxRegistrationNumber.Text = "k90jkhv7" Then
				gogo()
			ElseIf regNumber = 142 And Me.boxRegistrationNumber.Text = "6932nkj" Then
				gogo()
			ElseIf regNumber = 143 And Me.boxRegistrationNumber.Text = "k8ewt96" Then
				gogo()
			ElseIf regNumber = 144 And Me.boxRegistrationNumber.Text = "e34bnu7" Then
				gogo()
			ElseIf regNumber = 145 And Me.boxRegistrationNumber.Text = "hj3kh709" Then
				gogo()
			ElseIf regNumber = 146 And Me.boxRegistrationNumber.Text = "5ertry6y7" Then
				gogo()
			ElseIf regNumber = 147 And Me.boxRegistrationNumber.Text = "3u62c45r376" Then
				gogo()
			ElseIf regNumber = 148 And Me.boxRegistrationNumber.Text = "5o89myy83" Then
				gogo()
			ElseIf regNumber = 149 And Me.boxRegistrationNumber.Text = "op5tug972" Then
				gogo()
			ElseIf regNumber = 150 And Me.boxRegistrationNumber.Text = "21cd2789" Then
				gogo()
			ElseIf regNumber = 151 And Me.boxRegistrationNumber.Text = "79km67727" Then
				gogo()
			ElseIf regNumber = 152 And Me.boxRegistrationNumber.Text = "dh34dcxhgf7" Then
				gogo()
			ElseIf regNumber = 153 And Me.boxRegistrationNumber.Text = "erolmbt844" Then
				gogo()
			ElseIf regNumber = 154 And Me.boxRegistrationNumber.Text = "rtwrds557" Then
				gogo()
			ElseIf regNumber = 155 And Me.boxRegistrationNumber.Text = "96gbnt333" Then
				' The serial here is repeated word for word under 255, so regNumber 155 and 255
				' share one accepted serial. Editing the text in only one of the two branches
				' would make them differ.
				gogo()
			ElseIf regNumber = 156 And Me.boxRegistrationNumber.Text = "9rgbnd435" Then
				gogo()
			ElseIf regNumber = 157 And Me.boxRegistrationNumber.Text = "73s478da739" Then
				gogo()
			ElseIf regNumber = 158 And Me.boxRegistrationNumber.Text = "hac56jhrtfa83" Then
				gogo()
			ElseIf regNumber = 159 And Me.boxRegistrationNumber.Text = "2grt55yg9" Then
				' The branch for 159 closes group 1 at place 60. It is the highest tail a group
				' holds, so a regNumber of 160 has no branch.
				gogo()
			ElseIf regNumber = 20 And Me.boxRegistrationNumber.Text = "gihuosze287" Then
				' Group 2 starts with regNumber 20 at place 61 of the chain. As in group 1, its
				' one-digit tails 20 to 29 come before the two-digit tails 210 to 259.
				gogo()
			ElseIf regNumber = 21 And Me.boxRegistrationNumber.Text = "uktseaa48" Then
				gogo()
			ElseIf regNumber = 22 And Me.boxRegistrationNumber.Text = "fumikres4529" Then
				gogo()
			ElseIf regNumber = 23 And Me.boxRegistrationNumber.Text = "qwcrfdydyin7836" Then
				' At fifteen characters, this serial is the longest in the chain. The shortest are
				' six characters, as in the branch for 30. The test compares the whole text, so a
				' correct prefix fails, and so does a longer text that contains the serial.
				gogo()
			ElseIf regNumber = 24 And Me.boxRegistrationNumber.Text = "we5byg468fg5" Then
				gogo()
			ElseIf regNumber = 25 And Me.boxRegistrationNumber.Text = "strnyr56r" Then
				gogo()
			ElseIf regNumber = 26 And Me.boxRegistrationNumber.Text = "adfiog235" Then
				gogo()
			ElseIf regNumber = 27 And Me.boxRegistrationNumber.Text = "umk324a25" Then
				gogo()
			ElseIf regNumber = 28 And Me.boxRegistrationNumber.Text = "m8tosfht6" Then
				gogo()
			ElseIf regNumber = 29 And Me.boxRegistrationNumber.Text = "dytnj578a64" Then
				gogo()
			ElseIf regNumber = 210 And Me.boxRegistrationNumber.Text = "uoaewes423695" Then
				gogo()
			ElseIf regNumber = 211 And Me.boxRegistrationNumber.Text = "qwugmk2389" Then
				gogo()
			ElseIf regNumber = 212 And Me.boxRegistrationNumber.Text = "w45tmrqew67" Then
				gogo()
			ElseIf regNumber = 213 And Me.boxRegistrationNumber.Text = "b2ugirt25678" Then
				gogo()
			ElseIf regNumber = 214 And Me.boxRegistrationNumber.Text = "seuyjm577a27" Then
				gogo()
			ElseIf regNumber = 215 And Me.boxRegistrationNumber.Text = "yoibr324eg43" Then
				gogo()
			ElseIf regNumber = 216 And Me.boxRegistrationNumber.Text = "drnymjy764477" Then
				gogo()
			ElseIf regNumber = 217 And Me.boxRegistrationNumber.Text = "5igdr655" Then
				gogo()
			ElseIf regNumber = 218 And Me.boxRegistrationNumber.Text = "srtmymid7729" Then
				gogo()
			ElseIf regNumber = 219 And Me.boxRegistrationNumber.Text = "dfhmskrt67en2" Then
				gogo()
			ElseIf regNumber = 220 And Me.boxRegistrationNumber.Text = "kjmru564773" Then
				gogo()
			ElseIf regNumber = 221 And Me.boxRegistrationNumber.Text = "56ukogt6" Then
				gogo()
			ElseIf regNumber = 222 And Me.boxRegistrationNumber.Text = "stwhi3jhn" Then
				gogo()
			ElseIf regNumber = 223 And Me.boxRegistrationNumber.Text = "oare6x539" Then
				gogo()
			ElseIf regNumber = 224 And Me.boxRegistrationNumber.Text = "ytnbyr34628" Then
				gogo()
			ElseIf regNumber = 225 And Me.boxRegistrationNumber.Text = "dgnty4637" Then
				gogo()
			ElseIf regNumber = 226 And Me.boxRegistrationNumber.Text = "aetkr6755" Then
				gogo()
			ElseIf regNumber = 227 And Me.boxRegistrationNumber.Text = "cbjmty6mot5" Then
				gogo()
			ElseIf regNumber = 228 And Me.boxRegistrationNumber.Text = "iuk6ia23" Then
				gogo()
			ElseIf regNumber = 229 And Me.boxRegistrationNumber.Text = "dgvb6365" Then
				gogo()
			ElseIf regNumber = 230 And Me.boxRegistrationNumber.Text = "k578hg337" Then
				gogo()
			ElseIf regNumber = 231 And Me.boxRegistrationNumber.Text = "uivf576" Then
				gogo()
			ElseIf regNumber = 232 And Me.boxRegistrationNumber.Text = "saft396" Then
				gogo()
			ElseIf regNumber = 233 And Me.boxRegistrationNumber.Text = "ko67992" Then
				gogo()
			ElseIf regNumber = 234 And Me.boxRegistrationNumber.Text = "pu89nhjk85" Then
				gogo()
			ElseIf regNumber = 235 And Me.boxRegistrationNumber.Text = "awe342j497" Then
				gogo()
			ElseIf regNumber = 236 And Me.boxRegistrationNumber.Text = "90nj786" Then
				gogo()
			ElseIf regNumber = 237 And Me.boxRegistrationNumber.Text = "asrt67fnh3" Then
				gogo()
			ElseIf regNumber = 238 And Me.boxRegistrationNumber.Text = "k9kjnhg8" Then
				gogo()
			ElseIf regNumber = 239 And Me.boxRegistrationNumber.Text = "vzkk667" Then
				gogo()
			ElseIf regNumber = 240 And Me.boxRegistrationNumber.Text = "f78nb5y84" Then
				gogo()
			ElseIf regNumber = 241 And Me.boxRegistrationNumber.Text = "kas4rhv7" Then
				gogo()
			ElseIf regNumber = 242 And Me.boxRegistrationNumber.Text = "s7iknkj1" Then
				gogo()
			ElseIf regNumber = 243 And Me.boxRegistrationNumber.Text = "k89mngt961" Then
				gogo()
			ElseIf regNumber = 244 And Me.boxRegistrationNumber.Text = "e34bnn307" Then
				gogo()
			ElseIf regNumber = 245 And Me.boxRegistrationNumber.Text = "idkh709" Then
				gogo()
			ElseIf regNumber = 246 And Me.boxRegistrationNumber.Text = "5erhy6y7" Then
				gogo()
			ElseIf regNumber = 247 And Me.boxRegistrationNumber.Text = "3uzsc45r376" Then
				gogo()
			ElseIf regNumber = 248 And Me.boxRegistrationNumber.Text = "ko89myy83" Then
				gogo()
			ElseIf regNumber = 249 And Me.boxRegistrationNumber.Text = "op587g972" Then
				gogo()
			ElseIf regNumber = 250 And Me.boxRegistrationNumber.Text = "jxcd2789" Then
				gogo()
			ElseIf regNumber = 251 And Me.boxRegistrationNumber.Text = "mjkm67727" Then
				gogo()
			ElseIf regNumber = 252 And Me.boxRegistrationNumber.Text = "dhnm78hgf7" Then
				gogo()
			ElseIf regNumber = 253 And Me.boxRegistrationNumber.Text = "erfdget844" Then
				' The serials for 253 and 254 are listed again under 353 and 354. This makes
				' groups 2 and 3 share entries too, on top of the entries group 1 shares with
				' group 2 at 135, 138 to 140 and 155.
				gogo()
			ElseIf regNumber = 254 And Me.boxRegistrationNumber.Text = "rtu764n557" Then
				gogo()
			ElseIf regNumber = 255 And Me.boxRegistrationNumber.Text = "96gbnt333" Then
				gogo()
			ElseIf regNumber = 256 And Me.boxRegistrationNumber.Text = "9rg6oa435" Then
				gogo()
			ElseIf regNumber = 257 And Me.boxRegistrationNumber.Text = "73sdcrda739" Then
				gogo()
			ElseIf regNumber = 258 And Me.boxRegistrationNumber.Text = "hac56jhuna83" Then
				gogo()
			ElseIf regNumber = 259 And Me.boxRegistrationNumber.Text = "2gfh5j289" Then
				gogo()
			ElseIf regNumber = 30 And Me.boxRegistrationNumber.Text = "45df42" Then
				' Group 3 begins at place 121 with regNumber 30. Its tails run to 359 at place
				' 180, and a regNumber of 360 has no branch.
				gogo()
			ElseIf regNumber = 31 And Me.boxRegistrationNumber.Text = "d256jkta48" Then
				gogo()
			ElseIf regNumber = 32 And Me.boxRegistrationNumber.Text = "er7854h29" Then
				gogo()
			ElseIf regNumber = 33 And Me.boxRegistrationNumber.Text = "b457tr36" Then
				gogo()
			ElseIf regNumber = 34 And Me.boxRegistrationNumber.Text = "k962fg5" Then
				gogo()
			ElseIf regNumber = 35 And Me.boxRegistrationNumber.Text = "pok47rsw" Then
				gogo()
			ElseIf regNumber = 36 And Me.boxRegistrationNumber.Text = "btmnn73" Then
				' The serial for 36 is listed again under 46. Neither branch is affected by the
				' other, because each needs its own regNumber.
				gogo()
			ElseIf regNumber = 37 And Me.boxRegistrationNumber.Text = "ka986ga25" Then
				gogo()
			ElseIf regNumber = 38 And Me.boxRegistrationNumber.Text = "cj45y426" Then
				gogo()
			ElseIf regNumber = 39 And Me.boxRegistrationNumber.Text = "pa962ga64" Then
				gogo()
			ElseIf regNumber = 310 And Me.boxRegistrationNumber.Text = "d492u89" Then
				gogo()
			ElseIf regNumber = 311 And Me.boxRegistrationNumber.Text = "bs42ab8" Then
				gogo()
			ElseIf regNumber = 312 And Me.boxRegistrationNumber.Text = "yt6585" Then
				gogo()
			ElseIf regNumber = 313 And Me.boxRegistrationNumber.Text = "bvbvgo48" Then
				gogo()
			ElseIf regNumber = 314 And Me.boxRegistrationNumber.Text = "kotgf7a27" Then
				gogo()
			ElseIf regNumber = 315 And Me.boxRegistrationNumber.Text = "mouij9ead543" Then
				gogo()
			ElseIf regNumber = 316 And Me.boxRegistrationNumber.Text = "bodfr4477" Then
				gogo()
			ElseIf regNumber = 317 And Me.boxRegistrationNumber.Text = "palaxz365" Then
				gogo()
			ElseIf regNumber = 318 And Me.boxRegistrationNumber.Text = "mohjy829" Then
				gogo()
			ElseIf regNumber = 319 And Me.boxRegistrationNumber.Text = "jy98mn2" Then
				gogo()
			ElseIf regNumber = 320 And Me.boxRegistrationNumber.Text = "kcvf54773" Then
				gogo()
			ElseIf regNumber = 321 And Me.boxRegistrationNumber.Text = "bcdfr786" Then
				gogo()
			ElseIf regNumber = 322 And Me.boxRegistrationNumber.Text = "rtty8743jhn" Then
				gogo()
			ElseIf regNumber = 323 And Me.boxRegistrationNumber.Text = "sow34x539" Then
				gogo()
			ElseIf regNumber = 324 And Me.boxRegistrationNumber.Text = "bo87ja28" Then
				gogo()
			ElseIf regNumber = 325 And Me.boxRegistrationNumber.Text = "kknhj57" Then
				gogo()
			ElseIf regNumber = 326 And Me.boxRegistrationNumber.Text = "bupov8551" Then
				gogo()
			ElseIf regNumber = 327 And Me.boxRegistrationNumber.Text = "kot234rmot5" Then
				gogo()
			ElseIf regNumber = 328 And Me.boxRegistrationNumber.Text = "vid768ia23" Then
				gogo()
			ElseIf regNumber = 329 And Me.boxRegistrationNumber.Text = "be982oo365" Then
				gogo()
			ElseIf regNumber = 330 And Me.boxRegistrationNumber.Text = "ke375r337" Then
				gogo()
			ElseIf regNumber = 331 And Me.boxRegistrationNumber.Text = "b598o76" Then
				gogo()
			ElseIf regNumber = 332 And Me.boxRegistrationNumber.Text = "req32396" Then
				gogo()
			ElseIf regNumber = 333 And Me.boxRegistrationNumber.Text = "g98jka992" Then
				gogo()
			ElseIf regNumber = 334 And Me.boxRegistrationNumber.Text = "puty6285" Then
				gogo()
			ElseIf regNumber = 335 And Me.boxRegistrationNumber.Text = "g28e3faj497" Then
				gogo()
			ElseIf regNumber = 336 And Me.boxRegistrationNumber.Text = "56dsfg786" Then
				gogo()
			ElseIf regNumber = 337 And Me.boxRegistrationNumber.Text = "po243gtfnh3" Then
				gogo()
			ElseIf regNumber = 338 And Me.boxRegistrationNumber.Text = "kd5787fhg8" Then
				gogo()
			ElseIf regNumber = 339 And Me.boxRegistrationNumber.Text = "vs398j267" Then
				gogo()
			ElseIf regNumber = 340 And Me.boxRegistrationNumber.Text = "fq2345y84" Then
				gogo()
			ElseIf regNumber = 341 And Me.boxRegistrationNumber.Text = "ku9yuhv7" Then
				gogo()
			ElseIf regNumber = 342 And Me.boxRegistrationNumber.Text = "s7an45bkj" Then
				gogo()
			ElseIf regNumber = 343 And Me.boxRegistrationNumber.Text = "kovgt96" Then
				gogo()
			ElseIf regNumber = 344 And Me.boxRegistrationNumber.Text = "e6b6en307" Then
				gogo()
			ElseIf regNumber = 345 And Me.boxRegistrationNumber.Text = "iwep8209" Then
				gogo()
			ElseIf regNumber = 346 And Me.boxRegistrationNumber.Text = "578dhyyy7" Then
				gogo()
			ElseIf regNumber = 347 And Me.boxRegistrationNumber.Text = "3uzq45r376" Then
				gogo()
			ElseIf regNumber = 348 And Me.boxRegistrationNumber.Text = "koyyyyy83" Then
				gogo()
			ElseIf regNumber = 349 And Me.boxRegistrationNumber.Text = "opgggg972" Then
				gogo()
			ElseIf regNumber = 350 And Me.boxRegistrationNumber.Text = "je5hj789" Then
				gogo()
			ElseIf regNumber = 351 And Me.boxRegistrationNumber.Text = "m33fg7727" Then
				gogo()
			ElseIf regNumber = 352 And Me.boxRegistrationNumber.Text = "di598hgf7" Then
				gogo()
			ElseIf regNumber = 353 And Me.boxRegistrationNumber.Text = "erfdget844" Then
				gogo()
			ElseIf regNumber = 354 And Me.boxRegistrationNumber.Text = "rtu764n557" Then
				gogo()
			ElseIf regNumber = 355 And Me.boxRegistrationNumber.Text = "987ttt333" Then
				gogo()
			ElseIf regNumber = 356 And Me.boxRegistrationNumber.Text = "987pola435" Then
				gogo()
			ElseIf regNumber = 357 And Me.boxRegistrationNumber.Text = "78cfrda739" Then
				gogo()
			ElseIf regNumber = 358 And Me.boxRegistrationNumber.Text = "hacbhjuna83" Then
				gogo()
			ElseIf regNumber = 359 And Me.boxRegistrationNumber.Text = "29675j289" Then
				gogo()
			ElseIf regNumber = 40 And Me.boxRegistrationNumber.Text = "utdf42" Then
				' Group 4 begins at place 181 with regNumber 40. By the formula, its last value
				' 459 sits at place 240: 3 * 60 + 59 + 1.
				gogo()
			ElseIf regNumber = 41 And Me.boxRegistrationNumber.Text = "deryjkta48" Then
				gogo()
			ElseIf regNumber = 42 And Me.boxRegistrationNumber.Text = "ernfash29" Then
				gogo()
			ElseIf regNumber = 43 And Me.boxRegistrationNumber.Text = "bosetr36" Then
				gogo()
			ElseIf regNumber = 44 And Me.boxRegistrationNumber.Text = "kumnfg5" Then
				gogo()
			ElseIf regNumber = 45 And Me.boxRegistrationNumber.Text = "posevrs398" Then
				gogo()
			ElseIf regNumber = 46 And Me.boxRegistrationNumber.Text = "btmnn73" Then
				gogo()
			ElseIf regNumber = 47 And Me.boxRegistrationNumber.Text = "kawfbga25" Then
				gogo()
			ElseIf regNumber = 48 And Me.boxRegistrationNumber.Text = "cjmuy426" Then
				gogo()
			ElseIf regNumber = 49 And Me.boxRegistrationNumber.Text = "paqsega64" Then
				gogo()
			ElseIf regNumber = 410 And Me.boxRegistrationNumber.Text = "dmigu89" Then
				gogo()
			ElseIf regNumber = 411 And Me.boxRegistrationNumber.Text = "bsathb8" Then
				gogo()
			ElseIf regNumber = 412 And Me.boxRegistrationNumber.Text = "yt4895" Then
				gogo()
			ElseIf regNumber = 413 And Me.boxRegistrationNumber.Text = "bo95to48" Then
				gogo()
			ElseIf regNumber = 414 And Me.boxRegistrationNumber.Text = "kon29ra27" Then
				gogo()
			ElseIf regNumber = 415 And Me.boxRegistrationNumber.Text = "moter5ead543" Then
				gogo()
			ElseIf regNumber = 416 And Me.boxRegistrationNumber.Text = "bo5kg477" Then
				gogo()
			ElseIf regNumber = 417 And Me.boxRegistrationNumber.Text = "padmn365" Then
				gogo()
			ElseIf regNumber = 418 And Me.boxRegistrationNumber.Text = "moasxo29" Then
				gogo()
			ElseIf regNumber = 419 And Me.boxRegistrationNumber.Text = "jyghr32" Then
				gogo()
			ElseIf regNumber = 420 And Me.boxRegistrationNumber.Text = "koakja773" Then
				gogo()
			ElseIf regNumber = 421 And Me.boxRegistrationNumber.Text = "bcudn576" Then
				gogo()
			ElseIf regNumber = 422 And Me.boxRegistrationNumber.Text = "rto4367" Then
				gogo()
			ElseIf regNumber = 423 And Me.boxRegistrationNumber.Text = "solacx539" Then
				gogo()
			ElseIf regNumber = 424 And Me.boxRegistrationNumber.Text = "boaoka28" Then
				gogo()
			ElseIf regNumber = 425 And Me.boxRegistrationNumber.Text = "kkeb457" Then
				gogo()
			ElseIf regNumber = 426 And Me.boxRegistrationNumber.Text = "buqog551" Then
				gogo()
			ElseIf regNumber = 427 And Me.boxRegistrationNumber.Text = "kotaprmot5" Then
				gogo()
			ElseIf regNumber = 428 And Me.boxRegistrationNumber.Text = "vidyuiia23" Then
				gogo()
			ElseIf regNumber = 429 And Me.boxRegistrationNumber.Text = "becioo365" Then
				gogo()
			ElseIf regNumber = 430 And Me.boxRegistrationNumber.Text = "kenk5r337" Then
				gogo()
			ElseIf regNumber = 431 And Me.boxRegistrationNumber.Text = "budao76" Then
				gogo()
			ElseIf regNumber = 432 And Me.boxRegistrationNumber.Text = "revdrc396" Then
				gogo()
			ElseIf regNumber = 433 And Me.boxRegistrationNumber.Text = "goxhta992" Then
				gogo()
			ElseIf regNumber = 434 And Me.boxRegistrationNumber.Text = "pu67r285" Then
				gogo()
			ElseIf regNumber = 435 And Me.boxRegistrationNumber.Text = "gege39a497" Then
				gogo()
			ElseIf regNumber = 436 And Me.boxRegistrationNumber.Text = "kit376286" Then
				gogo()
			ElseIf regNumber = 437 And Me.boxRegistrationNumber.Text = "pow76dka83" Then
				gogo()
			ElseIf regNumber = 438 And Me.boxRegistrationNumber.Text = "ksd34t730" Then
				gogo()
			ElseIf regNumber = 439 And Me.boxRegistrationNumber.Text = "vszuij267" Then
				gogo()
			ElseIf regNumber = 440 And Me.boxRegistrationNumber.Text = "frifgty84" Then
				gogo()
			ElseIf regNumber = 441 And Me.boxRegistrationNumber.Text = "ku983987" Then
				gogo()
			ElseIf regNumber = 442 And Me.boxRegistrationNumber.Text = "stan45872" Then
				gogo()
			ElseIf regNumber = 443 And Me.boxRegistrationNumber.Text = "ko23d96" Then
				gogo()
			ElseIf regNumber = 444 And Me.boxRegistrationNumber.Text = "erb67n307" Then
				gogo()
			ElseIf regNumber = 445 And Me.boxRegistrationNumber.Text = "iopa209" Then
				gogo()
			ElseIf regNumber = 446 And Me.boxRegistrationNumber.Text = "kokd78987" Then
				gogo()
			ElseIf regNumber = 447 And Me.boxRegistrationNumber.Text = "buzq45r376" Then
				gogo()
			ElseIf regNumber = 448 And Me.boxRegistrationNumber.Text = "ko97h583" Then
				gogo()
			ElseIf regNumber = 449 And Me.boxRegistrationNumber.Text = "opdv43972" Then
				gogo()
			ElseIf regNumber = 450 And Me.boxRegistrationNumber.Text = "je54t729" Then
				gogo()
			ElseIf regNumber = 451 And Me.boxRegistrationNumber.Text = "mucfg9927" Then
				gogo()
			ElseIf regNumber = 452 And Me.boxRegistrationNumber.Text = "diddo2947" Then
				gogo()
			ElseIf regNumber = 453 And Me.boxRegistrationNumber.Text = "samjjet982" Then
				gogo()
			ElseIf regNumber = 454 And Me.boxRegistrationNumber.Text = "erofghn557" Then
				gogo()
			ElseIf regNumber = 455 And Me.boxRegistrationNumber.Text = "indaaa723" Then
				gogo()
			ElseIf regNumber = 456 And Me.boxRegistrationNumber.Text = "buppola887" Then
				gogo()
			ElseIf regNumber = 457 And Me.boxRegistrationNumber.Text = "becfrda739" Then
				gogo()
			ElseIf regNumber = 458 And Me.boxRegistrationNumber.Text = "kozxdena33" Then
				gogo()
			ElseIf regNumber = 459 And Me.boxRegistrationNumber.Text = "mayuhj289" Then
				gogo()
			ElseIf regNumber = 50 And Me.boxRegistrationNumber.Text = "utu542" Then
				' Group 5 begins at place 241 with regNumber 50 and ends with 559 at place 300.
				gogo()
			ElseIf regNumber = 51 And Me.boxRegistrationNumber.Text = "dermanta48" Then
				gogo()
			ElseIf regNumber = 52 And Me.boxRegistrationNumber.Text = "eraash29" Then
				gogo()
			ElseIf regNumber = 53 And Me.boxRegistrationNumber.Text = "bomba736" Then
				gogo()
			ElseIf regNumber = 54 And Me.boxRegistrationNumber.Text = "kum3745" Then
				gogo()
			ElseIf regNumber = 55 And Me.boxRegistrationNumber.Text = "pottok41" Then
				gogo()
			ElseIf regNumber = 56 And Me.boxRegistrationNumber.Text = "buran73" Then
				gogo()
			ElseIf regNumber = 57 And Me.boxRegistrationNumber.Text = "kantata25" Then
				gogo()
			ElseIf regNumber = 58 And Me.boxRegistrationNumber.Text = "cezar426" Then
				gogo()
			ElseIf regNumber = 59 And Me.boxRegistrationNumber.Text = "petarda64" Then
				gogo()
			ElseIf regNumber = 510 And Me.boxRegistrationNumber.Text = "dog6489" Then
				gogo()
			ElseIf regNumber = 511 And Me.boxRegistrationNumber.Text = "birza48" Then
				gogo()
			ElseIf regNumber = 512 And Me.boxRegistrationNumber.Text = "ytka95" Then
				gogo()
			ElseIf regNumber = 513 And Me.boxRegistrationNumber.Text = "bo5oto48" Then
				gogo()
			ElseIf regNumber = 514 And Me.boxRegistrationNumber.Text = "kontora27" Then
				gogo()
			ElseIf regNumber = 515 And Me.boxRegistrationNumber.Text = "motorhead543" Then
				gogo()
			ElseIf regNumber = 516 And Me.boxRegistrationNumber.Text = "boxing477" Then
				gogo()
			ElseIf regNumber = 517 And Me.boxRegistrationNumber.Text = "patron365" Then
				gogo()
			ElseIf regNumber = 518 And Me.boxRegistrationNumber.Text = "moloko29" Then
				gogo()
			ElseIf regNumber = 519 And Me.boxRegistrationNumber.Text = "joker32" Then
				gogo()
			ElseIf regNumber = 520 And Me.boxRegistrationNumber.Text = "kontra773" Then
				gogo()
			ElseIf regNumber = 521 And Me.boxRegistrationNumber.Text = "budun576" Then
				gogo()
			ElseIf regNumber = 522 And Me.boxRegistrationNumber.Text = "rtom87" Then
				gogo()
			ElseIf regNumber = 523 And Me.boxRegistrationNumber.Text = "so3oped39" Then
				gogo()
			ElseIf regNumber = 524 And Me.boxRegistrationNumber.Text = "boroda28" Then
				gogo()
			ElseIf regNumber = 525 And Me.boxRegistrationNumber.Text = "kuku457" Then
				gogo()
			ElseIf regNumber = 526 And Me.boxRegistrationNumber.Text = "buldog5577" Then
				gogo()
			ElseIf regNumber = 527 And Me.boxRegistrationNumber.Text = "kotobormot5" Then
				gogo()
			ElseIf regNumber = 528 And Me.boxRegistrationNumber.Text = "victoria2399" Then
				gogo()
			ElseIf regNumber = 529 And Me.boxRegistrationNumber.Text = "be7mondo365" Then
				gogo()
			ElseIf regNumber = 530 And Me.boxRegistrationNumber.Text = "kentavr337" Then
				gogo()
			ElseIf regNumber = 531 And Me.boxRegistrationNumber.Text = "budun576" Then
				' The serial for 531 is the same text as the one for 521 in this group. Equal
				' serials under different regNumbers do not conflict, because each branch still
				' needs its own regNumber on the left of And.
				gogo()
			ElseIf regNumber = 532 And Me.boxRegistrationNumber.Text = "revost396" Then
				gogo()
			ElseIf regNumber = 533 And Me.boxRegistrationNumber.Text = "gotova992" Then
				gogo()
			ElseIf regNumber = 534 And Me.boxRegistrationNumber.Text = "puzir285" Then
				gogo()
			ElseIf regNumber = 535 And Me.boxRegistrationNumber.Text = "gegentam497" Then
				gogo()
			ElseIf regNumber = 536 And Me.boxRegistrationNumber.Text = "kitten286" Then
				gogo()
			ElseIf regNumber = 537 And Me.boxRegistrationNumber.Text = "podvodka483" Then
				gogo()
			ElseIf regNumber = 538 And Me.boxRegistrationNumber.Text = "krovat730" Then
				gogo()
			ElseIf regNumber = 539 And Me.boxRegistrationNumber.Text = "vstren267" Then
				gogo()
			ElseIf regNumber = 540 And Me.boxRegistrationNumber.Text = "friday384" Then
				gogo()
			ElseIf regNumber = 541 And Me.boxRegistrationNumber.Text = "kruch3987" Then
				gogo()
			ElseIf regNumber = 542 And Me.boxRegistrationNumber.Text = "stanok8727" Then
				gogo()
			ElseIf regNumber = 543 And Me.boxRegistrationNumber.Text = "komod9665" Then
				gogo()
			ElseIf regNumber = 544 And Me.boxRegistrationNumber.Text = "eropan307" Then
				gogo()
			ElseIf regNumber = 545 And Me.boxRegistrationNumber.Text = "iogpa209" Then
				gogo()
			ElseIf regNumber = 546 And Me.boxRegistrationNumber.Text = "kokon2987" Then
				gogo()
			ElseIf regNumber = 547 And Me.boxRegistrationNumber.Text = "buzater376" Then
				gogo()
			ElseIf regNumber = 548 And Me.boxRegistrationNumber.Text = "korod5583" Then
				gogo()
			ElseIf regNumber = 549 And Me.boxRegistrationNumber.Text = "opres3972" Then
				gogo()
			ElseIf regNumber = 550 And Me.boxRegistrationNumber.Text = "jedu3729" Then
				gogo()
			ElseIf regNumber = 551 And Me.boxRegistrationNumber.Text = "muzik4927" Then
				gogo()
			ElseIf regNumber = 552 And Me.boxRegistrationNumber.Text = "disko2947" Then
				gogo()
			ElseIf regNumber = 553 And Me.boxRegistrationNumber.Text = "samopet982" Then
				gogo()
			ElseIf regNumber = 554 And Me.boxRegistrationNumber.Text = "eropwan557" Then
				gogo()
			ElseIf regNumber = 555 And Me.boxRegistrationNumber.Text = "induk8723" Then
				gogo()
			ElseIf regNumber = 556 And Me.boxRegistrationNumber.Text = "butitka887" Then
				gogo()
			ElseIf regNumber = 557 And Me.boxRegistrationNumber.Text = "bermuda739" Then
				gogo()
			ElseIf regNumber = 558 And Me.boxRegistrationNumber.Text = "korombina33" Then
				gogo()
			ElseIf regNumber = 559 And Me.boxRegistrationNumber.Text = "marta289" Then
				gogo()
			ElseIf regNumber = 60 And Me.boxRegistrationNumber.Text = "easty2" Then
				' Group 6 begins at place 301 with regNumber 60. For example, 633 falls at place 5
				' * 60 + 33 + 1 = 334.
				gogo()
			ElseIf regNumber = 61 And Me.boxRegistrationNumber.Text = "ae45u7ya48" Then
				gogo()
			ElseIf regNumber = 62 And Me.boxRegistrationNumber.Text = "tdyjdsh29" Then
				gogo()
			ElseIf regNumber = 63 And Me.boxRegistrationNumber.Text = "rstya4336" Then
				gogo()
			ElseIf regNumber = 64 And Me.boxRegistrationNumber.Text = "argsten" Then
				gogo()
			ElseIf regNumber = 65 And Me.boxRegistrationNumber.Text = "ugtki658" Then
				gogo()
			ElseIf regNumber = 66 And Me.boxRegistrationNumber.Text = "sarg658" Then
				gogo()
			ElseIf regNumber = 67 And Me.boxRegistrationNumber.Text = "ghi356a25" Then
				gogo()
			ElseIf regNumber = 68 And Me.boxRegistrationNumber.Text = "aef57426" Then
				gogo()
			ElseIf regNumber = 69 And Me.boxRegistrationNumber.Text = "ty6arda64" Then
				gogo()
			ElseIf regNumber = 610 And Me.boxRegistrationNumber.Text = "stey689" Then
				gogo()
			ElseIf regNumber = 611 And Me.boxRegistrationNumber.Text = "arey658" Then
				gogo()
			ElseIf regNumber = 612 And Me.boxRegistrationNumber.Text = "hj7895" Then
				gogo()
			ElseIf regNumber = 613 And Me.boxRegistrationNumber.Text = "sdf6to48" Then
				gogo()
			ElseIf regNumber = 614 And Me.boxRegistrationNumber.Text = "iuo6ora27" Then
				gogo()
			ElseIf regNumber = 615 And Me.boxRegistrationNumber.Text = "er57rhead543" Then
				gogo()
			ElseIf regNumber = 616 And Me.boxRegistrationNumber.Text = "mnit6g477" Then
				gogo()
			ElseIf regNumber = 617 And Me.boxRegistrationNumber.Text = "sc46on365" Then
				gogo()
			ElseIf regNumber = 618 And Me.boxRegistrationNumber.Text = "7342ko29" Then
				gogo()
			ElseIf regNumber = 619 And Me.boxRegistrationNumber.Text = "fk6er32" Then
				gogo()
			ElseIf regNumber = 620 And Me.boxRegistrationNumber.Text = "t67tra773" Then
				gogo()
			ElseIf regNumber = 621 And Me.boxRegistrationNumber.Text = "jhn67576" Then
				gogo()
			ElseIf regNumber = 622 And Me.boxRegistrationNumber.Text = "5tfm87jok" Then
				gogo()
			ElseIf regNumber = 623 And Me.boxRegistrationNumber.Text = "q23yued39" Then
				gogo()
			ElseIf regNumber = 624 And Me.boxRegistrationNumber.Text = "oierda28" Then
				gogo()
			ElseIf regNumber = 625 And Me.boxRegistrationNumber.Text = "cduu457" Then
				gogo()
			ElseIf regNumber = 626 And Me.boxRegistrationNumber.Text = "oipfbh5587" Then
				gogo()
			ElseIf regNumber = 627 And Me.boxRegistrationNumber.Text = "kuwebormot5" Then
				gogo()
			ElseIf regNumber = 628 And Me.boxRegistrationNumber.Text = "qwdioria2332" Then
				gogo()
			ElseIf regNumber = 629 And Me.boxRegistrationNumber.Text = "mkurondo365" Then
				gogo()
			ElseIf regNumber = 630 And Me.boxRegistrationNumber.Text = "wbntavr337" Then
				gogo()
			ElseIf regNumber = 631 And Me.boxRegistrationNumber.Text = "muwun576" Then
				gogo()
			ElseIf regNumber = 632 And Me.boxRegistrationNumber.Text = "rweryt396" Then
				gogo()
			ElseIf regNumber = 633 And Me.boxRegistrationNumber.Text = "grsmva992" Then
				' The serial for 633 is listed again under 733. This pair is shared between groups
				' 6 and 7 in the same way 135 and 235 are shared between groups 1 and 2.
				gogo()
			ElseIf regNumber = 634 And Me.boxRegistrationNumber.Text = "tsdir285" Then
				gogo()
			ElseIf regNumber = 635 And Me.boxRegistrationNumber.Text = "grttnta497" Then
				gogo()
			ElseIf regNumber = 636 And Me.boxRegistrationNumber.Text = "kewnen286" Then
				gogo()
			ElseIf regNumber = 637 And Me.boxRegistrationNumber.Text = "poeryka383" Then
				gogo()
			ElseIf regNumber = 638 And Me.boxRegistrationNumber.Text = "kertyt730" Then
				gogo()
			ElseIf regNumber = 639 And Me.boxRegistrationNumber.Text = "veren267" Then
				gogo()
			ElseIf regNumber = 640 And Me.boxRegistrationNumber.Text = "frsmry3849" Then
				gogo()
			ElseIf regNumber = 641 And Me.boxRegistrationNumber.Text = "ketht987" Then
				gogo()
			ElseIf regNumber = 642 And Me.boxRegistrationNumber.Text = "setayk8727" Then
				gogo()
			ElseIf regNumber = 643 And Me.boxRegistrationNumber.Text = "kks6nu6zs" Then
				gogo()
			ElseIf regNumber = 644 And Me.boxRegistrationNumber.Text = "esthyn307" Then
				gogo()
			ElseIf regNumber = 645 And Me.boxRegistrationNumber.Text = "iftgh682" Then
				gogo()
			ElseIf regNumber = 646 And Me.boxRegistrationNumber.Text = "kaefwe367" Then
				gogo()
			ElseIf regNumber = 647 And Me.boxRegistrationNumber.Text = "bkuyk79376" Then
				gogo()
			ElseIf regNumber = 648 And Me.boxRegistrationNumber.Text = "kwsg67883" Then
				gogo()
			ElseIf regNumber = 649 And Me.boxRegistrationNumber.Text = "oef693972" Then
				gogo()
			ElseIf regNumber = 650 And Me.boxRegistrationNumber.Text = "jjkj7829" Then
				gogo()
			ElseIf regNumber = 651 And Me.boxRegistrationNumber.Text = "mugmh7927" Then
				gogo()
			ElseIf regNumber = 652 And Me.boxRegistrationNumber.Text = "didfjh647" Then
				gogo()
			ElseIf regNumber = 653 And Me.boxRegistrationNumber.Text = "sagfh6t982" Then
				gogo()
			ElseIf regNumber = 654 And Me.boxRegistrationNumber.Text = "er57gan557" Then
				gogo()
			ElseIf regNumber = 655 And Me.boxRegistrationNumber.Text = "inhj68723" Then
				gogo()
			ElseIf regNumber = 656 And Me.boxRegistrationNumber.Text = "b47glka887" Then
				gogo()
			ElseIf regNumber = 657 And Me.boxRegistrationNumber.Text = "berm296739" Then
				gogo()
			ElseIf regNumber = 658 And Me.boxRegistrationNumber.Text = "kotom367a33" Then
				gogo()
			ElseIf regNumber = 659 And Me.boxRegistrationNumber.Text = "marta4689" Then
				gogo()
			ElseIf regNumber = 70 And Me.boxRegistrationNumber.Text = "eaityi2378" Then
				' Group 7, the last group, begins at place 361 with regNumber 70. Its tails run to
				' 759, which fills the chain to 420 branches.
				gogo()
			ElseIf regNumber = 71 And Me.boxRegistrationNumber.Text = "ai45u7yi48" Then
				gogo()
			ElseIf regNumber = 72 And Me.boxRegistrationNumber.Text = "tdijdshi9" Then
				gogo()
			ElseIf regNumber = 73 And Me.boxRegistrationNumber.Text = "rsiya1i6" Then
				gogo()
			ElseIf regNumber = 74 And Me.boxRegistrationNumber.Text = "arusteu" Then
				gogo()
			ElseIf regNumber = 75 And Me.boxRegistrationNumber.Text = "ugrui658" Then
				gogo()
			ElseIf regNumber = 76 And Me.boxRegistrationNumber.Text = "rarg6r8" Then
				gogo()
			ElseIf regNumber = 77 And Me.boxRegistrationNumber.Text = "ghr56ar5" Then
				gogo()
			ElseIf regNumber = 78 And Me.boxRegistrationNumber.Text = "arf5r426" Then
				gogo()
			ElseIf regNumber = 79 And Me.boxRegistrationNumber.Text = "tyrardar4" Then
				gogo()
			ElseIf regNumber = 710 And Me.boxRegistrationNumber.Text = "srey68r" Then
				gogo()
			ElseIf regNumber = 711 And Me.boxRegistrationNumber.Text = "arer658" Then
				gogo()
			ElseIf regNumber = 712 And Me.boxRegistrationNumber.Text = "rjr89r98" Then
				gogo()
			ElseIf regNumber = 713 And Me.boxRegistrationNumber.Text = "srf6to4r99" Then
				gogo()
			ElseIf regNumber = 714 And Me.boxRegistrationNumber.Text = "iur6ora2r36" Then
				gogo()
			ElseIf regNumber = 715 And Me.boxRegistrationNumber.Text = "er57rread5r3" Then
				gogo()
			ElseIf regNumber = 716 And Me.boxRegistrationNumber.Text = "mrit6g4r7" Then
				gogo()
			ElseIf regNumber = 717 And Me.boxRegistrationNumber.Text = "sr46on3r5" Then
				gogo()
			ElseIf regNumber = 718 And Me.boxRegistrationNumber.Text = "r342ko2r" Then
				gogo()
			ElseIf regNumber = 719 And Me.boxRegistrationNumber.Text = "fr6er3r" Then
				gogo()
			ElseIf regNumber = 720 And Me.boxRegistrationNumber.Text = "tr7tra7r3" Then
				gogo()
			ElseIf regNumber = 721 And Me.boxRegistrationNumber.Text = "jhnr7576" Then
				gogo()
			ElseIf regNumber = 722 And Me.boxRegistrationNumber.Text = "5tfr87" Then
				gogo()
			ElseIf regNumber = 723 And Me.boxRegistrationNumber.Text = "q23yuer39" Then
				gogo()
			ElseIf regNumber = 724 And Me.boxRegistrationNumber.Text = "oirrda28" Then
				gogo()
			ElseIf regNumber = 725 And Me.boxRegistrationNumber.Text = "cduu4r7" Then
				gogo()
			ElseIf regNumber = 726 And Me.boxRegistrationNumber.Text = "oiprbh559" Then
				gogo()
			ElseIf regNumber = 727 And Me.boxRegistrationNumber.Text = "kuwerormot5" Then
				gogo()
			ElseIf regNumber = 728 And Me.boxRegistrationNumber.Text = "qwrioria2r7" Then
				gogo()
			ElseIf regNumber = 729 And Me.boxRegistrationNumber.Text = "mrurondo3r5" Then
				gogo()
			ElseIf regNumber = 730 And Me.boxRegistrationNumber.Text = "wbntavr3r7" Then
				gogo()
			ElseIf regNumber = 731 And Me.boxRegistrationNumber.Text = "murun576" Then
				gogo()
			ElseIf regNumber = 732 And Me.boxRegistrationNumber.Text = "rweryt3r6" Then
				gogo()
			ElseIf regNumber = 733 And Me.boxRegistrationNumber.Text = "grsmva992" Then
				gogo()
			ElseIf regNumber = 734 And Me.boxRegistrationNumber.Text = "tstir285" Then
				gogo()
			ElseIf regNumber = 735 And Me.boxRegistrationNumber.Text = "grttnta4t7" Then
				gogo()
			ElseIf regNumber = 736 And Me.boxRegistrationNumber.Text = "keten286" Then
				gogo()
			ElseIf regNumber = 737 And Me.boxRegistrationNumber.Text = "poertka283" Then
				gogo()
			ElseIf regNumber = 738 And Me.boxRegistrationNumber.Text = "kettyt730" Then
				gogo()
			ElseIf regNumber = 739 And Me.boxRegistrationNumber.Text = "vertn267" Then
				gogo()
			ElseIf regNumber = 740 And Me.boxRegistrationNumber.Text = "frtmry384" Then
				gogo()
			ElseIf regNumber = 741 And Me.boxRegistrationNumber.Text = "kettt987" Then
				gogo()
			ElseIf regNumber = 742 And Me.boxRegistrationNumber.Text = "setyk872" Then
				gogo()
			ElseIf regNumber = 743 And Me.boxRegistrationNumber.Text = "kkt6nu6" Then
				gogo()
			ElseIf regNumber = 744 And Me.boxRegistrationNumber.Text = "estyn307" Then
				gogo()
			ElseIf regNumber = 745 And Me.boxRegistrationNumber.Text = "itgh682" Then
				gogo()
			ElseIf regNumber = 746 And Me.boxRegistrationNumber.Text = "ktwe367" Then
				gogo()
			ElseIf regNumber = 747 And Me.boxRegistrationNumber.Text = "bktyk79376" Then
				gogo()
			ElseIf regNumber = 748 And Me.boxRegistrationNumber.Text = "kwt67883" Then
				gogo()
			ElseIf regNumber = 749 And Me.boxRegistrationNumber.Text = "oet93972" Then
				gogo()
			ElseIf regNumber = 750 And Me.boxRegistrationNumber.Text = "jjt7829" Then
				gogo()
			ElseIf regNumber = 751 And Me.boxRegistrationNumber.Text = "mugth7927" Then
				gogo()
			ElseIf regNumber = 752 And Me.boxRegistrationNumber.Text = "ditjh647" Then
				gogo()
			ElseIf regNumber = 753 And Me.boxRegistrationNumber.Text = "sath6t982" Then
				gogo()
			ElseIf regNumber = 754 And Me.boxRegistrationNumber.Text = "er5tan557" Then
				gogo()
			ElseIf regNumber = 755 And Me.boxRegistrationNumber.Text = "inht68723" Then
				gogo()
			ElseIf regNumber = 756 And Me.boxRegistrationNumber.Text = "b47gt887" Then
				gogo()
			ElseIf regNumber = 757 And Me.boxRegistrationNumber.Text = "btm296739" Then
				gogo()
			ElseIf regNumber = 758 And Me.boxRegistrationNumber.Text = "kotm367a33" Then
				gogo()
			ElseIf regNumber = 759 And Me.boxRegistrationNumber.Text = "mata4689" Then
				' After 759 comes only the Else, so every pair that reaches this point unmatched
				' is rejected there. A new accepted pair needs its own ElseIf with a gogo call
				' ahead of the Else. Where it sits in the chain does not change the result, as
				' long as its regNumber is not already listed.
				gogo()
			Else
				' The wrong-serial path resets the boxes in the same way as the outer Else further
				' down. The two copies have to stay in step, and this one also needs Exit Sub.
				MessageBox.Show("WRONG PASSWORD")
				' Clearing the letter boxes means the next attempt must enter the letters again,
				' even when the Label3 pair was right. This handler never changes Label3, so the
				' same code is still shown for that attempt.
				Me.boxPS1.Clear()
				' game3Litters is not reset here and keeps this attempt's joined letters. The next
				' click rebuilds it from the boxes at the top of the handler before any test reads
				' it.
				Me.boxPS2.Clear()
				' The Clear calls run only after MessageBox.Show returns, because the message box
				' is modal. While the message is open, the rejected text is still visible in the
				' boxes.
				Me.boxPS3.Clear()
				' regNumber is left as it was, so only the typed serial has to be entered again.
				' With the same regNumber, the same single serial is still the one that can pass.
				Me.boxRegistrationNumber.Clear()
				' Focus goes back to the first letter box, so the next attempt starts at the
				' beginning of the entry order. The same applies in the outer failure path.
				Me.boxPS1.Focus()
				' Without Exit Sub, control would continue past End If to the success message and
				' Close. A wrong serial would then be reported as accepted.
				Exit Sub
			End If
			' This line is reached only through one of the gogo branches above, and only when gogo
			' returns normally. If gogo throws, the exception leaves this handler before the
			' message and Close, and the dialog stays open.
			MessageBox.Show("You can use this product!!!Congratulations!!!")
			' Close runs only after the user dismisses the message, because MessageBox.Show is
			' modal and blocks until then.
			Me.Close()

		Else
			' No pair matched, so the serial box was never examined. It is still cleared along
			' with the letter boxes, which means a correct serial must be typed again on the next
			' try.
			MessageBox.Show("WRONG PASSWORD")
			' In this path the message box also blocks, so the letter boxes are cleared only after
			' the user dismisses it.
			Me.boxPS1.Clear()
			Me.boxPS2.Clear()
			Me.boxPS3.Clear()
			Me.boxRegistrationNumber.Clear()
			' Unlike the inner failure path, no Exit Sub follows here. End If is followed directly
			' by End Sub, so the success message and Close cannot be reached from this branch.
			Me.boxPS1.Focus()
		End If
	End Sub


End Class
