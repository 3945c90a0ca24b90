Partial Public Class Tolmatch
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Button32
        '
        Button32.Text = "Ч"
        '
        'Button33
        '
        Button33.ForeColor = System.Drawing.Color.Yellow
        Button33.Location = New System.Drawing.Point(488, 504)
        Button33.Name = "Button33"
        Button33.Size = New System.Drawing.Size(24, 24)
        Button33.TabIndex = 98
        Button33.TabStop = False
        Button33.Text = "С"
        '
        'Button34
        '
        Button34.ForeColor = System.Drawing.Color.Yellow
        Button34.Location = New System.Drawing.Point(520, 504)
        Button34.Name = "Button34"
        Button34.Size = New System.Drawing.Size(24, 24)
        Button34.TabIndex = 99
        Button34.TabStop = False
        Button34.Text = "М"
        '
        'Button35
        '
        Button35.ForeColor = System.Drawing.Color.Yellow
        Button35.Location = New System.Drawing.Point(552, 504)
        Button35.Name = "Button35"
        Button35.Size = New System.Drawing.Size(24, 24)
        Button35.TabIndex = 100
        Button35.TabStop = False
        Button35.Text = "И"
        '
        'Button36
        '
        Button36.ForeColor = System.Drawing.Color.Yellow
        Button36.Location = New System.Drawing.Point(584, 504)
        Button36.Name = "Button36"
        Button36.Size = New System.Drawing.Size(24, 24)
        Button36.TabIndex = 101
        Button36.TabStop = False
        Button36.Text = "Т"
        '
        'Button37
        '
        Button37.ForeColor = System.Drawing.Color.Yellow
        Button37.Location = New System.Drawing.Point(616, 504)
        Button37.Name = "Button37"
        Button37.Size = New System.Drawing.Size(24, 24)
        Button37.TabIndex = 102
        Button37.TabStop = False
        Button37.Text = "Ь"
        '
        'Button38
        '
        Button38.ForeColor = System.Drawing.Color.Yellow
        Button38.Location = New System.Drawing.Point(648, 504)
        Button38.Name = "Button38"
        Button38.Size = New System.Drawing.Size(24, 24)
        Button38.TabIndex = 103
        Button38.TabStop = False
        Button38.Text = "Б"
        '
        'Button39
        '
        Button39.ForeColor = System.Drawing.Color.Yellow
        Button39.Location = New System.Drawing.Point(680, 504)
        Button39.Name = "Button39"
        Button39.Size = New System.Drawing.Size(24, 24)
        Button39.TabIndex = 104
        Button39.TabStop = False
        Button39.Text = "Ю"
        '
        'Button40
        '
        Button40.ForeColor = System.Drawing.Color.Yellow
        Button40.Location = New System.Drawing.Point(672, 408)
        Button40.Name = "Button40"
        Button40.Size = New System.Drawing.Size(24, 24)
        Button40.TabIndex = 105
        Button40.TabStop = False
        Button40.Text = "!"
        '
        'Button41
        '
        Button41.ForeColor = System.Drawing.Color.Yellow
        Button41.Location = New System.Drawing.Point(704, 408)
        Button41.Name = "Button41"
        Button41.Size = New System.Drawing.Size(24, 24)
        Button41.TabIndex = 106
        Button41.TabStop = False
        Button41.Text = "?"
        '
        'btn180
        '
        btn180.ForeColor = System.Drawing.Color.Yellow
        btn180.Location = New System.Drawing.Point(592, 176)
        btn180.Name = "btn180"
        btn180.Size = New System.Drawing.Size(40, 32)
        btn180.TabIndex = 110
        btn180.Text = "180 wpm"
        '
        'btn160
        '
        btn160.ForeColor = System.Drawing.Color.Yellow
        btn160.Location = New System.Drawing.Point(640, 176)
        btn160.Name = "btn160"
        btn160.Size = New System.Drawing.Size(40, 32)
        btn160.TabIndex = 111
        btn160.Text = "160 wpm"
        '
        'btn140
        '
        btn140.ForeColor = System.Drawing.Color.Yellow
        btn140.Location = New System.Drawing.Point(688, 176)
        btn140.Name = "btn140"
        btn140.Size = New System.Drawing.Size(40, 32)
        btn140.TabIndex = 112
        btn140.Text = "140 wpm"
        '
        'btn120
        '
        btn120.ForeColor = System.Drawing.Color.Yellow
        btn120.Location = New System.Drawing.Point(592, 216)
        btn120.Name = "btn120"
        btn120.Size = New System.Drawing.Size(40, 32)
        btn120.TabIndex = 113
        btn120.Text = "120 wpm"
        '
        'btn100
        '
        btn100.ForeColor = System.Drawing.Color.Yellow
        btn100.Location = New System.Drawing.Point(640, 216)
        btn100.Name = "btn100"
        btn100.Size = New System.Drawing.Size(40, 32)
        btn100.TabIndex = 114
        btn100.Text = "100 wpm"
        '
        'btn80
        '
        btn80.ForeColor = System.Drawing.Color.Yellow
        btn80.Location = New System.Drawing.Point(688, 216)
        btn80.Name = "btn80"
        btn80.Size = New System.Drawing.Size(40, 32)
        btn80.TabIndex = 115
        btn80.Text = "80 wpm"
        '
        'Label17
        '
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.Yellow
        Label17.Location = New System.Drawing.Point(624, 136)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(64, 40)
        Label17.TabIndex = 119
        Label17.Text = "SPEECH SPEED"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSave
        '
        btnSave.ForeColor = System.Drawing.Color.Silver
        btnSave.Location = New System.Drawing.Point(728, 264)
        btnSave.Name = "btnSave"
        btnSave.Size = New System.Drawing.Size(56, 24)
        btnSave.TabIndex = 120
        btnSave.Text = "SAVE"
        '
        'btnRemove
        '
        btnRemove.ForeColor = System.Drawing.Color.Silver
        btnRemove.Location = New System.Drawing.Point(728, 296)
        btnRemove.Name = "btnRemove"
        btnRemove.Size = New System.Drawing.Size(64, 24)
        btnRemove.TabIndex = 121
        btnRemove.Text = "REMOVE"
        '
        'btnSpace
        '
        btnSpace.ForeColor = System.Drawing.Color.Yellow
        btnSpace.Location = New System.Drawing.Point(480, 536)
        btnSpace.Name = "btnSpace"
        btnSpace.Size = New System.Drawing.Size(168, 16)
        btnSpace.TabIndex = 125
        btnSpace.TabStop = False
        btnSpace.Text = "space"
        '
        'btn0
        '
        btn0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btn0.ForeColor = System.Drawing.Color.Yellow
        btn0.Location = New System.Drawing.Point(440, 408)
        btn0.Name = "btn0"
        btn0.Size = New System.Drawing.Size(16, 18)
        btn0.TabIndex = 126
        btn0.TabStop = False
        btn0.Text = "0"
        '
        'btn1
        '
        btn1.ForeColor = System.Drawing.Color.Yellow
        btn1.Location = New System.Drawing.Point(462, 408)
        btn1.Name = "btn1"
        btn1.Size = New System.Drawing.Size(16, 18)
        btn1.TabIndex = 127
        btn1.TabStop = False
        btn1.Text = "1"
        '
        'btn2
        '
        btn2.ForeColor = System.Drawing.Color.Yellow
        btn2.Location = New System.Drawing.Point(484, 408)
        btn2.Name = "btn2"
        btn2.Size = New System.Drawing.Size(16, 18)
        btn2.TabIndex = 128
        btn2.TabStop = False
        btn2.Text = "2"
        '
        'btn3
        '
        btn3.ForeColor = System.Drawing.Color.Yellow
        btn3.Location = New System.Drawing.Point(506, 408)
        btn3.Name = "btn3"
        btn3.Size = New System.Drawing.Size(16, 18)
        btn3.TabIndex = 129
        btn3.TabStop = False
        btn3.Text = "3"
        '
        'btn4
        '
        btn4.ForeColor = System.Drawing.Color.Yellow
        btn4.Location = New System.Drawing.Point(528, 408)
        btn4.Name = "btn4"
        btn4.Size = New System.Drawing.Size(16, 18)
        btn4.TabIndex = 130
        btn4.TabStop = False
        btn4.Text = "4"
        '
        'btn5
        '
        btn5.ForeColor = System.Drawing.Color.Yellow
        btn5.Location = New System.Drawing.Point(550, 408)
        btn5.Name = "btn5"
        btn5.Size = New System.Drawing.Size(16, 18)
        btn5.TabIndex = 131
        btn5.TabStop = False
        btn5.Text = "5"
        '
        'btn6
        '
        btn6.ForeColor = System.Drawing.Color.Yellow
        btn6.Location = New System.Drawing.Point(572, 408)
        btn6.Name = "btn6"
        btn6.Size = New System.Drawing.Size(16, 18)
        btn6.TabIndex = 132
        btn6.TabStop = False
        btn6.Text = "6"
        '
        'btn7
        '
        btn7.ForeColor = System.Drawing.Color.Yellow
        btn7.Location = New System.Drawing.Point(594, 408)
        btn7.Name = "btn7"
        btn7.Size = New System.Drawing.Size(16, 18)
        btn7.TabIndex = 133
        btn7.TabStop = False
        btn7.Text = "7"
        '
        'btn8
        '
        btn8.ForeColor = System.Drawing.Color.Yellow
        btn8.Location = New System.Drawing.Point(616, 408)
        btn8.Name = "btn8"
        btn8.Size = New System.Drawing.Size(16, 18)
        btn8.TabIndex = 134
        btn8.TabStop = False
        btn8.Text = "8"
        '
        'btn9
        '
        btn9.ForeColor = System.Drawing.Color.Yellow
        btn9.Location = New System.Drawing.Point(638, 408)
        btn9.Name = "btn9"
        btn9.Size = New System.Drawing.Size(16, 18)
        btn9.TabIndex = 135
        btn9.TabStop = False
        btn9.Text = "9"
        '
        'boxEngTrans
        '
        boxEngTrans.Location = New System.Drawing.Point(368, 336)
        boxEngTrans.Name = "boxEngTrans"
        boxEngTrans.Size = New System.Drawing.Size(424, 20)
        boxEngTrans.TabIndex = 136
        boxEngTrans.Text = ""
        boxEngTrans.Visible = False
        '
        'BtnAddTrans
        '
        BtnAddTrans.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnAddTrans.ForeColor = System.Drawing.Color.Yellow
        BtnAddTrans.Location = New System.Drawing.Point(592, 264)
        BtnAddTrans.Name = "BtnAddTrans"
        BtnAddTrans.Size = New System.Drawing.Size(128, 56)
        BtnAddTrans.TabIndex = 137
        BtnAddTrans.Text = "Add english translation before saving  new word"
        BtnAddTrans.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text21
        '
        Text21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Text21.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Text21.Location = New System.Drawing.Point(688, 384)
        Text21.Name = "Text21"
        Text21.ReadOnly = True
        Text21.Size = New System.Drawing.Size(16, 13)
        Text21.TabIndex = 138
        Text21.Text = ""
        Text21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text22
        '
        Text22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Text22.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Text22.Location = New System.Drawing.Point(704, 384)
        Text22.Name = "Text22"
        Text22.ReadOnly = True
        Text22.Size = New System.Drawing.Size(16, 13)
        Text22.TabIndex = 139
        Text22.Text = ""
        Text22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text23
        '
        Text23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Text23.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Text23.Location = New System.Drawing.Point(720, 384)
        Text23.Name = "Text23"
        Text23.ReadOnly = True
        Text23.Size = New System.Drawing.Size(16, 13)
        Text23.TabIndex = 140
        Text23.Text = ""
        Text23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text24
        '
        Text24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Text24.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Text24.Location = New System.Drawing.Point(736, 384)
        Text24.Name = "Text24"
        Text24.ReadOnly = True
        Text24.Size = New System.Drawing.Size(16, 13)
        Text24.TabIndex = 141
        Text24.Text = ""
        Text24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text25
        '
        Text25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Text25.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Text25.Location = New System.Drawing.Point(752, 384)
        Text25.Name = "Text25"
        Text25.ReadOnly = True
        Text25.Size = New System.Drawing.Size(16, 13)
        Text25.TabIndex = 142
        Text25.Text = ""
        Text25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text26
        '
        Text26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Text26.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Text26.Location = New System.Drawing.Point(768, 384)
        Text26.Name = "Text26"
        Text26.ReadOnly = True
        Text26.Size = New System.Drawing.Size(16, 13)
        Text26.TabIndex = 143
        Text26.Text = ""
        Text26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text27
        '
        Text27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Text27.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Text27.Location = New System.Drawing.Point(784, 384)
        Text27.Name = "Text27"
        Text27.ReadOnly = True
        Text27.Size = New System.Drawing.Size(16, 13)
        Text27.TabIndex = 144
        Text27.Text = ""
        Text27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnBlue
        '
        btnBlue.BackColor = System.Drawing.Color.Blue
        btnBlue.Location = New System.Drawing.Point(776, 488)
        btnBlue.Name = "btnBlue"
        btnBlue.Size = New System.Drawing.Size(8, 16)
        btnBlue.TabIndex = 145
        '
        'Label18
        '
        Label18.ForeColor = System.Drawing.Color.Yellow
        Label18.Location = New System.Drawing.Point(736, 472)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(56, 16)
        Label18.TabIndex = 146
        Label18.Text = "BackColor"
        '
        'btnW
        '
        btnW.BackColor = System.Drawing.Color.White
        btnW.Location = New System.Drawing.Point(728, 488)
        btnW.Name = "btnW"
        btnW.Size = New System.Drawing.Size(8, 16)
        btnW.TabIndex = 147
        '
        'btnGreen
        '
        btnGreen.BackColor = System.Drawing.Color.Green
        btnGreen.Location = New System.Drawing.Point(764, 488)
        btnGreen.Name = "btnGreen"
        btnGreen.Size = New System.Drawing.Size(8, 16)
        btnGreen.TabIndex = 148
        '
        'btnRed
        '
        btnRed.BackColor = System.Drawing.Color.Red
        btnRed.Location = New System.Drawing.Point(740, 488)
        btnRed.Name = "btnRed"
        btnRed.Size = New System.Drawing.Size(8, 16)
        btnRed.TabIndex = 149
        '
        'btnYellow
        '
        btnYellow.BackColor = System.Drawing.Color.Yellow
        btnYellow.Location = New System.Drawing.Point(752, 488)
        btnYellow.Name = "btnYellow"
        btnYellow.Size = New System.Drawing.Size(8, 16)
        btnYellow.TabIndex = 150
        '
        'btnBlack
        '
        btnBlack.BackColor = System.Drawing.Color.Black
        btnBlack.Location = New System.Drawing.Point(788, 488)
        btnBlack.Name = "btnBlack"
        btnBlack.Size = New System.Drawing.Size(8, 16)
        btnBlack.TabIndex = 151
        '
        'Label19
        '
        Label19.ForeColor = System.Drawing.Color.Yellow
        Label19.Location = New System.Drawing.Point(736, 512)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(56, 16)
        Label19.TabIndex = 152
        Label19.Text = "ForeColor"
        '
        'btnFblack
        '
        btnFblack.BackColor = System.Drawing.Color.Black
        btnFblack.Location = New System.Drawing.Point(728, 528)
        btnFblack.Name = "btnFblack"
        btnFblack.Size = New System.Drawing.Size(8, 16)
        btnFblack.TabIndex = 158
        '
        'btnFyellow
        '
        btnFyellow.BackColor = System.Drawing.Color.Yellow
        btnFyellow.Location = New System.Drawing.Point(764, 528)
        btnFyellow.Name = "btnFyellow"
        btnFyellow.Size = New System.Drawing.Size(8, 16)
        btnFyellow.TabIndex = 157
        '
        'btnFred
        '
        btnFred.BackColor = System.Drawing.Color.Red
        btnFred.Location = New System.Drawing.Point(776, 528)
        btnFred.Name = "btnFred"
        btnFred.Size = New System.Drawing.Size(8, 16)
        btnFred.TabIndex = 156
        '
        'btnFgreen
        '
        btnFgreen.BackColor = System.Drawing.Color.Green
        btnFgreen.Location = New System.Drawing.Point(752, 528)
        btnFgreen.Name = "btnFgreen"
        btnFgreen.Size = New System.Drawing.Size(8, 16)
        btnFgreen.TabIndex = 155
        '
        'btnFw
        '
        btnFw.BackColor = System.Drawing.Color.White
        btnFw.Location = New System.Drawing.Point(788, 528)
        btnFw.Name = "btnFw"
        btnFw.Size = New System.Drawing.Size(8, 16)
        btnFw.TabIndex = 154
        '
        'btnFblue
        '
        btnFblue.BackColor = System.Drawing.Color.Blue
        btnFblue.Location = New System.Drawing.Point(740, 528)
        btnFblue.Name = "btnFblue"
        btnFblue.Size = New System.Drawing.Size(8, 16)
        btnFblue.TabIndex = 153
        '
        'ComboBox11
        '
        ComboBox11.Location = New System.Drawing.Point(368, 360)
        ComboBox11.Name = "ComboBox11"
        ComboBox11.Size = New System.Drawing.Size(424, 21)
        ComboBox11.Sorted = True
        ComboBox11.TabIndex = 159
        '
        'Label20
        '
        Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.Color.Black
        Label20.Location = New System.Drawing.Point(368, 360)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(400, 24)
        Label20.TabIndex = 160
        Label20.Text = "__________________________VOCABULARY________________________"
        '
        'ButtonPovtor
        '
        ButtonPovtor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ButtonPovtor.ForeColor = System.Drawing.Color.Silver
        ButtonPovtor.Location = New System.Drawing.Point(756, 360)
        ButtonPovtor.Name = "ButtonPovtor"
        ButtonPovtor.Size = New System.Drawing.Size(18, 24)
        ButtonPovtor.TabIndex = 161
        ButtonPovtor.Text = "R"
        '
        'Tolmatch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Green
        Me.CancelButton = Button1
        Me.ClientSize = New System.Drawing.Size(812, 591)
        Me.Controls.Add(ButtonPovtor)
        Me.Controls.Add(Label20)
        Me.Controls.Add(ComboBox11)
        Me.Controls.Add(btnFblack)
        Me.Controls.Add(btnFyellow)
        Me.Controls.Add(btnFred)
        Me.Controls.Add(btnFgreen)
        Me.Controls.Add(btnFw)
        Me.Controls.Add(btnFblue)
        Me.Controls.Add(Label19)
        Me.Controls.Add(btnBlack)
        Me.Controls.Add(btnYellow)
        Me.Controls.Add(btnRed)
        Me.Controls.Add(btnGreen)
        Me.Controls.Add(btnW)
        Me.Controls.Add(Label18)
        Me.Controls.Add(btnBlue)
        Me.Controls.Add(Text27)
        Me.Controls.Add(Text26)
        Me.Controls.Add(Text25)
        Me.Controls.Add(Text24)
        Me.Controls.Add(Text23)
        Me.Controls.Add(Text22)
        Me.Controls.Add(Text21)
        Me.Controls.Add(BtnAddTrans)
        Me.Controls.Add(boxEngTrans)
        Me.Controls.Add(btn9)
        Me.Controls.Add(btn8)
        Me.Controls.Add(btn7)
        Me.Controls.Add(btn6)
        Me.Controls.Add(btn5)
        Me.Controls.Add(btn4)
        Me.Controls.Add(btn3)
        Me.Controls.Add(btn2)
        Me.Controls.Add(btn1)
        Me.Controls.Add(btn0)
        Me.Controls.Add(btnSpace)
        Me.Controls.Add(btnRemove)
        Me.Controls.Add(btnSave)
        Me.Controls.Add(Label17)
        Me.Controls.Add(btn80)
        Me.Controls.Add(btn100)
        Me.Controls.Add(btn120)
        Me.Controls.Add(btn140)
        Me.Controls.Add(btn160)
        Me.Controls.Add(btn180)
        Me.Controls.Add(Button41)
        Me.Controls.Add(Button40)
        Me.Controls.Add(Button39)
        Me.Controls.Add(Button38)
        Me.Controls.Add(Button37)
        Me.Controls.Add(Button36)
        Me.Controls.Add(Button35)
        Me.Controls.Add(Button34)
        Me.Controls.Add(Button33)
        Me.Controls.Add(Button32)
        Me.Controls.Add(Button31)
        Me.Controls.Add(Button30)
        Me.Controls.Add(Button29)
        Me.Controls.Add(Button28)
        Me.Controls.Add(Button27)
        Me.Controls.Add(Button26)
        Me.Controls.Add(Button25)
        Me.Controls.Add(Button24)
        Me.Controls.Add(Button23)
        Me.Controls.Add(Button22)
        Me.Controls.Add(Button21)
        Me.Controls.Add(Button20)
        Me.Controls.Add(Button19)
        Me.Controls.Add(Button18)
        Me.Controls.Add(Button17)
        Me.Controls.Add(Button16)
        Me.Controls.Add(Button15)
        Me.Controls.Add(Button14)
        Me.Controls.Add(Button13)
        Me.Controls.Add(Button12)
        Me.Controls.Add(Button11)
        Me.Controls.Add(Button10)
        Me.Controls.Add(Button9)
        Me.Controls.Add(Button8)
        Me.Controls.Add(Button7)
        Me.Controls.Add(Button6)
        Me.Controls.Add(Button5)
        Me.Controls.Add(Text20)
        Me.Controls.Add(Text19)
        Me.Controls.Add(Text18)
        Me.Controls.Add(Text17)
        Me.Controls.Add(Text16)
        Me.Controls.Add(Text15)
        Me.Controls.Add(Text14)
        Me.Controls.Add(Text13)
        Me.Controls.Add(Text12)
        Me.Controls.Add(Text11)
        Me.Controls.Add(Text10)
        Me.Controls.Add(Text9)
        Me.Controls.Add(Text8)
        Me.Controls.Add(Text7)
        Me.Controls.Add(Text6)
        Me.Controls.Add(Text5)
        Me.Controls.Add(Text4)
        Me.Controls.Add(Text3)
        Me.Controls.Add(Text2)
        Me.Controls.Add(Text1)
        Me.Controls.Add(Button4)
        Me.Controls.Add(Button3)
        Me.Controls.Add(Button2)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Label14)
        Me.Controls.Add(AxTextToSpeech1)
        Me.Controls.Add(Label13)
        Me.Controls.Add(ComboBox2)
        Me.Controls.Add(Label12)
        Me.Controls.Add(TextBox8)
        Me.Controls.Add(PictureBox4)
        Me.Controls.Add(TextBox7)
        Me.Controls.Add(Label11)
        Me.Controls.Add(PictureBox3)
        Me.Controls.Add(TextBox6)
        Me.Controls.Add(PictureBox2)
        Me.Controls.Add(PictureBox1)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label6)
        Me.Controls.Add(TextBox5)
        Me.Controls.Add(TextBox4)
        Me.Controls.Add(TextBox2)
        Me.Controls.Add(TextBox3)
        Me.Controls.Add(TextBox1)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(MonthCalendar1)
        Me.Controls.Add(ComboBox3)
        Me.Controls.Add(ComboBox1)
        Me.Controls.Add(Button1)
        Me.Controls.Add(Label1)
        Me.ForeColor = System.Drawing.Color.Green
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Menu = MainMenu1
        Me.Name = "Tolmatch"
        Me.Text = "Н"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.AxTextToSpeech1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
