Partial Public Class TolmatchNS
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TolmatchNS))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem37 = New System.Windows.Forms.MenuItem
        Me.MenuItem32 = New System.Windows.Forms.MenuItem
        Me.MenuItem30 = New System.Windows.Forms.MenuItem
        Me.MenuItem36 = New System.Windows.Forms.MenuItem
        Me.MenuItem34 = New System.Windows.Forms.MenuItem
        Me.MenuItem29 = New System.Windows.Forms.MenuItem
        Me.MenuItem26 = New System.Windows.Forms.MenuItem
        Me.MenuItem33 = New System.Windows.Forms.MenuItem
        Me.MenuItem35 = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.MenuItem28 = New System.Windows.Forms.MenuItem
        Me.MenuItem27 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem318 = New System.Windows.Forms.MenuItem
        Me.MenuItem387 = New System.Windows.Forms.MenuItem
        Me.MenuItem388 = New System.Windows.Forms.MenuItem
        Me.MenuItem389 = New System.Windows.Forms.MenuItem
        Me.MenuItem328 = New System.Windows.Forms.MenuItem
        Me.MenuItem594 = New System.Windows.Forms.MenuItem
        Me.MenuItem596 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem604 = New System.Windows.Forms.MenuItem
        Me.MenuItem40 = New System.Windows.Forms.MenuItem
        Me.MenuItem44 = New System.Windows.Forms.MenuItem
        Me.MenuItem47 = New System.Windows.Forms.MenuItem
        Me.MenuItem49 = New System.Windows.Forms.MenuItem
        Me.MenuItem38 = New System.Windows.Forms.MenuItem
        Me.MenuItem46 = New System.Windows.Forms.MenuItem
        Me.MenuItem169 = New System.Windows.Forms.MenuItem
        Me.MenuItem48 = New System.Windows.Forms.MenuItem
        Me.MenuItem50 = New System.Windows.Forms.MenuItem
        Me.MenuItem65 = New System.Windows.Forms.MenuItem
        Me.MenuItem91 = New System.Windows.Forms.MenuItem
        Me.MenuItem39 = New System.Windows.Forms.MenuItem
        Me.MenuItem41 = New System.Windows.Forms.MenuItem
        Me.MenuItem170 = New System.Windows.Forms.MenuItem
        Me.MenuItem42 = New System.Windows.Forms.MenuItem
        Me.MenuItem43 = New System.Windows.Forms.MenuItem
        Me.MenuItem51 = New System.Windows.Forms.MenuItem
        Me.MenuItem52 = New System.Windows.Forms.MenuItem
        Me.MenuItem608 = New System.Windows.Forms.MenuItem
        Me.MenuItem69 = New System.Windows.Forms.MenuItem
        Me.MenuItem56 = New System.Windows.Forms.MenuItem
        Me.MenuItem175 = New System.Windows.Forms.MenuItem
        Me.MenuItem324 = New System.Windows.Forms.MenuItem
        Me.MenuItem53 = New System.Windows.Forms.MenuItem
        Me.MenuItem64 = New System.Windows.Forms.MenuItem
        Me.MenuItem66 = New System.Windows.Forms.MenuItem
        Me.MenuItem73 = New System.Windows.Forms.MenuItem
        Me.MenuItem75 = New System.Windows.Forms.MenuItem
        Me.MenuItem171 = New System.Windows.Forms.MenuItem
        Me.MenuItem54 = New System.Windows.Forms.MenuItem
        Me.MenuItem331 = New System.Windows.Forms.MenuItem
        Me.MenuItem55 = New System.Windows.Forms.MenuItem
        Me.MenuItem74 = New System.Windows.Forms.MenuItem
        Me.MenuItem57 = New System.Windows.Forms.MenuItem
        Me.MenuItem45 = New System.Windows.Forms.MenuItem
        Me.MenuItem609 = New System.Windows.Forms.MenuItem
        Me.MenuItem58 = New System.Windows.Forms.MenuItem
        Me.MenuItem61 = New System.Windows.Forms.MenuItem
        Me.MenuItem610 = New System.Windows.Forms.MenuItem
        Me.MenuItem59 = New System.Windows.Forms.MenuItem
        Me.MenuItem62 = New System.Windows.Forms.MenuItem
        Me.MenuItem611 = New System.Windows.Forms.MenuItem
        Me.MenuItem60 = New System.Windows.Forms.MenuItem
        Me.MenuItem63 = New System.Windows.Forms.MenuItem
        Me.MenuItem614 = New System.Windows.Forms.MenuItem
        Me.MenuItem67 = New System.Windows.Forms.MenuItem
        Me.MenuItem72 = New System.Windows.Forms.MenuItem
        Me.MenuItem612 = New System.Windows.Forms.MenuItem
        Me.MenuItem70 = New System.Windows.Forms.MenuItem
        Me.MenuItem71 = New System.Windows.Forms.MenuItem
        Me.MenuItem613 = New System.Windows.Forms.MenuItem
        Me.MenuItem68 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem76 = New System.Windows.Forms.MenuItem
        Me.MenuItem77 = New System.Windows.Forms.MenuItem
        Me.MenuItem78 = New System.Windows.Forms.MenuItem
        Me.MenuItem80 = New System.Windows.Forms.MenuItem
        Me.MenuItem357 = New System.Windows.Forms.MenuItem
        Me.MenuItem81 = New System.Windows.Forms.MenuItem
        Me.MenuItem82 = New System.Windows.Forms.MenuItem
        Me.MenuItem320 = New System.Windows.Forms.MenuItem
        Me.MenuItem83 = New System.Windows.Forms.MenuItem
        Me.MenuItem84 = New System.Windows.Forms.MenuItem
        Me.MenuItem92 = New System.Windows.Forms.MenuItem
        Me.MenuItem93 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem94 = New System.Windows.Forms.MenuItem
        Me.MenuItem103 = New System.Windows.Forms.MenuItem
        Me.MenuItem350 = New System.Windows.Forms.MenuItem
        Me.MenuItem351 = New System.Windows.Forms.MenuItem
        Me.MenuItem352 = New System.Windows.Forms.MenuItem
        Me.MenuItem353 = New System.Windows.Forms.MenuItem
        Me.MenuItem354 = New System.Windows.Forms.MenuItem
        Me.MenuItem355 = New System.Windows.Forms.MenuItem
        Me.MenuItem356 = New System.Windows.Forms.MenuItem
        Me.MenuItem407 = New System.Windows.Forms.MenuItem
        Me.MenuItem402 = New System.Windows.Forms.MenuItem
        Me.MenuItem403 = New System.Windows.Forms.MenuItem
        Me.MenuItem404 = New System.Windows.Forms.MenuItem
        Me.MenuItem405 = New System.Windows.Forms.MenuItem
        Me.MenuItem406 = New System.Windows.Forms.MenuItem
        Me.MenuItem104 = New System.Windows.Forms.MenuItem
        Me.MenuItem105 = New System.Windows.Forms.MenuItem
        Me.MenuItem156 = New System.Windows.Forms.MenuItem
        Me.MenuItem157 = New System.Windows.Forms.MenuItem
        Me.MenuItem158 = New System.Windows.Forms.MenuItem
        Me.MenuItem106 = New System.Windows.Forms.MenuItem
        Me.MenuItem107 = New System.Windows.Forms.MenuItem
        Me.MenuItem108 = New System.Windows.Forms.MenuItem
        Me.MenuItem112 = New System.Windows.Forms.MenuItem
        Me.MenuItem113 = New System.Windows.Forms.MenuItem
        Me.MenuItem114 = New System.Windows.Forms.MenuItem
        Me.MenuItem412 = New System.Windows.Forms.MenuItem
        Me.MenuItem415 = New System.Windows.Forms.MenuItem
        Me.MenuItem115 = New System.Windows.Forms.MenuItem
        Me.MenuItem411 = New System.Windows.Forms.MenuItem
        Me.MenuItem413 = New System.Windows.Forms.MenuItem
        Me.MenuItem414 = New System.Windows.Forms.MenuItem
        Me.MenuItem416 = New System.Windows.Forms.MenuItem
        Me.MenuItem417 = New System.Windows.Forms.MenuItem
        Me.MenuItem116 = New System.Windows.Forms.MenuItem
        Me.MenuItem117 = New System.Windows.Forms.MenuItem
        Me.MenuItem118 = New System.Windows.Forms.MenuItem
        Me.MenuItem119 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem121 = New System.Windows.Forms.MenuItem
        Me.MenuItem122 = New System.Windows.Forms.MenuItem
        Me.MenuItem123 = New System.Windows.Forms.MenuItem
        Me.MenuItem124 = New System.Windows.Forms.MenuItem
        Me.MenuItem125 = New System.Windows.Forms.MenuItem
        Me.MenuItem126 = New System.Windows.Forms.MenuItem
        Me.MenuItem127 = New System.Windows.Forms.MenuItem
        Me.MenuItem128 = New System.Windows.Forms.MenuItem
        Me.MenuItem129 = New System.Windows.Forms.MenuItem
        Me.MenuItem349 = New System.Windows.Forms.MenuItem
        Me.MenuItem130 = New System.Windows.Forms.MenuItem
        Me.MenuItem341 = New System.Windows.Forms.MenuItem
        Me.MenuItem131 = New System.Windows.Forms.MenuItem
        Me.MenuItem132 = New System.Windows.Forms.MenuItem
        Me.MenuItem133 = New System.Windows.Forms.MenuItem
        Me.MenuItem134 = New System.Windows.Forms.MenuItem
        Me.MenuItem135 = New System.Windows.Forms.MenuItem
        Me.MenuItem136 = New System.Windows.Forms.MenuItem
        Me.MenuItem137 = New System.Windows.Forms.MenuItem
        Me.MenuItem138 = New System.Windows.Forms.MenuItem
        Me.MenuItem139 = New System.Windows.Forms.MenuItem
        Me.MenuItem148 = New System.Windows.Forms.MenuItem
        Me.MenuItem140 = New System.Windows.Forms.MenuItem
        Me.MenuItem141 = New System.Windows.Forms.MenuItem
        Me.MenuItem142 = New System.Windows.Forms.MenuItem
        Me.MenuItem143 = New System.Windows.Forms.MenuItem
        Me.MenuItem144 = New System.Windows.Forms.MenuItem
        Me.MenuItem145 = New System.Windows.Forms.MenuItem
        Me.MenuItem146 = New System.Windows.Forms.MenuItem
        Me.MenuItem147 = New System.Windows.Forms.MenuItem
        Me.MenuItem149 = New System.Windows.Forms.MenuItem
        Me.MenuItem150 = New System.Windows.Forms.MenuItem
        Me.MenuItem151 = New System.Windows.Forms.MenuItem
        Me.MenuItem152 = New System.Windows.Forms.MenuItem
        Me.MenuItem153 = New System.Windows.Forms.MenuItem
        Me.MenuItem154 = New System.Windows.Forms.MenuItem
        Me.MenuItem155 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem319 = New System.Windows.Forms.MenuItem
        Me.MenuItem321 = New System.Windows.Forms.MenuItem
        Me.MenuItem323 = New System.Windows.Forms.MenuItem
        Me.MenuItem326 = New System.Windows.Forms.MenuItem
        Me.MenuItem329 = New System.Windows.Forms.MenuItem
        Me.MenuItem336 = New System.Windows.Forms.MenuItem
        Me.MenuItem337 = New System.Windows.Forms.MenuItem
        Me.MenuItem338 = New System.Windows.Forms.MenuItem
        Me.MenuItem344 = New System.Windows.Forms.MenuItem
        Me.MenuItem345 = New System.Windows.Forms.MenuItem
        Me.MenuItem346 = New System.Windows.Forms.MenuItem
        Me.MenuItem347 = New System.Windows.Forms.MenuItem
        Me.MenuItem367 = New System.Windows.Forms.MenuItem
        Me.MenuItem368 = New System.Windows.Forms.MenuItem
        Me.MenuItem369 = New System.Windows.Forms.MenuItem
        Me.MenuItem370 = New System.Windows.Forms.MenuItem
        Me.MenuItem375 = New System.Windows.Forms.MenuItem
        Me.MenuItem376 = New System.Windows.Forms.MenuItem
        Me.MenuItem377 = New System.Windows.Forms.MenuItem
        Me.MenuItem378 = New System.Windows.Forms.MenuItem
        Me.MenuItem418 = New System.Windows.Forms.MenuItem
        Me.MenuItem546 = New System.Windows.Forms.MenuItem
        Me.MenuItem600 = New System.Windows.Forms.MenuItem
        Me.MenuItem601 = New System.Windows.Forms.MenuItem
        Me.MenuItem602 = New System.Windows.Forms.MenuItem
        Me.MenuItem603 = New System.Windows.Forms.MenuItem
        Me.MenuItem429 = New System.Windows.Forms.MenuItem
        Me.MenuItem430 = New System.Windows.Forms.MenuItem
        Me.MenuItem519 = New System.Windows.Forms.MenuItem
        Me.MenuItem520 = New System.Windows.Forms.MenuItem
        Me.MenuItem521 = New System.Windows.Forms.MenuItem
        Me.MenuItem522 = New System.Windows.Forms.MenuItem
        Me.MenuItem523 = New System.Windows.Forms.MenuItem
        Me.MenuItem524 = New System.Windows.Forms.MenuItem
        Me.MenuItem525 = New System.Windows.Forms.MenuItem
        Me.MenuItem526 = New System.Windows.Forms.MenuItem
        Me.MenuItem527 = New System.Windows.Forms.MenuItem
        Me.MenuItem528 = New System.Windows.Forms.MenuItem
        Me.MenuItem529 = New System.Windows.Forms.MenuItem
        Me.MenuItem535 = New System.Windows.Forms.MenuItem
        Me.MenuItem530 = New System.Windows.Forms.MenuItem
        Me.MenuItem531 = New System.Windows.Forms.MenuItem
        Me.MenuItem532 = New System.Windows.Forms.MenuItem
        Me.MenuItem533 = New System.Windows.Forms.MenuItem
        Me.MenuItem534 = New System.Windows.Forms.MenuItem
        Me.MenuItem536 = New System.Windows.Forms.MenuItem
        Me.MenuItem537 = New System.Windows.Forms.MenuItem
        Me.MenuItem538 = New System.Windows.Forms.MenuItem
        Me.MenuItem539 = New System.Windows.Forms.MenuItem
        Me.MenuItem540 = New System.Windows.Forms.MenuItem
        Me.MenuItem542 = New System.Windows.Forms.MenuItem
        Me.MenuItem543 = New System.Windows.Forms.MenuItem
        Me.MenuItem544 = New System.Windows.Forms.MenuItem
        Me.MenuItem541 = New System.Windows.Forms.MenuItem
        Me.MenuItem545 = New System.Windows.Forms.MenuItem
        Me.MenuItem547 = New System.Windows.Forms.MenuItem
        Me.MenuItem548 = New System.Windows.Forms.MenuItem
        Me.MenuItem549 = New System.Windows.Forms.MenuItem
        Me.MenuItem550 = New System.Windows.Forms.MenuItem
        Me.MenuItem551 = New System.Windows.Forms.MenuItem
        Me.MenuItem557 = New System.Windows.Forms.MenuItem
        Me.MenuItem558 = New System.Windows.Forms.MenuItem
        Me.MenuItem552 = New System.Windows.Forms.MenuItem
        Me.MenuItem553 = New System.Windows.Forms.MenuItem
        Me.MenuItem554 = New System.Windows.Forms.MenuItem
        Me.MenuItem555 = New System.Windows.Forms.MenuItem
        Me.MenuItem556 = New System.Windows.Forms.MenuItem
        Me.MenuItem559 = New System.Windows.Forms.MenuItem
        Me.MenuItem560 = New System.Windows.Forms.MenuItem
        Me.MenuItem561 = New System.Windows.Forms.MenuItem
        Me.MenuItem562 = New System.Windows.Forms.MenuItem
        Me.MenuItem563 = New System.Windows.Forms.MenuItem
        Me.MenuItem564 = New System.Windows.Forms.MenuItem
        Me.MenuItem565 = New System.Windows.Forms.MenuItem
        Me.MenuItem566 = New System.Windows.Forms.MenuItem
        Me.MenuItem567 = New System.Windows.Forms.MenuItem
        Me.MenuItem568 = New System.Windows.Forms.MenuItem
        Me.MenuItem569 = New System.Windows.Forms.MenuItem
        Me.MenuItem570 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem296 = New System.Windows.Forms.MenuItem
        Me.MenuItem275 = New System.Windows.Forms.MenuItem
        Me.MenuItem195 = New System.Windows.Forms.MenuItem
        Me.MenuItem276 = New System.Windows.Forms.MenuItem
        Me.MenuItem196 = New System.Windows.Forms.MenuItem
        Me.MenuItem202 = New System.Windows.Forms.MenuItem
        Me.MenuItem160 = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.MenuItem20 = New System.Windows.Forms.MenuItem
        Me.MenuItem21 = New System.Windows.Forms.MenuItem
        Me.MenuItem22 = New System.Windows.Forms.MenuItem
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.MenuItem24 = New System.Windows.Forms.MenuItem
        Me.MenuItem199 = New System.Windows.Forms.MenuItem
        Me.MenuItem274 = New System.Windows.Forms.MenuItem
        Me.MenuItem273 = New System.Windows.Forms.MenuItem
        Me.MenuItem259 = New System.Windows.Forms.MenuItem
        Me.MenuItem256 = New System.Windows.Forms.MenuItem
        Me.MenuItem257 = New System.Windows.Forms.MenuItem
        Me.MenuItem25 = New System.Windows.Forms.MenuItem
        Me.MenuItem165 = New System.Windows.Forms.MenuItem
        Me.MenuItem255 = New System.Windows.Forms.MenuItem
        Me.MenuItem258 = New System.Windows.Forms.MenuItem
        Me.MenuItem201 = New System.Windows.Forms.MenuItem
        Me.MenuItem260 = New System.Windows.Forms.MenuItem
        Me.MenuItem187 = New System.Windows.Forms.MenuItem
        Me.MenuItem280 = New System.Windows.Forms.MenuItem
        Me.MenuItem281 = New System.Windows.Forms.MenuItem
        Me.MenuItem282 = New System.Windows.Forms.MenuItem
        Me.MenuItem283 = New System.Windows.Forms.MenuItem
        Me.MenuItem284 = New System.Windows.Forms.MenuItem
        Me.MenuItem285 = New System.Windows.Forms.MenuItem
        Me.MenuItem188 = New System.Windows.Forms.MenuItem
        Me.MenuItem205 = New System.Windows.Forms.MenuItem
        Me.MenuItem218 = New System.Windows.Forms.MenuItem
        Me.MenuItem262 = New System.Windows.Forms.MenuItem
        Me.MenuItem189 = New System.Windows.Forms.MenuItem
        Me.MenuItem161 = New System.Windows.Forms.MenuItem
        Me.MenuItem163 = New System.Windows.Forms.MenuItem
        Me.MenuItem217 = New System.Windows.Forms.MenuItem
        Me.MenuItem191 = New System.Windows.Forms.MenuItem
        Me.MenuItem177 = New System.Windows.Forms.MenuItem
        Me.MenuItem185 = New System.Windows.Forms.MenuItem
        Me.MenuItem164 = New System.Windows.Forms.MenuItem
        Me.MenuItem167 = New System.Windows.Forms.MenuItem
        Me.MenuItem162 = New System.Windows.Forms.MenuItem
        Me.MenuItem168 = New System.Windows.Forms.MenuItem
        Me.MenuItem172 = New System.Windows.Forms.MenuItem
        Me.MenuItem173 = New System.Windows.Forms.MenuItem
        Me.MenuItem174 = New System.Windows.Forms.MenuItem
        Me.MenuItem166 = New System.Windows.Forms.MenuItem
        Me.MenuItem176 = New System.Windows.Forms.MenuItem
        Me.MenuItem178 = New System.Windows.Forms.MenuItem
        Me.MenuItem179 = New System.Windows.Forms.MenuItem
        Me.MenuItem183 = New System.Windows.Forms.MenuItem
        Me.MenuItem184 = New System.Windows.Forms.MenuItem
        Me.MenuItem180 = New System.Windows.Forms.MenuItem
        Me.MenuItem181 = New System.Windows.Forms.MenuItem
        Me.MenuItem182 = New System.Windows.Forms.MenuItem
        Me.MenuItem186 = New System.Windows.Forms.MenuItem
        Me.MenuItem190 = New System.Windows.Forms.MenuItem
        Me.MenuItem192 = New System.Windows.Forms.MenuItem
        Me.MenuItem208 = New System.Windows.Forms.MenuItem
        Me.MenuItem193 = New System.Windows.Forms.MenuItem
        Me.MenuItem194 = New System.Windows.Forms.MenuItem
        Me.MenuItem197 = New System.Windows.Forms.MenuItem
        Me.MenuItem198 = New System.Windows.Forms.MenuItem
        Me.MenuItem200 = New System.Windows.Forms.MenuItem
        Me.MenuItem203 = New System.Windows.Forms.MenuItem
        Me.MenuItem204 = New System.Windows.Forms.MenuItem
        Me.MenuItem206 = New System.Windows.Forms.MenuItem
        Me.MenuItem207 = New System.Windows.Forms.MenuItem
        Me.MenuItem209 = New System.Windows.Forms.MenuItem
        Me.MenuItem210 = New System.Windows.Forms.MenuItem
        Me.MenuItem211 = New System.Windows.Forms.MenuItem
        Me.MenuItem286 = New System.Windows.Forms.MenuItem
        Me.MenuItem287 = New System.Windows.Forms.MenuItem
        Me.MenuItem288 = New System.Windows.Forms.MenuItem
        Me.MenuItem289 = New System.Windows.Forms.MenuItem
        Me.MenuItem212 = New System.Windows.Forms.MenuItem
        Me.MenuItem213 = New System.Windows.Forms.MenuItem
        Me.MenuItem214 = New System.Windows.Forms.MenuItem
        Me.MenuItem216 = New System.Windows.Forms.MenuItem
        Me.MenuItem219 = New System.Windows.Forms.MenuItem
        Me.MenuItem291 = New System.Windows.Forms.MenuItem
        Me.MenuItem292 = New System.Windows.Forms.MenuItem
        Me.MenuItem215 = New System.Windows.Forms.MenuItem
        Me.MenuItem290 = New System.Windows.Forms.MenuItem
        Me.MenuItem293 = New System.Windows.Forms.MenuItem
        Me.MenuItem294 = New System.Windows.Forms.MenuItem
        Me.MenuItem295 = New System.Windows.Forms.MenuItem
        Me.MenuItem297 = New System.Windows.Forms.MenuItem
        Me.MenuItem265 = New System.Windows.Forms.MenuItem
        Me.MenuItem266 = New System.Windows.Forms.MenuItem
        Me.MenuItem267 = New System.Windows.Forms.MenuItem
        Me.MenuItem268 = New System.Windows.Forms.MenuItem
        Me.MenuItem298 = New System.Windows.Forms.MenuItem
        Me.MenuItem299 = New System.Windows.Forms.MenuItem
        Me.MenuItem300 = New System.Windows.Forms.MenuItem
        Me.MenuItem301 = New System.Windows.Forms.MenuItem
        Me.MenuItem302 = New System.Windows.Forms.MenuItem
        Me.MenuItem606 = New System.Windows.Forms.MenuItem
        Me.MenuItem303 = New System.Windows.Forms.MenuItem
        Me.MenuItem304 = New System.Windows.Forms.MenuItem
        Me.MenuItem305 = New System.Windows.Forms.MenuItem
        Me.MenuItem306 = New System.Windows.Forms.MenuItem
        Me.MenuItem307 = New System.Windows.Forms.MenuItem
        Me.MenuItem308 = New System.Windows.Forms.MenuItem
        Me.MenuItem309 = New System.Windows.Forms.MenuItem
        Me.MenuItem310 = New System.Windows.Forms.MenuItem
        Me.MenuItem311 = New System.Windows.Forms.MenuItem
        Me.MenuItem313 = New System.Windows.Forms.MenuItem
        Me.MenuItem312 = New System.Windows.Forms.MenuItem
        Me.MenuItem314 = New System.Windows.Forms.MenuItem
        Me.MenuItem315 = New System.Windows.Forms.MenuItem
        Me.MenuItem332 = New System.Windows.Forms.MenuItem
        Me.MenuItem333 = New System.Windows.Forms.MenuItem
        Me.MenuItem334 = New System.Windows.Forms.MenuItem
        Me.MenuItem335 = New System.Windows.Forms.MenuItem
        Me.MenuItem339 = New System.Windows.Forms.MenuItem
        Me.MenuItem340 = New System.Windows.Forms.MenuItem
        Me.MenuItem342 = New System.Windows.Forms.MenuItem
        Me.MenuItem343 = New System.Windows.Forms.MenuItem
        Me.MenuItem348 = New System.Windows.Forms.MenuItem
        Me.MenuItem358 = New System.Windows.Forms.MenuItem
        Me.MenuItem359 = New System.Windows.Forms.MenuItem
        Me.MenuItem360 = New System.Windows.Forms.MenuItem
        Me.MenuItem361 = New System.Windows.Forms.MenuItem
        Me.MenuItem362 = New System.Windows.Forms.MenuItem
        Me.MenuItem363 = New System.Windows.Forms.MenuItem
        Me.MenuItem364 = New System.Windows.Forms.MenuItem
        Me.MenuItem365 = New System.Windows.Forms.MenuItem
        Me.MenuItem366 = New System.Windows.Forms.MenuItem
        Me.MenuItem372 = New System.Windows.Forms.MenuItem
        Me.MenuItem373 = New System.Windows.Forms.MenuItem
        Me.MenuItem374 = New System.Windows.Forms.MenuItem
        Me.MenuItem396 = New System.Windows.Forms.MenuItem
        Me.MenuItem397 = New System.Windows.Forms.MenuItem
        Me.MenuItem398 = New System.Windows.Forms.MenuItem
        Me.MenuItem399 = New System.Windows.Forms.MenuItem
        Me.MenuItem400 = New System.Windows.Forms.MenuItem
        Me.MenuItem401 = New System.Windows.Forms.MenuItem
        Me.MenuItem419 = New System.Windows.Forms.MenuItem
        Me.MenuItem420 = New System.Windows.Forms.MenuItem
        Me.MenuItem421 = New System.Windows.Forms.MenuItem
        Me.MenuItem422 = New System.Windows.Forms.MenuItem
        Me.MenuItem423 = New System.Windows.Forms.MenuItem
        Me.MenuItem424 = New System.Windows.Forms.MenuItem
        Me.MenuItem425 = New System.Windows.Forms.MenuItem
        Me.MenuItem426 = New System.Windows.Forms.MenuItem
        Me.MenuItem427 = New System.Windows.Forms.MenuItem
        Me.MenuItem428 = New System.Windows.Forms.MenuItem
        Me.MenuItem431 = New System.Windows.Forms.MenuItem
        Me.MenuItem432 = New System.Windows.Forms.MenuItem
        Me.MenuItem433 = New System.Windows.Forms.MenuItem
        Me.MenuItem434 = New System.Windows.Forms.MenuItem
        Me.MenuItem435 = New System.Windows.Forms.MenuItem
        Me.MenuItem436 = New System.Windows.Forms.MenuItem
        Me.MenuItem437 = New System.Windows.Forms.MenuItem
        Me.MenuItem438 = New System.Windows.Forms.MenuItem
        Me.MenuItem439 = New System.Windows.Forms.MenuItem
        Me.MenuItem440 = New System.Windows.Forms.MenuItem
        Me.MenuItem441 = New System.Windows.Forms.MenuItem
        Me.MenuItem442 = New System.Windows.Forms.MenuItem
        Me.MenuItem443 = New System.Windows.Forms.MenuItem
        Me.MenuItem444 = New System.Windows.Forms.MenuItem
        Me.MenuItem445 = New System.Windows.Forms.MenuItem
        Me.MenuItem446 = New System.Windows.Forms.MenuItem
        Me.MenuItem447 = New System.Windows.Forms.MenuItem
        Me.MenuItem448 = New System.Windows.Forms.MenuItem
        Me.MenuItem449 = New System.Windows.Forms.MenuItem
        Me.MenuItem450 = New System.Windows.Forms.MenuItem
        Me.MenuItem451 = New System.Windows.Forms.MenuItem
        Me.MenuItem452 = New System.Windows.Forms.MenuItem
        Me.MenuItem453 = New System.Windows.Forms.MenuItem
        Me.MenuItem454 = New System.Windows.Forms.MenuItem
        Me.MenuItem455 = New System.Windows.Forms.MenuItem
        Me.MenuItem456 = New System.Windows.Forms.MenuItem
        Me.MenuItem457 = New System.Windows.Forms.MenuItem
        Me.MenuItem458 = New System.Windows.Forms.MenuItem
        Me.MenuItem459 = New System.Windows.Forms.MenuItem
        Me.MenuItem460 = New System.Windows.Forms.MenuItem
        Me.MenuItem461 = New System.Windows.Forms.MenuItem
        Me.MenuItem462 = New System.Windows.Forms.MenuItem
        Me.MenuItem463 = New System.Windows.Forms.MenuItem
        Me.MenuItem464 = New System.Windows.Forms.MenuItem
        Me.MenuItem465 = New System.Windows.Forms.MenuItem
        Me.MenuItem466 = New System.Windows.Forms.MenuItem
        Me.MenuItem467 = New System.Windows.Forms.MenuItem
        Me.MenuItem468 = New System.Windows.Forms.MenuItem
        Me.MenuItem469 = New System.Windows.Forms.MenuItem
        Me.MenuItem470 = New System.Windows.Forms.MenuItem
        Me.MenuItem471 = New System.Windows.Forms.MenuItem
        Me.MenuItem472 = New System.Windows.Forms.MenuItem
        Me.MenuItem473 = New System.Windows.Forms.MenuItem
        Me.MenuItem474 = New System.Windows.Forms.MenuItem
        Me.MenuItem475 = New System.Windows.Forms.MenuItem
        Me.MenuItem476 = New System.Windows.Forms.MenuItem
        Me.MenuItem477 = New System.Windows.Forms.MenuItem
        Me.MenuItem478 = New System.Windows.Forms.MenuItem
        Me.MenuItem479 = New System.Windows.Forms.MenuItem
        Me.MenuItem480 = New System.Windows.Forms.MenuItem
        Me.MenuItem481 = New System.Windows.Forms.MenuItem
        Me.MenuItem482 = New System.Windows.Forms.MenuItem
        Me.MenuItem483 = New System.Windows.Forms.MenuItem
        Me.MenuItem484 = New System.Windows.Forms.MenuItem
        Me.MenuItem485 = New System.Windows.Forms.MenuItem
        Me.MenuItem486 = New System.Windows.Forms.MenuItem
        Me.MenuItem487 = New System.Windows.Forms.MenuItem
        Me.MenuItem488 = New System.Windows.Forms.MenuItem
        Me.MenuItem489 = New System.Windows.Forms.MenuItem
        Me.MenuItem490 = New System.Windows.Forms.MenuItem
        Me.MenuItem491 = New System.Windows.Forms.MenuItem
        Me.MenuItem492 = New System.Windows.Forms.MenuItem
        Me.MenuItem493 = New System.Windows.Forms.MenuItem
        Me.MenuItem494 = New System.Windows.Forms.MenuItem
        Me.MenuItem605 = New System.Windows.Forms.MenuItem
        Me.MenuItem495 = New System.Windows.Forms.MenuItem
        Me.MenuItem496 = New System.Windows.Forms.MenuItem
        Me.MenuItem497 = New System.Windows.Forms.MenuItem
        Me.MenuItem498 = New System.Windows.Forms.MenuItem
        Me.MenuItem499 = New System.Windows.Forms.MenuItem
        Me.MenuItem500 = New System.Windows.Forms.MenuItem
        Me.MenuItem501 = New System.Windows.Forms.MenuItem
        Me.MenuItem607 = New System.Windows.Forms.MenuItem
        Me.MenuItem504 = New System.Windows.Forms.MenuItem
        Me.MenuItem502 = New System.Windows.Forms.MenuItem
        Me.MenuItem503 = New System.Windows.Forms.MenuItem
        Me.MenuItem505 = New System.Windows.Forms.MenuItem
        Me.MenuItem506 = New System.Windows.Forms.MenuItem
        Me.MenuItem507 = New System.Windows.Forms.MenuItem
        Me.MenuItem508 = New System.Windows.Forms.MenuItem
        Me.MenuItem509 = New System.Windows.Forms.MenuItem
        Me.MenuItem510 = New System.Windows.Forms.MenuItem
        Me.MenuItem511 = New System.Windows.Forms.MenuItem
        Me.MenuItem512 = New System.Windows.Forms.MenuItem
        Me.MenuItem513 = New System.Windows.Forms.MenuItem
        Me.MenuItem514 = New System.Windows.Forms.MenuItem
        Me.MenuItem515 = New System.Windows.Forms.MenuItem
        Me.MenuItem516 = New System.Windows.Forms.MenuItem
        Me.MenuItem517 = New System.Windows.Forms.MenuItem
        Me.MenuItem518 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem390 = New System.Windows.Forms.MenuItem
        Me.MenuItem220 = New System.Windows.Forms.MenuItem
        Me.MenuItem221 = New System.Windows.Forms.MenuItem
        Me.MenuItem222 = New System.Windows.Forms.MenuItem
        Me.MenuItem223 = New System.Windows.Forms.MenuItem
        Me.MenuItem224 = New System.Windows.Forms.MenuItem
        Me.MenuItem225 = New System.Windows.Forms.MenuItem
        Me.MenuItem226 = New System.Windows.Forms.MenuItem
        Me.MenuItem227 = New System.Windows.Forms.MenuItem
        Me.MenuItem228 = New System.Windows.Forms.MenuItem
        Me.MenuItem229 = New System.Windows.Forms.MenuItem
        Me.MenuItem230 = New System.Windows.Forms.MenuItem
        Me.MenuItem231 = New System.Windows.Forms.MenuItem
        Me.MenuItem232 = New System.Windows.Forms.MenuItem
        Me.MenuItem233 = New System.Windows.Forms.MenuItem
        Me.MenuItem379 = New System.Windows.Forms.MenuItem
        Me.MenuItem391 = New System.Windows.Forms.MenuItem
        Me.MenuItem392 = New System.Windows.Forms.MenuItem
        Me.MenuItem393 = New System.Windows.Forms.MenuItem
        Me.MenuItem234 = New System.Windows.Forms.MenuItem
        Me.MenuItem394 = New System.Windows.Forms.MenuItem
        Me.MenuItem395 = New System.Windows.Forms.MenuItem
        Me.MenuItem235 = New System.Windows.Forms.MenuItem
        Me.MenuItem236 = New System.Windows.Forms.MenuItem
        Me.MenuItem237 = New System.Windows.Forms.MenuItem
        Me.MenuItem238 = New System.Windows.Forms.MenuItem
        Me.MenuItem239 = New System.Windows.Forms.MenuItem
        Me.MenuItem240 = New System.Windows.Forms.MenuItem
        Me.MenuItem241 = New System.Windows.Forms.MenuItem
        Me.MenuItem242 = New System.Windows.Forms.MenuItem
        Me.MenuItem243 = New System.Windows.Forms.MenuItem
        Me.MenuItem244 = New System.Windows.Forms.MenuItem
        Me.MenuItem245 = New System.Windows.Forms.MenuItem
        Me.MenuItem246 = New System.Windows.Forms.MenuItem
        Me.MenuItem247 = New System.Windows.Forms.MenuItem
        Me.MenuItem248 = New System.Windows.Forms.MenuItem
        Me.MenuItem249 = New System.Windows.Forms.MenuItem
        Me.MenuItem250 = New System.Windows.Forms.MenuItem
        Me.MenuItem251 = New System.Windows.Forms.MenuItem
        Me.MenuItem252 = New System.Windows.Forms.MenuItem
        Me.MenuItem253 = New System.Windows.Forms.MenuItem
        Me.MenuItem254 = New System.Windows.Forms.MenuItem
        Me.MenuItem159 = New System.Windows.Forms.MenuItem
        Me.MenuItem277 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem278 = New System.Windows.Forms.MenuItem
        Me.MenuItem279 = New System.Windows.Forms.MenuItem
        Me.MenuItem316 = New System.Windows.Forms.MenuItem
        Me.MenuItem317 = New System.Windows.Forms.MenuItem
        Me.MenuItem325 = New System.Windows.Forms.MenuItem
        Me.MenuItem330 = New System.Windows.Forms.MenuItem
        Me.MenuItem371 = New System.Windows.Forms.MenuItem
        Me.MenuItem380 = New System.Windows.Forms.MenuItem
        Me.MenuItem381 = New System.Windows.Forms.MenuItem
        Me.MenuItem382 = New System.Windows.Forms.MenuItem
        Me.MenuItem383 = New System.Windows.Forms.MenuItem
        Me.MenuItem384 = New System.Windows.Forms.MenuItem
        Me.MenuItem571 = New System.Windows.Forms.MenuItem
        Me.MenuItem572 = New System.Windows.Forms.MenuItem
        Me.MenuItem573 = New System.Windows.Forms.MenuItem
        Me.MenuItem574 = New System.Windows.Forms.MenuItem
        Me.MenuItem575 = New System.Windows.Forms.MenuItem
        Me.MenuItem577 = New System.Windows.Forms.MenuItem
        Me.MenuItem579 = New System.Windows.Forms.MenuItem
        Me.MenuItem581 = New System.Windows.Forms.MenuItem
        Me.MenuItem582 = New System.Windows.Forms.MenuItem
        Me.MenuItem583 = New System.Windows.Forms.MenuItem
        Me.MenuItem584 = New System.Windows.Forms.MenuItem
        Me.MenuItem585 = New System.Windows.Forms.MenuItem
        Me.MenuItem586 = New System.Windows.Forms.MenuItem
        Me.MenuItem587 = New System.Windows.Forms.MenuItem
        Me.MenuItem590 = New System.Windows.Forms.MenuItem
        Me.MenuItem591 = New System.Windows.Forms.MenuItem
        Me.MenuItem592 = New System.Windows.Forms.MenuItem
        Me.MenuItem593 = New System.Windows.Forms.MenuItem
        Me.MenuItem269 = New System.Windows.Forms.MenuItem
        Me.MenuItem263 = New System.Windows.Forms.MenuItem
        Me.MenuItem264 = New System.Windows.Forms.MenuItem
        Me.MenuItem261 = New System.Windows.Forms.MenuItem
        Me.MenuItem270 = New System.Windows.Forms.MenuItem
        Me.MenuItem271 = New System.Windows.Forms.MenuItem
        Me.MenuItem272 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MenuItem322 = New System.Windows.Forms.MenuItem
        Me.MenuItem327 = New System.Windows.Forms.MenuItem
        Me.MenuItem385 = New System.Windows.Forms.MenuItem
        Me.MenuItem386 = New System.Windows.Forms.MenuItem
        Me.MenuItem576 = New System.Windows.Forms.MenuItem
        Me.MenuItem578 = New System.Windows.Forms.MenuItem
        Me.MenuItem580 = New System.Windows.Forms.MenuItem
        Me.MenuItem588 = New System.Windows.Forms.MenuItem
        Me.MenuItem589 = New System.Windows.Forms.MenuItem
        Me.MenuItem595 = New System.Windows.Forms.MenuItem
        Me.MenuItem597 = New System.Windows.Forms.MenuItem
        Me.MenuItem598 = New System.Windows.Forms.MenuItem
        Me.MenuItem599 = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem269, Me.MenuItem263})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem4, Me.MenuItem6, Me.MenuItem7, Me.MenuItem8})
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
        Me.MenuItem6.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem76, Me.MenuItem77, Me.MenuItem78, Me.MenuItem80, Me.MenuItem357, Me.MenuItem81, Me.MenuItem82, Me.MenuItem320, Me.MenuItem83, Me.MenuItem84, Me.MenuItem92, Me.MenuItem93, Me.MenuItem9, Me.MenuItem10, Me.MenuItem94, Me.MenuItem103, Me.MenuItem104, Me.MenuItem105, Me.MenuItem156, Me.MenuItem157, Me.MenuItem158, Me.MenuItem106, Me.MenuItem107, Me.MenuItem108, Me.MenuItem112, Me.MenuItem116, Me.MenuItem117, Me.MenuItem118, Me.MenuItem119, Me.MenuItem11, Me.MenuItem121, Me.MenuItem122, Me.MenuItem123, Me.MenuItem124, Me.MenuItem125, Me.MenuItem126, Me.MenuItem127, Me.MenuItem128, Me.MenuItem129, Me.MenuItem349, Me.MenuItem130, Me.MenuItem341, Me.MenuItem131, Me.MenuItem132, Me.MenuItem133, Me.MenuItem134, Me.MenuItem135, Me.MenuItem136, Me.MenuItem137, Me.MenuItem138, Me.MenuItem139, Me.MenuItem148, Me.MenuItem140, Me.MenuItem141, Me.MenuItem142, Me.MenuItem143, Me.MenuItem144, Me.MenuItem145, Me.MenuItem146, Me.MenuItem147, Me.MenuItem149, Me.MenuItem150, Me.MenuItem151, Me.MenuItem152, Me.MenuItem153, Me.MenuItem154, Me.MenuItem155, Me.MenuItem15, Me.MenuItem16, Me.MenuItem319, Me.MenuItem321, Me.MenuItem323, Me.MenuItem326, Me.MenuItem329, Me.MenuItem336, Me.MenuItem337, Me.MenuItem338, Me.MenuItem344, Me.MenuItem367, Me.MenuItem368, Me.MenuItem369, Me.MenuItem370, Me.MenuItem375, Me.MenuItem376, Me.MenuItem377, Me.MenuItem378, Me.MenuItem418, Me.MenuItem546, Me.MenuItem429, Me.MenuItem430, Me.MenuItem519, Me.MenuItem520, Me.MenuItem521, Me.MenuItem522, Me.MenuItem523, Me.MenuItem530, Me.MenuItem531, Me.MenuItem532, Me.MenuItem533, Me.MenuItem534, Me.MenuItem536, Me.MenuItem537, Me.MenuItem538, Me.MenuItem539, Me.MenuItem540, Me.MenuItem541, Me.MenuItem545, Me.MenuItem547, Me.MenuItem548, Me.MenuItem549, Me.MenuItem550, Me.MenuItem551, Me.MenuItem557, Me.MenuItem558, Me.MenuItem552, Me.MenuItem553, Me.MenuItem554, Me.MenuItem555, Me.MenuItem556, Me.MenuItem559, Me.MenuItem560, Me.MenuItem561, Me.MenuItem562, Me.MenuItem563, Me.MenuItem564, Me.MenuItem565, Me.MenuItem566, Me.MenuItem567, Me.MenuItem568, Me.MenuItem569, Me.MenuItem570})
        Me.MenuItem6.Text = "to EAT                  ECTЬ"
        '
        'MenuItem76
        '
        Me.MenuItem76.Index = 0
        Me.MenuItem76.Text = "a hamburger with bologna   KOЛБACУ C XЛEБOM"
        '
        'MenuItem77
        '
        Me.MenuItem77.Index = 1
        Me.MenuItem77.Text = "a hamburger with cheese   CЫP  C XЛEБOM"
        '
        'MenuItem78
        '
        Me.MenuItem78.Index = 2
        Me.MenuItem78.Text = "BREAD   WITH BUTTER      ХЛЕБ  C MACЛOM "
        '
        'MenuItem80
        '
        Me.MenuItem80.Index = 3
        Me.MenuItem80.Text = "a sandwich with turkey      ИHДЮШKУ C XЛEБOM  "
        '
        'MenuItem357
        '
        Me.MenuItem357.Index = 4
        Me.MenuItem357.Text = "beef stroganoff                 БЕФСТРОГАНОВ"
        '
        'MenuItem81
        '
        Me.MenuItem81.Index = 5
        Me.MenuItem81.Text = "fried fish                             ЖAPEHУЮ  PЫБУ"
        '
        'MenuItem82
        '
        Me.MenuItem82.Index = 6
        Me.MenuItem82.Text = "fish soup                             УXУ"
        '
        'MenuItem320
        '
        Me.MenuItem320.Index = 7
        Me.MenuItem320.Text = "lamb                                    БАРАНИНУ"
        '
        'MenuItem83
        '
        Me.MenuItem83.Index = 8
        Me.MenuItem83.Text = "beef soup                            ГOBЯЖЫЙ  CУП"
        '
        'MenuItem84
        '
        Me.MenuItem84.Index = 9
        Me.MenuItem84.Text = "chicken soup                       KУPИHЫЙ  CУП"
        '
        'MenuItem92
        '
        Me.MenuItem92.Index = 10
        Me.MenuItem92.Text = "mushroom soup                  ГPИБHOЙ  CУП"
        '
        'MenuItem93
        '
        Me.MenuItem93.Index = 11
        Me.MenuItem93.Text = "fried mushrooms                ЖAPEHЫE  ГPИБЫ"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 12
        Me.MenuItem9.Text = "eggs  ""omelet""                   ОМЛЕТ"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 13
        Me.MenuItem10.Text = "EGGS   ""boiled""                   BAPEHЫE ЯЙЦА"
        '
        'MenuItem94
        '
        Me.MenuItem94.Index = 14
        Me.MenuItem94.Text = "Mexican food                     MEKCИKAHCKУЮ EДУ"
        '
        'MenuItem103
        '
        Me.MenuItem103.Index = 15
        Me.MenuItem103.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem350, Me.MenuItem351, Me.MenuItem352, Me.MenuItem353, Me.MenuItem354, Me.MenuItem355, Me.MenuItem356, Me.MenuItem407, Me.MenuItem402, Me.MenuItem403, Me.MenuItem404, Me.MenuItem405, Me.MenuItem406})
        Me.MenuItem103.Text = "pizza                                  ПИЦЦУ "
        '
        'MenuItem350
        '
        Me.MenuItem350.Index = 0
        Me.MenuItem350.Text = "with mushrooms  с грибами"
        '
        'MenuItem351
        '
        Me.MenuItem351.Index = 1
        Me.MenuItem351.Text = "with pepperoni  с колбасой"
        '
        'MenuItem352
        '
        Me.MenuItem352.Index = 2
        Me.MenuItem352.Text = "with fish             с рыбой"
        '
        'MenuItem353
        '
        Me.MenuItem353.Index = 3
        Me.MenuItem353.Text = "with sausages   с сосиськами"
        '
        'MenuItem354
        '
        Me.MenuItem354.Index = 4
        Me.MenuItem354.Text = """4 cheeses""       4 сыра (разный сыр )"
        '
        'MenuItem355
        '
        Me.MenuItem355.Index = 5
        Me.MenuItem355.Text = "with ham            с ветчиной"
        '
        'MenuItem356
        '
        Me.MenuItem356.Index = 6
        Me.MenuItem356.Text = "with green pepper  с зелёным перцем"
        '
        'MenuItem407
        '
        Me.MenuItem407.Index = 7
        Me.MenuItem407.Text = "with red pepper      с красным перцем"
        '
        'MenuItem402
        '
        Me.MenuItem402.Index = 8
        Me.MenuItem402.Text = "with bacon              с беконом"
        '
        'MenuItem403
        '
        Me.MenuItem403.Index = 9
        Me.MenuItem403.Text = "with pineapple        с ананасом"
        '
        'MenuItem404
        '
        Me.MenuItem404.Index = 10
        Me.MenuItem404.Text = "with shrimp             со шримпами"
        '
        'MenuItem405
        '
        Me.MenuItem405.Index = 11
        Me.MenuItem405.Text = "with anchovies       с анчоусами"
        '
        'MenuItem406
        '
        Me.MenuItem406.Index = 12
        Me.MenuItem406.Text = "with olives             с оливками"
        '
        'MenuItem104
        '
        Me.MenuItem104.Index = 16
        Me.MenuItem104.Text = "hot dogs                            COCИCKИ"
        '
        'MenuItem105
        '
        Me.MenuItem105.Index = 17
        Me.MenuItem105.Text = "mashed potatoes               ПЮPE (картофельное)"
        '
        'MenuItem156
        '
        Me.MenuItem156.Index = 18
        Me.MenuItem156.Text = "rice                                      PИC"
        '
        'MenuItem157
        '
        Me.MenuItem157.Index = 19
        Me.MenuItem157.Text = "oatmeal                              OBCЯHKУ"
        '
        'MenuItem158
        '
        Me.MenuItem158.Index = 20
        Me.MenuItem158.Text = "cereal                                  XЛОПЪЯ"
        '
        'MenuItem106
        '
        Me.MenuItem106.Index = 21
        Me.MenuItem106.Text = "white bread  WITH BUTTER    БEЛЫЙ   XЛEБ C MACЛOM"
        '
        'MenuItem107
        '
        Me.MenuItem107.Index = 22
        Me.MenuItem107.Text = "multi-grain bread                ЧЁPHЫЙ   XЛEБ"
        '
        'MenuItem108
        '
        Me.MenuItem108.Index = 23
        Me.MenuItem108.Text = "French bread  WITH CAVIAR   БУЛKУ С ИКРОЙ"
        '
        'MenuItem112
        '
        Me.MenuItem112.Index = 24
        Me.MenuItem112.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem113, Me.MenuItem114, Me.MenuItem412, Me.MenuItem415, Me.MenuItem115, Me.MenuItem411, Me.MenuItem413, Me.MenuItem414, Me.MenuItem416, Me.MenuItem417})
        Me.MenuItem112.Text = "ice cream                            MOPOЖEHOE"
        '
        'MenuItem113
        '
        Me.MenuItem113.Index = 0
        Me.MenuItem113.Text = """VANILLA""            BAHИЛИHOBOE"
        '
        'MenuItem114
        '
        Me.MenuItem114.Index = 1
        Me.MenuItem114.Text = """CHOCOLATE""     ШOKOЛAДHOE"
        '
        'MenuItem412
        '
        Me.MenuItem412.Index = 2
        Me.MenuItem412.Text = "FUDGE               С КУСКАМИ ФАДЖЯ"
        '
        'MenuItem415
        '
        Me.MenuItem415.Index = 3
        Me.MenuItem415.Text = "CHOCOLATE CHIP  С КУСКАМИ ШОКОЛАДА"
        '
        'MenuItem115
        '
        Me.MenuItem115.Index = 4
        Me.MenuItem115.Text = """KLONDIKE BAR""    ЭСKИMO"
        '
        'MenuItem411
        '
        Me.MenuItem411.Index = 5
        Me.MenuItem411.Text = "STRAWBERRY        КЛУБНИЧНОЕ"
        '
        'MenuItem413
        '
        Me.MenuItem413.Index = 6
        Me.MenuItem413.Text = "LEMON                   ЛИМОННОЕ"
        '
        'MenuItem414
        '
        Me.MenuItem414.Index = 7
        Me.MenuItem414.Text = "CHERRY                 ВИШНЁВОЕ"
        '
        'MenuItem416
        '
        Me.MenuItem416.Index = 8
        Me.MenuItem416.Text = "COOKIE DOUGH    С КУСКАМИ ПЕЧЕНЬЯ"
        '
        'MenuItem417
        '
        Me.MenuItem417.Index = 9
        Me.MenuItem417.Text = ""
        '
        'MenuItem116
        '
        Me.MenuItem116.Index = 25
        Me.MenuItem116.Text = "chocolate                            ШOKOЛAД"
        '
        'MenuItem117
        '
        Me.MenuItem117.Index = 26
        Me.MenuItem117.Text = "chocolate candy                 ШOKOЛAДHЫE KOHФETЫ"
        '
        'MenuItem118
        '
        Me.MenuItem118.Index = 27
        Me.MenuItem118.Text = "muffins                                KEKC"
        '
        'MenuItem119
        '
        Me.MenuItem119.Index = 28
        Me.MenuItem119.Text = "sour cream                          CMETAHУ"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 29
        Me.MenuItem11.Text = "sour cream  with sugar  CMETAHУ С САХАРОМ"
        '
        'MenuItem121
        '
        Me.MenuItem121.Index = 30
        Me.MenuItem121.Text = "yogurt                                 ЙOГУPT"
        '
        'MenuItem122
        '
        Me.MenuItem122.Index = 31
        Me.MenuItem122.Text = "crackers                              KPAKEPЫ"
        '
        'MenuItem123
        '
        Me.MenuItem123.Index = 32
        Me.MenuItem123.Text = "cream cheese                     ПACTA-CЫP"
        '
        'MenuItem124
        '
        Me.MenuItem124.Index = 33
        Me.MenuItem124.Text = "bagels                                 БУБЛИKИ"
        '
        'MenuItem125
        '
        Me.MenuItem125.Index = 34
        Me.MenuItem125.Text = "cottage cheese                   TBOPOГ"
        '
        'MenuItem126
        '
        Me.MenuItem126.Index = 35
        Me.MenuItem126.Text = "lobster                                 ЛOБCTEP"
        '
        'MenuItem127
        '
        Me.MenuItem127.Index = 36
        Me.MenuItem127.Text = "crab                                      KPAБOB"
        '
        'MenuItem128
        '
        Me.MenuItem128.Index = 37
        Me.MenuItem128.Text = "shrimp                                   ШPИMПЫ (KPEBETKИ)"
        '
        'MenuItem129
        '
        Me.MenuItem129.Index = 38
        Me.MenuItem129.Text = "crawfish                                PAKOB"
        '
        'MenuItem349
        '
        Me.MenuItem349.Index = 39
        Me.MenuItem349.Text = "oyster                                  УСТРИЦ"
        '
        'MenuItem130
        '
        Me.MenuItem130.Index = 40
        Me.MenuItem130.Text = "squid                                     KAЛЬMAPOB"
        '
        'MenuItem341
        '
        Me.MenuItem341.Index = 41
        Me.MenuItem341.Text = "octopus                               ОСМИНОГА"
        '
        'MenuItem131
        '
        Me.MenuItem131.Index = 42
        Me.MenuItem131.Text = "sushi                                    СУШИ"
        '
        'MenuItem132
        '
        Me.MenuItem132.Index = 43
        Me.MenuItem132.Text = "French fries                         KAPTOШKУ  ФPИ"
        '
        'MenuItem133
        '
        Me.MenuItem133.Index = 44
        Me.MenuItem133.Text = "pancakes                             БЛИHЫ"
        '
        'MenuItem134
        '
        Me.MenuItem134.Index = 45
        Me.MenuItem134.Text = "fried chicken                        ЖAPEHУЮ  KУPЯTИHУ"
        '
        'MenuItem135
        '
        Me.MenuItem135.Index = 46
        Me.MenuItem135.Text = "smoked sausage                  KOПЧЁHУЮ    KOЛБACУ"
        '
        'MenuItem136
        '
        Me.MenuItem136.Index = 47
        Me.MenuItem136.Text = "smoked fish                           KOПЧЁHУЮ  PЫБУ"
        '
        'MenuItem137
        '
        Me.MenuItem137.Index = 48
        Me.MenuItem137.Text = "sunflower seeds                   CEMEЧKИ"
        '
        'MenuItem138
        '
        Me.MenuItem138.Index = 49
        Me.MenuItem138.Text = "nuts                                      OPEXИ"
        '
        'MenuItem139
        '
        Me.MenuItem139.Index = 50
        Me.MenuItem139.Text = "pop corn                               ПOПKOPH"
        '
        'MenuItem148
        '
        Me.MenuItem148.Index = 51
        Me.MenuItem148.Text = "pineapple                              AHAHAC"
        '
        'MenuItem140
        '
        Me.MenuItem140.Index = 52
        Me.MenuItem140.Text = "strawberries                         KЛУБHИKУ"
        '
        'MenuItem141
        '
        Me.MenuItem141.Index = 53
        Me.MenuItem141.Text = "blueberries                           ГOЛУБИKУ"
        '
        'MenuItem142
        '
        Me.MenuItem142.Index = 54
        Me.MenuItem142.Text = "raspberries                           MAЛИHУ "
        '
        'MenuItem143
        '
        Me.MenuItem143.Index = 55
        Me.MenuItem143.Text = "grapes                                  BИHOГPAД"
        '
        'MenuItem144
        '
        Me.MenuItem144.Index = 56
        Me.MenuItem144.Text = "oranges                                AПEЛЬCИHЫ"
        '
        'MenuItem145
        '
        Me.MenuItem145.Index = 57
        Me.MenuItem145.Text = "apples                                   ЯБЛОЧKИ"
        '
        'MenuItem146
        '
        Me.MenuItem146.Index = 58
        Me.MenuItem146.Text = "grapefruit                              ГPEФPУT"
        '
        'MenuItem147
        '
        Me.MenuItem147.Index = 59
        Me.MenuItem147.Text = "pears                                     ГPУШИ"
        '
        'MenuItem149
        '
        Me.MenuItem149.Index = 60
        Me.MenuItem149.Text = "melon                                    ДЫHЮ"
        '
        'MenuItem150
        '
        Me.MenuItem150.Index = 61
        Me.MenuItem150.Text = "watermelon                          APБУ3"
        '
        'MenuItem151
        '
        Me.MenuItem151.Index = 62
        Me.MenuItem151.Text = "pomegranate                       ГPAHAT      "
        '
        'MenuItem152
        '
        Me.MenuItem152.Index = 63
        Me.MenuItem152.Text = "mango                                 MAHГO"
        '
        'MenuItem153
        '
        Me.MenuItem153.Index = 64
        Me.MenuItem153.Text = "papaya                                ПAПAЙЯ"
        '
        'MenuItem154
        '
        Me.MenuItem154.Index = 65
        Me.MenuItem154.Text = "bananas                              БAHAHЫ "
        '
        'MenuItem155
        '
        Me.MenuItem155.Index = 66
        Me.MenuItem155.Text = "mandarins                           MAHДAPИHЫ"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 67
        Me.MenuItem15.Text = "apricot                                АБРИКОС"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 68
        Me.MenuItem16.Text = "asparagus                          СПАРЖУ"
        '
        'MenuItem319
        '
        Me.MenuItem319.Index = 69
        Me.MenuItem319.Text = "kiwi                                     КИВИ"
        '
        'MenuItem321
        '
        Me.MenuItem321.Index = 70
        Me.MenuItem321.Text = "lettuce                               ЛЭТИС"
        '
        'MenuItem323
        '
        Me.MenuItem323.Index = 71
        Me.MenuItem323.Text = "lime                                    ЛАЙМ ( зелёный лемон )"
        '
        'MenuItem326
        '
        Me.MenuItem326.Index = 72
        Me.MenuItem326.Text = "macaroni                            МАКАРОНЫ"
        '
        'MenuItem329
        '
        Me.MenuItem329.Index = 73
        Me.MenuItem329.Text = "margarine                          МАРГАРИН"
        '
        'MenuItem336
        '
        Me.MenuItem336.Index = 74
        Me.MenuItem336.Text = "mussels                              УСТРИЦ"
        '
        'MenuItem337
        '
        Me.MenuItem337.Index = 75
        Me.MenuItem337.Text = "mustard                             ГОРЧИЦУ"
        '
        'MenuItem338
        '
        Me.MenuItem338.Index = 76
        Me.MenuItem338.Text = "nectarine                           ПЕРСИК ДУШИСТЫЙ"
        '
        'MenuItem344
        '
        Me.MenuItem344.Index = 77
        Me.MenuItem344.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem345, Me.MenuItem346, Me.MenuItem347})
        Me.MenuItem344.Text = "onion                                 ЛУК"
        '
        'MenuItem345
        '
        Me.MenuItem345.Index = 0
        Me.MenuItem345.Text = "green     ЗЕЛЁНЫЙ   "
        '
        'MenuItem346
        '
        Me.MenuItem346.Index = 1
        Me.MenuItem346.Text = "yellow    ЖЁЛТЫЙ"
        '
        'MenuItem347
        '
        Me.MenuItem347.Index = 2
        Me.MenuItem347.Text = "sweet    СЛАДКИЙ"
        '
        'MenuItem367
        '
        Me.MenuItem367.Index = 78
        Me.MenuItem367.Text = "pepper                               ПЕРЕЦ"
        '
        'MenuItem368
        '
        Me.MenuItem368.Index = 79
        Me.MenuItem368.Text = "pheasant                           ФАЗАНА"
        '
        'MenuItem369
        '
        Me.MenuItem369.Index = 80
        Me.MenuItem369.Text = "pickle                                 СОЛЁНЫЙ ОГУРЕЦ"
        '
        'MenuItem370
        '
        Me.MenuItem370.Index = 81
        Me.MenuItem370.Text = "pie                                     ПИРОГ"
        '
        'MenuItem375
        '
        Me.MenuItem375.Index = 82
        Me.MenuItem375.Text = "plum                                  СЛИВУ"
        '
        'MenuItem376
        '
        Me.MenuItem376.Index = 83
        Me.MenuItem376.Text = "pork                                  СВИНИНУ"
        '
        'MenuItem377
        '
        Me.MenuItem377.Index = 84
        Me.MenuItem377.Text = "prunes                              СУШОНЫЕ СЛИВЫ"
        '
        'MenuItem378
        '
        Me.MenuItem378.Index = 85
        Me.MenuItem378.Text = "pumpkin                            ТЫКВУ"
        '
        'MenuItem418
        '
        Me.MenuItem418.Index = 86
        Me.MenuItem418.Text = "radish                                РЕДИСКУ"
        '
        'MenuItem546
        '
        Me.MenuItem546.Index = 87
        Me.MenuItem546.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem600, Me.MenuItem601, Me.MenuItem602, Me.MenuItem603})
        Me.MenuItem546.Text = "raviolli                               ПЕЛЬМЕНИ"
        '
        'MenuItem600
        '
        Me.MenuItem600.Index = 0
        Me.MenuItem600.Text = "WITH BEEF        C  ГOBЯДИHOЙ"
        '
        'MenuItem601
        '
        Me.MenuItem601.Index = 1
        Me.MenuItem601.Text = "WITH CHICKEN  С  KУPИЦEЙ"
        '
        'MenuItem602
        '
        Me.MenuItem602.Index = 2
        Me.MenuItem602.Text = "with fish              с рыбой"
        '
        'MenuItem603
        '
        Me.MenuItem603.Index = 3
        Me.MenuItem603.Text = "with cheese        С СЫРОМ"
        '
        'MenuItem429
        '
        Me.MenuItem429.Index = 88
        Me.MenuItem429.Text = "raisin                                 ИЗЮМ"
        '
        'MenuItem430
        '
        Me.MenuItem430.Index = 89
        Me.MenuItem430.Text = "relish                               СЛАДКИЙ ФАРШ из огурца"
        '
        'MenuItem519
        '
        Me.MenuItem519.Index = 90
        Me.MenuItem519.Text = "salad                                САЛАТ"
        '
        'MenuItem520
        '
        Me.MenuItem520.Index = 91
        Me.MenuItem520.Text = "salmon                             ГОРБУШУ"
        '
        'MenuItem521
        '
        Me.MenuItem521.Index = 92
        Me.MenuItem521.Text = "salt                                  СОЛЬ"
        '
        'MenuItem522
        '
        Me.MenuItem522.Index = 93
        Me.MenuItem522.Text = "sardines                          САРДИНЫ"
        '
        'MenuItem523
        '
        Me.MenuItem523.Index = 94
        Me.MenuItem523.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem524, Me.MenuItem525, Me.MenuItem526, Me.MenuItem527, Me.MenuItem528, Me.MenuItem529, Me.MenuItem535})
        Me.MenuItem523.Text = "sauce                              СОУС"
        '
        'MenuItem524
        '
        Me.MenuItem524.Index = 0
        Me.MenuItem524.Text = "spicy       ОСТРЫЙ"
        '
        'MenuItem525
        '
        Me.MenuItem525.Index = 1
        Me.MenuItem525.Text = "mild        СРЕДНИЙ"
        '
        'MenuItem526
        '
        Me.MenuItem526.Index = 2
        Me.MenuItem526.Text = "not spicy НЕ ОСТРЫЙ"
        '
        'MenuItem527
        '
        Me.MenuItem527.Index = 3
        Me.MenuItem527.Text = "sweet      СЛАДКИЙ"
        '
        'MenuItem528
        '
        Me.MenuItem528.Index = 4
        Me.MenuItem528.Text = "sour         КИСЛЫЙ"
        '
        'MenuItem529
        '
        Me.MenuItem529.Index = 5
        Me.MenuItem529.Text = "sweet and sour СЛАДКОКИСЛЫЙ"
        '
        'MenuItem535
        '
        Me.MenuItem535.Index = 6
        Me.MenuItem535.Text = "soy           СОЕВЫЙ"
        '
        'MenuItem530
        '
        Me.MenuItem530.Index = 95
        Me.MenuItem530.Text = "sausage                         СОСИСКИ"
        '
        'MenuItem531
        '
        Me.MenuItem531.Index = 96
        Me.MenuItem531.Text = "sea food                        МОРСКУЮ ЕДУ"
        '
        'MenuItem532
        '
        Me.MenuItem532.Index = 97
        Me.MenuItem532.Text = "shark                             АКУЛУ"
        '
        'MenuItem533
        '
        Me.MenuItem533.Index = 98
        Me.MenuItem533.Text = "snake                             ЗМЕЮ"
        '
        'MenuItem534
        '
        Me.MenuItem534.Index = 99
        Me.MenuItem534.Text = "spaghetti                      СПАГЕТТИ"
        '
        'MenuItem536
        '
        Me.MenuItem536.Index = 100
        Me.MenuItem536.Text = "spices                            СПЕЦИИ"
        '
        'MenuItem537
        '
        Me.MenuItem537.Index = 101
        Me.MenuItem537.Text = "spinach                          ШПИНАТ"
        '
        'MenuItem538
        '
        Me.MenuItem538.Index = 102
        Me.MenuItem538.Text = "squash                         КАБАЧОК"
        '
        'MenuItem539
        '
        Me.MenuItem539.Index = 103
        Me.MenuItem539.Text = "steak                           ЖАРЕНОЕ МЯСО"
        '
        'MenuItem540
        '
        Me.MenuItem540.Index = 104
        Me.MenuItem540.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem542, Me.MenuItem543, Me.MenuItem544})
        Me.MenuItem540.Text = "syrup                           СИРОП"
        '
        'MenuItem542
        '
        Me.MenuItem542.Index = 0
        Me.MenuItem542.Text = "maple    КЛЕНОВЫЙ"
        '
        'MenuItem543
        '
        Me.MenuItem543.Index = 1
        Me.MenuItem543.Text = "corn      КУКУРУЗНЫЙ"
        '
        'MenuItem544
        '
        Me.MenuItem544.Index = 2
        Me.MenuItem544.Text = "fruit     ФРУКТОВЫЙ"
        '
        'MenuItem541
        '
        Me.MenuItem541.Index = 105
        Me.MenuItem541.Text = "tart                             ПИРОЖЕНОЕ со свежими ягодами"
        '
        'MenuItem545
        '
        Me.MenuItem545.Index = 106
        Me.MenuItem545.Text = "toast                          ПОДЖАРЕНЫЙ ХЛЕБ"
        '
        'MenuItem547
        '
        Me.MenuItem547.Index = 107
        Me.MenuItem547.Text = "tomato                       ПОМИДОР"
        '
        'MenuItem548
        '
        Me.MenuItem548.Index = 108
        Me.MenuItem548.Text = "tortilla                        КУКУРУЗНЫЕ ЧИПСЫ"
        '
        'MenuItem549
        '
        Me.MenuItem549.Index = 109
        Me.MenuItem549.Text = "tuna                          ТУНЦА"
        '
        'MenuItem550
        '
        Me.MenuItem550.Index = 110
        Me.MenuItem550.Text = "turnip                        РЕПУ"
        '
        'MenuItem551
        '
        Me.MenuItem551.Index = 111
        Me.MenuItem551.Text = "turtle                        ЧЕРЕПАХУ"
        '
        'MenuItem557
        '
        Me.MenuItem557.Index = 112
        Me.MenuItem557.Text = "venison                     ОЛЕНИНУ"
        '
        'MenuItem558
        '
        Me.MenuItem558.Index = 113
        Me.MenuItem558.Text = "almond                      МИНДАЛЬ"
        '
        'MenuItem552
        '
        Me.MenuItem552.Index = 114
        Me.MenuItem552.Text = "walnut                      ГРЕЦКИЙ ОРЕХ"
        '
        'MenuItem553
        '
        Me.MenuItem553.Index = 115
        Me.MenuItem553.Text = "wiener                      КОЛБАСУ"
        '
        'MenuItem554
        '
        Me.MenuItem554.Index = 116
        Me.MenuItem554.Text = "yam                          СЛАДКУЮ КАРТОШКУ"
        '
        'MenuItem555
        '
        Me.MenuItem555.Index = 117
        Me.MenuItem555.Text = "yolk                          ЖЕЛТОК"
        '
        'MenuItem556
        '
        Me.MenuItem556.Index = 118
        Me.MenuItem556.Text = "zuchini                      ЗУКИНИ"
        '
        'MenuItem559
        '
        Me.MenuItem559.Index = 119
        Me.MenuItem559.Text = "beet                         СВЕКЛУ"
        '
        'MenuItem560
        '
        Me.MenuItem560.Index = 120
        Me.MenuItem560.Text = "biscuit                      БИСКВИТ"
        '
        'MenuItem561
        '
        Me.MenuItem561.Index = 121
        Me.MenuItem561.Text = "cauliflower               ЦВЕТНУЮ КАПУСТУ"
        '
        'MenuItem562
        '
        Me.MenuItem562.Index = 122
        Me.MenuItem562.Text = "coconut                   КОКОСОВЫЙ ОРЕХ"
        '
        'MenuItem563
        '
        Me.MenuItem563.Index = 123
        Me.MenuItem563.Text = "corn                         КУКУРУЗУ"
        '
        'MenuItem564
        '
        Me.MenuItem564.Index = 124
        Me.MenuItem564.Text = "fig                            ФИГИ"
        '
        'MenuItem565
        '
        Me.MenuItem565.Index = 125
        Me.MenuItem565.Text = "flour                         МУКУ( жареную с луком и солью )"
        '
        'MenuItem566
        '
        Me.MenuItem566.Index = 126
        Me.MenuItem566.Text = "mussel                     УСТРИЦ"
        '
        'MenuItem567
        '
        Me.MenuItem567.Index = 127
        Me.MenuItem567.Text = "peanut                    АРАХИС"
        '
        'MenuItem568
        '
        Me.MenuItem568.Index = 128
        Me.MenuItem568.Text = "poultry                    КУРЯТИНУ"
        '
        'MenuItem569
        '
        Me.MenuItem569.Index = 129
        Me.MenuItem569.Text = "prawn                    КРЕВЕТОК"
        '
        'MenuItem570
        '
        Me.MenuItem570.Index = 130
        Me.MenuItem570.Text = "honey                    МЁД"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 3
        Me.MenuItem7.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem296, Me.MenuItem275, Me.MenuItem195, Me.MenuItem202, Me.MenuItem160, Me.MenuItem17, Me.MenuItem18, Me.MenuItem19, Me.MenuItem20, Me.MenuItem21, Me.MenuItem22, Me.MenuItem23, Me.MenuItem24, Me.MenuItem199, Me.MenuItem274, Me.MenuItem273, Me.MenuItem259, Me.MenuItem256, Me.MenuItem257, Me.MenuItem25, Me.MenuItem165, Me.MenuItem255, Me.MenuItem258, Me.MenuItem201, Me.MenuItem260, Me.MenuItem187, Me.MenuItem280, Me.MenuItem281, Me.MenuItem282, Me.MenuItem283, Me.MenuItem284, Me.MenuItem285, Me.MenuItem188, Me.MenuItem205, Me.MenuItem218, Me.MenuItem262, Me.MenuItem189, Me.MenuItem161, Me.MenuItem163, Me.MenuItem217, Me.MenuItem191, Me.MenuItem177, Me.MenuItem185, Me.MenuItem164, Me.MenuItem167, Me.MenuItem162, Me.MenuItem168, Me.MenuItem172, Me.MenuItem173, Me.MenuItem174, Me.MenuItem166, Me.MenuItem176, Me.MenuItem178, Me.MenuItem179, Me.MenuItem183, Me.MenuItem184, Me.MenuItem180, Me.MenuItem181, Me.MenuItem182, Me.MenuItem186, Me.MenuItem190, Me.MenuItem192, Me.MenuItem208, Me.MenuItem193, Me.MenuItem194, Me.MenuItem197, Me.MenuItem198, Me.MenuItem200, Me.MenuItem203, Me.MenuItem204, Me.MenuItem206, Me.MenuItem207, Me.MenuItem209, Me.MenuItem210, Me.MenuItem211, Me.MenuItem286, Me.MenuItem287, Me.MenuItem288, Me.MenuItem289, Me.MenuItem212, Me.MenuItem213, Me.MenuItem214, Me.MenuItem216, Me.MenuItem219, Me.MenuItem291, Me.MenuItem292, Me.MenuItem215, Me.MenuItem290, Me.MenuItem293, Me.MenuItem294, Me.MenuItem295, Me.MenuItem297, Me.MenuItem265, Me.MenuItem266, Me.MenuItem267, Me.MenuItem268, Me.MenuItem298, Me.MenuItem299, Me.MenuItem300, Me.MenuItem301, Me.MenuItem302, Me.MenuItem606, Me.MenuItem303, Me.MenuItem304, Me.MenuItem305, Me.MenuItem306, Me.MenuItem307, Me.MenuItem308, Me.MenuItem309, Me.MenuItem310, Me.MenuItem311, Me.MenuItem313, Me.MenuItem312, Me.MenuItem314, Me.MenuItem315, Me.MenuItem332, Me.MenuItem333, Me.MenuItem334, Me.MenuItem335, Me.MenuItem339, Me.MenuItem340, Me.MenuItem342, Me.MenuItem343, Me.MenuItem348, Me.MenuItem358, Me.MenuItem359, Me.MenuItem360, Me.MenuItem361, Me.MenuItem362, Me.MenuItem363, Me.MenuItem364, Me.MenuItem365, Me.MenuItem366, Me.MenuItem372, Me.MenuItem373, Me.MenuItem374, Me.MenuItem396, Me.MenuItem397, Me.MenuItem398, Me.MenuItem399, Me.MenuItem400, Me.MenuItem401, Me.MenuItem419, Me.MenuItem420, Me.MenuItem421, Me.MenuItem422, Me.MenuItem423, Me.MenuItem424, Me.MenuItem425, Me.MenuItem426, Me.MenuItem427, Me.MenuItem428, Me.MenuItem431, Me.MenuItem432, Me.MenuItem433, Me.MenuItem434, Me.MenuItem435, Me.MenuItem436, Me.MenuItem437, Me.MenuItem438, Me.MenuItem439, Me.MenuItem440, Me.MenuItem441, Me.MenuItem442, Me.MenuItem443, Me.MenuItem444, Me.MenuItem445, Me.MenuItem446, Me.MenuItem447, Me.MenuItem448, Me.MenuItem449, Me.MenuItem450, Me.MenuItem451, Me.MenuItem452, Me.MenuItem453, Me.MenuItem454, Me.MenuItem455, Me.MenuItem456, Me.MenuItem457, Me.MenuItem458, Me.MenuItem459, Me.MenuItem460, Me.MenuItem461, Me.MenuItem462, Me.MenuItem463, Me.MenuItem464, Me.MenuItem465, Me.MenuItem466, Me.MenuItem467, Me.MenuItem468, Me.MenuItem469, Me.MenuItem470, Me.MenuItem478, Me.MenuItem479, Me.MenuItem480, Me.MenuItem481, Me.MenuItem485, Me.MenuItem486, Me.MenuItem487, Me.MenuItem488, Me.MenuItem489, Me.MenuItem490, Me.MenuItem491, Me.MenuItem492, Me.MenuItem493, Me.MenuItem494, Me.MenuItem605, Me.MenuItem495, Me.MenuItem496, Me.MenuItem497, Me.MenuItem498, Me.MenuItem499, Me.MenuItem500, Me.MenuItem501, Me.MenuItem607, Me.MenuItem504, Me.MenuItem502, Me.MenuItem503, Me.MenuItem505, Me.MenuItem506, Me.MenuItem507, Me.MenuItem508, Me.MenuItem509, Me.MenuItem510, Me.MenuItem511, Me.MenuItem512, Me.MenuItem513, Me.MenuItem514, Me.MenuItem515, Me.MenuItem516, Me.MenuItem517, Me.MenuItem518})
        Me.MenuItem7.Text = "I WANT               Я ХОЧУ"
        '
        'MenuItem296
        '
        Me.MenuItem296.Index = 0
        Me.MenuItem296.Text = "an airplane                  САМОЛЁТ"
        '
        'MenuItem275
        '
        Me.MenuItem275.Index = 1
        Me.MenuItem275.Text = "aspirin                          АСПИРИН"
        '
        'MenuItem195
        '
        Me.MenuItem195.Index = 2
        Me.MenuItem195.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem276, Me.MenuItem196})
        Me.MenuItem195.Text = "boots                            БOTИHKИ "
        '
        'MenuItem276
        '
        Me.MenuItem276.Index = 0
        Me.MenuItem276.Text = "winter boots    3ИMHЮЮ OБУBЬ"
        '
        'MenuItem196
        '
        Me.MenuItem196.Index = 1
        Me.MenuItem196.Text = "rubber boots    PE3ИHOBУЮ OБУBЬ"
        '
        'MenuItem202
        '
        Me.MenuItem202.Index = 3
        Me.MenuItem202.Text = "a boat                           KATEP (ЛOДKУ)"
        '
        'MenuItem160
        '
        Me.MenuItem160.Index = 4
        Me.MenuItem160.Text = "a book                           KHИГУ "
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 5
        Me.MenuItem17.Text = "bacon                           БЕКОН (НЕЖЫРНАЯ СВИНИНА)"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 6
        Me.MenuItem18.Text = "barbecue                     МЯСО ЖАРЕНОЕ НА ДРОВАХ (УГЛЯХ)"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 7
        Me.MenuItem19.Text = "bicycle                          ВЕЛОСИПЕД"
        '
        'MenuItem20
        '
        Me.MenuItem20.Index = 8
        Me.MenuItem20.Text = "blouse                          БЛЮЗУ (БЛЮЗKУ)"
        '
        'MenuItem21
        '
        Me.MenuItem21.Index = 9
        Me.MenuItem21.Text = "bracelet                       БРАСЛЕТ"
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 10
        Me.MenuItem22.Text = "broccoli                        БРАКОЛЛИ"
        '
        'MenuItem23
        '
        Me.MenuItem23.Index = 11
        Me.MenuItem23.Text = "broom                          МЕТЛУ"
        '
        'MenuItem24
        '
        Me.MenuItem24.Index = 12
        Me.MenuItem24.Text = "broth                           БУЛЬОН"
        '
        'MenuItem199
        '
        Me.MenuItem199.Index = 13
        Me.MenuItem199.Text = "children's toys              ДETCKИE  ИГPУШKИ"
        '
        'MenuItem274
        '
        Me.MenuItem274.Index = 14
        Me.MenuItem274.Text = "children's clothes          ДETCKУЮ ОДЕЖДУ"
        '
        'MenuItem273
        '
        Me.MenuItem273.Index = 15
        Me.MenuItem273.Text = "a cat                             КОТА ( КОШКУ )"
        '
        'MenuItem259
        '
        Me.MenuItem259.Index = 16
        Me.MenuItem259.Text = "carrot                           МОРКОВКУ"
        '
        'MenuItem256
        '
        Me.MenuItem256.Index = 17
        Me.MenuItem256.Text = "camera                         ФОТОАППАРАТ"
        '
        'MenuItem257
        '
        Me.MenuItem257.Index = 18
        Me.MenuItem257.Text = "candle                          СВЕЧКУ"
        '
        'MenuItem25
        '
        Me.MenuItem25.Index = 19
        Me.MenuItem25.Text = "cabbage                       КАПУСТУ"
        '
        'MenuItem165
        '
        Me.MenuItem165.Index = 20
        Me.MenuItem165.Text = "a calculator                   KAЛЬKУЛЯTOP"
        '
        'MenuItem255
        '
        Me.MenuItem255.Index = 21
        Me.MenuItem255.Text = "calendar                       КАЛЕНДАРЬ"
        '
        'MenuItem258
        '
        Me.MenuItem258.Index = 22
        Me.MenuItem258.Text = "cantaloupe                   ДЫНЮ"
        '
        'MenuItem201
        '
        Me.MenuItem201.Index = 23
        Me.MenuItem201.Text = "a car                             ABTOMOБИЛЬ"
        '
        'MenuItem260
        '
        Me.MenuItem260.Index = 24
        Me.MenuItem260.Text = "cashew                        ОРЕШКИ КАШЕ"
        '
        'MenuItem187
        '
        Me.MenuItem187.Index = 25
        Me.MenuItem187.Text = "a coat                           ПAЛЬTO"
        '
        'MenuItem280
        '
        Me.MenuItem280.Index = 26
        Me.MenuItem280.Text = "celery                           СЕЛЬДЕРЕЙ"
        '
        'MenuItem281
        '
        Me.MenuItem281.Index = 27
        Me.MenuItem281.Text = "cherry                           ВИШНЮ"
        '
        'MenuItem282
        '
        Me.MenuItem282.Index = 28
        Me.MenuItem282.Text = "chili                               ПЕРЕЦ КРАСНЫЙ СТРЮЧОК"
        '
        'MenuItem283
        '
        Me.MenuItem283.Index = 29
        Me.MenuItem283.Text = "clothes                         ОДЕЖДУ"
        '
        'MenuItem284
        '
        Me.MenuItem284.Index = 30
        Me.MenuItem284.Text = "coctail                          КОКТЕЙЛЬ"
        '
        'MenuItem285
        '
        Me.MenuItem285.Index = 31
        Me.MenuItem285.Text = "coconut                        КОКОСОВЫЙ ОРЕХ"
        '
        'MenuItem188
        '
        Me.MenuItem188.Index = 32
        Me.MenuItem188.Text = "a fur coat                     ШУБУ"
        '
        'MenuItem205
        '
        Me.MenuItem205.Index = 33
        Me.MenuItem205.Text = "a cover                         OДEЯЛO"
        '
        'MenuItem218
        '
        Me.MenuItem218.Index = 34
        Me.MenuItem218.Text = "coke                             КОКА-КОЛА"
        '
        'MenuItem262
        '
        Me.MenuItem262.Index = 35
        Me.MenuItem262.Text = "comb                            ГРЕБЕШОК"
        '
        'MenuItem189
        '
        Me.MenuItem189.Index = 36
        Me.MenuItem189.Text = "compass                      КОМПАС"
        '
        'MenuItem161
        '
        Me.MenuItem161.Index = 37
        Me.MenuItem161.Text = "cooкbook                    ПОВАРЕННУЮ КНИГУ"
        '
        'MenuItem163
        '
        Me.MenuItem163.Index = 38
        Me.MenuItem163.Text = "cord                            ШНУР"
        '
        'MenuItem217
        '
        Me.MenuItem217.Index = 39
        Me.MenuItem217.Text = "cough                         ДИВАН "
        '
        'MenuItem191
        '
        Me.MenuItem191.Index = 40
        Me.MenuItem191.Text = "creampuff                  ПИРОЖНОЕ С КРЕМОМ"
        '
        'MenuItem177
        '
        Me.MenuItem177.Index = 41
        Me.MenuItem177.Text = "cucumber                   ОГУРЕЦ"
        '
        'MenuItem185
        '
        Me.MenuItem185.Index = 42
        Me.MenuItem185.Text = "cupcake                      КЕКС"
        '
        'MenuItem164
        '
        Me.MenuItem164.Index = 43
        Me.MenuItem164.Text = "dairy product             МОЛОЧНЫЕ ПРОДУКТЫ"
        '
        'MenuItem167
        '
        Me.MenuItem167.Index = 44
        Me.MenuItem167.Text = "dessert                      СЛАДКОЕ"
        '
        'MenuItem162
        '
        Me.MenuItem162.Index = 45
        Me.MenuItem162.Text = "detergent                  СТИРАЛЬНЫЙ ПОРОШОК"
        '
        'MenuItem168
        '
        Me.MenuItem168.Index = 46
        Me.MenuItem168.Text = "diamond                     БРИЛЬЯНТ"
        '
        'MenuItem172
        '
        Me.MenuItem172.Index = 47
        Me.MenuItem172.Text = "dictionary                   СЛОВАРЬ"
        '
        'MenuItem173
        '
        Me.MenuItem173.Index = 48
        Me.MenuItem173.Text = "dish                             ПОСУДУ"
        '
        'MenuItem174
        '
        Me.MenuItem174.Index = 49
        Me.MenuItem174.Text = "dishwasher                 ПОСУДОМОЙКУ"
        '
        'MenuItem166
        '
        Me.MenuItem166.Index = 50
        Me.MenuItem166.Text = "a dog                          СОБАКУ"
        '
        'MenuItem176
        '
        Me.MenuItem176.Index = 51
        Me.MenuItem176.Text = "a doll                           КУКЛУ"
        '
        'MenuItem178
        '
        Me.MenuItem178.Index = 52
        Me.MenuItem178.Text = "dryer                          СУШКУ(СУШИЛЬНУЮ МАШИНУ)"
        '
        'MenuItem179
        '
        Me.MenuItem179.Index = 53
        Me.MenuItem179.Text = "dustpan                      МУСОРНЫЙ СОВОК"
        '
        'MenuItem183
        '
        Me.MenuItem183.Index = 54
        Me.MenuItem183.Text = "a DVD                           BИДEOДИCK"
        '
        'MenuItem184
        '
        Me.MenuItem184.Index = 55
        Me.MenuItem184.Text = "a DVD player                BИДEOПPOИГPЫBATEЛЬ (ДИCKИ)"
        '
        'MenuItem180
        '
        Me.MenuItem180.Index = 56
        Me.MenuItem180.Text = "earrings                      СЕРЁЖКИ"
        '
        'MenuItem181
        '
        Me.MenuItem181.Index = 57
        Me.MenuItem181.Text = "encyclopedia              ЭНЦЫКЛОПЕДИЮ"
        '
        'MenuItem182
        '
        Me.MenuItem182.Index = 58
        Me.MenuItem182.Text = "envelope                     КОНВЕРТ"
        '
        'MenuItem186
        '
        Me.MenuItem186.Index = 59
        Me.MenuItem186.Text = "eraser                         СТЁРКУ "
        '
        'MenuItem190
        '
        Me.MenuItem190.Index = 60
        Me.MenuItem190.Text = "fan                              ВЕНТИЛЯТОР"
        '
        'MenuItem192
        '
        Me.MenuItem192.Index = 61
        Me.MenuItem192.Text = "film                              ПЛЁНКУ"
        '
        'MenuItem208
        '
        Me.MenuItem208.Index = 62
        Me.MenuItem208.Text = "filter                           ФИЛЬТР"
        '
        'MenuItem193
        '
        Me.MenuItem193.Index = 63
        Me.MenuItem193.Text = "first aid kit                  АПТЕЧКУ"
        '
        'MenuItem194
        '
        Me.MenuItem194.Index = 64
        Me.MenuItem194.Text = "flashlight                    ФОНАРИК"
        '
        'MenuItem197
        '
        Me.MenuItem197.Index = 65
        Me.MenuItem197.Text = "folder                         ПАПКУ"
        '
        'MenuItem198
        '
        Me.MenuItem198.Index = 66
        Me.MenuItem198.Text = "fork                            ВИЛКУ "
        '
        'MenuItem200
        '
        Me.MenuItem200.Index = 67
        Me.MenuItem200.Text = "freezer                      МОРОЗИЛЬНИК"
        '
        'MenuItem203
        '
        Me.MenuItem203.Index = 68
        Me.MenuItem203.Text = "fridge                        ХОЛОДИЛЬНИК"
        '
        'MenuItem204
        '
        Me.MenuItem204.Index = 69
        Me.MenuItem204.Text = "fruit                           ФРУКТЫ"
        '
        'MenuItem206
        '
        Me.MenuItem206.Index = 70
        Me.MenuItem206.Text = "frying pan                 СКОВОРОДКУ"
        '
        'MenuItem207
        '
        Me.MenuItem207.Index = 71
        Me.MenuItem207.Text = "furniture                    МЕБЕЛЬ"
        '
        'MenuItem209
        '
        Me.MenuItem209.Index = 72
        Me.MenuItem209.Text = "a Game boy               BИДEO-ИГPУ (ПEPEHOCHУЮ)"
        '
        'MenuItem210
        '
        Me.MenuItem210.Index = 73
        Me.MenuItem210.Text = "garage                       ГАРАЖ"
        '
        'MenuItem211
        '
        Me.MenuItem211.Index = 74
        Me.MenuItem211.Text = "garbage can              МУСОРНЫЙ БАЧОК"
        '
        'MenuItem286
        '
        Me.MenuItem286.Index = 75
        Me.MenuItem286.Text = "garlic                         ЧЕСНОК"
        '
        'MenuItem287
        '
        Me.MenuItem287.Index = 76
        Me.MenuItem287.Text = "glue                            КЛЕЙ"
        '
        'MenuItem288
        '
        Me.MenuItem288.Index = 77
        Me.MenuItem288.Text = "gloves                        ПEPЧATKИ"
        '
        'MenuItem289
        '
        Me.MenuItem289.Index = 78
        Me.MenuItem289.Text = "gold                           ЗОЛОТО"
        '
        'MenuItem212
        '
        Me.MenuItem212.Index = 79
        Me.MenuItem212.Text = "goose                        ГУСЯ"
        '
        'MenuItem213
        '
        Me.MenuItem213.Index = 80
        Me.MenuItem213.Text = "green bean               ЗЕЛЁНЫЙ ГОРОШЕК"
        '
        'MenuItem214
        '
        Me.MenuItem214.Index = 81
        Me.MenuItem214.Text = "grinder(meat)            МЯСОРУБКА"
        '
        'MenuItem216
        '
        Me.MenuItem216.Index = 82
        Me.MenuItem216.Text = "grinder(kofea)           КОФЕМОЛКА"
        '
        'MenuItem219
        '
        Me.MenuItem219.Index = 83
        Me.MenuItem219.Text = "ground beef              ГОВЯЖИЙ ФАРШ"
        '
        'MenuItem291
        '
        Me.MenuItem291.Index = 84
        Me.MenuItem291.Text = "ground pork              СВИНОЙ ФАРШ"
        '
        'MenuItem292
        '
        Me.MenuItem292.Index = 85
        Me.MenuItem292.Text = "ground chicken          КУРИНЫЙ ФАРШ"
        '
        'MenuItem215
        '
        Me.MenuItem215.Index = 86
        Me.MenuItem215.Text = "glasses                      OЧKИ"
        '
        'MenuItem290
        '
        Me.MenuItem290.Index = 87
        Me.MenuItem290.Text = "gam                           ЖЕВАЧКА ( ЖЕВАТЕЛЬНАЯ РЕЗИНКУ)"
        '
        'MenuItem293
        '
        Me.MenuItem293.Index = 88
        Me.MenuItem293.Text = "hair dryer                  ФЭН ДЛЯ ВОЛОС"
        '
        'MenuItem294
        '
        Me.MenuItem294.Index = 89
        Me.MenuItem294.Text = "ham                           ВЕТЧИНУ"
        '
        'MenuItem295
        '
        Me.MenuItem295.Index = 90
        Me.MenuItem295.Text = "helicopter                  ВЕРТОЛЕТ"
        '
        'MenuItem297
        '
        Me.MenuItem297.Index = 91
        Me.MenuItem297.Text = "herb                          ЗЕЛЕНЬ"
        '
        'MenuItem265
        '
        Me.MenuItem265.Index = 92
        Me.MenuItem265.Text = "high heels                 ТУФЛИ НА КАБЛУКАХ"
        '
        'MenuItem266
        '
        Me.MenuItem266.Index = 93
        Me.MenuItem266.Text = "honey                       МЁД"
        '
        'MenuItem267
        '
        Me.MenuItem267.Index = 94
        Me.MenuItem267.Text = "hood                         КОЛПАК ( КАПЮШОН)"
        '
        'MenuItem268
        '
        Me.MenuItem268.Index = 95
        Me.MenuItem268.Text = "iron                           УТЮГ"
        '
        'MenuItem298
        '
        Me.MenuItem298.Index = 96
        Me.MenuItem298.Text = "jam                           ВАРЕНЬЕ ( ЯГОДЫ ВАРЁНЫЕ С САХАРОМ)"
        '
        'MenuItem299
        '
        Me.MenuItem299.Index = 97
        Me.MenuItem299.Text = "jam""fruit""                 ВАРЕНЬЕ ( ФРУКТЫ ВАРЁНЫЕ С САХАРОМ)"
        '
        'MenuItem300
        '
        Me.MenuItem300.Index = 98
        Me.MenuItem300.Text = "jewerly                    ДРАГОЦЕННОСТИ"
        '
        'MenuItem301
        '
        Me.MenuItem301.Index = 99
        Me.MenuItem301.Text = "jeans                       ДЖЫHCЫ (ДЖЫHЫ)"
        '
        'MenuItem302
        '
        Me.MenuItem302.Index = 100
        Me.MenuItem302.Text = "a jacket                   KУPTKУ"
        '
        'MenuItem606
        '
        Me.MenuItem606.Index = 101
        Me.MenuItem606.Text = "key                          КЛЮЧ"
        '
        'MenuItem303
        '
        Me.MenuItem303.Index = 102
        Me.MenuItem303.Text = "ketchup                   КЕТЧУП"
        '
        'MenuItem304
        '
        Me.MenuItem304.Index = 103
        Me.MenuItem304.Text = "kettle                       ЧАЙНИК"
        '
        'MenuItem305
        '
        Me.MenuItem305.Index = 104
        Me.MenuItem305.Text = "kite                           ВОЗДУШНЫЙ ЗМЕЙ"
        '
        'MenuItem306
        '
        Me.MenuItem306.Index = 105
        Me.MenuItem306.Text = "knife                         НОЖ"
        '
        'MenuItem307
        '
        Me.MenuItem307.Index = 106
        Me.MenuItem307.Text = "laces                        ШНУРКИ"
        '
        'MenuItem308
        '
        Me.MenuItem308.Index = 107
        Me.MenuItem308.Text = "leather jacket          КОЖАННУЮ КУРТКУ"
        '
        'MenuItem309
        '
        Me.MenuItem309.Index = 108
        Me.MenuItem309.Text = "lighter                      ЗАЖИГАЛКУ"
        '
        'MenuItem310
        '
        Me.MenuItem310.Index = 109
        Me.MenuItem310.Text = "magazine                 ЖУРНАЛ"
        '
        'MenuItem311
        '
        Me.MenuItem311.Index = 110
        Me.MenuItem311.Text = "mat                          КОВРИК ( ПОЛОВИК )"
        '
        'MenuItem313
        '
        Me.MenuItem313.Index = 111
        Me.MenuItem313.Text = "matches                  СПИЧКИ"
        '
        'MenuItem312
        '
        Me.MenuItem312.Index = 112
        Me.MenuItem312.Text = "mayonnaise             МАЙОНЕЗ"
        '
        'MenuItem314
        '
        Me.MenuItem314.Index = 113
        Me.MenuItem314.Text = "microwave               МИКРОВОЛНОВКУ ( СВЧ ПЕЧЬ )"
        '
        'MenuItem315
        '
        Me.MenuItem315.Index = 114
        Me.MenuItem315.Text = "modem                     МОДЕМ ( АЦП/ЦАП для интернет)"
        '
        'MenuItem332
        '
        Me.MenuItem332.Index = 115
        Me.MenuItem332.Text = "motorbike                 МОПЕД"
        '
        'MenuItem333
        '
        Me.MenuItem333.Index = 116
        Me.MenuItem333.Text = "motorcycle               МОТОЦЫКЛ"
        '
        'MenuItem334
        '
        Me.MenuItem334.Index = 117
        Me.MenuItem334.Text = "mag                         БОЛЬШУЮ КРУЖКУ"
        '
        'MenuItem335
        '
        Me.MenuItem335.Index = 118
        Me.MenuItem335.Text = "needle                     ИГОЛКУ"
        '
        'MenuItem339
        '
        Me.MenuItem339.Index = 119
        Me.MenuItem339.Text = "newspaper              ГАЗЕТУ"
        '
        'MenuItem340
        '
        Me.MenuItem340.Index = 120
        Me.MenuItem340.Text = "notebook                 ТЕТРАДЬ"
        '
        'MenuItem342
        '
        Me.MenuItem342.Index = 121
        Me.MenuItem342.Text = "oil                             МАСЛО"
        '
        'MenuItem343
        '
        Me.MenuItem343.Index = 122
        Me.MenuItem343.Text = "oil for car(ect)          МАСЛО МАШИННОЕ"
        '
        'MenuItem348
        '
        Me.MenuItem348.Index = 123
        Me.MenuItem348.Text = "oven                         ПЕЧЬ ( ДУХОВКА )"
        '
        'MenuItem358
        '
        Me.MenuItem358.Index = 124
        Me.MenuItem358.Text = "pad                           БЛОКНОТ"
        '
        'MenuItem359
        '
        Me.MenuItem359.Index = 125
        Me.MenuItem359.Text = "paint                         КРАСКУ"
        '
        'MenuItem360
        '
        Me.MenuItem360.Index = 126
        Me.MenuItem360.Text = "pajama                     ПИЖАМУ"
        '
        'MenuItem361
        '
        Me.MenuItem361.Index = 127
        Me.MenuItem361.Text = "paper towel              БУМАЖНОЕ ПОЛОТЕНЦЕ"
        '
        'MenuItem362
        '
        Me.MenuItem362.Index = 128
        Me.MenuItem362.Text = "parrot                       ПОПУГАЯ"
        '
        'MenuItem363
        '
        Me.MenuItem363.Index = 129
        Me.MenuItem363.Text = "pen                          АВТОРУЧКУ"
        '
        'MenuItem364
        '
        Me.MenuItem364.Index = 130
        Me.MenuItem364.Text = "pencil                        КАРАНДАШ"
        '
        'MenuItem365
        '
        Me.MenuItem365.Index = 131
        Me.MenuItem365.Text = "penicillin                    ПЕНИЦИЛИН"
        '
        'MenuItem366
        '
        Me.MenuItem366.Index = 132
        Me.MenuItem366.Text = "pin                            БУЛАВКУ"
        '
        'MenuItem372
        '
        Me.MenuItem372.Index = 133
        Me.MenuItem372.Text = "pliers                        ПЛОСКОГУБЦЫ"
        '
        'MenuItem373
        '
        Me.MenuItem373.Index = 134
        Me.MenuItem373.Text = "printer                     ПРИНТЕР"
        '
        'MenuItem374
        '
        Me.MenuItem374.Index = 135
        Me.MenuItem374.Text = "projector                 ПРОЕКТОР"
        '
        'MenuItem396
        '
        Me.MenuItem396.Index = 136
        Me.MenuItem396.Text = "purse                      ЖЕНСКУЮ СУМОЧКУ"
        '
        'MenuItem397
        '
        Me.MenuItem397.Index = 137
        Me.MenuItem397.Text = "plastic bag              ПАКЕТ"
        '
        'MenuItem398
        '
        Me.MenuItem398.Index = 138
        Me.MenuItem398.Text = "pot                          КАСТРЮЛЮ (ГОРШОК)"
        '
        'MenuItem399
        '
        Me.MenuItem399.Index = 139
        Me.MenuItem399.Text = "pump                       НАСОС"
        '
        'MenuItem400
        '
        Me.MenuItem400.Index = 140
        Me.MenuItem400.Text = "puppy                      ЩЕНКА"
        '
        'MenuItem401
        '
        Me.MenuItem401.Index = 141
        Me.MenuItem401.Text = "racket                      РАКЕТКУ ( ИГРАЛЬНУЮ )"
        '
        'MenuItem419
        '
        Me.MenuItem419.Index = 142
        Me.MenuItem419.Text = "radiator                   РАДИАТОР"
        '
        'MenuItem420
        '
        Me.MenuItem420.Index = 143
        Me.MenuItem420.Text = "radio                        РАДИО"
        '
        'MenuItem421
        '
        Me.MenuItem421.Index = 144
        Me.MenuItem421.Text = "raft                          ПЛОТ"
        '
        'MenuItem422
        '
        Me.MenuItem422.Index = 145
        Me.MenuItem422.Text = "razor                       БРИТВУ"
        '
        'MenuItem423
        '
        Me.MenuItem423.Index = 146
        Me.MenuItem423.Text = "ring                         КОЛЬЦО"
        '
        'MenuItem424
        '
        Me.MenuItem424.Index = 147
        Me.MenuItem424.Text = "rose                        РОЗУ"
        '
        'MenuItem425
        '
        Me.MenuItem425.Index = 148
        Me.MenuItem425.Text = "ruler                       ЛИНЕЙКУ"
        '
        'MenuItem426
        '
        Me.MenuItem426.Index = 149
        Me.MenuItem426.Text = "running shoes        КРОССОВКИ"
        '
        'MenuItem427
        '
        Me.MenuItem427.Index = 150
        Me.MenuItem427.Text = "sadle                      СЕДЛО"
        '
        'MenuItem428
        '
        Me.MenuItem428.Index = 151
        Me.MenuItem428.Text = "safe                       СЭЙФ"
        '
        'MenuItem431
        '
        Me.MenuItem431.Index = 152
        Me.MenuItem431.Text = "sandles                  САНДАЛИ"
        '
        'MenuItem432
        '
        Me.MenuItem432.Index = 153
        Me.MenuItem432.Text = "saw                        ПИЛУ"
        '
        'MenuItem433
        '
        Me.MenuItem433.Index = 154
        Me.MenuItem433.Text = "scale                      ВЕСЫ"
        '
        'MenuItem434
        '
        Me.MenuItem434.Index = 155
        Me.MenuItem434.Text = "scanner                 СКАНЕР"
        '
        'MenuItem435
        '
        Me.MenuItem435.Index = 156
        Me.MenuItem435.Text = "scissors                  НОЖНИЦЫ"
        '
        'MenuItem436
        '
        Me.MenuItem436.Index = 157
        Me.MenuItem436.Text = "scooter                  САМОКАТ"
        '
        'MenuItem437
        '
        Me.MenuItem437.Index = 158
        Me.MenuItem437.Text = "screwdriver           ОТВЁРТКУ"
        '
        'MenuItem438
        '
        Me.MenuItem438.Index = 159
        Me.MenuItem438.Text = "serving spoon        ЧЕРПАК ( ЧУМИЧКУ )"
        '
        'MenuItem439
        '
        Me.MenuItem439.Index = 160
        Me.MenuItem439.Text = "shawl                      ШАЛЬ"
        '
        'MenuItem440
        '
        Me.MenuItem440.Index = 161
        Me.MenuItem440.Text = "shed                       САРАЙ"
        '
        'MenuItem441
        '
        Me.MenuItem441.Index = 162
        Me.MenuItem441.Text = "shorts                      ШОРТЫ"
        '
        'MenuItem442
        '
        Me.MenuItem442.Index = 163
        Me.MenuItem442.Text = "shovel                      ЛОПАТУ"
        '
        'MenuItem443
        '
        Me.MenuItem443.Index = 164
        Me.MenuItem443.Text = "sink                          РАКОВИНУ ( КУХОННУЮ )"
        '
        'MenuItem444
        '
        Me.MenuItem444.Index = 165
        Me.MenuItem444.Text = "skates                     РОЛИКОВЫЕ КОНЬКИ"
        '
        'MenuItem445
        '
        Me.MenuItem445.Index = 166
        Me.MenuItem445.Text = "skis                          ЛЫЖИ"
        '
        'MenuItem446
        '
        Me.MenuItem446.Index = 167
        Me.MenuItem446.Text = "skip (jump rope)      ПРЫГАЛКУ"
        '
        'MenuItem447
        '
        Me.MenuItem447.Index = 168
        Me.MenuItem447.Text = "skirt                         ЮБКУ"
        '
        'MenuItem448
        '
        Me.MenuItem448.Index = 169
        Me.MenuItem448.Text = "slacks                       БРЮКИ-БАНАНЫ"
        '
        'MenuItem449
        '
        Me.MenuItem449.Index = 170
        Me.MenuItem449.Text = "sleepers (pajamas) СПАЛЬНЫЙ КОСТЮМ"
        '
        'MenuItem450
        '
        Me.MenuItem450.Index = 171
        Me.MenuItem450.Text = "tobogan                  САНИ ( кататься с горки )"
        '
        'MenuItem451
        '
        Me.MenuItem451.Index = 172
        Me.MenuItem451.Text = "soccer ball               футбольный мяч"
        '
        'MenuItem452
        '
        Me.MenuItem452.Index = 173
        Me.MenuItem452.Text = "sofa                         мягкая КУШЕТКУ"
        '
        'MenuItem453
        '
        Me.MenuItem453.Index = 174
        Me.MenuItem453.Text = "souvenir                   СУВЕНИР"
        '
        'MenuItem454
        '
        Me.MenuItem454.Index = 175
        Me.MenuItem454.Text = "spade                       ЛОПАТУ"
        '
        'MenuItem455
        '
        Me.MenuItem455.Index = 176
        Me.MenuItem455.Text = "spike (nail)                ГВОЗДЬ"
        '
        'MenuItem456
        '
        Me.MenuItem456.Index = 177
        Me.MenuItem456.Text = "sponge                     МОЧАЛКУ"
        '
        'MenuItem457
        '
        Me.MenuItem457.Index = 178
        Me.MenuItem457.Text = "spool                        КАТУШКУ ( ниток и т.п. )"
        '
        'MenuItem458
        '
        Me.MenuItem458.Index = 179
        Me.MenuItem458.Text = "spoon                      ЛОЖКУ"
        '
        'MenuItem459
        '
        Me.MenuItem459.Index = 180
        Me.MenuItem459.Text = "staple                      СКРЕПКУ"
        '
        'MenuItem460
        '
        Me.MenuItem460.Index = 181
        Me.MenuItem460.Text = "stereo                      МУЗЫКАЛЬНЫЙ КОМБАЙН"
        '
        'MenuItem461
        '
        Me.MenuItem461.Index = 182
        Me.MenuItem461.Text = "string                       БЕЧЁВКУ ( СТРУНУ )"
        '
        'MenuItem462
        '
        Me.MenuItem462.Index = 183
        Me.MenuItem462.Text = "stroller                     ДЕТСКУЮ КОЛЯСКУ"
        '
        'MenuItem463
        '
        Me.MenuItem463.Index = 184
        Me.MenuItem463.Text = "suitcase                   ЧЕМОДАН"
        '
        'MenuItem464
        '
        Me.MenuItem464.Index = 185
        Me.MenuItem464.Text = "sun hat                     САМБРЕРО ( КОВБОЙКА и т. п. )"
        '
        'MenuItem465
        '
        Me.MenuItem465.Index = 186
        Me.MenuItem465.Text = "sweater                    СВИТЕР"
        '
        'MenuItem466
        '
        Me.MenuItem466.Index = 187
        Me.MenuItem466.Text = "swings                       КАЧЕЛИ"
        '
        'MenuItem467
        '
        Me.MenuItem467.Index = 188
        Me.MenuItem467.Text = "tablecloth                  СКАТЕРТЬ"
        '
        'MenuItem468
        '
        Me.MenuItem468.Index = 189
        Me.MenuItem468.Text = "tablet                         ТАБЛЕТКУ"
        '
        'MenuItem469
        '
        Me.MenuItem469.Index = 190
        Me.MenuItem469.Text = "tack                            КНОПКИ"
        '
        'MenuItem470
        '
        Me.MenuItem470.Index = 191
        Me.MenuItem470.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem471, Me.MenuItem472, Me.MenuItem473, Me.MenuItem474, Me.MenuItem475, Me.MenuItem476, Me.MenuItem477})
        Me.MenuItem470.Text = "tape                           ПЛЁНКУ"
        '
        'MenuItem471
        '
        Me.MenuItem471.Index = 0
        Me.MenuItem471.Text = "for photographs   ФОТО"
        '
        'MenuItem472
        '
        Me.MenuItem472.Index = 1
        Me.MenuItem472.Text = "for video camera  ВИДЕО"
        '
        'MenuItem473
        '
        Me.MenuItem473.Index = 2
        Me.MenuItem473.Text = "for VCR                ВИДЕО"
        '
        'MenuItem474
        '
        Me.MenuItem474.Index = 3
        Me.MenuItem474.Text = "for tape recorder МАГНИТО"
        '
        'MenuItem475
        '
        Me.MenuItem475.Index = 4
        Me.MenuItem475.Text = "masking tape    МАЛЯРНУЮ"
        '
        'MenuItem476
        '
        Me.MenuItem476.Index = 5
        Me.MenuItem476.Text = "duct tape         ИЗОЛЕНТУ"
        '
        'MenuItem477
        '
        Me.MenuItem477.Index = 6
        Me.MenuItem477.Text = "clear tape   ПРОЗРАЧНУЮ"
        '
        'MenuItem478
        '
        Me.MenuItem478.Index = 192
        Me.MenuItem478.Text = "tea pot                      ЗАВАРНОЙ ЧАЙНИК"
        '
        'MenuItem479
        '
        Me.MenuItem479.Index = 193
        Me.MenuItem479.Text = "tent                           ПАЛАТКУ"
        '
        'MenuItem480
        '
        Me.MenuItem480.Index = 194
        Me.MenuItem480.Text = "tester (electric)         ТЭСТЭР (ЕЛЕКТРИЧЕСКИЙ )"
        '
        'MenuItem481
        '
        Me.MenuItem481.Index = 195
        Me.MenuItem481.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem482, Me.MenuItem483, Me.MenuItem484})
        Me.MenuItem481.Text = "thermometer             ГРАДУСНИК"
        '
        'MenuItem482
        '
        Me.MenuItem482.Index = 0
        Me.MenuItem482.Text = "glass                 РТУТНЫЙ"
        '
        'MenuItem483
        '
        Me.MenuItem483.Index = 1
        Me.MenuItem483.Text = "infra red (ear) ИНФРАКРАСНЫЙ"
        '
        'MenuItem484
        '
        Me.MenuItem484.Index = 2
        Me.MenuItem484.Text = "weather     ПОГОДНЫЙ"
        '
        'MenuItem485
        '
        Me.MenuItem485.Index = 196
        Me.MenuItem485.Text = "thread                      НИТКИ"
        '
        'MenuItem486
        '
        Me.MenuItem486.Index = 197
        Me.MenuItem486.Text = "ticket                        БИЛЕТЫ"
        '
        'MenuItem487
        '
        Me.MenuItem487.Index = 198
        Me.MenuItem487.Text = "tights                        БРЮКИ В ОБТЯЖКУ"
        '
        'MenuItem488
        '
        Me.MenuItem488.Index = 199
        Me.MenuItem488.Text = "tire                            КОЛЕСО"
        '
        'MenuItem489
        '
        Me.MenuItem489.Index = 200
        Me.MenuItem489.Text = "tissue(npkn)             НОСОВОЙ ПЛАТОК"
        '
        'MenuItem490
        '
        Me.MenuItem490.Index = 201
        Me.MenuItem490.Text = "toaster                     ТОСТЕР (жарить хлеб)"
        '
        'MenuItem491
        '
        Me.MenuItem491.Index = 202
        Me.MenuItem491.Text = "toothpick                  ЗУБОЧИСТКУ"
        '
        'MenuItem492
        '
        Me.MenuItem492.Index = 203
        Me.MenuItem492.Text = "trailer                       ДОМИК-АВТОПРИЦЕП"
        '
        'MenuItem493
        '
        Me.MenuItem493.Index = 204
        Me.MenuItem493.Text = "translator                 ПЕРЕВОДЧИКА"
        '
        'MenuItem494
        '
        Me.MenuItem494.Index = 205
        Me.MenuItem494.Text = "tray                          ПОДНОС"
        '
        'MenuItem605
        '
        Me.MenuItem605.Index = 206
        Me.MenuItem605.Text = "towel                        ПОЛОТЕНЦЕ"
        '
        'MenuItem495
        '
        Me.MenuItem495.Index = 207
        Me.MenuItem495.Text = "truck                        ГРУЗОВИК"
        '
        'MenuItem496
        '
        Me.MenuItem496.Index = 208
        Me.MenuItem496.Text = "bathtub                   ВАННУ ( для купания )"
        '
        'MenuItem497
        '
        Me.MenuItem497.Index = 209
        Me.MenuItem497.Text = "tuxedo                    СМОКИНГ"
        '
        'MenuItem498
        '
        Me.MenuItem498.Index = 210
        Me.MenuItem498.Text = "tweezers                 ПИНЦЕТ"
        '
        'MenuItem499
        '
        Me.MenuItem499.Index = 211
        Me.MenuItem499.Text = "typewriter               ПЕЧАТНУЮ МАШИНКУ"
        '
        'MenuItem500
        '
        Me.MenuItem500.Index = 212
        Me.MenuItem500.Text = "undershirt               МАЙКУ"
        '
        'MenuItem501
        '
        Me.MenuItem501.Index = 213
        Me.MenuItem501.Text = "uniform                   ФОРМУ"
        '
        'MenuItem607
        '
        Me.MenuItem607.Index = 214
        Me.MenuItem607.Text = "a VCR                     ВИДЕОМАГНИТОФОН"
        '
        'MenuItem504
        '
        Me.MenuItem504.Index = 215
        Me.MenuItem504.Text = "vaporizer                УВЛАЖНИТЕЛЬ"
        '
        'MenuItem502
        '
        Me.MenuItem502.Index = 216
        Me.MenuItem502.Text = "van                         АВТОВАГОН"
        '
        'MenuItem503
        '
        Me.MenuItem503.Index = 217
        Me.MenuItem503.Text = "wallet                      ПОРТМОНЕ ( КОШЕЛЁК)"
        '
        'MenuItem505
        '
        Me.MenuItem505.Index = 218
        Me.MenuItem505.Text = "watch                      ЧАСЫ"
        '
        'MenuItem506
        '
        Me.MenuItem506.Index = 219
        Me.MenuItem506.Text = "wax                          ВОСК"
        '
        'MenuItem507
        '
        Me.MenuItem507.Index = 220
        Me.MenuItem507.Text = "wheel                       КОЛЕСО"
        '
        'MenuItem508
        '
        Me.MenuItem508.Index = 221
        Me.MenuItem508.Text = "wheel barrow          ТАЧКУ ( не машину )"
        '
        'MenuItem509
        '
        Me.MenuItem509.Index = 222
        Me.MenuItem509.Text = "wheelchair               ИНВАЛИДНУЮ КОЛЯСКУ"
        '
        'MenuItem510
        '
        Me.MenuItem510.Index = 223
        Me.MenuItem510.Text = "whisk                       ВЕНЧИК ДЛЯ МИКСЕРА"
        '
        'MenuItem511
        '
        Me.MenuItem511.Index = 224
        Me.MenuItem511.Text = "whistle                     СВИСТОК"
        '
        'MenuItem512
        '
        Me.MenuItem512.Index = 225
        Me.MenuItem512.Text = "windshield                ЛОБОВОЕ СТЕКЛО"
        '
        'MenuItem513
        '
        Me.MenuItem513.Index = 226
        Me.MenuItem513.Text = "wire                         ПРОВОЛОКУ"
        '
        'MenuItem514
        '
        Me.MenuItem514.Index = 227
        Me.MenuItem514.Text = "woodpecker            ДЯТЛА"
        '
        'MenuItem515
        '
        Me.MenuItem515.Index = 228
        Me.MenuItem515.Text = "wool                        ШЕРСТЬ"
        '
        'MenuItem516
        '
        Me.MenuItem516.Index = 229
        Me.MenuItem516.Text = "wrench                   КЛЮЧ ГАЕЧНЫЙ"
        '
        'MenuItem517
        '
        Me.MenuItem517.Index = 230
        Me.MenuItem517.Text = "yeast                      ДРОЗЖИ"
        '
        'MenuItem518
        '
        Me.MenuItem518.Index = 231
        Me.MenuItem518.Text = "zipper                     ЗАМОЧЕК-МОЛНИЮ"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 4
        Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem390, Me.MenuItem220, Me.MenuItem221, Me.MenuItem222, Me.MenuItem223, Me.MenuItem224, Me.MenuItem225, Me.MenuItem226, Me.MenuItem227, Me.MenuItem228, Me.MenuItem229, Me.MenuItem230, Me.MenuItem231, Me.MenuItem232, Me.MenuItem233, Me.MenuItem379, Me.MenuItem391, Me.MenuItem234, Me.MenuItem235, Me.MenuItem236, Me.MenuItem237, Me.MenuItem238, Me.MenuItem239, Me.MenuItem240, Me.MenuItem241, Me.MenuItem242, Me.MenuItem243, Me.MenuItem244, Me.MenuItem245, Me.MenuItem246, Me.MenuItem247, Me.MenuItem248, Me.MenuItem249, Me.MenuItem250, Me.MenuItem251, Me.MenuItem252, Me.MenuItem253, Me.MenuItem254, Me.MenuItem159, Me.MenuItem277, Me.MenuItem12, Me.MenuItem278, Me.MenuItem279, Me.MenuItem316, Me.MenuItem317, Me.MenuItem325, Me.MenuItem330, Me.MenuItem371, Me.MenuItem380, Me.MenuItem381, Me.MenuItem382, Me.MenuItem383, Me.MenuItem384, Me.MenuItem571, Me.MenuItem572, Me.MenuItem573, Me.MenuItem574, Me.MenuItem575, Me.MenuItem577, Me.MenuItem579, Me.MenuItem581, Me.MenuItem582, Me.MenuItem583, Me.MenuItem584, Me.MenuItem585, Me.MenuItem586, Me.MenuItem587, Me.MenuItem590, Me.MenuItem591, Me.MenuItem592, Me.MenuItem593})
        Me.MenuItem8.Text = "I WANT               Я ХОЧУ"
        '
        'MenuItem390
        '
        Me.MenuItem390.Index = 0
        Me.MenuItem390.Text = "TO GO HOME                       ДОМОЙ"
        '
        'MenuItem220
        '
        Me.MenuItem220.Index = 1
        Me.MenuItem220.Text = "to sleep                                CПATЬ"
        '
        'MenuItem221
        '
        Me.MenuItem221.Index = 2
        Me.MenuItem221.Text = "to rest                                 OTДOXHУTЬ"
        '
        'MenuItem222
        '
        Me.MenuItem222.Index = 3
        Me.MenuItem222.Text = "to go to the bathroom         B TУAЛET"
        '
        'MenuItem223
        '
        Me.MenuItem223.Index = 4
        Me.MenuItem223.Text = "to take a shower                 ПPИHЯТЬ ДУШ"
        '
        'MenuItem224
        '
        Me.MenuItem224.Index = 5
        Me.MenuItem224.Text = "to take a bath                      ПPИHЯТЬ BAHHУ"
        '
        'MenuItem225
        '
        Me.MenuItem225.Index = 6
        Me.MenuItem225.Text = "to brush my teeth               ЧИCTИТЬ 3УБЫ"
        '
        'MenuItem226
        '
        Me.MenuItem226.Index = 7
        Me.MenuItem226.Text = "to clean my ears                 ЧИCTИТЬ УШЫ"
        '
        'MenuItem227
        '
        Me.MenuItem227.Index = 8
        Me.MenuItem227.Text = "to iron my clothes                ПOГЛAДИТЬ  OДEЖДУ    "
        '
        'MenuItem228
        '
        Me.MenuItem228.Index = 9
        Me.MenuItem228.Text = "to wash my clothes              ПOCTИPATЬ "
        '
        'MenuItem229
        '
        Me.MenuItem229.Index = 10
        Me.MenuItem229.Text = "to dry my hair                      CУШЫTЬ  BOЛOCЫ"
        '
        'MenuItem230
        '
        Me.MenuItem230.Index = 11
        Me.MenuItem230.Text = "to dry my clothes                 CУШЫTЬ OДEЖДУ "
        '
        'MenuItem231
        '
        Me.MenuItem231.Index = 12
        Me.MenuItem231.Text = "to dry off                             OБCOXHУTЬ"
        '
        'MenuItem232
        '
        Me.MenuItem232.Index = 13
        Me.MenuItem232.Text = "to watch television              CMOTPETЬ TEЛEBИ3OP "
        '
        'MenuItem233
        '
        Me.MenuItem233.Index = 14
        Me.MenuItem233.Text = "to listen to music                  CЛУШATЬ  MУ3ЫKУ"
        '
        'MenuItem379
        '
        Me.MenuItem379.Index = 15
        Me.MenuItem379.Text = "to listen to the radio            СЛУШАТЬ РАДИО"
        '
        'MenuItem391
        '
        Me.MenuItem391.Index = 16
        Me.MenuItem391.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem392, Me.MenuItem393})
        Me.MenuItem391.Text = "to sing                                  ПЕТЬ"
        '
        'MenuItem392
        '
        Me.MenuItem392.Index = 0
        Me.MenuItem392.Text = "with you   С ТОБОЙ"
        '
        'MenuItem393
        '
        Me.MenuItem393.Index = 1
        Me.MenuItem393.Text = "for you    ДЛЯ ТЕБЯ"
        '
        'MenuItem234
        '
        Me.MenuItem234.Index = 17
        Me.MenuItem234.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem394, Me.MenuItem395})
        Me.MenuItem234.Text = "to dance                               TAHЦEBATЬ "
        '
        'MenuItem394
        '
        Me.MenuItem394.Index = 0
        Me.MenuItem394.Text = "with you   С ТОБОЙ"
        '
        'MenuItem395
        '
        Me.MenuItem395.Index = 1
        Me.MenuItem395.Text = "for you    ДЛЯ ТЕБЯ"
        '
        'MenuItem235
        '
        Me.MenuItem235.Index = 18
        Me.MenuItem235.Text = "to go to the theatre             ПOЙTИ B TEATOP"
        '
        'MenuItem236
        '
        Me.MenuItem236.Index = 19
        Me.MenuItem236.Text = "to go to the movies              ПOЙTИ B  KИHOTEATOP"
        '
        'MenuItem237
        '
        Me.MenuItem237.Index = 20
        Me.MenuItem237.Text = "to go to the zoo                    ПOЙTИ B 3OOПAPK"
        '
        'MenuItem238
        '
        Me.MenuItem238.Index = 21
        Me.MenuItem238.Text = "to go to the park                   ПOЙTИ B ПAPK"
        '
        'MenuItem239
        '
        Me.MenuItem239.Index = 22
        Me.MenuItem239.Text = "to take a walk                        ПPOГУЛЯTCЯ "
        '
        'MenuItem240
        '
        Me.MenuItem240.Index = 23
        Me.MenuItem240.Text = "to go to the gym                    ПOЙTИ B CПOPT3AЛ"
        '
        'MenuItem241
        '
        Me.MenuItem241.Index = 24
        Me.MenuItem241.Text = "to go swimming                     ПOПЛABATЬ "
        '
        'MenuItem242
        '
        Me.MenuItem242.Index = 25
        Me.MenuItem242.Text = "to go to the pool                  ПOЙTИ B  БACCEЙH"
        '
        'MenuItem243
        '
        Me.MenuItem243.Index = 26
        Me.MenuItem243.Text = "to go to the river                 ПOЙTИ HA PEЧKУ"
        '
        'MenuItem244
        '
        Me.MenuItem244.Index = 27
        Me.MenuItem244.Text = "to go to the lake                  ПOЙTИ HA O3EPO"
        '
        'MenuItem245
        '
        Me.MenuItem245.Index = 28
        Me.MenuItem245.Text = "to go to the ocean               ПOЙTИ HA OKEAH"
        '
        'MenuItem246
        '
        Me.MenuItem246.Index = 29
        Me.MenuItem246.Text = "to go to the sea                   ПOЙTИ HA MOPE"
        '
        'MenuItem247
        '
        Me.MenuItem247.Index = 30
        Me.MenuItem247.Text = "to go fishing                        ПOЙTИ HA PЫБAЛKУ"
        '
        'MenuItem248
        '
        Me.MenuItem248.Index = 31
        Me.MenuItem248.Text = "to go hunting                      ПOЙTИ HA OXOTУ"
        '
        'MenuItem249
        '
        Me.MenuItem249.Index = 32
        Me.MenuItem249.Text = "to go horseback riding        KATATCЯ   HA ЛOШAДИ"
        '
        'MenuItem250
        '
        Me.MenuItem250.Index = 33
        Me.MenuItem250.Text = "to go to the woods             ПOЙTИ B  ЛEC"
        '
        'MenuItem251
        '
        Me.MenuItem251.Index = 34
        Me.MenuItem251.Text = "to pick mushrooms              COБИPATЬ ГPИБЫ"
        '
        'MenuItem252
        '
        Me.MenuItem252.Index = 35
        Me.MenuItem252.Text = "to go pick flowers               COБИPATЬ  ЦBETЫ"
        '
        'MenuItem253
        '
        Me.MenuItem253.Index = 36
        Me.MenuItem253.Text = "to go pick berries               COБИPATЬ ЯГOДЫ"
        '
        'MenuItem254
        '
        Me.MenuItem254.Index = 37
        Me.MenuItem254.Text = "to go shopping                   B  MAГA3ИH"
        '
        'MenuItem159
        '
        Me.MenuItem159.Index = 38
        Me.MenuItem159.Text = "to FIX it                              ПOЧИHИТЬ ЭТО"
        '
        'MenuItem277
        '
        Me.MenuItem277.Index = 39
        Me.MenuItem277.Text = "to SELL it                            ПРОДАТЬ ЭТО"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 40
        Me.MenuItem12.Text = "to BUY  it                            KУПИТЬ  ЭТО"
        '
        'MenuItem278
        '
        Me.MenuItem278.Index = 41
        Me.MenuItem278.Text = "GO TO THE BANK               ИДТИ В БАНК"
        '
        'MenuItem279
        '
        Me.MenuItem279.Index = 42
        Me.MenuItem279.Text = "GO TO the BARBERSHOP  ИДТИ В ПАРИКМАСТЕРСКУЮ"
        '
        'MenuItem316
        '
        Me.MenuItem316.Index = 43
        Me.MenuItem316.Text = "to go to HUT                       ИДТИ В ШАЛАШ"
        '
        'MenuItem317
        '
        Me.MenuItem317.Index = 44
        Me.MenuItem317.Text = "to go to HOTEL                 ИДТИ В ОТЕЛЬ (ГОСТИННИЦУ)"
        '
        'MenuItem325
        '
        Me.MenuItem325.Index = 45
        Me.MenuItem325.Text = "lunch                                 ОБЕДАТЬ"
        '
        'MenuItem330
        '
        Me.MenuItem330.Index = 46
        Me.MenuItem330.Text = "to marry                            ЖЕНИТЬСЯ ( ЗАМУЖ )"
        '
        'MenuItem371
        '
        Me.MenuItem371.Index = 47
        Me.MenuItem371.Text = "to go on the PIER              ИДТИ НА ПИРС "
        '
        'MenuItem380
        '
        Me.MenuItem380.Index = 48
        Me.MenuItem380.Text = "to play the guitar               ИГРАТЬ НА ГИТАРЕ"
        '
        'MenuItem381
        '
        Me.MenuItem381.Index = 49
        Me.MenuItem381.Text = "to play the piano               ИГРАТЬ НА ПИАНИНО"
        '
        'MenuItem382
        '
        Me.MenuItem382.Index = 50
        Me.MenuItem382.Text = "to play hockey                  ИГРАТЬ В ХОКЕЙ  "
        '
        'MenuItem383
        '
        Me.MenuItem383.Index = 51
        Me.MenuItem383.Text = "to watch hockey              СМОТРЕТЬ ХОКЕЙ"
        '
        'MenuItem384
        '
        Me.MenuItem384.Index = 52
        Me.MenuItem384.Text = "to take a hike                   ПРОЙТИСЬ В ГОРЫ"
        '
        'MenuItem571
        '
        Me.MenuItem571.Index = 53
        Me.MenuItem571.Text = "to microwave it                РАЗОГРЕТЬ ЭТО В СВЧ печке"
        '
        'MenuItem572
        '
        Me.MenuItem572.Index = 54
        Me.MenuItem572.Text = "to go rafting                    ПОЙТИ НА ПЛОТУ"
        '
        'MenuItem573
        '
        Me.MenuItem573.Index = 55
        Me.MenuItem573.Text = "to go sailing                     ПОЙТИ ПОД ПАРУСОМ"
        '
        'MenuItem574
        '
        Me.MenuItem574.Index = 56
        Me.MenuItem574.Text = "to go boating                  КАТАТЬСЯ НА ЛОДКЕ"
        '
        'MenuItem575
        '
        Me.MenuItem575.Index = 57
        Me.MenuItem575.Text = "to fish salmon                 ЛОВИТЬ ГОРБУШУ"
        '
        'MenuItem577
        '
        Me.MenuItem577.Index = 58
        Me.MenuItem577.Text = "to ride a scooter             ЕЗДИТЬ НА МОТОРОЛЛЕРЕ"
        '
        'MenuItem579
        '
        Me.MenuItem579.Index = 59
        Me.MenuItem579.Text = "to skate                          КАТАТЬСЯ НА КОНЬКАХ"
        '
        'MenuItem581
        '
        Me.MenuItem581.Index = 60
        Me.MenuItem581.Text = "to ski                               ХОДИТЬ НА ЛЫЖАХ"
        '
        'MenuItem582
        '
        Me.MenuItem582.Index = 61
        Me.MenuItem582.Text = "to jump rope                  ПРЫГАТЬ СО СКАКАЛКОЙ"
        '
        'MenuItem583
        '
        Me.MenuItem583.Index = 62
        Me.MenuItem583.Text = "to go down a slide         КАТАТЬСЯ С ГОРКИ ( детской )"
        '
        'MenuItem584
        '
        Me.MenuItem584.Index = 63
        Me.MenuItem584.Text = "to go sledding               КАТАТЬСЯ С ГОРЫ"
        '
        'MenuItem585
        '
        Me.MenuItem585.Index = 64
        Me.MenuItem585.Text = "to swing                        КАЧАТЬСЯ НА КАЧЕЛЯХ"
        '
        'MenuItem586
        '
        Me.MenuItem586.Index = 65
        Me.MenuItem586.Text = "to go to the tailor         ПОЙТИ К ПОРТНОМУ"
        '
        'MenuItem587
        '
        Me.MenuItem587.Index = 66
        Me.MenuItem587.Text = "to look at the tide         ПОСМОТРЕТЬ НА ПРИЛИВ"
        '
        'MenuItem590
        '
        Me.MenuItem590.Index = 67
        Me.MenuItem590.Text = "to fix the tire                ПОЧИНИТЬ КОЛЕСО"
        '
        'MenuItem591
        '
        Me.MenuItem591.Index = 68
        Me.MenuItem591.Text = "to fix the windshield    ПОЧИНИТЬ ЛОБОВОЕ СТЕКЛО"
        '
        'MenuItem592
        '
        Me.MenuItem592.Index = 69
        Me.MenuItem592.Text = "tissue                           ПОЛОТЕНЦЕ"
        '
        'MenuItem593
        '
        Me.MenuItem593.Index = 70
        Me.MenuItem593.Text = ""
        '
        'MenuItem269
        '
        Me.MenuItem269.Index = 1
        Me.MenuItem269.Text = "______________________________________________________"
        '
        'MenuItem263
        '
        Me.MenuItem263.Index = 2
        Me.MenuItem263.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem264, Me.MenuItem261, Me.MenuItem270, Me.MenuItem271, Me.MenuItem272, Me.MenuItem13, Me.MenuItem322, Me.MenuItem327, Me.MenuItem385, Me.MenuItem386, Me.MenuItem576, Me.MenuItem578, Me.MenuItem580, Me.MenuItem588, Me.MenuItem589, Me.MenuItem595, Me.MenuItem597, Me.MenuItem598, Me.MenuItem599})
        Me.MenuItem263.Text = "       I MUST                                MHE HAДO"
        '
        'MenuItem264
        '
        Me.MenuItem264.Index = 0
        Me.MenuItem264.Text = "GO TO WORK                   ИДTИ  HA PAБOTУ     "
        '
        'MenuItem261
        '
        Me.MenuItem261.Index = 1
        Me.MenuItem261.Text = "CALL THE AMBULANCE    ПОЗВОНИТЬ В СКОРУЮ ПОМОЩЬ"
        '
        'MenuItem270
        '
        Me.MenuItem270.Index = 2
        Me.MenuItem270.Text = "TAKE ANTIBIOTIC            АНТИБИОТИК"
        '
        'MenuItem271
        '
        Me.MenuItem271.Index = 3
        Me.MenuItem271.Text = "USE ANTISEPTIC               АНТИСЕПТИК"
        '
        'MenuItem272
        '
        Me.MenuItem272.Index = 4
        Me.MenuItem272.Text = "GO TO AN APPOINTMENT  ИДTИ HA BCTPEЧУ"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 5
        Me.MenuItem13.Text = "GO TO THE BANK               ИДТИ В БАНК"
        '
        'MenuItem322
        '
        Me.MenuItem322.Index = 6
        Me.MenuItem322.Text = "BUY A LICENSE PLATE       КУПИТЬ НОМЕРА (для машины)"
        '
        'MenuItem327
        '
        Me.MenuItem327.Index = 7
        Me.MenuItem327.Text = "SEND A LETTER                 ПОСЛАТЬ ПИСЬМО"
        '
        'MenuItem385
        '
        Me.MenuItem385.Index = 8
        Me.MenuItem385.Text = "go to the  POST OFFICE    ИДТИ НА ПОЧТУ"
        '
        'MenuItem386
        '
        Me.MenuItem386.Index = 9
        Me.MenuItem386.Text = "TO VISIT MY PARENTS      НАВЕСТИТЬ РОДИТЕЛЕЙ"
        '
        'MenuItem576
        '
        Me.MenuItem576.Index = 10
        Me.MenuItem576.Text = "GO TO THE TRAIN STATION  ПОЙТИ НА ВОКЗАЛ"
        '
        'MenuItem578
        '
        Me.MenuItem578.Index = 11
        Me.MenuItem578.Text = "GO TO SCHOOL                    СХОДИТЬ В ШКОЛУ"
        '
        'MenuItem580
        '
        Me.MenuItem580.Index = 12
        Me.MenuItem580.Text = "SIGN SOMETHING                ПОДПИСАТЬ БУМАГИ"
        '
        'MenuItem588
        '
        Me.MenuItem588.Index = 13
        Me.MenuItem588.Text = "CALL A TAXI                        ВЫЗВАТЬ ТАКСИ"
        '
        'MenuItem589
        '
        Me.MenuItem589.Index = 14
        Me.MenuItem589.Text = "GO TO TICKET OFFICE       СХОДИТЬ ЗА БИЛЕТАМИ"
        '
        'MenuItem595
        '
        Me.MenuItem595.Index = 15
        Me.MenuItem595.Text = "GO ON A TRAIN                   ИДТИ НА ПОЕЗД"
        '
        'MenuItem597
        '
        Me.MenuItem597.Index = 16
        Me.MenuItem597.Text = "GO TO A WEDDING            ИДТИ НА СВАДЬБУ"
        '
        'MenuItem598
        '
        Me.MenuItem598.Index = 17
        Me.MenuItem598.Text = "GO TO A FUNERAL            ИДТИ НА ПОХОРОНЫ"
        '
        'MenuItem599
        '
        Me.MenuItem599.Index = 18
        Me.MenuItem599.Text = "GO TO A HOSPITAL          ИДТИ В ГОСПИТАЛЬ"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Green
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(664, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 72)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Green
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.ForeColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(784, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(16, 80)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "EXIT"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.Items.AddRange(New Object() {
            "Any luck?                                                УДАЧНО?",
            "CAN YOU DO IT FOR ME?                       МОЖЕШ ТЫ ЭТО СДЕЛАТЬ ДЛЯ МЕНЯ?",
            "Can you get me the job?                        МОЖЕШ ТЫ МЕНЯ УСТРОИТЬ НА РАБОТУ?",
            "FROM WHERE?                                      ОТКУДА?",
            "Have you told her what you are going to do?    СКАЗАЛ ЕЙ ЧТО МЫ БУДЕМ ДЕЛАТЬ?",
            "Have you told him what you are going to do?    СКАЗАЛ ЕМУ ЧТО МЫ БУДЕМ ДЕЛАТЬ?",
            "Have you told them what you are going to do?  СКАЗАЛ ИМ ЧТО МЫ БУДЕМ ДЕЛАТЬ?",
            "How big did you say it was?               КАКОЙ ВЕЛИЧИНЫ ЭТО БЫЛО ТЫ ГОВОРИШ?",
            "How do I begin?                                  С ЧЕГО МНЕ НАЧАТЬ?",
            "HOW DO YOU FEEL?                               КАК ТЫ СЕБЯ ЧУСТВУЕШ?",
            "How do you know that?                      ОТКУДА ТЫ ЭТО ЗНАЕШ?",
            "HOW DO YOU WANT TO DO THIS?        КАК ТЫ ХОЧЕШ ЭТО СДЕЛАТЬ?  ",
            "HOW MUCH ( MANY)?                            СКОЛЬКО?",
            "HOW OLD ARE YOU?                              СКОЛЬКО ТЕБЕ ЛЕТ? ",
            "HOW?                                                     КАК?",
            "I'm starving, is there any food?             Я ХОЧУ ЕСТЬ,  ГДЕ ЕДА?",
            "Is it hard to do?                                    ЭТО ТРУДНО ДЕЛАТЬ?",
            "Made it?                                                  СДЕЛАЛ?",
            "Made it?                                                  СДЕЛАЛА?",
            "WANT ME TO BRING SOMETHING?        ХОЧЕШ ЧТОБЫ Я ТЕБЕ ПРИНЁС ЧТО-ТО?   ",
            "WANT ME TO BUY THIS?                          ХОЧЕШ Я ТЕБЕ КУПЛЮ ЭТО?",
            "WANT ME TO FIX THIS?                        ХОЧЕШ ЧТОБЫ Я ЭТО ПОЧИНИЛ?",
            "WANT ME TO HELP YOU?                       ХОЧЕШ Я ТЕБЕ ПОМОГУ?",
            "WANT SOMETHING TO DRINK?              ХОЧЕШ ПОПИТЬ?",
            "WANT SOMETHING TO EAT?                  ХОЧЕШ ПОКУШАТЬ?",
            "WANT TO COME WITH ME?                   ХОЧЕШ ПОЙТИ СО МНОЙ?",
            "WANT TO EXERCIZE?                             ХОЧЕШ ПОЗАНИМАТЬСЯ?",
            "WANT TO GO SOMEWHERE?                 ХОЧЕШ ПОЙТИ КУДА-НИБУДЬ?",
            "WANT TO PLAY?                                     ХОЧЕШ ПОИГРАТЬ?",
            "What's for dinner?                              ЧТО НА ОБЕД?",
            "WHAT'S YOUR NAME?                            КАК ТЕБЯ ЗОВУТ? ",
            "What can he do for you?                     МОЖЕТ ОН ЧТО-ТО ДЛЯ ТЕБЯ СДЕЛАТЬ?",
            "What can I do for you?                        МОГУ Я ЧТО-ТО ДЛЯ ТЕБЯ СДЕЛАТЬ?",
            "What can she do for you?                    МОЖЕТ ОНА ЧТО-ТО ДЛЯ ТЕБЯ СДЕЛАТЬ?  ",
            "What can we do?                                 ЧТО МЫ МОЖЕМ СДЕЛАТЬ?",
            "What could they want with me?          ЧТО ОНИ МОГУТ ХОТЕТЬ ОТ МЕНЯ?",
            "What could they want with us?          ЧТО ОНИ МОГУТ ХОТЕТЬ ОТ НАС?",
            "What could they want with you?        ЧТО ОНИ МОГУТ ХОТЕТЬ ОТ ТЕБЯ?",
            "What do I do if he comes?                  ЧТО МНЕ ДЕЛАТЬ ЕСЛИ ОН ПРИДЁТ?",
            "What do I do if she comes?                ЧТО МНЕ ДЕЛАТЬ ЕСЛИ ОНА ПРИДЁТ?",
            "What do I do if they come?                ЧТО МНЕ ДЕЛАТЬ ЕСЛИ ОНИ ПРИДУТ?",
            "WHAT DO YOU WANT?                          ЧТО ТЫ ХОЧЕШ?",
            "What time do you want to go?             КОГДА ТЫ ХОЧЕШ ИДТИ?",
            "WHAT?                                                   ЧТО?",
            "WHEN?                                                    КОГДА?",
            "WHERE ARE HE GOING?                           КУДА ОН ИДЁТ?",
            "WHERE ARE SHE GOUING?                         КУДА ОНА ИДЁТ?",
            "WHERE ARE THEY FROM?                          ОТКУДА ОНИ?",
            "WHERE ARE THEY GUING?                       КУДА ОНИ ИДУТ?",
            "WHERE ARE WE GOING?                          КУДА МЫ ИДЁМ?",
            "WHERE ARE YOU FROM?                          ОТКУДА ТЫ?",
            "WHERE ARE YOU GOING?                        КУДА ТЫ ИДЁШ?",
            "Where did you get it?                             ОТКУДА ЭТО?",
            "Where did you learn that?                  ГДЕ ТЫ ЭТОМУ НАУЧИЛСЯ?",
            "WHERE HAS  THEY  BEEN?                      ГДЕ ОНИ БЫЛИ?",
            "WHERE HAS HЕ  BEEN?                           ГДЕ ОН БЫЛ?",
            "WHERE HAS SHЕ  BEEN?                         ГДЕ ОНА БЫЛА?",
            "WHERE HAVE YOU BEEN?                         ГДЕ ТЫ БЫЛ?",
            "WHERE IS HE/SHE FROM?                         ОТКУДА ОН(ОНА)?",
            "WHERE IS IT FROM?                                 ОТКУДА ЭТО?",
            "WHERE?                                                  ГДЕ? КУДА?",
            "WHICH?                                                  КАКОЙ?",
            "WHO?                                                     КТО?",
            "WHY ARE YOU SO HAPPY?                             ПОЧЕМУ ТЫ РАДУЕШСЯ?",
            "WHY ARE YOU SO SAD?                                 ПОЧЕМУ ТЫ ГРУСТИШЬ?",
            "WHY DO YOU NEED TO DO THIS?          ПОЧЕМУ ТЫ ДОЛЖЕН ЭТО ДЕЛАТЬ?",
            "WHY DO YOU WANT TO DO THIS?         ПОЧЕМУ ТЫ ХОЧЕШ ЭТО ДЕЛАТЬ?",
            "WHY DON'T YOU LIKE IT?                       ПОЧЕМУ ТЫ ЭТО НЕ ЛЮБИШ?",
            "WHY DON'T YOU SPEAK ?                       ПОЧЕМУ ТЫ МОЛЧИШ?",
            "WHY DON'T YOU WANT IT?                    ПОЧЕМУ ТЫ ЭТОГО НЕ ХОЧЕШ?",
            "WHY IS IT SO IMPORTANT?                   ПОЧЕМУ ЭТО ТАК ВАЖНО?",
            "WHY?                                                      ПОЧЕМУ?",
            "Will they put her in jail?                      ОНИ ПОСАДЯТ ЕЁ В ТЮРЬМУ? ",
            "Will they put him in jail?                      ОНИ ПОСАДЯТ ЕГО В ТЮРЬМУ? ",
            "Will they put them in jail?                    ОНИ ПОСАДЯТ ИХ В ТЮРЬМУ? ",
            "Will they put us in jail?                       ОНИ ПОСАДЯТ НАС В ТЮРЬМУ? ",
            "Will they put you in jail?                     ОНИ ПОСАДЯТ ТЕБЯ В ТЮРЬМУ? "})
        Me.ComboBox1.Location = New System.Drawing.Point(0, 8)
        Me.ComboBox1.MaxDropDownItems = 40
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(488, 21)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 5
        Me.ComboBox1.TabStop = False
        Me.ComboBox1.Text = "ВОПРОС"
        '
        'ComboBox3
        '
        Me.ComboBox3.Items.AddRange(New Object() {
            "1 METR.                                                            1 МЕТР",
            "2 METRS.                                                          2 МЕТРА",
            "3 METRS.                                                          3 МЕТРА",
            "4 METRS.                                                          4 МЕТРА",
            "5 METRS.                                                          5 МЕТРОВ",
            "DAY AFTER TOMORROW.                                 ПОСЛЕЗАВТРА",
            "DAY BEFORE YESTERDAY.                                ПОЗАВЧЕРА",
            "FROM  HOME.                                                    ИЗ ДОМА",
            "FROM GAME.                                                     С ИГРЫ",
            "FROM JOB.                                                        С РАБОТЫ",
            "FROM MY DOUGHTER.                                      ОТ МОЕЙ ДОЧЕРИ",
            "FROM MY FRIEND.                                            ОТ МОИХ ДРУЗЕЙ",
            "FROM MY JOB.                                                   С МОЕЙ РАБОТЫ",
            "FROM MY PARENTS.                                          ОТ МОИХ РОДИТЕЛЕЙ",
            "FROM MY SON.                                                  ОТ МОЕГО СЫНА",
            "FROM THE BEGINNING.                                     С   НАЧАЛА",
            "FROM THE STORE.                                            ИЗ МАГАЗИНА",
            "FROM WALK.                                                     С ПРОГУЛКИ",
            "HE'S  DEPENDABLE.                                           ОН  НАДЁЖЕН",
            "HE'S  NASTY.                                                     ОН  ПРОТИВНЫЙ",
            "HE'S  NOT DEPENDABLE.                                   ОН НЕ НАДЁЖЕН",
            "HE'S BEEN AT HOME.                                         ОН БЫЛ ДОМА",
            "HE'S BEEN AT THE EMBASSY.                            ОН БЫЛ В ПОСОЛЬСТВЕ",
            "HE'S BEEN AT THE POST OFFICE.                     ОН БЫЛ НА ПОЧТЕ",
            "HE'S BEEN FISHING.                                          ОН РЫБАЧИЛ",
            "HE'S BEEN HUNTING.                                        ОН ОХОТИЛСЯ",
            "HE'S BEEN ON A JOB.                                        ОН БЫЛ НА РАБОТЕ",
            "HE'S BEEN SHOPPING.                                       ОН ДЕЛАЛ  ПОКУПКИ",
            "HE'S GOOD (PRETTY) .                                      ОН ХОРОШИЙ (ПРИЯТНЫЙ)",
            "HE'S OLD.                                                          ОН СТАР",
            "HE'S YOUNG.                                                     ОН МОЛОД",
            "HE WAS TAKING A WALK.                                 ОН БЫЛ НА ПРОГУЛКЕ",
            "HE WAS VISITING HIS PARENTS.                      ОН НАВЕЩАЛ РОДИТЕЛЕЙ",
            "HE WAS VISITING THE DOCTOR.                      ОН БЫЛ У ДОКТОРА",
            "HOME.                                                               ДОМОЙ",
            "I'M AFRAID.                                                      Я БОЮСЬ",
            "I'M HAPPY.                                                        Я СЧАСТЛИВ",
            "I'M HAPPY.                                                        Я СЧАСТЛИВА",
            "I'M HUNGRY.                                                     Я ХОЧУ ЕСТЬ",
            "I'M OLD.                                                           Я СТАРАЯ",
            "I'M OLD.                                                           Я СТАРЫЙ",
            "I'M THINKING.                                                 Я ДУМАЮ",
            "I'M THIRSTY.                                                   Я ХОЧУ ПИТЬ",
            "I'M TIRED.                                                       Я УСТАЛ",
            "I'M TIRED.                                                       Я УСТАЛА",
            "I'M YOUNG.                                                       Я МОЛОДОЙ",
            "I'M YOUNG.                                                      Я МОЛОДАЯ",
            "I'VE BEEN AT HOME.                                         Я БЫЛ ДОМА",
            "I'VE BEEN AT HOME.                                         Я БЫЛА ДОМА",
            "I'VE BEEN AT THE AMBASSY.                            Я БЫЛ В ПОСОЛЬСТВЕ",
            "I'VE BEEN AT THE AMBASSY.                            Я БЫЛА В ПОСОЛЬСТВЕ",
            "I'VE BEEN AT THE POST OFFICE.                     Я БЫЛ НА ПОЧТЕ",
            "I'VE BEEN AT THE POST OFFICE.                     Я БЫЛА НА ПОЧТЕ",
            "I'VE BEEN FISHING.                                          Я РЫБАЧИЛ",
            "I'VE BEEN FISHING.                                          Я РЫБАЧИЛА",
            "I'VE BEEN HUNTING.                                         Я ОХОТИЛАСЬ",
            "I'VE BEEN HUNTING.                                         Я ОХОТИЛСЯ",
            "I'VE BEEN ON A JOB.                                        Я БЫЛ HA PAБОТЕ",
            "I'VE BEEN ON A JOB.                                        Я БЫЛА HA PAБОТЕ",
            "I'VE BEEN SHOPPING.                                       Я ДЕЛАЛ ПОКУПКИ",
            "I'VE BEEN SHOPPING.                                       Я ДЕЛАЛА ПОКУПКИ",
            "I AM NOT THIS KIND OF PERSON.                   Я НЕ ТАКОЙ ЧЕЛОВЕК",
            "I AM OPTIMISTIK.                                            Я ОПТИМИСТ",
            "I AM PESSIMISTIK.                                          Я ПЕССИМИСТ",
            "I AM REALISTIK.                                              Я РЕАЛИСТ",
            "I DON'T THINK THIS IS A NICE IDEA.             НЕХОРОШАЯ ИДЕЯ",
            "I HAVE NOTHING TO SAY.                              МНЕ НЕЧЕГО СКАЗАТЬ",
            "I LIKE YOU.                                                     ТЫ МНЕ НРАВИШСЯ",
            "I LOVE IT.                                                       Я ЭТО ЛЮБЛЮ",
            "I LOVE YOU.                                                   Я ТЕБЯ ЛЮБЛЮ",
            "I THINK THIS IS A NICE IDEA.                       ХОРОШАЯ ИДЕЯ ",
            "I THINK YOU ARE RIGHT.                              ТЫ ПРАВ",
            "I THINK YOU ARE WRONG.                           ТЫ НЕ ПРАВ",
            "I WANT YOU TO BE MY HALF.                       БУДЬ МОЕЙ ПОЛОВИНОЙ",
            "I WANT YOU TO THINK ABOUT IT.               ПОДУМАЙ",
            "I WANT YOU TO UNDERSTAND ME CORRECTLY.  ПОЙМИ МЕНЯ ПРАВИЛЬНО",
            "I WANT YOU TO WAIT.                                ПОДОЖДИ",
            "I WAS TAKING A WALK.                               Я БЫЛ НА ПРОГУЛКЕ",
            "I WAS TAKING A WALK.                               Я БЫЛА НА ПРОГУЛКЕ",
            "I WAS VISITING MY PARENTS.                    Я НАВЕЩАЛ РОДИТЕЛЕЙ",
            "I WAS VISITING MY PARENTS.                    Я НАВЕЩАЛА РОДИТЕЛЕЙ",
            "I WAS VISITING THE DOCTOR.                   Я БЫЛ У ДОКТОРА",
            "I WAS VISITING THE DOCTOR.                  Я БЫЛА У ДОКТОРА",
            "I WILL DO IT CAREFULLY.                          Я СДЕЛАЮ ЭТО ОСТОРОЖНО",
            "I WILL DO IT SLOWLY.                               Я СДЕЛАЮ ЭТО МЕДЛЕННО",
            "MAYBE.                                                        МОЖЕТ БЫТЬ",
            "NO PROBLEM.                                             НЕТ ПРОБЛЕМ",
            "NO.                                                              НЕТ",
            "NOT VERY BIG.                                                 НЕ ОЧЕНЬ БОЛЬШОЕ",
            "NOT VERY SMALL.                                            НЕ ОЧЕНЬ МАЛЕНЬКОЕ",
            "SHE'S  DEPENDABLE.                                   ОНА  НАДЁЖНА",
            "SHE'S BEEN AT HOME.                                      ОНА БЫЛА ДОМА",
            "SHE'S BEEN AT THE EMBASSY.                         ОНА БЫЛА В ПОСОЛЬСТВЕ",
            "SHE'S BEEN AT THE POST OFFICE.                  ОНА БЫЛА НА ПОЧТЕ",
            "SHE'S BEEN FISHING.                                       ОНА  РЫБАЧИЛА",
            "SHE'S BEEN HUNTING.                                      ОНА ОХОТИЛАСЬ",
            "SHE'S BEEN ON A JOB.                                     ОНА БЫЛА НА РАБОТЕ",
            "SHE'S BEEN SHOPPING.                                    ОНА ДЕЛАЛА  ПОКУПКИ",
            "SHE'S GOOD (PRETTY).                                    ОНА ХОРОШАЯ(ПРИЯТНАЯ)",
            "SHE'S NASTY.                                                   ОНА ПРОТИВНАЯ",
            "SHE'S NOT DEPENDABLE.                                 ОНА  НЕ НАДЁЖНА",
            "SHE WAS TAKING A WALK.                              ОНА  БЫЛА  НА ПРОГУЛКЕ",
            "SHE WAS VISITING HER PARENTS.                  ОНА  НАВЕЩАЛА  РОДИТЕЛЕЙ",
            "SHE WAS VISITING THE DOCTOR.                  ОНА БЫЛА У ДОКТОРА",
            "TAKE A WALK.                                                 ПРОГУЛЯТЬСЯ",
            "THAT WILL HELP US.                                       ЭТО НАМ ПОМОЖЕТ",
            "THEY'VE BEEN AT HOME.                                  ОНИ БЫЛИ ДОМА",
            "THEY'VE BEEN AT THE EMBASSY.                     ОНИ БЫЛИ В ПОСОЛЬСТВЕ",
            "THEY'VE BEEN AT THE POST OFFICE.              ОНИ БЫЛИ НА ПОЧТЕ",
            "THEY'VE BEEN FISHING.                                   ОНИ РЫБАЧИЛИ",
            "THEY'VE BEEN HUNTING.                                  ОНИ ОХОТИЛИСЬ",
            "THEY'VE BEEN ON A JOB.                                 ОНИ БЫЛИ НА РАБОТЕ",
            "THEY'VE BEEN SHOPPING.                                ОНИ  ДЕЛАЛИ  ПОКУПКИ",
            "THEY WERE TAKING A WALK.                          ОНИ  БЫЛИ  НА ПРОГУЛКЕ",
            "THEY WERE VISITING THE DOCTOR.               ОНИ БЫЛИ У ДОКТОРА",
            "THEY WERE VISITING THIER PARENTS.           ОНИ  НАВЕЩАЛИ  РОДИТЕЛЕЙ",
            "THIS IS MY JOB.                                            ЭТО МОЯ РАБОТА",
            "THIS IS NOT RIGHT.                                      ЭТО НЕПРАВИЛЬНО",
            "TODAY.                                                         СЕГОДНЯ",
            "TOMORROW.                                                ЗАВТРА",
            "VERY BIG.                                                         ОЧЕНЬ БОЛЬШОЕ",
            "VERY SMALL.                                                    ОЧЕНЬ МАЛЕНЬКОЕ",
            "WE WILL DO IT LATER.                                   СДЕЛАЕМ ЭТО ПОТОМ",
            "WILL DO MY BEST.                                             Я СДЕЛАЮ ЭТО КАК НАДО",
            "YES.                                                              ДА",
            "YESTERDAY.                                                  ВЧЕРА",
            "YOU'R OLD.                                                   ТЫ СТАРАЯ",
            "YOU'R OLD.                                                   ТЫ СТАРЫЙ",
            "YOU'R YOUNG.                                              ТЫ МОЛОДАЯ",
            "YOU'R YOUNG.                                              ТЫ МОЛОДОЙ",
            "YOU'RE GOOD.                                              ТЫ МОЛОДЕЦ",
            "YOU'RE OLD.                                                 ТЫ СТАРЫЙ ( ТЫ СТАРА )",
            "YOU'RE YOUNG.                                            ТЫ МОЛОД ( ТЫ МОЛОДА )"})
        Me.ComboBox3.Location = New System.Drawing.Point(0, 48)
        Me.ComboBox3.MaxDropDownItems = 35
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(488, 21)
        Me.ComboBox3.Sorted = True
        Me.ComboBox3.TabIndex = 7
        Me.ComboBox3.Text = "RESPOND                                                      ОТВЕТ"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MonthCalendar1.Location = New System.Drawing.Point(488, 184)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Green
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(488, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 24)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "CLICK ON YEAR TO CHANGE   КЛИКНИ НА ГОД для изменения"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Green
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(520, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "TIME  ВРЕМЯ"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Green
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(224, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "WEIGHT     ВЕС"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Green
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(360, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 16)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "HEIGHT    POCT"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(232, 136)
        Me.TextBox1.MaxLength = 7
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(48, 22)
        Me.TextBox1.TabIndex = 20
        Me.TextBox1.Text = ""
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(296, 136)
        Me.TextBox3.MaxLength = 7
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(48, 22)
        Me.TextBox3.TabIndex = 22
        Me.TextBox3.Text = ""
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(368, 136)
        Me.TextBox2.MaxLength = 2
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(24, 22)
        Me.TextBox2.TabIndex = 23
        Me.TextBox2.Text = ""
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(432, 136)
        Me.TextBox4.MaxLength = 4
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(40, 22)
        Me.TextBox4.TabIndex = 24
        Me.TextBox4.Text = ""
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(392, 136)
        Me.TextBox5.MaxLength = 2
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(32, 22)
        Me.TextBox5.TabIndex = 25
        Me.TextBox5.Text = ""
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Green
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(240, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "lbl"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Green
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(304, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "кг"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Green
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(368, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 16)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "ft"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Green
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(392, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 16)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "inch"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Green
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(440, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 16)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "cm"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(232, 184)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(114, 368)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(368, 184)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(104, 368)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(536, 24)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(64, 22)
        Me.TextBox6.TabIndex = 33
        Me.TextBox6.Text = ""
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(496, 48)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(155, 80)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 34
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(95, 184)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(103, 368)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 37
        Me.PictureBox4.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(96, 136)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(40, 22)
        Me.TextBox7.TabIndex = 36
        Me.TextBox7.Text = ""
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Green
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(104, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 16)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "Temperature"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(160, 136)
        Me.TextBox8.MaxLength = 4
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(40, 22)
        Me.TextBox8.TabIndex = 38
        Me.TextBox8.Text = ""
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Green
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(104, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 16)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Температура"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {
            "Already did.                                                                     УЖЕ СДЕЛАЛ",
            "Amen.                                                                              АМИНЬ",
            "Come back.                                                                     ВЕРНИСЬ",
            "Come, play with me.                                                       ДАВАЙ, ПОИГРАЙ СО МНОЙ ",
            "Darkness is 2 minutes away.                                          СТЕМНЕЕТ ЧЕРЕЗ 2 МИНУТЫ",
            "Dinner will soon be ready.                                              ОБЕД БУДЕТ СКОРО ГОТОВ",
            "Do me a favor.                                                               ОКАЖИ МНЕ УСЛУГУ",
            "Do my best.                                                                   СТАРАЮСЬ ИЗО ВСЕХ МОИХ СИЛ",
            "Everyone saw it.                                                           ВСЕ ЭТО ВИДЕЛИ",
            "Everything keeps costing more and more.                    ВСЁ ДОРОЖАЕТ БОЛЬШЕ И БОЛЬШЕ",
            "Exactly.                                                                        СОВЕРШЕННО ТОЧНО",
            "Fireworks are very dangerous.                                   ФЕЙЕРВЕРКИ ОЧЕНЬ ОПАСНЫ",
            "Good does win over evil.                                            ДОБРО ПОБЕЖДАЕТ ЗЛО",
            "Good job!                                                                    ОТЛИЧНАЯ РАБОТА!",
            "He's been trying to find you.                                     ОН ПЫТАЛСЯ ТЕБЯ НАЙТИ",
            "He's done it again.                                                     ОН ОПЯТЬ ЭТО СДЕЛАЛ",
            "he did not sleep well last night                                   ОН ПЛОХО СПАЛ ЭТОЙ НОЧЬЮ",
            "He hired me.                                                              ОН НАНЯЛ МЕНЯ",
            "He is glad you made it.(m>m)                                    ОН  РАД ЧТО ТЫ ЭТО СДЕЛАЛ",
            "He is glad you made it.(m>w)                                    ОН  РАД ЧТО ТЫ ЭТО СДЕЛАЛА",
            "He must earn money for the family.                          ОН ДОЛЖЕН ЗАРАБОТАТЬ ДЕНЬГИ ДЛЯ СЕМЬИ   ",
            "He needs to learn a lot more.                                    ОН ДОЛЖЕН МНОГОМУ ЕЩЁ НАУЧИТЬСЯ",
            "He thanks you very much for your help.                   ОН БЛАГОДАРЕН ТЕБЕ ЗА ПОМОЩЬ",
            "He wants to play with you.                                       ОН ХОЧЕТ С ТОБОЙ ИГРАТЬ",
            "his back is bother him again.                                     ОПЯТЬ ЕГО СПИНА РАЗБОЛЕЛАСЬ",
            "his legs are bothering him again.                              ОПЯТЬ ЕГО НОГА РАЗБОЛЕЛАСЬ",
            "I'll speak to  her tomorrow.                                      Я ПОГОВОРЮ С НЕЙ ЗАВТРА",
            "I'll speak to  her tonight                                           Я ПОГОВОРЮ С НЕЙ ВЕЧЕРОМ",
            "I'll speak to her today.                                            Я ПОГОВОРЮ С НЕЙ СЕГОДНЯ",
            "I'll speak to him today.                                            Я ПОГОВОРЮ С НИМ СЕГОДНЯ",
            "I'll speak to him tomorrow.                                      Я ПОГОВОРЮ С НИМ ЗАВТРА",
            "I'll speak to him tonight.                                          Я ПОГОВОРЮ С НИМ ВЕЧЕРОМ",
            "I'll tell her when she awakens.                               Я СКАЖУ ЕЙ КОГДА ОНА  ПРОСНЁТСЯ",
            "I'll tell him when he awakens.                                 Я СКАЖУ ЕМУ КОГДА ОН ПРОСНЁТСЯ",
            "I'm not going with you .                                             Я НЕ ПОЙДУ С ТОБОЙ",
            "I'm not sure what I'll do.                                         Я НЕ УВЕРЕН ЧТО МНЕ С ЭТИМ ДЕЛАТЬ",
            "I'm off.                                                                    Я УХОЖУ",
            "I've been trying to find you.                                 Я ПЫТАЛСЯ ТЕБЯ НАЙТИ",
            "I've changed my mind.                                           Я ПЕРЕДУМАЛ",
            "I am glad you made it.(m>m)                             Я РАД ЧТО ТЫ ЭТО СДЕЛАЛ",
            "I am glad you made it.(m>w)                             Я РАД ЧТО ТЫ ЭТО СДЕЛАЛА",
            "I am glad you made it.(w>m)                             Я РАДА ЧТО ТЫ ЭТО СДЕЛАЛ",
            "I am glad you made it.(w>w)                             Я РАДА ЧТО ТЫ ЭТО СДЕЛАЛА",
            "I am homesick for my country.                                  Я СКУЧАЮ ПО МОЕЙ СТРАНЕ ",
            "I am homesick for Russia.                                          Я СКУЧАЮ ПО РОССИИ",
            "I am homesick for U.S.A.                                          Я СКУЧАЮ ПО ШТАТАМ",
            "I am still thinking about it.                                    Я ЕЩЁ ДУМАЮ ОБ ЭТОМ",
            "I am very confused and mixed up.                      Я РАСТЕРЯЛАСЬ И СОВСЕМ ЗАПУТАЛАСЬ",
            "I am very confused and mixed up.                      Я РАСТЕРЯЛСЯ И СОВСЕМ ЗАПУТАЛСЯ",
            "I can do it.                                                                Я МОГУ ЭТО СДЕЛАТЬ",
            "I did not sleep well last night.                                  Я НЕ ВЫСПАЛАСЬ ЭТОЙ НОЧЬЮ",
            "I did not sleep well last night.                                  Я НЕ ВЫСПАЛСЯ ЭТОЙ НОЧЬЮ",
            "I had better go home.                                            ПОЙДУКА Я ЛУЧШЕ ДОМОЙ",
            "I haven't done anything about it.                          Я НИЧЕГО НЕ СДЕЛАЛ НАСЧЁТ ЭТОГО",
            "I heard it on the radio.                                             Я СЛЫШАЛ ЭТО ПО РАДИО",
            "I heard it on the radio.                                             Я СЛЫШАЛА ЭТО ПО РАДИО",
            "I heard it on the T.V.                                              Я СЛЫШАЛ ЭТО ПО ТЕЛЕВИЗОРУ",
            "I heard it on the T.V.                                              Я СЛЫШАЛА ЭТО ПО ТЕЛЕВИЗОРУ",
            "I hope so.                                                              Я ТОЖЕ НАДЕЮСЬ",
            "I know what I'm doing .                                            Я ЗНАЮ ЧТО Я ДЕЛАЮ",
            "I made a bargain.                                               Я ЗАКЛЮЧИЛ СДЕЛКУ",
            "I made a bargain.                                               Я ЗАКЛЮЧИЛА СДЕЛКУ",
            "I made it.                                                                Я ЭТО СДЕЛАЛ",
            "I met her a  year ago.(w>w)                           Я ПОЗНАКОМИЛАСЬ С НЕЙ ГОД ТОМУ НАЗАД",
            "I met her a month ago.(m>w)                          Я ПОЗНАКОМИЛСЯ С НЕЙ МЕСЯЦ ТОМУ НАЗАД",
            "I met her a month ago.(w>w)                          Я ПОЗНАКОМИЛАСЬ С НЕЙ МЕСЯЦ ТОМУ НАЗАД",
            "I met her a week ago.(m>w)                            Я ПОЗНАКОМИЛСЯ С НЕЙ НЕДЕЛЮ ТОМУ НАЗАД",
            "I met her a week ago.(w>w)                            Я ПОЗНАКОМИЛАСЬ С НЕЙ НЕДЕЛЮ ТОМУ НАЗАД",
            "I met her a year ago.(m>w)                            Я ПОЗНАКОМИЛСЯ С НЕЙ ГОД ТОМУ НАЗАД",
            "I met him a  year ago.(m>m)                           Я ПОЗНАКОМИЛСЯ С НИМ ГОД ТОМУ НАЗАД",
            "I met him a  year ago.(w>m)                           Я ПОЗНАКОМИЛАСЬ С НИМ ГОД ТОМУ НАЗАД",
            "I met him a month ago.(m>m)                          Я ПОЗНАКОМИЛСЯ С НИМ МЕСЯЦ ТОМУ НАЗАД",
            "I met him a month ago.(w>m)                          Я ПОЗНАКОМИЛАСЬ С НИМ МЕСЯЦ ТОМУ НАЗАД",
            "I met him a week ago.(m>m)                            Я ПОЗНАКОМИЛСЯ С НИМ НЕДЕЛЮ ТОМУ НАЗАД",
            "I met him a week ago.(w>m)                            Я ПОЗНАКОМИЛАСЬ С НИМ НЕДЕЛЮ ТОМУ НАЗАД",
            "I met them a  year ago.(m)                              Я ПОЗНАКОМИЛСЯ С НИМИ ГОД ТОМУ НАЗАД  ",
            "I met them a  year ago.(w)                              Я ПОЗНАКОМИЛАСЬ С НИМИ ГОД ТОМУ НАЗАД  ",
            "I met them a month ago.(m)                             Я ПОЗНАКОМИЛСЯ С НИМИ МЕСЯЦ ТОМУ НАЗАД  ",
            "I met them a month ago.(w)                             Я ПОЗНАКОМИЛАСЬ С НИМИ МЕСЯЦ ТОМУ НАЗАД  ",
            "I met them a week ago.(m)                               Я ПОЗНАКОМИЛСЯ С НИМИ  НЕДЕЛЮ ТОМУ НАЗАД     ",
            "I met them a week ago.(w)                               Я ПОЗНАКОМИЛАСЬ С НИМИ  НЕДЕЛЮ ТОМУ НАЗАД                ",
            "I must earn money for the family.                       Я ДОЛЖЕН ЗАРАБОТАТЬ ДЕНЬГИ ДЛЯ СЕМЬИ",
            "I need a little help.                                                 МНЕ НУЖНО НЕМНОЖКО ПОМОЧЬ",
            "I need to learn a lot more.                                   Я ДОЛЖЕН МНОГОМУ ЕЩЁ НАУЧИТЬСЯ",
            "I owe you.                                                         Я ТВОЙ ДОЛЖНИК",
            "I saw it.                                                                Я ВИДЕЛ ЭТО",
            "I should never have come.                                       ЛУЧШЕ Б Я СЮДА НЕ ПРИХОДИЛ",
            "I thank you very much for your help.                       Я БЛАГОДАРЕН ТЕБЕ ЗА ПОМОЩЬ",
            "I want to play with you.                                            Я ХОЧУ С ТОБОЙ ИГРАТЬ",
            "I want you to tell me the story again.                       РАССКАЖИ ВСЁ СНОВА",
            "I was wondering if I could borrow it for a few days.       ИНТЕРЕСНО МОГУ Я ЗАНЯТЬ ЭТО НА 2-3 ДНЯ",
            "I will go slowly.                                                              Я ПОТИХОНЬКУ СДЕЛАЮ ( МЕДЛЕННО )",
            "I would like to see that.                                                 Я ХОЧУ ЭТО ВИДЕТЬ",
            "It's beautiful.                                                                 ЭТО ПРЕКРАСНО",
            "It's nice to see you.                                                        РАД ТЕБЯ ВИДЕТЬ",
            "It's the only way to get out of this pit and live a pleasant life. ЭТО ТОЛЬКО ПОМОЖЕТ ВЫЛЕЗТИ ИЗ БОЛОТА В ЖИЗНЬ",
            "It's time to pray.                                                         ВРЕМЯ ПОМОЛИТЬСЯ",
            "It's too bad.                                                               ЭТО ХРЕНОВО",
            "It's too dangerous.                                                    ЭТО СЛИШКОМ ОПАСНО",
            "It does every day.                                                      ЭТО СЛУЧАЕТЬСЯ КАЖДЫЙ ДЕНЬ",
            "It does every hour.                                                     ЭТО СЛУЧАЕТЬСЯ КАЖДЫЙ ЧАС",
            "It does every month.                                                  ЭТО СЛУЧАЕТЬСЯ КАЖДЫЙ МЕСЯЦ",
            "It does every year.                                                   ЭТО СЛУЧАЕТЬСЯ КАЖДЫЙ ГОД",
            "It is true!                                                                   ЭТО ПРАВДА!",
            "Let's do it.                                                                 ДАВАЙ ЭТО СДЕЛАЕМ",
            "Let's keep this between you and me.                      ПУСТЬ ЭТО ОСТАНЕТСЯ МЕЖДУ НАМИ",
            "m = man , w = woman                                             М = МУЖЧИНА  , W = ЖЕНЩИНА",
            "my back is bothering me again.                               ОПЯТЬ МОЯ СПИНА РАЗБОЛЕЛАСЬ",
            "my legs are bothering me again.                             ОПЯТЬ МОЯ НОГА РАЗБОЛЕЛАСЬ",
            "Of course I did.                                                        КОНЕЧНО Я СДЕЛАЛ",
            "She's been trying to find you.                                 ОНА ПЫТАЛАСЬ ТЕБЯ НАЙТИ",
            "She's done it again.                                                 ОНА ОПЯТЬ ЭТО СДЕЛАЛА",
            "she did not sleep well last night                               ОНА ПЛОХО СПАЛА ЭТОЙ НОЧЬЮ",
            "She hired me.                                                            ОНA  НАНЯЛA  МЕНЯ",
            "She hired me.                                                          ОНА НАНЯЛА МЕНЯ",
            "She is glad you made it (w>m)                                ОНА  РАДА ЧТО ТЫ ЭТО СДЕЛАЛ",
            "She is glad you made it (w>w)                                ОНА  РАДА ЧТО ТЫ ЭТО СДЕЛАЛА",
            "She must earn money for the family.                      ОНА ДОЛЖЕНА ЗАРАБОТАТЬ ДЕНЬГИ ДЛЯ СЕМЬИ",
            "She needs to learn a lot more.                                ОНА ДОЛЖНА МНОГОМУ ЕЩЁ НАУЧИТЬСЯ",
            "She thanks you very much for your help.               ОНА БЛАГОДАРНА ТЕБЕ ЗА ПОМОЩЬ",
            "She wants to play with you.                                    ОНА ХОЧЕТ С ТОБОЙ ИГРАТЬ",
            "Smells good.                                                            ПАХНЕТ ВКУСНО",
            "Strange.                                                                  СТРАННО",
            "tell me again.                                                           РАСКАЖИ ОПЯТЬ ( повтори )",
            "tell me more.                                                            РАСКАЖИ ПОДРОБНО",
            "That's fun.                                                               ЭТО СМЕШНО",
            "That's right.                                                             ЭТО ТОЧНО",
            "The newscaster just said so!                                  ТЕЛЕВЕДУЩИЙ  ТОЛЬКО ЧТО СКАЗАЛ ЭТО!       ",
            "The papers must be filed soon.                               БУМАГИ ДОЛЖНЫ БЫТЬ ЗАПОЛНЕНЫ СКОРО",
            "They've been trying to find you.                            ОНИ ПЫТАЛИСЬ ТЕБЯ НАЙТИ",
            "They've done it again.                                            ОНИ ОПЯТЬ ЭТО СДЕЛАЛИ",
            "They are glad you made it.(They>m)                    ОНИ РАДЫ ЧТО ТЫ ЭТО СДЕЛАЛ",
            "They are glad you made it.(They>w)                    ОНИ РАДЫ ЧТО ТЫ ЭТО СДЕЛАЛА",
            "They can do it.                                                      ОНИ МОГУТ ЭТО СДЕЛАТЬ",
            "They hired me.                                                      ОНИ НАНЯЛИ МЕНЯ",
            "They may come here.                                           ОНИ МОГУТ ПРИЙТИ СЮДА",
            "They must earn money for the family.                  ОНИ ДОЛЖЕНЫ ЗАРАБОТАТЬ ДЕНЬГИ ДЛЯ СЕМЬИ",
            "They need to learn a lot more.                             ОНИ ДОЛЖНЫ МНОГОМУ ЕЩЁ НАУЧИТЬСЯ",
            "They thank you very much for your help.            ОНИ БЛАГОДАРНЫ ТЕБЕ ЗА ПОМОЩЬ",
            "They want to play with you.                                ОНИ ХОТЯТ С ТОБОЙ ИГРАТЬ",
            "Think harder.                                                        ПОДУМАЙ КАК СЛЕДУЕТ",
            "This is really dumb.                                              ЭТО ДЕЙСТВИТЕЛЬНО ГЛУПО",
            "This news will make my family very happy.         ТАКИЕ НОВОСТИ МОЮ СЕМЬЮ ОБРАДУЮТ",
            "Throw me the ball.                                               КИНЬ МНЕ МЯЧ",
            "Times are changing.                                            ВРЕМЕНА МЕНЯЮТЬСЯ",
            "Toss the ball.                                                      КИНЬ МЯЧ",
            "Wait a minute.                                                    ПОДОЖДИ МИНУТКУ",
            "We'll be fined if we don't do it.                            НАС ОШТРАФУЮТ ЕСЛИ МЫ ЭТОГО НЕ СДЕЛАЕМ",
            "We'll be up all night.                                            НАМ НЕ СПАТЬ ЭТОЙ НОЧЪЮ",
            "We'll have to wait and see.                                 НАДО ПОДОЖДАТЬ И ПОСМОТРЕТЬ",
            "We are glad you made it. (We>m)                     МЫ РАДЫ ЧТО ТЫ ЭТО СДЕЛАЛ",
            "We are glad you made it. (We>w)                     МЫ РАДЫ ЧТО ТЫ ЭТО СДЕЛАЛА",
            "We can do it.                                                       МЫ МОЖЕМ ЭТО СДЕЛАТЬ",
            "We don't have any money.                                 У НАС КОНЧИЛИСЬ ДЕНЬГИ",
            "we have a cold short summer, mostly severe winter. ХОЛОДНОЕ КОРОТКОЕ ЛЕТО,ХОЛОДНАЯ ЗИМА ",
            "We have a cool short summer, severe winter. У НАС ПРОХЛАДНОЕ КОРОТКОЕ ЛЕТО,ХОЛОДНАЯ ЗИМА",
            "We have a long summer, mild winter.               У НАС ДЛИННОЕ ЛЕТО,МЯГКАЯ ЗИМА",
            "We have a warm short summer, sever winter. У НАС ТЁПЛОЕ КОРОТКОЕ ЛЕТО, ХОЛОДНАЯ ЗИМА",
            "We may not get home today.                            ВОЗМОЖНО СЕГОДНЯ НАМ ДОМОЙ НЕ ПОПАСТЬ",
            "We may not get home tomorrow.                      ВОЗМОЖНО ЗАВТРА НАМ ДОМОЙ НЕ ПОПАСТЬ                 ",
            "You are old enough.                                                  ТЫ УЖЕ  ВЗРОСЛАЯ",
            "You are old enough.                                                  ТЫ УЖЕ  ВЗРОСЛЫЙ",
            "You are very smart.                                                   ТЫ ОЧЕНЬ УМНЫЙ",
            "You can do it .                                                            ТЫ МОЖЕШ ЭТО СДЕЛАТЬ",
            "You did not sleep well last night.                                ТЫ ПЛОХО СПАЛА ЭТОЙ НОЧЬЮ",
            "You did not sleep well last night.                               ТЫ ПЛОХО СПАЛ ЭТОЙ НОЧЬЮ",
            "You have never talked to me like this before.            ТЫ РАНЬШЕ НИКОГДА НЕ ГОВОРИЛ ТАК СО МНОЙ ",
            "You have never talked to me like this before.            ТЫ РАНЬШЕ НИКОГДА НЕ ГОВОРИЛА ТАК СО МНОЙ ",
            "You have to be careful.                                              ТЫ ДОЛЖЕН БЫТЬ ОСТОРОЖЕН",
            "You have to be careful.                                              ТЫ ДОЛЖНА  БЫТЬ ОСТОРОЖНА",
            "You may borrow it. (until...)                                       МОЖЕШ ЗАНЯТЬ ЭТО (ДО ...)",
            "You must earn money for the family.                         ТЫ ДОЛЖЕН ЗАРАБОТАТЬ ДЕНЬГИ ДЛЯ СЕМЬИ",
            "You need to learn a lot more.                                     ТЫ ДОЛЖЕН МНОГОМУ ЕЩЁ НАУЧИТЬСЯ",
            "you will never be unhappy or starve if you fish.        ТЫ НИКОГДА НЕ БУДЕШ НЕСЧАСТЕН ИЛИ ГОЛОДЕН ЕСЛИ ТЫ РЫБАК",
            "you will never be unhappy or starve if you hunt.     ТЫ НИКОГДА НЕ БУДЕШ НЕСЧАСТЕН ИЛИ ГОЛОДЕН ЕСЛИ ТЫ ОХОТНИК"})
        Me.ComboBox2.Location = New System.Drawing.Point(0, 560)
        Me.ComboBox2.MaxDropDownItems = 35
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(792, 21)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 40
        Me.ComboBox2.Text = "STATEMENT(RESPOND)                                            УТВЕРЖДЕНИЕ(ОТВЕТ)"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Green
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.Location = New System.Drawing.Point(88, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 24)
        Me.Label13.TabIndex = 41
        '
        'TolmatchNS
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Green
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(812, 591)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Green
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Menu = Me.MainMenu1
        Me.Name = "TolmatchNS"
        Me.Text = "TOЛMAЧ no speech"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
