Partial Public Class Tolmatch
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Tolmatch))
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"Already did.                                                                     УЖЕ СДЕЛАЛ", _
                "Amen.                                                                              АМИНЬ", _
                "Come back.                                                                     ВЕРНИСЬ", _
                "Come, play with me.                                                       ДАВАЙ, ПОИГРАЙ СО МНОЙ ", _
                "Darkness is 2 minutes away.                                          СТЕМНЕЕТ ЧЕРЕЗ 2 МИНУТЫ", _
                "Dinner will soon be ready.                                              ОБЕД БУДЕТ СКОРО ГОТОВ", _
                "Do me a favor.                                                               ОКАЖИ МНЕ УСЛУГУ", _
                "Do my best.                                                                   СТАРАЮСЬ ИЗО ВСЕХ МОИХ СИЛ", _
                "Everyone saw it.                                                           ВСЕ ЭТО ВИДЕЛИ", _
                "Everything keeps costing more and more.                    ВСЁ ДОРОЖАЕТ БОЛЬШЕ И БОЛЬШЕ", _
                "Exactly.                                                                        СОВЕРШЕННО ТОЧНО", _
                "Fireworks are very dangerous.                                   ФЕЙЕРВЕРКИ ОЧЕНЬ ОПАСНЫ", _
                "Good does win over evil.                                            ДОБРО ПОБЕЖДАЕТ ЗЛО", _
                "Good job!                                                                    ОТЛИЧНАЯ РАБОТА!", _
                "He's been trying to find you.                                     ОН ПЫТАЛСЯ ТЕБЯ НАЙТИ", _
                "He's done it again.                                                     ОН ОПЯТЬ ЭТО СДЕЛАЛ", _
                "he did not sleep well last night                                   ОН ПЛОХО СПАЛ ЭТОЙ НОЧЬЮ", _
                "He hired me.                                                              ОН НАНЯЛ МЕНЯ", _
                "He is glad you made it.(m>m)                                    ОН  РАД ЧТО ТЫ ЭТО СДЕЛАЛ", _
                "He is glad you made it.(m>w)                                    ОН  РАД ЧТО ТЫ ЭТО СДЕЛАЛА", _
                "He must earn money for the family.                          ОН ДОЛЖЕН ЗАРАБОТАТЬ ДЕНЬГИ ДЛЯ СЕМЬИ   ", _
                "He needs to learn a lot more.                                    ОН ДОЛЖЕН МНОГОМУ ЕЩЁ НАУЧИТЬСЯ", _
                "He thanks you very much for your help.                   ОН БЛАГОДАРЕН ТЕБЕ ЗА ПОМОЩЬ", _
                "He wants to play with you.                                       ОН ХОЧЕТ С ТОБОЙ ИГРАТЬ", _
                "his back is bother him again.                                     ОПЯТЬ ЕГО СПИНА РАЗБОЛЕЛАСЬ", _
                "his legs are bothering him again.                              ОПЯТЬ ЕГО НОГА РАЗБОЛЕЛАСЬ", _
                "I'll speak to  her tomorrow.                                      Я ПОГОВОРЮ С НЕЙ ЗАВТРА", _
                "I'll speak to  her tonight                                           Я ПОГОВОРЮ С НЕЙ ВЕЧЕРОМ", _
                "I'll speak to her today.                                            Я ПОГОВОРЮ С НЕЙ СЕГОДНЯ", _
                "I'll speak to him today.                                            Я ПОГОВОРЮ С НИМ СЕГОДНЯ", _
                "I'll speak to him tomorrow.                                      Я ПОГОВОРЮ С НИМ ЗАВТРА", _
                "I'll speak to him tonight.                                          Я ПОГОВОРЮ С НИМ ВЕЧЕРОМ", _
                "I'll tell her when she awakens.                               Я СКАЖУ ЕЙ КОГДА ОНА  ПРОСНЁТСЯ", _
                "I'll tell him when he awakens.                                 Я СКАЖУ ЕМУ КОГДА ОН ПРОСНЁТСЯ", _
                "I'm not going with you .                                             Я НЕ ПОЙДУ С ТОБОЙ", _
                "I'm not sure what I'll do.                                         Я НЕ УВЕРЕН ЧТО МНЕ С ЭТИМ ДЕЛАТЬ", _
                "I'm off.                                                                    Я УХОЖУ", _
                "I've been trying to find you.                                 Я ПЫТАЛСЯ ТЕБЯ НАЙТИ", _
                "I've changed my mind.                                           Я ПЕРЕДУМАЛ", _
                "I am glad you made it.(m>m)                             Я РАД ЧТО ТЫ ЭТО СДЕЛАЛ", _
                "I am glad you made it.(m>w)                             Я РАД ЧТО ТЫ ЭТО СДЕЛАЛА", _
                "I am glad you made it.(w>m)                             Я РАДА ЧТО ТЫ ЭТО СДЕЛАЛ", _
                "I am glad you made it.(w>w)                             Я РАДА ЧТО ТЫ ЭТО СДЕЛАЛА", _
                "I am homesick for my country.                                  Я СКУЧАЮ ПО МОЕЙ СТРАНЕ ", _
                "I am homesick for Russia.                                          Я СКУЧАЮ ПО РОССИИ", _
                "I am homesick for U.S.A.                                          Я СКУЧАЮ ПО ШТАТАМ", _
                "I am still thinking about it.                                    Я ЕЩЁ ДУМАЮ ОБ ЭТОМ", _
                "I am very confused and mixed up.                      Я РАСТЕРЯЛАСЬ И СОВСЕМ ЗАПУТАЛАСЬ", _
                "I am very confused and mixed up.                      Я РАСТЕРЯЛСЯ И СОВСЕМ ЗАПУТАЛСЯ", _
                "I can do it.                                                                Я МОГУ ЭТО СДЕЛАТЬ", _
                "I did not sleep well last night.                                  Я НЕ ВЫСПАЛАСЬ ЭТОЙ НОЧЬЮ", _
                "I did not sleep well last night.                                  Я НЕ ВЫСПАЛСЯ ЭТОЙ НОЧЬЮ", _
                "I had better go home.                                            ПОЙДУКА Я ЛУЧШЕ ДОМОЙ", _
                "I haven't done anything about it.                          Я НИЧЕГО НЕ СДЕЛАЛ НАСЧЁТ ЭТОГО", _
                "I heard it on the radio.                                             Я СЛЫШАЛ ЭТО ПО РАДИО", _
                "I heard it on the radio.                                             Я СЛЫШАЛА ЭТО ПО РАДИО", _
                "I heard it on the T.V.                                              Я СЛЫШАЛ ЭТО ПО ТЕЛЕВИЗОРУ", _
                "I heard it on the T.V.                                              Я СЛЫШАЛА ЭТО ПО ТЕЛЕВИЗОРУ", _
                "I hope so.                                                              Я ТОЖЕ НАДЕЮСЬ", _
                "I know what I'm doing .                                            Я ЗНАЮ ЧТО Я ДЕЛАЮ", _
                "I made a bargain.                                               Я ЗАКЛЮЧИЛ СДЕЛКУ", _
                "I made a bargain.                                               Я ЗАКЛЮЧИЛА СДЕЛКУ", _
                "I made it.                                                                Я ЭТО СДЕЛАЛ", _
                "I met her a  year ago.(w>w)                           Я ПОЗНАКОМИЛАСЬ С НЕЙ ГОД ТОМУ НАЗАД", _
                "I met her a month ago.(m>w)                          Я ПОЗНАКОМИЛСЯ С НЕЙ МЕСЯЦ ТОМУ НАЗАД", _
                "I met her a month ago.(w>w)                          Я ПОЗНАКОМИЛАСЬ С НЕЙ МЕСЯЦ ТОМУ НАЗАД", _
                "I met her a week ago.(m>w)                            Я ПОЗНАКОМИЛСЯ С НЕЙ НЕДЕЛЮ ТОМУ НАЗАД", _
                "I met her a week ago.(w>w)                            Я ПОЗНАКОМИЛАСЬ С НЕЙ НЕДЕЛЮ ТОМУ НАЗАД", _
                "I met her a year ago.(m>w)                            Я ПОЗНАКОМИЛСЯ С НЕЙ ГОД ТОМУ НАЗАД", _
                "I met him a  year ago.(m>m)                           Я ПОЗНАКОМИЛСЯ С НИМ ГОД ТОМУ НАЗАД", _
                "I met him a  year ago.(w>m)                           Я ПОЗНАКОМИЛАСЬ С НИМ ГОД ТОМУ НАЗАД", _
                "I met him a month ago.(m>m)                          Я ПОЗНАКОМИЛСЯ С НИМ МЕСЯЦ ТОМУ НАЗАД", _
                "I met him a month ago.(w>m)                          Я ПОЗНАКОМИЛАСЬ С НИМ МЕСЯЦ ТОМУ НАЗАД", _
                "I met him a week ago.(m>m)                            Я ПОЗНАКОМИЛСЯ С НИМ НЕДЕЛЮ ТОМУ НАЗАД", _
                "I met him a week ago.(w>m)                            Я ПОЗНАКОМИЛАСЬ С НИМ НЕДЕЛЮ ТОМУ НАЗАД", _
                "I met them a  year ago.(m)                              Я ПОЗНАКОМИЛСЯ С НИМИ ГОД ТОМУ НАЗАД  ", _
                "I met them a  year ago.(w)                              Я ПОЗНАКОМИЛАСЬ С НИМИ ГОД ТОМУ НАЗАД  ", _
                "I met them a month ago.(m)                             Я ПОЗНАКОМИЛСЯ С НИМИ МЕСЯЦ ТОМУ НАЗАД  ", _
                "I met them a month ago.(w)                             Я ПОЗНАКОМИЛАСЬ С НИМИ МЕСЯЦ ТОМУ НАЗАД  ", _
                "I met them a week ago.(m)                               Я ПОЗНАКОМИЛСЯ С НИМИ  НЕДЕЛЮ ТОМУ НАЗАД     ", _
                "I met them a week ago.(w)                               Я ПОЗНАКОМИЛАСЬ С НИМИ  НЕДЕЛЮ ТОМУ НАЗАД                ", _
                "I must earn money for the family.                       Я ДОЛЖЕН ЗАРАБОТАТЬ ДЕНЬГИ ДЛЯ СЕМЬИ", _
                "I need a little help.                                                 МНЕ НУЖНО НЕМНОЖКО ПОМОЧЬ", _
                "I need to learn a lot more.                                   Я ДОЛЖЕН МНОГОМУ ЕЩЁ НАУЧИТЬСЯ", _
                "I owe you.                                                         Я ТВОЙ ДОЛЖНИК", _
                "I saw it.                                                                Я ВИДЕЛ ЭТО", _
                "I should never have come.                                       ЛУЧШЕ Б Я СЮДА НЕ ПРИХОДИЛ", _
                "I thank you very much for your help.                       Я БЛАГОДАРЕН ТЕБЕ ЗА ПОМОЩЬ", _
                "I want to play with you.                                            Я ХОЧУ С ТОБОЙ ИГРАТЬ", _
                "I want you to tell me the story again.                       РАССКАЖИ ВСЁ СНОВА", _
                "I was wondering if I could borrow it for a few days.       ИНТЕРЕСНО МОГУ Я ЗАНЯТЬ ЭТО НА 2-3 ДНЯ", _
                "I will go slowly.                                                              Я ПОТИХОНЬКУ СДЕЛАЮ ( МЕДЛЕННО )", _
                "I would like to see that.                                                 Я ХОЧУ ЭТО ВИДЕТЬ", _
                "It's beautiful.                                                                 ЭТО ПРЕКРАСНО", _
                "It's nice to see you.                                                        РАД ТЕБЯ ВИДЕТЬ", _
                "It's the only way to get out of this pit and live a pleasant life. ЭТО ТОЛЬКО ПОМОЖЕТ ВЫЛЕЗТИ ИЗ БОЛОТА В ЖИЗНЬ", _
                "It's time to pray.                                                         ВРЕМЯ ПОМОЛИТЬСЯ", _
                "It's too bad.                                                               ЭТО ХРЕНОВО", _
                "It's too dangerous.                                                    ЭТО СЛИШКОМ ОПАСНО", _
                "It does every day.                                                      ЭТО СЛУЧАЕТЬСЯ КАЖДЫЙ ДЕНЬ", _
                "It does every hour.                                                     ЭТО СЛУЧАЕТЬСЯ КАЖДЫЙ ЧАС", _
                "It does every month.                                                  ЭТО СЛУЧАЕТЬСЯ КАЖДЫЙ МЕСЯЦ", _
                "It does every year.                                                   ЭТО СЛУЧАЕТЬСЯ КАЖДЫЙ ГОД", _
                "It is true!                                                                   ЭТО ПРАВДА!", _
                "Let's do it.                                                                 ДАВАЙ ЭТО СДЕЛАЕМ", _
                "Let's keep this between you and me.                      ПУСТЬ ЭТО ОСТАНЕТСЯ МЕЖДУ НАМИ", _
                "m = man , w = woman                                             М = МУЖЧИНА  , W = ЖЕНЩИНА", _
                "my back is bothering me again.                               ОПЯТЬ МОЯ СПИНА РАЗБОЛЕЛАСЬ", _
                "my legs are bothering me again.                             ОПЯТЬ МОЯ НОГА РАЗБОЛЕЛАСЬ", _
                "Of course I did.                                                        КОНЕЧНО Я СДЕЛАЛ", _
                "She's been trying to find you.                                 ОНА ПЫТАЛАСЬ ТЕБЯ НАЙТИ", _
                "She's done it again.                                                 ОНА ОПЯТЬ ЭТО СДЕЛАЛА", _
                "she did not sleep well last night                               ОНА ПЛОХО СПАЛА ЭТОЙ НОЧЬЮ", _
                "She hired me.                                                            ОНA  НАНЯЛA  МЕНЯ", _
                "She hired me.                                                          ОНА НАНЯЛА МЕНЯ", _
                "She is glad you made it (w>m)                                ОНА  РАДА ЧТО ТЫ ЭТО СДЕЛАЛ", _
                "She is glad you made it (w>w)                                ОНА  РАДА ЧТО ТЫ ЭТО СДЕЛАЛА", _
                "She must earn money for the family.                      ОНА ДОЛЖЕНА ЗАРАБОТАТЬ ДЕНЬГИ ДЛЯ СЕМЬИ", _
                "She needs to learn a lot more.                                ОНА ДОЛЖНА МНОГОМУ ЕЩЁ НАУЧИТЬСЯ", _
                "She thanks you very much for your help.               ОНА БЛАГОДАРНА ТЕБЕ ЗА ПОМОЩЬ", _
                "She wants to play with you.                                    ОНА ХОЧЕТ С ТОБОЙ ИГРАТЬ", _
                "Smells good.                                                            ПАХНЕТ ВКУСНО", _
                "Strange.                                                                  СТРАННО", _
                "tell me again.                                                           РАСКАЖИ ОПЯТЬ ( повтори )", _
                "tell me more.                                                            РАСКАЖИ ПОДРОБНО", _
                "That's fun.                                                               ЭТО СМЕШНО", _
                "That's right.                                                             ЭТО ТОЧНО", _
                "The newscaster just said so!                                  ТЕЛЕВЕДУЩИЙ  ТОЛЬКО ЧТО СКАЗАЛ ЭТО!       ", _
                "The papers must be filed soon.                               БУМАГИ ДОЛЖНЫ БЫТЬ ЗАПОЛНЕНЫ СКОРО", _
                "They've been trying to find you.                            ОНИ ПЫТАЛИСЬ ТЕБЯ НАЙТИ", _
                "They've done it again.                                            ОНИ ОПЯТЬ ЭТО СДЕЛАЛИ", _
                "They are glad you made it.(They>m)                    ОНИ РАДЫ ЧТО ТЫ ЭТО СДЕЛАЛ", _
                "They are glad you made it.(They>w)                    ОНИ РАДЫ ЧТО ТЫ ЭТО СДЕЛАЛА", _
                "They can do it.                                                      ОНИ МОГУТ ЭТО СДЕЛАТЬ", _
                "They hired me.                                                      ОНИ НАНЯЛИ МЕНЯ", _
                "They may come here.                                           ОНИ МОГУТ ПРИЙТИ СЮДА", _
                "They must earn money for the family.                  ОНИ ДОЛЖЕНЫ ЗАРАБОТАТЬ ДЕНЬГИ ДЛЯ СЕМЬИ", _
                "They need to learn a lot more.                             ОНИ ДОЛЖНЫ МНОГОМУ ЕЩЁ НАУЧИТЬСЯ", _
                "They thank you very much for your help.            ОНИ БЛАГОДАРНЫ ТЕБЕ ЗА ПОМОЩЬ", _
                "They want to play with you.                                ОНИ ХОТЯТ С ТОБОЙ ИГРАТЬ", _
                "Think harder.                                                        ПОДУМАЙ КАК СЛЕДУЕТ", _
                "This is really dumb.                                              ЭТО ДЕЙСТВИТЕЛЬНО ГЛУПО", _
                "This news will make my family very happy.         ТАКИЕ НОВОСТИ МОЮ СЕМЬЮ ОБРАДУЮТ", _
                "Throw me the ball.                                               КИНЬ МНЕ МЯЧ", _
                "Times are changing.                                            ВРЕМЕНА МЕНЯЮТЬСЯ", _
                "Toss the ball.                                                      КИНЬ МЯЧ", _
                "Wait a minute.                                                    ПОДОЖДИ МИНУТКУ", _
                "We'll be fined if we don't do it.                            НАС ОШТРАФУЮТ ЕСЛИ МЫ ЭТОГО НЕ СДЕЛАЕМ", _
                "We'll be up all night.                                            НАМ НЕ СПАТЬ ЭТОЙ НОЧЪЮ", _
                "We'll have to wait and see.                                 НАДО ПОДОЖДАТЬ И ПОСМОТРЕТЬ", _
                "We are glad you made it. (We>m)                     МЫ РАДЫ ЧТО ТЫ ЭТО СДЕЛАЛ", _
                "We are glad you made it. (We>w)                     МЫ РАДЫ ЧТО ТЫ ЭТО СДЕЛАЛА", _
                "We can do it.                                                       МЫ МОЖЕМ ЭТО СДЕЛАТЬ", _
                "We don't have any money.                                 У НАС КОНЧИЛИСЬ ДЕНЬГИ", _
                "we have a cold short summer, mostly severe winter. ХОЛОДНОЕ КОРОТКОЕ ЛЕТО,ХОЛОДНАЯ ЗИМА ", _
                "We have a cool short summer, severe winter. У НАС ПРОХЛАДНОЕ КОРОТКОЕ ЛЕТО,ХОЛОДНАЯ ЗИМА", _
                "We have a long summer, mild winter.               У НАС ДЛИННОЕ ЛЕТО,МЯГКАЯ ЗИМА", _
                "We have a warm short summer, sever winter. У НАС ТЁПЛОЕ КОРОТКОЕ ЛЕТО, ХОЛОДНАЯ ЗИМА", _
                "We may not get home today.                            ВОЗМОЖНО СЕГОДНЯ НАМ ДОМОЙ НЕ ПОПАСТЬ", _
                "We may not get home tomorrow.                      ВОЗМОЖНО ЗАВТРА НАМ ДОМОЙ НЕ ПОПАСТЬ                 ", _
                "You are old enough.                                                  ТЫ УЖЕ  ВЗРОСЛАЯ", _
                "You are old enough.                                                  ТЫ УЖЕ  ВЗРОСЛЫЙ", _
                "You are very smart.                                                   ТЫ ОЧЕНЬ УМНЫЙ", _
                "You can do it .                                                            ТЫ МОЖЕШ ЭТО СДЕЛАТЬ", _
                "You did not sleep well last night.                                ТЫ ПЛОХО СПАЛА ЭТОЙ НОЧЬЮ", _
                "You did not sleep well last night.                               ТЫ ПЛОХО СПАЛ ЭТОЙ НОЧЬЮ", _
                "You have never talked to me like this before.            ТЫ РАНЬШЕ НИКОГДА НЕ ГОВОРИЛ ТАК СО МНОЙ ", _
                "You have never talked to me like this before.            ТЫ РАНЬШЕ НИКОГДА НЕ ГОВОРИЛА ТАК СО МНОЙ ", _
                "You have to be careful.                                              ТЫ ДОЛЖЕН БЫТЬ ОСТОРОЖЕН", _
                "You have to be careful.                                              ТЫ ДОЛЖНА  БЫТЬ ОСТОРОЖНА", _
                "You may borrow it. (until...)                                       МОЖЕШ ЗАНЯТЬ ЭТО (ДО ...)", _
                "You must earn money for the family.                         ТЫ ДОЛЖЕН ЗАРАБОТАТЬ ДЕНЬГИ ДЛЯ СЕМЬИ", _
                "You need to learn a lot more.                                     ТЫ ДОЛЖЕН МНОГОМУ ЕЩЁ НАУЧИТЬСЯ", _
                "you will never be unhappy or starve if you fish.        ТЫ НИКОГДА НЕ БУДЕШ НЕСЧАСТЕН ИЛИ ГОЛОДЕН ЕСЛИ ТЫ РЫБАК", _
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
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.Location = New System.Drawing.Point(0, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 24)
        Me.Label13.TabIndex = 41
        '
        'AxTextToSpeech1
        '
        Me.AxTextToSpeech1.Enabled = True
        Me.AxTextToSpeech1.Location = New System.Drawing.Point(672, 88)
        Me.AxTextToSpeech1.Name = "AxTextToSpeech1"
        Me.AxTextToSpeech1.OcxState = CType(resources.GetObject("AxTextToSpeech1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxTextToSpeech1.Size = New System.Drawing.Size(88, 80)
        Me.AxTextToSpeech1.TabIndex = 42
        Me.AxTextToSpeech1.Visible = False
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(0, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(453, 32)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "QUESTION                                        ВОПРОС"
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(0, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(453, 32)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "RESPOND                                        ОТВЕТ"
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(0, 560)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(776, 24)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "STATEMENT(RESPOND)                                            УТВЕРЖДЕНИЕ(О" & _
            "ТВЕТ)"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Silver
        Me.Button2.Location = New System.Drawing.Point(450, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(18, 24)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = "R"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Silver
        Me.Button3.Location = New System.Drawing.Point(450, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(18, 24)
        Me.Button3.TabIndex = 48
        Me.Button3.Text = "R"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Silver
        Me.Button4.Location = New System.Drawing.Point(757, 560)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(18, 24)
        Me.Button4.TabIndex = 49
        Me.Button4.Text = "R"
        '
        'Text1
        '
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text1.Location = New System.Drawing.Point(368, 384)
        Me.Text1.MaxLength = 1
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.Size = New System.Drawing.Size(16, 13)
        Me.Text1.TabIndex = 50
        Me.Text1.Text = "P"
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text2
        '
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text2.Location = New System.Drawing.Point(384, 384)
        Me.Text2.MaxLength = 1
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.Size = New System.Drawing.Size(16, 13)
        Me.Text2.TabIndex = 51
        Me.Text2.Text = "R"
        Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text3
        '
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text3.Location = New System.Drawing.Point(400, 384)
        Me.Text3.MaxLength = 1
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.Size = New System.Drawing.Size(16, 13)
        Me.Text3.TabIndex = 52
        Me.Text3.Text = "E"
        Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text4
        '
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text4.Location = New System.Drawing.Point(416, 384)
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.Size = New System.Drawing.Size(16, 13)
        Me.Text4.TabIndex = 53
        Me.Text4.Text = "S"
        Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text5
        '
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text5.Location = New System.Drawing.Point(432, 384)
        Me.Text5.MaxLength = 1
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.Size = New System.Drawing.Size(16, 13)
        Me.Text5.TabIndex = 54
        Me.Text5.Text = "S"
        Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text6
        '
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text6.Location = New System.Drawing.Point(448, 384)
        Me.Text6.MaxLength = 1
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.Size = New System.Drawing.Size(16, 13)
        Me.Text6.TabIndex = 55
        Me.Text6.Text = ""
        Me.Text6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text7
        '
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text7.Location = New System.Drawing.Point(464, 384)
        Me.Text7.Name = "Text7"
        Me.Text7.ReadOnly = True
        Me.Text7.Size = New System.Drawing.Size(16, 13)
        Me.Text7.TabIndex = 56
        Me.Text7.Text = "C"
        Me.Text7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text8
        '
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text8.Location = New System.Drawing.Point(480, 384)
        Me.Text8.Name = "Text8"
        Me.Text8.ReadOnly = True
        Me.Text8.Size = New System.Drawing.Size(16, 13)
        Me.Text8.TabIndex = 57
        Me.Text8.Text = "L"
        Me.Text8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text9
        '
        Me.Text9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text9.Location = New System.Drawing.Point(496, 384)
        Me.Text9.Name = "Text9"
        Me.Text9.ReadOnly = True
        Me.Text9.Size = New System.Drawing.Size(16, 13)
        Me.Text9.TabIndex = 58
        Me.Text9.Text = "E"
        Me.Text9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text10
        '
        Me.Text10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text10.Location = New System.Drawing.Point(512, 384)
        Me.Text10.Name = "Text10"
        Me.Text10.ReadOnly = True
        Me.Text10.Size = New System.Drawing.Size(16, 13)
        Me.Text10.TabIndex = 59
        Me.Text10.Text = "A"
        Me.Text10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text11
        '
        Me.Text11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text11.Location = New System.Drawing.Point(528, 384)
        Me.Text11.Name = "Text11"
        Me.Text11.ReadOnly = True
        Me.Text11.Size = New System.Drawing.Size(16, 13)
        Me.Text11.TabIndex = 60
        Me.Text11.Text = "R"
        Me.Text11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text12
        '
        Me.Text12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text12.Location = New System.Drawing.Point(544, 384)
        Me.Text12.Name = "Text12"
        Me.Text12.ReadOnly = True
        Me.Text12.Size = New System.Drawing.Size(16, 13)
        Me.Text12.TabIndex = 61
        Me.Text12.Text = ""
        Me.Text12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text13
        '
        Me.Text13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text13.Location = New System.Drawing.Point(560, 384)
        Me.Text13.Name = "Text13"
        Me.Text13.ReadOnly = True
        Me.Text13.Size = New System.Drawing.Size(16, 13)
        Me.Text13.TabIndex = 62
        Me.Text13.Text = "B"
        Me.Text13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text14
        '
        Me.Text14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text14.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text14.Location = New System.Drawing.Point(576, 384)
        Me.Text14.Name = "Text14"
        Me.Text14.ReadOnly = True
        Me.Text14.Size = New System.Drawing.Size(16, 13)
        Me.Text14.TabIndex = 63
        Me.Text14.Text = "U"
        Me.Text14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text15
        '
        Me.Text15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text15.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text15.Location = New System.Drawing.Point(592, 384)
        Me.Text15.Name = "Text15"
        Me.Text15.ReadOnly = True
        Me.Text15.Size = New System.Drawing.Size(16, 13)
        Me.Text15.TabIndex = 64
        Me.Text15.Text = "T"
        Me.Text15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text16
        '
        Me.Text16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text16.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text16.Location = New System.Drawing.Point(608, 384)
        Me.Text16.Name = "Text16"
        Me.Text16.ReadOnly = True
        Me.Text16.Size = New System.Drawing.Size(16, 13)
        Me.Text16.TabIndex = 65
        Me.Text16.Text = "T"
        Me.Text16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text17
        '
        Me.Text17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text17.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text17.Location = New System.Drawing.Point(624, 384)
        Me.Text17.Name = "Text17"
        Me.Text17.ReadOnly = True
        Me.Text17.Size = New System.Drawing.Size(16, 13)
        Me.Text17.TabIndex = 66
        Me.Text17.Text = "O"
        Me.Text17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text18
        '
        Me.Text18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text18.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text18.Location = New System.Drawing.Point(640, 384)
        Me.Text18.Name = "Text18"
        Me.Text18.ReadOnly = True
        Me.Text18.Size = New System.Drawing.Size(16, 13)
        Me.Text18.TabIndex = 67
        Me.Text18.Text = "N"
        Me.Text18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text19
        '
        Me.Text19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text19.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text19.Location = New System.Drawing.Point(656, 384)
        Me.Text19.Name = "Text19"
        Me.Text19.ReadOnly = True
        Me.Text19.Size = New System.Drawing.Size(16, 13)
        Me.Text19.TabIndex = 68
        Me.Text19.Text = ""
        Me.Text19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text20
        '
        Me.Text20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text20.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Text20.Location = New System.Drawing.Point(672, 384)
        Me.Text20.Name = "Text20"
        Me.Text20.ReadOnly = True
        Me.Text20.Size = New System.Drawing.Size(16, 13)
        Me.Text20.TabIndex = 69
        Me.Text20.Text = ""
        Me.Text20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button5
        '
        Me.Button5.ForeColor = System.Drawing.Color.Silver
        Me.Button5.Location = New System.Drawing.Point(736, 408)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(56, 24)
        Me.Button5.TabIndex = 70
        Me.Button5.Text = "READ"
        '
        'Button6
        '
        Me.Button6.ForeColor = System.Drawing.Color.Silver
        Me.Button6.Location = New System.Drawing.Point(736, 440)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(56, 24)
        Me.Button6.TabIndex = 71
        Me.Button6.Text = "CLEAR"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Green
        Me.Button7.ForeColor = System.Drawing.Color.Yellow
        Me.Button7.Location = New System.Drawing.Point(392, 408)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(24, 24)
        Me.Button7.TabIndex = 72
        Me.Button7.TabStop = False
        Me.Button7.Text = "Ё"
        '
        'Button8
        '
        Me.Button8.ForeColor = System.Drawing.Color.Yellow
        Me.Button8.Location = New System.Drawing.Point(392, 440)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(24, 24)
        Me.Button8.TabIndex = 73
        Me.Button8.TabStop = False
        Me.Button8.Text = "Й"
        '
        'Button9
        '
        Me.Button9.ForeColor = System.Drawing.Color.Yellow
        Me.Button9.Location = New System.Drawing.Point(420, 440)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(24, 24)
        Me.Button9.TabIndex = 74
        Me.Button9.TabStop = False
        Me.Button9.Text = "Ц"
        '
        'Button10
        '
        Me.Button10.ForeColor = System.Drawing.Color.Yellow
        Me.Button10.Location = New System.Drawing.Point(448, 440)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(24, 24)
        Me.Button10.TabIndex = 75
        Me.Button10.TabStop = False
        Me.Button10.Text = "У"
        '
        'Button11
        '
        Me.Button11.ForeColor = System.Drawing.Color.Yellow
        Me.Button11.Location = New System.Drawing.Point(476, 440)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(24, 24)
        Me.Button11.TabIndex = 76
        Me.Button11.TabStop = False
        Me.Button11.Text = "К"
        '
        'Button12
        '
        Me.Button12.ForeColor = System.Drawing.Color.Yellow
        Me.Button12.Location = New System.Drawing.Point(504, 440)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(24, 24)
        Me.Button12.TabIndex = 77
        Me.Button12.TabStop = False
        Me.Button12.Text = "Е"
        '
        'Button13
        '
        Me.Button13.ForeColor = System.Drawing.Color.Yellow
        Me.Button13.Location = New System.Drawing.Point(532, 440)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(24, 24)
        Me.Button13.TabIndex = 78
        Me.Button13.TabStop = False
        Me.Button13.Text = "Н"
        '
        'Button14
        '
        Me.Button14.ForeColor = System.Drawing.Color.Yellow
        Me.Button14.Location = New System.Drawing.Point(560, 440)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(24, 24)
        Me.Button14.TabIndex = 79
        Me.Button14.TabStop = False
        Me.Button14.Text = "Г"
        '
        'Button15
        '
        Me.Button15.ForeColor = System.Drawing.Color.Yellow
        Me.Button15.Location = New System.Drawing.Point(588, 440)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(24, 24)
        Me.Button15.TabIndex = 80
        Me.Button15.TabStop = False
        Me.Button15.Text = "Ш"
        '
        'Button16
        '
        Me.Button16.ForeColor = System.Drawing.Color.Yellow
        Me.Button16.Location = New System.Drawing.Point(616, 440)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(24, 24)
        Me.Button16.TabIndex = 81
        Me.Button16.TabStop = False
        Me.Button16.Text = "Щ"
        '
        'Button17
        '
        Me.Button17.ForeColor = System.Drawing.Color.Yellow
        Me.Button17.Location = New System.Drawing.Point(644, 440)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(24, 24)
        Me.Button17.TabIndex = 82
        Me.Button17.TabStop = False
        Me.Button17.Text = "З"
        '
        'Button18
        '
        Me.Button18.ForeColor = System.Drawing.Color.Yellow
        Me.Button18.Location = New System.Drawing.Point(672, 440)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(24, 24)
        Me.Button18.TabIndex = 83
        Me.Button18.TabStop = False
        Me.Button18.Text = "Х"
        '
        'Button19
        '
        Me.Button19.ForeColor = System.Drawing.Color.Yellow
        Me.Button19.Location = New System.Drawing.Point(700, 440)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(24, 24)
        Me.Button19.TabIndex = 84
        Me.Button19.TabStop = False
        Me.Button19.Text = "Ъ"
        '
        'Button20
        '
        Me.Button20.ForeColor = System.Drawing.Color.Yellow
        Me.Button20.Location = New System.Drawing.Point(400, 472)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(24, 24)
        Me.Button20.TabIndex = 85
        Me.Button20.TabStop = False
        Me.Button20.Text = "Ф"
        '
        'Button21
        '
        Me.Button21.ForeColor = System.Drawing.Color.Yellow
        Me.Button21.Location = New System.Drawing.Point(429, 472)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(24, 24)
        Me.Button21.TabIndex = 86
        Me.Button21.TabStop = False
        Me.Button21.Text = "Ы"
        '
        'Button22
        '
        Me.Button22.ForeColor = System.Drawing.Color.Yellow
        Me.Button22.Location = New System.Drawing.Point(458, 472)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(24, 24)
        Me.Button22.TabIndex = 87
        Me.Button22.TabStop = False
        Me.Button22.Text = "В"
        '
        'Button23
        '
        Me.Button23.ForeColor = System.Drawing.Color.Yellow
        Me.Button23.Location = New System.Drawing.Point(487, 472)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(24, 24)
        Me.Button23.TabIndex = 88
        Me.Button23.TabStop = False
        Me.Button23.Text = "А"
        '
        'Button24
        '
        Me.Button24.ForeColor = System.Drawing.Color.Yellow
        Me.Button24.Location = New System.Drawing.Point(516, 472)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(24, 24)
        Me.Button24.TabIndex = 89
        Me.Button24.TabStop = False
        Me.Button24.Text = "П"
        '
        'Button25
        '
        Me.Button25.ForeColor = System.Drawing.Color.Yellow
        Me.Button25.Location = New System.Drawing.Point(545, 472)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(24, 24)
        Me.Button25.TabIndex = 90
        Me.Button25.TabStop = False
        Me.Button25.Text = "Р"
        '
        'Button26
        '
        Me.Button26.ForeColor = System.Drawing.Color.Yellow
        Me.Button26.Location = New System.Drawing.Point(574, 472)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(24, 24)
        Me.Button26.TabIndex = 91
        Me.Button26.TabStop = False
        Me.Button26.Text = "О"
        '
        'Button27
        '
        Me.Button27.ForeColor = System.Drawing.Color.Yellow
        Me.Button27.Location = New System.Drawing.Point(603, 472)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(24, 24)
        Me.Button27.TabIndex = 92
        Me.Button27.TabStop = False
        Me.Button27.Text = "Л"
        '
        'Button28
        '
        Me.Button28.ForeColor = System.Drawing.Color.Yellow
        Me.Button28.Location = New System.Drawing.Point(632, 472)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(24, 24)
        Me.Button28.TabIndex = 93
        Me.Button28.TabStop = False
        Me.Button28.Text = "Д"
        '
        'Button29
        '
        Me.Button29.ForeColor = System.Drawing.Color.Yellow
        Me.Button29.Location = New System.Drawing.Point(661, 472)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(24, 24)
        Me.Button29.TabIndex = 94
        Me.Button29.TabStop = False
        Me.Button29.Text = "Ж"
        '
        'Button30
        '
        Me.Button30.ForeColor = System.Drawing.Color.Yellow
        Me.Button30.Location = New System.Drawing.Point(690, 472)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(24, 24)
        Me.Button30.TabIndex = 95
        Me.Button30.TabStop = False
        Me.Button30.Text = "Э"
        '
        'Button31
        '
        Me.Button31.ForeColor = System.Drawing.Color.Yellow
        Me.Button31.Location = New System.Drawing.Point(424, 504)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(24, 24)
        Me.Button31.TabIndex = 96
        Me.Button31.TabStop = False
        Me.Button31.Text = "Я"
        '
        'Button32
        '
        Me.Button32.ForeColor = System.Drawing.Color.Yellow
        Me.Button32.Location = New System.Drawing.Point(456, 504)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(24, 24)
        Me.Button32.TabIndex = 97
        Me.Button32.TabStop = False

    End Sub

#End Region

End Class
