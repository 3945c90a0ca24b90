Option Strict Off
Option Explicit On
Partial Class Tolmatch
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem37 = New System.Windows.Forms.MenuItem()
        Me.MenuItem32 = New System.Windows.Forms.MenuItem()
        Me.MenuItem30 = New System.Windows.Forms.MenuItem()
        Me.MenuItem36 = New System.Windows.Forms.MenuItem()
        Me.MenuItem34 = New System.Windows.Forms.MenuItem()
        Me.MenuItem29 = New System.Windows.Forms.MenuItem()
        Me.MenuItem26 = New System.Windows.Forms.MenuItem()
        Me.MenuItem33 = New System.Windows.Forms.MenuItem()
        Me.MenuItem35 = New System.Windows.Forms.MenuItem()
        Me.MenuItem31 = New System.Windows.Forms.MenuItem()
        Me.MenuItem28 = New System.Windows.Forms.MenuItem()
        Me.MenuItem27 = New System.Windows.Forms.MenuItem()
        Me.MenuItem14 = New System.Windows.Forms.MenuItem()
        Me.MenuItem318 = New System.Windows.Forms.MenuItem()
        Me.MenuItem387 = New System.Windows.Forms.MenuItem()
        Me.MenuItem388 = New System.Windows.Forms.MenuItem()
        Me.MenuItem389 = New System.Windows.Forms.MenuItem()
        Me.MenuItem328 = New System.Windows.Forms.MenuItem()
        Me.MenuItem594 = New System.Windows.Forms.MenuItem()
        Me.MenuItem596 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem604 = New System.Windows.Forms.MenuItem()
        Me.MenuItem40 = New System.Windows.Forms.MenuItem()
        Me.MenuItem44 = New System.Windows.Forms.MenuItem()
        Me.MenuItem47 = New System.Windows.Forms.MenuItem()
        Me.MenuItem49 = New System.Windows.Forms.MenuItem()
        Me.MenuItem38 = New System.Windows.Forms.MenuItem()
        Me.MenuItem46 = New System.Windows.Forms.MenuItem()
        Me.MenuItem169 = New System.Windows.Forms.MenuItem()
        Me.MenuItem48 = New System.Windows.Forms.MenuItem()
        Me.MenuItem50 = New System.Windows.Forms.MenuItem()
        Me.MenuItem65 = New System.Windows.Forms.MenuItem()
        Me.MenuItem91 = New System.Windows.Forms.MenuItem()
        Me.MenuItem39 = New System.Windows.Forms.MenuItem()
        Me.MenuItem41 = New System.Windows.Forms.MenuItem()
        Me.MenuItem170 = New System.Windows.Forms.MenuItem()
        Me.MenuItem42 = New System.Windows.Forms.MenuItem()
        Me.MenuItem43 = New System.Windows.Forms.MenuItem()
        Me.MenuItem51 = New System.Windows.Forms.MenuItem()
        Me.MenuItem52 = New System.Windows.Forms.MenuItem()
        Me.MenuItem608 = New System.Windows.Forms.MenuItem()
        Me.MenuItem69 = New System.Windows.Forms.MenuItem()
        Me.MenuItem56 = New System.Windows.Forms.MenuItem()
        Me.MenuItem175 = New System.Windows.Forms.MenuItem()
        Me.MenuItem324 = New System.Windows.Forms.MenuItem()
        Me.MenuItem53 = New System.Windows.Forms.MenuItem()
        Me.MenuItem64 = New System.Windows.Forms.MenuItem()
        Me.MenuItem66 = New System.Windows.Forms.MenuItem()
        Me.MenuItem73 = New System.Windows.Forms.MenuItem()
        Me.MenuItem75 = New System.Windows.Forms.MenuItem()
        Me.MenuItem171 = New System.Windows.Forms.MenuItem()
        Me.MenuItem54 = New System.Windows.Forms.MenuItem()
        Me.MenuItem331 = New System.Windows.Forms.MenuItem()
        Me.MenuItem55 = New System.Windows.Forms.MenuItem()
        Me.MenuItem74 = New System.Windows.Forms.MenuItem()
        Me.MenuItem57 = New System.Windows.Forms.MenuItem()
        Me.MenuItem45 = New System.Windows.Forms.MenuItem()
        Me.MenuItem609 = New System.Windows.Forms.MenuItem()
        Me.MenuItem58 = New System.Windows.Forms.MenuItem()
        Me.MenuItem61 = New System.Windows.Forms.MenuItem()
        Me.MenuItem610 = New System.Windows.Forms.MenuItem()
        Me.MenuItem59 = New System.Windows.Forms.MenuItem()
        Me.MenuItem62 = New System.Windows.Forms.MenuItem()
        Me.MenuItem611 = New System.Windows.Forms.MenuItem()
        Me.MenuItem60 = New System.Windows.Forms.MenuItem()
        Me.MenuItem63 = New System.Windows.Forms.MenuItem()
        Me.MenuItem614 = New System.Windows.Forms.MenuItem()
        Me.MenuItem67 = New System.Windows.Forms.MenuItem()
        Me.MenuItem72 = New System.Windows.Forms.MenuItem()
        Me.MenuItem612 = New System.Windows.Forms.MenuItem()
        Me.MenuItem70 = New System.Windows.Forms.MenuItem()
        Me.MenuItem71 = New System.Windows.Forms.MenuItem()
        Me.MenuItem613 = New System.Windows.Forms.MenuItem()
        Me.MenuItem68 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem76 = New System.Windows.Forms.MenuItem()
        Me.MenuItem77 = New System.Windows.Forms.MenuItem()
        Me.MenuItem78 = New System.Windows.Forms.MenuItem()
        Me.MenuItem80 = New System.Windows.Forms.MenuItem()
        Me.MenuItem357 = New System.Windows.Forms.MenuItem()
        Me.MenuItem81 = New System.Windows.Forms.MenuItem()
        Me.MenuItem82 = New System.Windows.Forms.MenuItem()
        Me.MenuItem320 = New System.Windows.Forms.MenuItem()
        Me.MenuItem83 = New System.Windows.Forms.MenuItem()
        Me.MenuItem84 = New System.Windows.Forms.MenuItem()
        Me.MenuItem92 = New System.Windows.Forms.MenuItem()
        Me.MenuItem93 = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItem94 = New System.Windows.Forms.MenuItem()
        Me.MenuItem103 = New System.Windows.Forms.MenuItem()
        Me.MenuItem350 = New System.Windows.Forms.MenuItem()
        Me.MenuItem351 = New System.Windows.Forms.MenuItem()
        Me.MenuItem352 = New System.Windows.Forms.MenuItem()
        Me.MenuItem353 = New System.Windows.Forms.MenuItem()
        Me.MenuItem354 = New System.Windows.Forms.MenuItem()
        Me.MenuItem355 = New System.Windows.Forms.MenuItem()
        Me.MenuItem356 = New System.Windows.Forms.MenuItem()
        Me.MenuItem407 = New System.Windows.Forms.MenuItem()
        Me.MenuItem402 = New System.Windows.Forms.MenuItem()
        Me.MenuItem403 = New System.Windows.Forms.MenuItem()
        Me.MenuItem404 = New System.Windows.Forms.MenuItem()
        Me.MenuItem405 = New System.Windows.Forms.MenuItem()
        Me.MenuItem406 = New System.Windows.Forms.MenuItem()
        Me.MenuItem104 = New System.Windows.Forms.MenuItem()
        Me.MenuItem105 = New System.Windows.Forms.MenuItem()
        Me.MenuItem156 = New System.Windows.Forms.MenuItem()
        Me.MenuItem157 = New System.Windows.Forms.MenuItem()
        Me.MenuItem158 = New System.Windows.Forms.MenuItem()
        Me.MenuItem106 = New System.Windows.Forms.MenuItem()
        Me.MenuItem107 = New System.Windows.Forms.MenuItem()
        Me.MenuItem108 = New System.Windows.Forms.MenuItem()
        Me.MenuItem112 = New System.Windows.Forms.MenuItem()
        Me.MenuItem113 = New System.Windows.Forms.MenuItem()
        Me.MenuItem114 = New System.Windows.Forms.MenuItem()
        Me.MenuItem412 = New System.Windows.Forms.MenuItem()
        Me.MenuItem415 = New System.Windows.Forms.MenuItem()
        Me.MenuItem115 = New System.Windows.Forms.MenuItem()
        Me.MenuItem411 = New System.Windows.Forms.MenuItem()
        Me.MenuItem413 = New System.Windows.Forms.MenuItem()
        Me.MenuItem414 = New System.Windows.Forms.MenuItem()
        Me.MenuItem416 = New System.Windows.Forms.MenuItem()
        Me.MenuItem417 = New System.Windows.Forms.MenuItem()
        Me.MenuItem116 = New System.Windows.Forms.MenuItem()
        Me.MenuItem117 = New System.Windows.Forms.MenuItem()
        Me.MenuItem118 = New System.Windows.Forms.MenuItem()
        Me.MenuItem119 = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.MenuItem121 = New System.Windows.Forms.MenuItem()
        Me.MenuItem122 = New System.Windows.Forms.MenuItem()
        Me.MenuItem123 = New System.Windows.Forms.MenuItem()
        Me.MenuItem124 = New System.Windows.Forms.MenuItem()
        Me.MenuItem125 = New System.Windows.Forms.MenuItem()
        Me.MenuItem126 = New System.Windows.Forms.MenuItem()
        Me.MenuItem127 = New System.Windows.Forms.MenuItem()
        Me.MenuItem128 = New System.Windows.Forms.MenuItem()
        Me.MenuItem129 = New System.Windows.Forms.MenuItem()
        Me.MenuItem349 = New System.Windows.Forms.MenuItem()
        Me.MenuItem130 = New System.Windows.Forms.MenuItem()
        Me.MenuItem341 = New System.Windows.Forms.MenuItem()
        Me.MenuItem131 = New System.Windows.Forms.MenuItem()
        Me.MenuItem132 = New System.Windows.Forms.MenuItem()
        Me.MenuItem133 = New System.Windows.Forms.MenuItem()
        Me.MenuItem134 = New System.Windows.Forms.MenuItem()
        Me.MenuItem135 = New System.Windows.Forms.MenuItem()
        Me.MenuItem136 = New System.Windows.Forms.MenuItem()
        Me.MenuItem137 = New System.Windows.Forms.MenuItem()
        Me.MenuItem138 = New System.Windows.Forms.MenuItem()
        Me.MenuItem139 = New System.Windows.Forms.MenuItem()
        Me.MenuItem148 = New System.Windows.Forms.MenuItem()
        Me.MenuItem140 = New System.Windows.Forms.MenuItem()
        Me.MenuItem141 = New System.Windows.Forms.MenuItem()
        Me.MenuItem142 = New System.Windows.Forms.MenuItem()
        Me.MenuItem143 = New System.Windows.Forms.MenuItem()
        Me.MenuItem144 = New System.Windows.Forms.MenuItem()
        Me.MenuItem145 = New System.Windows.Forms.MenuItem()
        Me.MenuItem146 = New System.Windows.Forms.MenuItem()
        Me.MenuItem147 = New System.Windows.Forms.MenuItem()
        Me.MenuItem149 = New System.Windows.Forms.MenuItem()
        Me.MenuItem150 = New System.Windows.Forms.MenuItem()
        Me.MenuItem151 = New System.Windows.Forms.MenuItem()
        Me.MenuItem152 = New System.Windows.Forms.MenuItem()
        Me.MenuItem153 = New System.Windows.Forms.MenuItem()
        Me.MenuItem154 = New System.Windows.Forms.MenuItem()
        Me.MenuItem155 = New System.Windows.Forms.MenuItem()
        Me.MenuItem15 = New System.Windows.Forms.MenuItem()
        Me.MenuItem16 = New System.Windows.Forms.MenuItem()
        Me.MenuItem319 = New System.Windows.Forms.MenuItem()
        Me.MenuItem321 = New System.Windows.Forms.MenuItem()
        Me.MenuItem323 = New System.Windows.Forms.MenuItem()
        Me.MenuItem326 = New System.Windows.Forms.MenuItem()
        Me.MenuItem329 = New System.Windows.Forms.MenuItem()
        Me.MenuItem336 = New System.Windows.Forms.MenuItem()
        Me.MenuItem337 = New System.Windows.Forms.MenuItem()
        Me.MenuItem338 = New System.Windows.Forms.MenuItem()
        Me.MenuItem344 = New System.Windows.Forms.MenuItem()
        Me.MenuItem345 = New System.Windows.Forms.MenuItem()
        Me.MenuItem346 = New System.Windows.Forms.MenuItem()
        Me.MenuItem347 = New System.Windows.Forms.MenuItem()
        Me.MenuItem367 = New System.Windows.Forms.MenuItem()
        Me.MenuItem368 = New System.Windows.Forms.MenuItem()
        Me.MenuItem369 = New System.Windows.Forms.MenuItem()
        Me.MenuItem370 = New System.Windows.Forms.MenuItem()
        Me.MenuItem375 = New System.Windows.Forms.MenuItem()
        Me.MenuItem376 = New System.Windows.Forms.MenuItem()
        Me.MenuItem377 = New System.Windows.Forms.MenuItem()
        Me.MenuItem378 = New System.Windows.Forms.MenuItem()
        Me.MenuItem418 = New System.Windows.Forms.MenuItem()
        Me.MenuItem546 = New System.Windows.Forms.MenuItem()
        Me.MenuItem600 = New System.Windows.Forms.MenuItem()
        Me.MenuItem601 = New System.Windows.Forms.MenuItem()
        Me.MenuItem602 = New System.Windows.Forms.MenuItem()
        Me.MenuItem603 = New System.Windows.Forms.MenuItem()
        Me.MenuItem429 = New System.Windows.Forms.MenuItem()
        Me.MenuItem430 = New System.Windows.Forms.MenuItem()
        Me.MenuItem519 = New System.Windows.Forms.MenuItem()
        Me.MenuItem520 = New System.Windows.Forms.MenuItem()
        Me.MenuItem521 = New System.Windows.Forms.MenuItem()
        Me.MenuItem522 = New System.Windows.Forms.MenuItem()
        Me.MenuItem523 = New System.Windows.Forms.MenuItem()
        Me.MenuItem524 = New System.Windows.Forms.MenuItem()
        Me.MenuItem525 = New System.Windows.Forms.MenuItem()
        Me.MenuItem526 = New System.Windows.Forms.MenuItem()
        Me.MenuItem527 = New System.Windows.Forms.MenuItem()
        Me.MenuItem528 = New System.Windows.Forms.MenuItem()
        Me.MenuItem529 = New System.Windows.Forms.MenuItem()
        Me.MenuItem535 = New System.Windows.Forms.MenuItem()
        Me.MenuItem530 = New System.Windows.Forms.MenuItem()
        Me.MenuItem531 = New System.Windows.Forms.MenuItem()
        Me.MenuItem532 = New System.Windows.Forms.MenuItem()
        Me.MenuItem533 = New System.Windows.Forms.MenuItem()
        Me.MenuItem534 = New System.Windows.Forms.MenuItem()
        Me.MenuItem536 = New System.Windows.Forms.MenuItem()
        Me.MenuItem537 = New System.Windows.Forms.MenuItem()
        Me.MenuItem538 = New System.Windows.Forms.MenuItem()
        Me.MenuItem539 = New System.Windows.Forms.MenuItem()
        Me.MenuItem540 = New System.Windows.Forms.MenuItem()
        Me.MenuItem542 = New System.Windows.Forms.MenuItem()
        Me.MenuItem543 = New System.Windows.Forms.MenuItem()
        Me.MenuItem544 = New System.Windows.Forms.MenuItem()
        Me.MenuItem541 = New System.Windows.Forms.MenuItem()
        Me.MenuItem545 = New System.Windows.Forms.MenuItem()
        Me.MenuItem547 = New System.Windows.Forms.MenuItem()
        Me.MenuItem548 = New System.Windows.Forms.MenuItem()
        Me.MenuItem549 = New System.Windows.Forms.MenuItem()
        Me.MenuItem550 = New System.Windows.Forms.MenuItem()
        Me.MenuItem551 = New System.Windows.Forms.MenuItem()
        Me.MenuItem557 = New System.Windows.Forms.MenuItem()
        Me.MenuItem558 = New System.Windows.Forms.MenuItem()
        Me.MenuItem552 = New System.Windows.Forms.MenuItem()
        Me.MenuItem553 = New System.Windows.Forms.MenuItem()
        Me.MenuItem554 = New System.Windows.Forms.MenuItem()
        Me.MenuItem555 = New System.Windows.Forms.MenuItem()
        Me.MenuItem556 = New System.Windows.Forms.MenuItem()
        Me.MenuItem559 = New System.Windows.Forms.MenuItem()
        Me.MenuItem560 = New System.Windows.Forms.MenuItem()
        Me.MenuItem561 = New System.Windows.Forms.MenuItem()
        Me.MenuItem562 = New System.Windows.Forms.MenuItem()
        Me.MenuItem563 = New System.Windows.Forms.MenuItem()
        Me.MenuItem564 = New System.Windows.Forms.MenuItem()
        Me.MenuItem565 = New System.Windows.Forms.MenuItem()
        Me.MenuItem566 = New System.Windows.Forms.MenuItem()
        Me.MenuItem567 = New System.Windows.Forms.MenuItem()
        Me.MenuItem568 = New System.Windows.Forms.MenuItem()
        Me.MenuItem569 = New System.Windows.Forms.MenuItem()
        Me.MenuItem570 = New System.Windows.Forms.MenuItem()
        Me.MenuItem79 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItem296 = New System.Windows.Forms.MenuItem()
        Me.MenuItem275 = New System.Windows.Forms.MenuItem()
        Me.MenuItem195 = New System.Windows.Forms.MenuItem()
        Me.MenuItem276 = New System.Windows.Forms.MenuItem()
        Me.MenuItem196 = New System.Windows.Forms.MenuItem()
        Me.MenuItem202 = New System.Windows.Forms.MenuItem()
        Me.MenuItem160 = New System.Windows.Forms.MenuItem()
        Me.MenuItem17 = New System.Windows.Forms.MenuItem()
        Me.MenuItem18 = New System.Windows.Forms.MenuItem()
        Me.MenuItem19 = New System.Windows.Forms.MenuItem()
        Me.MenuItem20 = New System.Windows.Forms.MenuItem()
        Me.MenuItem21 = New System.Windows.Forms.MenuItem()
        Me.MenuItem22 = New System.Windows.Forms.MenuItem()
        Me.MenuItem23 = New System.Windows.Forms.MenuItem()
        Me.MenuItem24 = New System.Windows.Forms.MenuItem()
        Me.MenuItem199 = New System.Windows.Forms.MenuItem()
        Me.MenuItem274 = New System.Windows.Forms.MenuItem()
        Me.MenuItem273 = New System.Windows.Forms.MenuItem()
        Me.MenuItem259 = New System.Windows.Forms.MenuItem()
        Me.MenuItem256 = New System.Windows.Forms.MenuItem()
        Me.MenuItem257 = New System.Windows.Forms.MenuItem()
        Me.MenuItem25 = New System.Windows.Forms.MenuItem()
        Me.MenuItem165 = New System.Windows.Forms.MenuItem()
        Me.MenuItem255 = New System.Windows.Forms.MenuItem()
        Me.MenuItem258 = New System.Windows.Forms.MenuItem()
        Me.MenuItem201 = New System.Windows.Forms.MenuItem()
        Me.MenuItem260 = New System.Windows.Forms.MenuItem()
        Me.MenuItem187 = New System.Windows.Forms.MenuItem()
        Me.MenuItem280 = New System.Windows.Forms.MenuItem()
        Me.MenuItem281 = New System.Windows.Forms.MenuItem()
        Me.MenuItem282 = New System.Windows.Forms.MenuItem()
        Me.MenuItem283 = New System.Windows.Forms.MenuItem()
        Me.MenuItem284 = New System.Windows.Forms.MenuItem()
        Me.MenuItem285 = New System.Windows.Forms.MenuItem()
        Me.MenuItem188 = New System.Windows.Forms.MenuItem()
        Me.MenuItem205 = New System.Windows.Forms.MenuItem()
        Me.MenuItem218 = New System.Windows.Forms.MenuItem()
        Me.MenuItem262 = New System.Windows.Forms.MenuItem()
        Me.MenuItem189 = New System.Windows.Forms.MenuItem()
        Me.MenuItem161 = New System.Windows.Forms.MenuItem()
        Me.MenuItem163 = New System.Windows.Forms.MenuItem()
        Me.MenuItem217 = New System.Windows.Forms.MenuItem()
        Me.MenuItem191 = New System.Windows.Forms.MenuItem()
        Me.MenuItem177 = New System.Windows.Forms.MenuItem()
        Me.MenuItem185 = New System.Windows.Forms.MenuItem()
        Me.MenuItem164 = New System.Windows.Forms.MenuItem()
        Me.MenuItem167 = New System.Windows.Forms.MenuItem()
        Me.MenuItem162 = New System.Windows.Forms.MenuItem()
        Me.MenuItem168 = New System.Windows.Forms.MenuItem()
        Me.MenuItem172 = New System.Windows.Forms.MenuItem()
        Me.MenuItem173 = New System.Windows.Forms.MenuItem()
        Me.MenuItem174 = New System.Windows.Forms.MenuItem()
        Me.MenuItem166 = New System.Windows.Forms.MenuItem()
        Me.MenuItem176 = New System.Windows.Forms.MenuItem()
        Me.MenuItem178 = New System.Windows.Forms.MenuItem()
        Me.MenuItem179 = New System.Windows.Forms.MenuItem()
        Me.MenuItem183 = New System.Windows.Forms.MenuItem()
        Me.MenuItem184 = New System.Windows.Forms.MenuItem()
        Me.MenuItem180 = New System.Windows.Forms.MenuItem()
        Me.MenuItem181 = New System.Windows.Forms.MenuItem()
        Me.MenuItem182 = New System.Windows.Forms.MenuItem()
        Me.MenuItem186 = New System.Windows.Forms.MenuItem()
        Me.MenuItem190 = New System.Windows.Forms.MenuItem()
        Me.MenuItem192 = New System.Windows.Forms.MenuItem()
        Me.MenuItem208 = New System.Windows.Forms.MenuItem()
        Me.MenuItem193 = New System.Windows.Forms.MenuItem()
        Me.MenuItem194 = New System.Windows.Forms.MenuItem()
        Me.MenuItem197 = New System.Windows.Forms.MenuItem()
        Me.MenuItem198 = New System.Windows.Forms.MenuItem()
        Me.MenuItem200 = New System.Windows.Forms.MenuItem()
        Me.MenuItem203 = New System.Windows.Forms.MenuItem()
        Me.MenuItem204 = New System.Windows.Forms.MenuItem()
        Me.MenuItem206 = New System.Windows.Forms.MenuItem()
        Me.MenuItem207 = New System.Windows.Forms.MenuItem()
        Me.MenuItem209 = New System.Windows.Forms.MenuItem()
        Me.MenuItem210 = New System.Windows.Forms.MenuItem()
        Me.MenuItem211 = New System.Windows.Forms.MenuItem()
        Me.MenuItem286 = New System.Windows.Forms.MenuItem()
        Me.MenuItem287 = New System.Windows.Forms.MenuItem()
        Me.MenuItem288 = New System.Windows.Forms.MenuItem()
        Me.MenuItem289 = New System.Windows.Forms.MenuItem()
        Me.MenuItem212 = New System.Windows.Forms.MenuItem()
        Me.MenuItem213 = New System.Windows.Forms.MenuItem()
        Me.MenuItem214 = New System.Windows.Forms.MenuItem()
        Me.MenuItem216 = New System.Windows.Forms.MenuItem()
        Me.MenuItem219 = New System.Windows.Forms.MenuItem()
        Me.MenuItem291 = New System.Windows.Forms.MenuItem()
        Me.MenuItem292 = New System.Windows.Forms.MenuItem()
        Me.MenuItem215 = New System.Windows.Forms.MenuItem()
        Me.MenuItem290 = New System.Windows.Forms.MenuItem()
        Me.MenuItem293 = New System.Windows.Forms.MenuItem()
        Me.MenuItem294 = New System.Windows.Forms.MenuItem()
        Me.MenuItem295 = New System.Windows.Forms.MenuItem()
        Me.MenuItem297 = New System.Windows.Forms.MenuItem()
        Me.MenuItem265 = New System.Windows.Forms.MenuItem()
        Me.MenuItem266 = New System.Windows.Forms.MenuItem()
        Me.MenuItem267 = New System.Windows.Forms.MenuItem()
        Me.MenuItem268 = New System.Windows.Forms.MenuItem()
        Me.MenuItem298 = New System.Windows.Forms.MenuItem()
        Me.MenuItem299 = New System.Windows.Forms.MenuItem()
        Me.MenuItem300 = New System.Windows.Forms.MenuItem()
        Me.MenuItem301 = New System.Windows.Forms.MenuItem()
        Me.MenuItem302 = New System.Windows.Forms.MenuItem()
        Me.MenuItem606 = New System.Windows.Forms.MenuItem()
        Me.MenuItem303 = New System.Windows.Forms.MenuItem()
        Me.MenuItem304 = New System.Windows.Forms.MenuItem()
        Me.MenuItem305 = New System.Windows.Forms.MenuItem()
        Me.MenuItem306 = New System.Windows.Forms.MenuItem()
        Me.MenuItem307 = New System.Windows.Forms.MenuItem()
        Me.MenuItem308 = New System.Windows.Forms.MenuItem()
        Me.MenuItem309 = New System.Windows.Forms.MenuItem()
        Me.MenuItem310 = New System.Windows.Forms.MenuItem()
        Me.MenuItem311 = New System.Windows.Forms.MenuItem()
        Me.MenuItem313 = New System.Windows.Forms.MenuItem()
        Me.MenuItem312 = New System.Windows.Forms.MenuItem()
        Me.MenuItem314 = New System.Windows.Forms.MenuItem()
        Me.MenuItem315 = New System.Windows.Forms.MenuItem()
        Me.MenuItem332 = New System.Windows.Forms.MenuItem()
        Me.MenuItem333 = New System.Windows.Forms.MenuItem()
        Me.MenuItem334 = New System.Windows.Forms.MenuItem()
        Me.MenuItem335 = New System.Windows.Forms.MenuItem()
        Me.MenuItem339 = New System.Windows.Forms.MenuItem()
        Me.MenuItem340 = New System.Windows.Forms.MenuItem()
        Me.MenuItem342 = New System.Windows.Forms.MenuItem()
        Me.MenuItem343 = New System.Windows.Forms.MenuItem()
        Me.MenuItem348 = New System.Windows.Forms.MenuItem()
        Me.MenuItem358 = New System.Windows.Forms.MenuItem()
        Me.MenuItem359 = New System.Windows.Forms.MenuItem()
        Me.MenuItem360 = New System.Windows.Forms.MenuItem()
        Me.MenuItem361 = New System.Windows.Forms.MenuItem()
        Me.MenuItem362 = New System.Windows.Forms.MenuItem()
        Me.MenuItem363 = New System.Windows.Forms.MenuItem()
        Me.MenuItem364 = New System.Windows.Forms.MenuItem()
        Me.MenuItem365 = New System.Windows.Forms.MenuItem()
        Me.MenuItem366 = New System.Windows.Forms.MenuItem()
        Me.MenuItem372 = New System.Windows.Forms.MenuItem()
        Me.MenuItem373 = New System.Windows.Forms.MenuItem()
        Me.MenuItem374 = New System.Windows.Forms.MenuItem()
        Me.MenuItem396 = New System.Windows.Forms.MenuItem()
        Me.MenuItem397 = New System.Windows.Forms.MenuItem()
        Me.MenuItem398 = New System.Windows.Forms.MenuItem()
        Me.MenuItem399 = New System.Windows.Forms.MenuItem()
        Me.MenuItem400 = New System.Windows.Forms.MenuItem()
        Me.MenuItem401 = New System.Windows.Forms.MenuItem()
        Me.MenuItem419 = New System.Windows.Forms.MenuItem()
        Me.MenuItem420 = New System.Windows.Forms.MenuItem()
        Me.MenuItem421 = New System.Windows.Forms.MenuItem()
        Me.MenuItem422 = New System.Windows.Forms.MenuItem()
        Me.MenuItem423 = New System.Windows.Forms.MenuItem()
        Me.MenuItem424 = New System.Windows.Forms.MenuItem()
        Me.MenuItem425 = New System.Windows.Forms.MenuItem()
        Me.MenuItem426 = New System.Windows.Forms.MenuItem()
        Me.MenuItem427 = New System.Windows.Forms.MenuItem()
        Me.MenuItem428 = New System.Windows.Forms.MenuItem()
        Me.MenuItem431 = New System.Windows.Forms.MenuItem()
        Me.MenuItem432 = New System.Windows.Forms.MenuItem()
        Me.MenuItem433 = New System.Windows.Forms.MenuItem()
        Me.MenuItem434 = New System.Windows.Forms.MenuItem()
        Me.MenuItem435 = New System.Windows.Forms.MenuItem()
        Me.MenuItem436 = New System.Windows.Forms.MenuItem()
        Me.MenuItem437 = New System.Windows.Forms.MenuItem()
        Me.MenuItem438 = New System.Windows.Forms.MenuItem()
        Me.MenuItem439 = New System.Windows.Forms.MenuItem()
        Me.MenuItem440 = New System.Windows.Forms.MenuItem()
        Me.MenuItem441 = New System.Windows.Forms.MenuItem()
        Me.MenuItem442 = New System.Windows.Forms.MenuItem()
        Me.MenuItem443 = New System.Windows.Forms.MenuItem()
        Me.MenuItem444 = New System.Windows.Forms.MenuItem()
        Me.MenuItem445 = New System.Windows.Forms.MenuItem()
        Me.MenuItem446 = New System.Windows.Forms.MenuItem()
        Me.MenuItem447 = New System.Windows.Forms.MenuItem()
        Me.MenuItem448 = New System.Windows.Forms.MenuItem()
        Me.MenuItem449 = New System.Windows.Forms.MenuItem()
        Me.MenuItem450 = New System.Windows.Forms.MenuItem()
        Me.MenuItem451 = New System.Windows.Forms.MenuItem()
        Me.MenuItem452 = New System.Windows.Forms.MenuItem()
        Me.MenuItem453 = New System.Windows.Forms.MenuItem()
        Me.MenuItem454 = New System.Windows.Forms.MenuItem()
        Me.MenuItem455 = New System.Windows.Forms.MenuItem()
        Me.MenuItem456 = New System.Windows.Forms.MenuItem()
        Me.MenuItem457 = New System.Windows.Forms.MenuItem()
        Me.MenuItem458 = New System.Windows.Forms.MenuItem()
        Me.MenuItem459 = New System.Windows.Forms.MenuItem()
        Me.MenuItem460 = New System.Windows.Forms.MenuItem()
        Me.MenuItem461 = New System.Windows.Forms.MenuItem()
        Me.MenuItem462 = New System.Windows.Forms.MenuItem()
        Me.MenuItem463 = New System.Windows.Forms.MenuItem()
        Me.MenuItem464 = New System.Windows.Forms.MenuItem()
        Me.MenuItem465 = New System.Windows.Forms.MenuItem()
        Me.MenuItem466 = New System.Windows.Forms.MenuItem()
        Me.MenuItem467 = New System.Windows.Forms.MenuItem()
        Me.MenuItem468 = New System.Windows.Forms.MenuItem()
        Me.MenuItem469 = New System.Windows.Forms.MenuItem()
        Me.MenuItem470 = New System.Windows.Forms.MenuItem()
        Me.MenuItem471 = New System.Windows.Forms.MenuItem()
        Me.MenuItem472 = New System.Windows.Forms.MenuItem()
        Me.MenuItem473 = New System.Windows.Forms.MenuItem()
        Me.MenuItem474 = New System.Windows.Forms.MenuItem()
        Me.MenuItem475 = New System.Windows.Forms.MenuItem()
        Me.MenuItem476 = New System.Windows.Forms.MenuItem()
        Me.MenuItem477 = New System.Windows.Forms.MenuItem()
        Me.MenuItem478 = New System.Windows.Forms.MenuItem()
        Me.MenuItem479 = New System.Windows.Forms.MenuItem()
        Me.MenuItem480 = New System.Windows.Forms.MenuItem()
        Me.MenuItem481 = New System.Windows.Forms.MenuItem()
        Me.MenuItem482 = New System.Windows.Forms.MenuItem()
        Me.MenuItem483 = New System.Windows.Forms.MenuItem()
        Me.MenuItem484 = New System.Windows.Forms.MenuItem()
        Me.MenuItem485 = New System.Windows.Forms.MenuItem()
        Me.MenuItem486 = New System.Windows.Forms.MenuItem()
        Me.MenuItem487 = New System.Windows.Forms.MenuItem()
        Me.MenuItem488 = New System.Windows.Forms.MenuItem()
        Me.MenuItem489 = New System.Windows.Forms.MenuItem()
        Me.MenuItem490 = New System.Windows.Forms.MenuItem()
        Me.MenuItem491 = New System.Windows.Forms.MenuItem()
        Me.MenuItem492 = New System.Windows.Forms.MenuItem()
        Me.MenuItem493 = New System.Windows.Forms.MenuItem()
        Me.MenuItem494 = New System.Windows.Forms.MenuItem()
        Me.MenuItem605 = New System.Windows.Forms.MenuItem()
        Me.MenuItem495 = New System.Windows.Forms.MenuItem()
        Me.MenuItem496 = New System.Windows.Forms.MenuItem()
        Me.MenuItem497 = New System.Windows.Forms.MenuItem()
        Me.MenuItem498 = New System.Windows.Forms.MenuItem()
        Me.MenuItem499 = New System.Windows.Forms.MenuItem()
        Me.MenuItem500 = New System.Windows.Forms.MenuItem()
        Me.MenuItem501 = New System.Windows.Forms.MenuItem()
        Me.MenuItem607 = New System.Windows.Forms.MenuItem()
        Me.MenuItem504 = New System.Windows.Forms.MenuItem()
        Me.MenuItem502 = New System.Windows.Forms.MenuItem()
        Me.MenuItem503 = New System.Windows.Forms.MenuItem()
        Me.MenuItem505 = New System.Windows.Forms.MenuItem()
        Me.MenuItem506 = New System.Windows.Forms.MenuItem()
        Me.MenuItem507 = New System.Windows.Forms.MenuItem()
        Me.MenuItem508 = New System.Windows.Forms.MenuItem()
        Me.MenuItem509 = New System.Windows.Forms.MenuItem()
        Me.MenuItem510 = New System.Windows.Forms.MenuItem()
        Me.MenuItem511 = New System.Windows.Forms.MenuItem()
        Me.MenuItem512 = New System.Windows.Forms.MenuItem()
        Me.MenuItem513 = New System.Windows.Forms.MenuItem()
        Me.MenuItem514 = New System.Windows.Forms.MenuItem()
        Me.MenuItem515 = New System.Windows.Forms.MenuItem()
        Me.MenuItem516 = New System.Windows.Forms.MenuItem()
        Me.MenuItem517 = New System.Windows.Forms.MenuItem()
        Me.MenuItem518 = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MenuItem390 = New System.Windows.Forms.MenuItem()
        Me.MenuItem220 = New System.Windows.Forms.MenuItem()
        Me.MenuItem221 = New System.Windows.Forms.MenuItem()
        Me.MenuItem222 = New System.Windows.Forms.MenuItem()
        Me.MenuItem223 = New System.Windows.Forms.MenuItem()
        Me.MenuItem224 = New System.Windows.Forms.MenuItem()
        Me.MenuItem225 = New System.Windows.Forms.MenuItem()
        Me.MenuItem226 = New System.Windows.Forms.MenuItem()
        Me.MenuItem227 = New System.Windows.Forms.MenuItem()
        Me.MenuItem228 = New System.Windows.Forms.MenuItem()
        Me.MenuItem229 = New System.Windows.Forms.MenuItem()
        Me.MenuItem230 = New System.Windows.Forms.MenuItem()
        Me.MenuItem231 = New System.Windows.Forms.MenuItem()
        Me.MenuItem232 = New System.Windows.Forms.MenuItem()
        Me.MenuItem233 = New System.Windows.Forms.MenuItem()
        Me.MenuItem379 = New System.Windows.Forms.MenuItem()
        Me.MenuItem391 = New System.Windows.Forms.MenuItem()
        Me.MenuItem392 = New System.Windows.Forms.MenuItem()
        Me.MenuItem393 = New System.Windows.Forms.MenuItem()
        Me.MenuItem234 = New System.Windows.Forms.MenuItem()
        Me.MenuItem394 = New System.Windows.Forms.MenuItem()
        Me.MenuItem395 = New System.Windows.Forms.MenuItem()
        Me.MenuItem235 = New System.Windows.Forms.MenuItem()
        Me.MenuItem236 = New System.Windows.Forms.MenuItem()
        Me.MenuItem237 = New System.Windows.Forms.MenuItem()
        Me.MenuItem238 = New System.Windows.Forms.MenuItem()
        Me.MenuItem239 = New System.Windows.Forms.MenuItem()
        Me.MenuItem240 = New System.Windows.Forms.MenuItem()
        Me.MenuItem241 = New System.Windows.Forms.MenuItem()
        Me.MenuItem242 = New System.Windows.Forms.MenuItem()
        Me.MenuItem243 = New System.Windows.Forms.MenuItem()
        Me.MenuItem244 = New System.Windows.Forms.MenuItem()
        Me.MenuItem245 = New System.Windows.Forms.MenuItem()
        Me.MenuItem246 = New System.Windows.Forms.MenuItem()
        Me.MenuItem247 = New System.Windows.Forms.MenuItem()
        Me.MenuItem248 = New System.Windows.Forms.MenuItem()
        Me.MenuItem249 = New System.Windows.Forms.MenuItem()
        Me.MenuItem250 = New System.Windows.Forms.MenuItem()
        Me.MenuItem251 = New System.Windows.Forms.MenuItem()
        Me.MenuItem252 = New System.Windows.Forms.MenuItem()
        Me.MenuItem253 = New System.Windows.Forms.MenuItem()
        Me.MenuItem254 = New System.Windows.Forms.MenuItem()
        Me.MenuItem159 = New System.Windows.Forms.MenuItem()
        Me.MenuItem277 = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.MenuItem278 = New System.Windows.Forms.MenuItem()
        Me.MenuItem279 = New System.Windows.Forms.MenuItem()
        Me.MenuItem316 = New System.Windows.Forms.MenuItem()
        Me.MenuItem317 = New System.Windows.Forms.MenuItem()
        Me.MenuItem325 = New System.Windows.Forms.MenuItem()
        Me.MenuItem330 = New System.Windows.Forms.MenuItem()
        Me.MenuItem371 = New System.Windows.Forms.MenuItem()
        Me.MenuItem380 = New System.Windows.Forms.MenuItem()
        Me.MenuItem381 = New System.Windows.Forms.MenuItem()
        Me.MenuItem382 = New System.Windows.Forms.MenuItem()
        Me.MenuItem383 = New System.Windows.Forms.MenuItem()
        Me.MenuItem384 = New System.Windows.Forms.MenuItem()
        Me.MenuItem571 = New System.Windows.Forms.MenuItem()
        Me.MenuItem572 = New System.Windows.Forms.MenuItem()
        Me.MenuItem573 = New System.Windows.Forms.MenuItem()
        Me.MenuItem574 = New System.Windows.Forms.MenuItem()
        Me.MenuItem575 = New System.Windows.Forms.MenuItem()
        Me.MenuItem577 = New System.Windows.Forms.MenuItem()
        Me.MenuItem579 = New System.Windows.Forms.MenuItem()
        Me.MenuItem581 = New System.Windows.Forms.MenuItem()
        Me.MenuItem582 = New System.Windows.Forms.MenuItem()
        Me.MenuItem583 = New System.Windows.Forms.MenuItem()
        Me.MenuItem584 = New System.Windows.Forms.MenuItem()
        Me.MenuItem585 = New System.Windows.Forms.MenuItem()
        Me.MenuItem586 = New System.Windows.Forms.MenuItem()
        Me.MenuItem587 = New System.Windows.Forms.MenuItem()
        Me.MenuItem590 = New System.Windows.Forms.MenuItem()
        Me.MenuItem591 = New System.Windows.Forms.MenuItem()
        Me.MenuItem592 = New System.Windows.Forms.MenuItem()
        Me.MenuItem593 = New System.Windows.Forms.MenuItem()
        Me.MenuItem85 = New System.Windows.Forms.MenuItem()
        Me.MenuItem269 = New System.Windows.Forms.MenuItem()
        Me.MenuItem263 = New System.Windows.Forms.MenuItem()
        Me.MenuItem264 = New System.Windows.Forms.MenuItem()
        Me.MenuItem261 = New System.Windows.Forms.MenuItem()
        Me.MenuItem270 = New System.Windows.Forms.MenuItem()
        Me.MenuItem271 = New System.Windows.Forms.MenuItem()
        Me.MenuItem272 = New System.Windows.Forms.MenuItem()
        Me.MenuItem13 = New System.Windows.Forms.MenuItem()
        Me.MenuItem322 = New System.Windows.Forms.MenuItem()
        Me.MenuItem327 = New System.Windows.Forms.MenuItem()
        Me.MenuItem385 = New System.Windows.Forms.MenuItem()
        Me.MenuItem386 = New System.Windows.Forms.MenuItem()
        Me.MenuItem576 = New System.Windows.Forms.MenuItem()
        Me.MenuItem578 = New System.Windows.Forms.MenuItem()
        Me.MenuItem580 = New System.Windows.Forms.MenuItem()
        Me.MenuItem588 = New System.Windows.Forms.MenuItem()
        Me.MenuItem589 = New System.Windows.Forms.MenuItem()
        Me.MenuItem595 = New System.Windows.Forms.MenuItem()
        Me.MenuItem597 = New System.Windows.Forms.MenuItem()
        Me.MenuItem598 = New System.Windows.Forms.MenuItem()
        Me.MenuItem599 = New System.Windows.Forms.MenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.AxTextToSpeech1 = New AxHTTSLib.AxTextToSpeech()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.Text7 = New System.Windows.Forms.TextBox()
        Me.Text8 = New System.Windows.Forms.TextBox()
        Me.Text9 = New System.Windows.Forms.TextBox()
        Me.Text10 = New System.Windows.Forms.TextBox()
        Me.Text11 = New System.Windows.Forms.TextBox()
        Me.Text12 = New System.Windows.Forms.TextBox()
        Me.Text13 = New System.Windows.Forms.TextBox()
        Me.Text14 = New System.Windows.Forms.TextBox()
        Me.Text15 = New System.Windows.Forms.TextBox()
        Me.Text16 = New System.Windows.Forms.TextBox()
        Me.Text17 = New System.Windows.Forms.TextBox()
        Me.Text18 = New System.Windows.Forms.TextBox()
        Me.Text19 = New System.Windows.Forms.TextBox()
        Me.Text20 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.btn180 = New System.Windows.Forms.Button()
        Me.btn160 = New System.Windows.Forms.Button()
        Me.btn140 = New System.Windows.Forms.Button()
        Me.btn120 = New System.Windows.Forms.Button()
        Me.btn100 = New System.Windows.Forms.Button()
        Me.btn80 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnSpace = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.boxEngTrans = New System.Windows.Forms.TextBox()
        Me.BtnAddTrans = New System.Windows.Forms.Button()
        Me.Text21 = New System.Windows.Forms.TextBox()
        Me.Text22 = New System.Windows.Forms.TextBox()
        Me.Text23 = New System.Windows.Forms.TextBox()
        Me.Text24 = New System.Windows.Forms.TextBox()
        Me.Text25 = New System.Windows.Forms.TextBox()
        Me.Text26 = New System.Windows.Forms.TextBox()
        Me.Text27 = New System.Windows.Forms.TextBox()
        Me.btnBlue = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnW = New System.Windows.Forms.Button()
        Me.btnGreen = New System.Windows.Forms.Button()
        Me.btnRed = New System.Windows.Forms.Button()
        Me.btnYellow = New System.Windows.Forms.Button()
        Me.btnBlack = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnFblack = New System.Windows.Forms.Button()
        Me.btnFyellow = New System.Windows.Forms.Button()
        Me.btnFred = New System.Windows.Forms.Button()
        Me.btnFgreen = New System.Windows.Forms.Button()
        Me.btnFw = New System.Windows.Forms.Button()
        Me.btnFblue = New System.Windows.Forms.Button()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ButtonPovtor = New System.Windows.Forms.Button()
        CType(Me.AxTextToSpeech1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem85, Me.MenuItem269, Me.MenuItem263})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem4, Me.MenuItem6, Me.MenuItem79, Me.MenuItem7, Me.MenuItem8})
        Me.MenuItem1.Text = "I WANT                    Я ХОЧУ"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem5, Me.MenuItem37, Me.MenuItem32, Me.MenuItem30, Me.MenuItem36, Me.MenuItem34, Me.MenuItem29, Me.MenuItem26, Me.MenuItem33, Me.MenuItem35, Me.MenuItem31, Me.MenuItem28, Me.MenuItem27, Me.MenuItem14, Me.MenuItem318, Me.MenuItem387, Me.MenuItem388, Me.MenuItem389, Me.MenuItem328, Me.MenuItem594, Me.MenuItem596})
        Me.MenuItem2.Text = "some MEDICINE   ЛEKAPCTBO"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 0
        Me.MenuItem5.Text = " *FOR*                *ПPOТИВ*"
        '
        'MenuItem37
        '
        Me.MenuItem37.Index = 1
        Me.MenuItem37.Text = "ALLERGY               AЛЛEPГИИ"
        '
        'MenuItem32
        '
        Me.MenuItem32.Index = 2
        Me.MenuItem32.Text = "BLOATING              ГA3OB"
        '
        'MenuItem30
        '
        Me.MenuItem30.Index = 3
        Me.MenuItem30.Text = "COUGHING             KAШЛЯ"
        '
        'MenuItem36
        '
        Me.MenuItem36.Index = 4
        Me.MenuItem36.Text = "CARSICKNESS      MOPCKOЙ БOЛE3HИ"
        '
        'MenuItem34
        '
        Me.MenuItem34.Index = 5
        Me.MenuItem34.Text = "DIARRHEA             ПOHOCA"
        '
        'MenuItem29
        '
        Me.MenuItem29.Index = 6
        Me.MenuItem29.Text = "FEVER                    TEMПEPATУPЫ "
        '
        'MenuItem26
        '
        Me.MenuItem26.Index = 7
        Me.MenuItem26.Text = "HEADACHE             ГOЛOBHOЙ БOЛИ"
        '
        'MenuItem33
        '
        Me.MenuItem33.Index = 8
        Me.MenuItem33.Text = "HEARTBURN          И3ЖOГИ"
        '
        'MenuItem35
        '
        Me.MenuItem35.Index = 9
        Me.MenuItem35.Text = "INSOMNIA             БECCOHHИЦЫ"
        '
        'MenuItem31
        '
        Me.MenuItem31.Index = 10
        Me.MenuItem31.Text = "NASAL congest.     HACMOPKA"
        '
        'MenuItem28
        '
        Me.MenuItem28.Index = 11
        Me.MenuItem28.Text = "SORE THROAT       БOЛИ B  ГOPЛE"
        '
        'MenuItem27
        '
        Me.MenuItem27.Index = 12
        Me.MenuItem27.Text = "TOOTHACHE         3УБHOЙ  БOЛИ"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 13
        Me.MenuItem14.Text = "ASTHMA                 АСТМЫ"
        '
        'MenuItem318
        '
        Me.MenuItem318.Index = 14
        Me.MenuItem318.Text = """MOSKITO BITES""  УКУСОВ КОМАРА"
        '
        'MenuItem387
        '
        Me.MenuItem387.Index = 15
        Me.MenuItem387.Text = """DOG BITES""         УКУСОВ СОБАКИ"
        '
        'MenuItem388
        '
        Me.MenuItem388.Index = 16
        Me.MenuItem388.Text = """SNAKE BITES""      УКУСОВ ЗМЕИ"
        '
        'MenuItem389
        '
        Me.MenuItem389.Index = 17
        Me.MenuItem389.Text = """ BITES""                 УКУСОВ "
        '
        'MenuItem328
        '
        Me.MenuItem328.Index = 18
        Me.MenuItem328.Text = "MALARIA               МАЛЯРИИ"
        '
        'MenuItem594
        '
        Me.MenuItem594.Index = 19
        Me.MenuItem594.Text = "TONSILLITIS         ТОНЗИЛИТА"
        '
        'MenuItem596
        '
        Me.MenuItem596.Index = 20
        Me.MenuItem596.Text = "WASP STING         УКУСОВ ОСЫ ( ПЧЕЛЫ )"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem38, Me.MenuItem39, Me.MenuItem51, Me.MenuItem52, Me.MenuItem56, Me.MenuItem175, Me.MenuItem324, Me.MenuItem53, Me.MenuItem64, Me.MenuItem66, Me.MenuItem54, Me.MenuItem331, Me.MenuItem55, Me.MenuItem74, Me.MenuItem57, Me.MenuItem58, Me.MenuItem59, Me.MenuItem60, Me.MenuItem67, Me.MenuItem70, Me.MenuItem68})
        Me.MenuItem4.Text = "to DRINK              ПИТЬ"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem604, Me.MenuItem40, Me.MenuItem44, Me.MenuItem47, Me.MenuItem49})
        Me.MenuItem3.Text = "WATER                       BOДУ"
        '
        'MenuItem604
        '
        Me.MenuItem604.Index = 0
        Me.MenuItem604.Text = "JUST WATER                 ПРОСТО ВОДУ"
        '
        'MenuItem40
        '
        Me.MenuItem40.Index = 1
        Me.MenuItem40.Text = "MINERALL WATER        MИHEPAЛЬHУЮ "
        '
        'MenuItem44
        '
        Me.MenuItem44.Index = 2
        Me.MenuItem44.Text = "WITH ICE                     CO ЛЬДOM "
        '
        'MenuItem47
        '
        Me.MenuItem47.Index = 3
        Me.MenuItem47.Text = "WITH LEMON               C ЛИMOHOM "
        '
        'MenuItem49
        '
        Me.MenuItem49.Index = 4
        Me.MenuItem49.Text = """SPARKLING WATER""    ГA3ИPOBAHHУЮ"
        '
        'MenuItem38
        '
        Me.MenuItem38.Index = 1
        Me.MenuItem38.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem46, Me.MenuItem169, Me.MenuItem48, Me.MenuItem50, Me.MenuItem65, Me.MenuItem91})
        Me.MenuItem38.Text = "TEA                            ЧAЙ"
        '
        'MenuItem46
        '
        Me.MenuItem46.Index = 0
        Me.MenuItem46.Text = "WITH CREAM , NO SUGAR   CO CЛИBKAMИ,  БE3 CAXAPA"
        '
        'MenuItem169
        '
        Me.MenuItem169.Index = 1
        Me.MenuItem169.Text = "WITH SUGAR, NO CREAM    C CAXAPOM  И  БE3  CЛИBOK"
        '
        'MenuItem48
        '
        Me.MenuItem48.Index = 2
        Me.MenuItem48.Text = "WITH SUGAR AND CREAM    C CAXAPOM  И  CЛИBKAMИ"
        '
        'MenuItem50
        '
        Me.MenuItem50.Index = 3
        Me.MenuItem50.Text = "NO SUGAR , NO CREAM       БE3 CAXAPA  И  БE3  CЛИBOK"
        '
        'MenuItem65
        '
        Me.MenuItem65.Index = 4
        Me.MenuItem65.Text = "WITH ICE                                  CO ЛЬДOM "
        '
        'MenuItem91
        '
        Me.MenuItem91.Index = 5
        Me.MenuItem91.Text = "WITH LEMON                            C  ЛИMOHOM"
        '
        'MenuItem39
        '
        Me.MenuItem39.Index = 2
        Me.MenuItem39.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem41, Me.MenuItem170, Me.MenuItem42, Me.MenuItem43})
        Me.MenuItem39.Text = "COFFEE                      KOФE"
        '
        'MenuItem41
        '
        Me.MenuItem41.Index = 0
        Me.MenuItem41.Text = "WITH CREAM , NO SUGAR   CO CЛИBKAMИ,  БE3 CAXAPA"
        '
        'MenuItem170
        '
        Me.MenuItem170.Index = 1
        Me.MenuItem170.Text = "WITH SUGAR, NO CREAM    C CAXAPOM  И  БE3  CЛИBOK"
        '
        'MenuItem42
        '
        Me.MenuItem42.Index = 2
        Me.MenuItem42.Text = "WITH SUGAR AND CREAM    C CAXAPOM  И  CЛИBKAMИ"
        '
        'MenuItem43
        '
        Me.MenuItem43.Index = 3
        Me.MenuItem43.Text = "NO SUGAR , NO CREAM        БE3 CAXAPA  И  БE3  CЛИBOK "
        '
        'MenuItem51
        '
        Me.MenuItem51.Index = 3
        Me.MenuItem51.Text = "PEPSI                         ПEПCИ"
        '
        'MenuItem52
        '
        Me.MenuItem52.Index = 4
        Me.MenuItem52.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem608, Me.MenuItem69})
        Me.MenuItem52.Text = "BEER                          ПИBO"
        '
        'MenuItem608
        '
        Me.MenuItem608.Index = 0
        Me.MenuItem608.Text = "REGULAR        ПРОСТО ПИВО"
        '
        'MenuItem69
        '
        Me.MenuItem69.Index = 1
        Me.MenuItem69.Text = "NON ALCOHOLIC  БE3 AЛKOГOЛЯ "
        '
        'MenuItem56
        '
        Me.MenuItem56.Index = 5
        Me.MenuItem56.Text = "WINE                          BИHO"
        '
        'MenuItem175
        '
        Me.MenuItem175.Index = 6
        Me.MenuItem175.Text = "CHAMPAGNE              ШAMПAHCKOE"
        '
        'MenuItem324
        '
        Me.MenuItem324.Index = 7
        Me.MenuItem324.Text = "liquor                           ЛИКЁР"
        '
        'MenuItem53
        '
        Me.MenuItem53.Index = 8
        Me.MenuItem53.Text = "VODKA                        BOДKУ"
        '
        'MenuItem64
        '
        Me.MenuItem64.Index = 9
        Me.MenuItem64.Text = "COGNAC                     KOHЬЯK"
        '
        'MenuItem66
        '
        Me.MenuItem66.Index = 10
        Me.MenuItem66.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem73, Me.MenuItem75})
        Me.MenuItem66.Text = "BRENDY                       BИCKИ"
        '
        'MenuItem73
        '
        Me.MenuItem73.Index = 0
        Me.MenuItem73.Text = "WITH SODA   C  COДOBOЙ"
        '
        'MenuItem75
        '
        Me.MenuItem75.Index = 1
        Me.MenuItem75.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem171})
        Me.MenuItem75.Text = "WITH SODA   C  COДOBOЙ  "
        '
        'MenuItem171
        '
        Me.MenuItem171.Index = 0
        Me.MenuItem171.Text = "WITH ICE      CO ЛЬДOM"
        '
        'MenuItem54
        '
        Me.MenuItem54.Index = 11
        Me.MenuItem54.Text = "MILK                            MOЛOKO"
        '
        'MenuItem331
        '
        Me.MenuItem331.Index = 12
        Me.MenuItem331.Text = "milkshake                     МОЛОЧНЫЙ КОКТЕЙЛЬ"
        '
        'MenuItem55
        '
        Me.MenuItem55.Index = 13
        Me.MenuItem55.Text = "BUTTERMILK                KEФИP"
        '
        'MenuItem74
        '
        Me.MenuItem74.Index = 14
        Me.MenuItem74.Text = "SOURMILK                   ПPOCTOKBAШУ"
        '
        'MenuItem57
        '
        Me.MenuItem57.Index = 15
        Me.MenuItem57.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem45, Me.MenuItem609})
        Me.MenuItem57.Text = "APPLE JUICE                ЯБЛОЧНЫЙ COK  "
        '
        'MenuItem45
        '
        Me.MenuItem45.Index = 0
        Me.MenuItem45.Text = "WITH ICE       CO ЛЬДOM "
        '
        'MenuItem609
        '
        Me.MenuItem609.Index = 1
        Me.MenuItem609.Text = "NO ICE           БЕЗ ЛЬДА"
        '
        'MenuItem58
        '
        Me.MenuItem58.Index = 16
        Me.MenuItem58.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem61, Me.MenuItem610})
        Me.MenuItem58.Text = "PINEAPPLE JUICE        AHAHACOBЫЙ COK"
        '
        'MenuItem61
        '
        Me.MenuItem61.Index = 0
        Me.MenuItem61.Text = "WITH ICE       CO ЛЬДOM "
        '
        'MenuItem610
        '
        Me.MenuItem610.Index = 1
        Me.MenuItem610.Text = "NO ICE           БЕЗ ЛЬДА"
        '
        'MenuItem59
        '
        Me.MenuItem59.Index = 17
        Me.MenuItem59.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem62, Me.MenuItem611})
        Me.MenuItem59.Text = "GRAPE JUICE               BИHOГPAДHЫЙ COK"
        '
        'MenuItem62
        '
        Me.MenuItem62.Index = 0
        Me.MenuItem62.Text = "WITH ICE       CO ЛЬДOM "
        '
        'MenuItem611
        '
        Me.MenuItem611.Index = 1
        Me.MenuItem611.Text = "NO ICE           БЕЗ ЛЬДА"
        '
        'MenuItem60
        '
        Me.MenuItem60.Index = 18
        Me.MenuItem60.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem63, Me.MenuItem614})
        Me.MenuItem60.Text = "ORANGE JUICE            AПEЛЬCИHOBЫЙ COK"
        '
        'MenuItem63
        '
        Me.MenuItem63.Index = 0
        Me.MenuItem63.Text = "WITH ICE       CO ЛЬДOM  "
        '
        'MenuItem614
        '
        Me.MenuItem614.Index = 1
        Me.MenuItem614.Text = "NO ICE           БЕЗ ЛЬДА"
        '
        'MenuItem67
        '
        Me.MenuItem67.Index = 19
        Me.MenuItem67.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem72, Me.MenuItem612})
        Me.MenuItem67.Text = "BIRCH   JUICE             БEPЁ3OBЫЙ COK"
        '
        'MenuItem72
        '
        Me.MenuItem72.Index = 0
        Me.MenuItem72.Text = "WITH ICE       CO ЛЬДOM"
        '
        'MenuItem612
        '
        Me.MenuItem612.Index = 1
        Me.MenuItem612.Text = "NO ICE           БЕЗ ЛЬДА"
        '
        'MenuItem70
        '
        Me.MenuItem70.Index = 20
        Me.MenuItem70.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem71, Me.MenuItem613})
        Me.MenuItem70.Text = "GRAPEFRUT  JUICE      ГPEЙПФPУTOBЫЙ COK"
        '
        'MenuItem71
        '
        Me.MenuItem71.Index = 0
        Me.MenuItem71.Text = "WITH ICE       CO ЛЬДOM "
        '
        'MenuItem613
        '
        Me.MenuItem613.Index = 1
        Me.MenuItem613.Text = "NO ICE           БЕЗ ЛЬДА"
        '
        'MenuItem68
        '
        Me.MenuItem68.Index = 21
        Me.MenuItem68.Text = "KVAS                            KBAC"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 2
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region
End Class
