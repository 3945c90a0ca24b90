Partial Public Class Piton
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Piton))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ExitGame = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblKontakt = New System.Windows.Forms.Label
        Me.lblRegNumber = New System.Windows.Forms.Label
        Me.boxRegistrationNumber = New System.Windows.Forms.TextBox
        Me.btnEnterRegNumber = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.b1 = New System.Windows.Forms.PictureBox
        Me.b2 = New System.Windows.Forms.PictureBox
        Me.b3 = New System.Windows.Forms.PictureBox
        Me.b4 = New System.Windows.Forms.PictureBox
        Me.b5 = New System.Windows.Forms.PictureBox
        Me.b6 = New System.Windows.Forms.PictureBox
        Me.b7 = New System.Windows.Forms.PictureBox
        Me.b8 = New System.Windows.Forms.PictureBox
        Me.b9 = New System.Windows.Forms.PictureBox
        Me.b10 = New System.Windows.Forms.PictureBox
        Me.b11 = New System.Windows.Forms.PictureBox
        Me.btnByThisGame = New System.Windows.Forms.Button
        Me.lblReg = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.boxPS3 = New System.Windows.Forms.TextBox
        Me.boxPS2 = New System.Windows.Forms.TextBox
        Me.boxPS1 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.PictureBox44 = New System.Windows.Forms.PictureBox
        Me.PictureBox45 = New System.Windows.Forms.PictureBox
        Me.PictureBox46 = New System.Windows.Forms.PictureBox
        Me.PictureBox47 = New System.Windows.Forms.PictureBox
        Me.PictureBox48 = New System.Windows.Forms.PictureBox
        Me.PictureBox49 = New System.Windows.Forms.PictureBox
        Me.PictureBox50 = New System.Windows.Forms.PictureBox
        Me.PictureBox51 = New System.Windows.Forms.PictureBox
        Me.PictureBox52 = New System.Windows.Forms.PictureBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBoxGlobus = New System.Windows.Forms.PictureBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, -28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 28)
        Me.Button1.TabIndex = 1
        Me.Button1.TabStop = False
        Me.Button1.Text = "&5"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(424, -32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 32)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "&4"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(432, -24)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 24)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "&8"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(528, -24)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 24)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "&6"
        '
        'Button5
        '
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button5.Location = New System.Drawing.Point(8, -18)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 18)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Button5"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1, 1)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(704, 700)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "RalriMex                         Landeria Belvanix   Copyright ©200" & _
            "6"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 150
        '
        'ExitGame
        '
        Me.ExitGame.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ExitGame.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ExitGame.Location = New System.Drawing.Point(352, 408)
        Me.ExitGame.Name = "ExitGame"
        Me.ExitGame.Size = New System.Drawing.Size(72, 24)
        Me.ExitGame.TabIndex = 24
        Me.ExitGame.Text = "EXIT"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(272, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(256, 48)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "TRIAL is OVER"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKontakt
        '
        Me.lblKontakt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblKontakt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKontakt.ForeColor = System.Drawing.Color.Red
        Me.lblKontakt.Location = New System.Drawing.Point(80, 112)
        Me.lblKontakt.Name = "lblKontakt"
        Me.lblKontakt.Size = New System.Drawing.Size(608, 72)
        Me.lblKontakt.TabIndex = 32
        Me.lblKontakt.Text = "send me e-mail if you want to by this product. Don't forget about registration nu" & _
            "mber ,  i will send you the password, once you enter password ----> product will" & _
            " run :)        Esc for exit"
        Me.lblKontakt.Visible = False
        '
        'lblRegNumber
        '
        Me.lblRegNumber.BackColor = System.Drawing.Color.Silver
        Me.lblRegNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegNumber.ForeColor = System.Drawing.Color.Red
        Me.lblRegNumber.Location = New System.Drawing.Point(200, 264)
        Me.lblRegNumber.Name = "lblRegNumber"
        Me.lblRegNumber.Size = New System.Drawing.Size(376, 24)
        Me.lblRegNumber.TabIndex = 35
        Me.lblRegNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRegNumber.Visible = False
        '
        'boxRegistrationNumber
        '
        Me.boxRegistrationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxRegistrationNumber.ForeColor = System.Drawing.Color.Red
        Me.boxRegistrationNumber.Location = New System.Drawing.Point(344, 312)
        Me.boxRegistrationNumber.MaxLength = 24
        Me.boxRegistrationNumber.Name = "boxRegistrationNumber"
        Me.boxRegistrationNumber.Size = New System.Drawing.Size(160, 26)
        Me.boxRegistrationNumber.TabIndex = 37
        Me.boxRegistrationNumber.Text = ""
        Me.boxRegistrationNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.boxRegistrationNumber.Visible = False
        '
        'btnEnterRegNumber
        '
        Me.btnEnterRegNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnEnterRegNumber.Location = New System.Drawing.Point(352, 368)
        Me.btnEnterRegNumber.Name = "btnEnterRegNumber"
        Me.btnEnterRegNumber.Size = New System.Drawing.Size(72, 24)
        Me.btnEnterRegNumber.TabIndex = 38
        Me.btnEnterRegNumber.Text = "ENTER"
        Me.btnEnterRegNumber.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox1.TabIndex = 40
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox3.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox3.TabIndex = 41
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox4.TabIndex = 42
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox5.TabIndex = 43
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox6.TabIndex = 44
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox7.TabIndex = 45
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox8.TabIndex = 46
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox9.TabIndex = 47
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox10.TabIndex = 48
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox11.TabIndex = 49
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox12.TabIndex = 50
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox13.TabIndex = 51
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox14.TabIndex = 52
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox15.TabIndex = 53
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox16.Location = New System.Drawing.Point(-300, 100)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(69, 24)
        Me.PictureBox16.TabIndex = 54
        Me.PictureBox16.TabStop = False
        '
        'b1
        '
        Me.b1.Location = New System.Drawing.Point(-48, 240)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(48, 16)
        Me.b1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b1.TabIndex = 57
        Me.b1.TabStop = False
        '
        'b2
        '
        Me.b2.Image = CType(resources.GetObject("b2.Image"), System.Drawing.Image)
        Me.b2.Location = New System.Drawing.Point(-48, 264)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(48, 16)
        Me.b2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b2.TabIndex = 58
        Me.b2.TabStop = False
        '
        'b3
        '
        Me.b3.Location = New System.Drawing.Point(-48, 288)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(48, 16)
        Me.b3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b3.TabIndex = 59
        Me.b3.TabStop = False
        '
        'b4
        '
        Me.b4.Location = New System.Drawing.Point(-48, 312)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(48, 16)
        Me.b4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b4.TabIndex = 60
        Me.b4.TabStop = False
        '
        'b5
        '
        Me.b5.Location = New System.Drawing.Point(-48, 336)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(48, 16)
        Me.b5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b5.TabIndex = 61
        Me.b5.TabStop = False
        '
        'b6
        '
        Me.b6.Location = New System.Drawing.Point(-48, 360)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(48, 16)
        Me.b6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b6.TabIndex = 62
        Me.b6.TabStop = False
        '
        'b7
        '
        Me.b7.Location = New System.Drawing.Point(-96, 240)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(64, 16)
        Me.b7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b7.TabIndex = 63
        Me.b7.TabStop = False
        '
        'b8
        '
        Me.b8.Location = New System.Drawing.Point(-96, 264)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(64, 16)
        Me.b8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b8.TabIndex = 64
        Me.b8.TabStop = False
        '
        'b9
        '
        Me.b9.Location = New System.Drawing.Point(-96, 288)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(64, 16)
        Me.b9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b9.TabIndex = 65
        Me.b9.TabStop = False
        '
        'b10
        '
        Me.b10.Location = New System.Drawing.Point(-96, 312)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(64, 16)
        Me.b10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b10.TabIndex = 66
        Me.b10.TabStop = False
        '
        'b11
        '
        Me.b11.Image = CType(resources.GetObject("b11.Image"), System.Drawing.Image)
        Me.b11.Location = New System.Drawing.Point(-96, 336)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(64, 16)
        Me.b11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.b11.TabIndex = 67
        Me.b11.TabStop = False
        '
        'btnByThisGame
        '
        Me.btnByThisGame.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnByThisGame.ForeColor = System.Drawing.Color.Red
        Me.btnByThisGame.Location = New System.Drawing.Point(344, 256)
        Me.btnByThisGame.Name = "btnByThisGame"
        Me.btnByThisGame.Size = New System.Drawing.Size(88, 36)
        Me.btnByThisGame.TabIndex = 69
        Me.btnByThisGame.Text = "click here to by product"
        Me.btnByThisGame.Visible = False
        '
        'lblReg
        '
        Me.lblReg.Location = New System.Drawing.Point(528, -272)
        Me.lblReg.Name = "lblReg"
        Me.lblReg.Size = New System.Drawing.Size(160, 63)
        Me.lblReg.TabIndex = 71
        Me.lblReg.Text = "lblReg"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(-180, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(178, 16)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "Label3"
        '
        'boxPS3
        '
        Me.boxPS3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.boxPS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxPS3.ForeColor = System.Drawing.Color.Red
        Me.boxPS3.Location = New System.Drawing.Point(320, 312)
        Me.boxPS3.MaxLength = 1
        Me.boxPS3.Name = "boxPS3"
        Me.boxPS3.Size = New System.Drawing.Size(24, 26)
        Me.boxPS3.TabIndex = 76
        Me.boxPS3.Text = ""
        Me.boxPS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.boxPS3.Visible = False
        '
        'boxPS2
        '
        Me.boxPS2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.boxPS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxPS2.ForeColor = System.Drawing.Color.Red
        Me.boxPS2.Location = New System.Drawing.Point(296, 312)
        Me.boxPS2.MaxLength = 1
        Me.boxPS2.Name = "boxPS2"
        Me.boxPS2.Size = New System.Drawing.Size(24, 26)
        Me.boxPS2.TabIndex = 77
        Me.boxPS2.Text = ""
        Me.boxPS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.boxPS2.Visible = False
        '
        'boxPS1
        '
        Me.boxPS1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.boxPS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxPS1.ForeColor = System.Drawing.Color.Red
        Me.boxPS1.Location = New System.Drawing.Point(272, 312)
        Me.boxPS1.MaxLength = 1
        Me.boxPS1.Name = "boxPS1"
        Me.boxPS1.Size = New System.Drawing.Size(24, 26)
        Me.boxPS1.TabIndex = 78
        Me.boxPS1.Text = ""
        Me.boxPS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.boxPS1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Silver
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox1.Location = New System.Drawing.Point(128, 464)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(520, 37)
        Me.TextBox1.TabIndex = 80
        Me.TextBox1.Text = "sales@mail.example"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(160, 192)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(104, 104)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 82
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 84
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 85
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 86
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 87
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 88
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 89
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 90
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 91
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 92
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 93
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 103
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 102
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 101
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 100
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabIndex = 99
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 98
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 97
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 96
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 95
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 94
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 113
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabIndex = 112
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.TabIndex = 111
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.TabIndex = 110
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 109
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox43.TabIndex = 108
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.TabIndex = 107
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.TabIndex = 106
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox46.TabIndex = 105
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox47.TabIndex = 104
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox48.TabIndex = 118
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.TabIndex = 117
        Me.PictureBox49.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox50.TabIndex = 116
        Me.PictureBox50.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox51.TabIndex = 115
        Me.PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.Location = New System.Drawing.Point(-300, -200)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox52.TabIndex = 114
        Me.PictureBox52.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'PictureBoxGlobus
        '
        Me.PictureBoxGlobus.Location = New System.Drawing.Point(-112, 360)
        Me.PictureBoxGlobus.Name = "PictureBoxGlobus"
        Me.PictureBoxGlobus.Size = New System.Drawing.Size(44, 40)
        Me.PictureBoxGlobus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxGlobus.TabIndex = 119
        Me.PictureBoxGlobus.TabStop = False
        Me.PictureBoxGlobus.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Silver
        Me.Button6.Location = New System.Drawing.Point(312, 328)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(160, 32)
        Me.Button6.TabIndex = 121
        Me.Button6.Text = "TEXT MODE ONLY     ТЕКСТ  БЛОК ТОЛЬКО"
        Me.Button6.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Silver
        Me.Button7.Location = New System.Drawing.Point(312, 256)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 40)
        Me.Button7.TabIndex = 122
        Me.Button7.Text = "TEXT and  SPEECH  MODE   ТЕКСТ и  РЕЧЕВОЙ БЛОК "
        Me.Button7.Visible = False
        '
        'Piton
        '
        Me.AcceptButton = Me.btnEnterRegNumber
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.Button5
        Me.ClientSize = New System.Drawing.Size(696, 512)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.PictureBoxGlobus)
        Me.Controls.Add(Me.PictureBox48)
        Me.Controls.Add(Me.PictureBox49)
        Me.Controls.Add(Me.PictureBox50)
        Me.Controls.Add(Me.PictureBox51)
        Me.Controls.Add(Me.PictureBox52)
        Me.Controls.Add(Me.PictureBox38)
        Me.Controls.Add(Me.PictureBox39)
        Me.Controls.Add(Me.PictureBox40)
        Me.Controls.Add(Me.PictureBox41)
        Me.Controls.Add(Me.PictureBox42)
        Me.Controls.Add(Me.PictureBox43)
        Me.Controls.Add(Me.PictureBox44)
        Me.Controls.Add(Me.PictureBox45)
        Me.Controls.Add(Me.PictureBox46)
        Me.Controls.Add(Me.PictureBox47)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.PictureBox34)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.boxPS1)
        Me.Controls.Add(Me.boxPS2)
        Me.Controls.Add(Me.boxPS3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblReg)
        Me.Controls.Add(Me.btnByThisGame)
        Me.Controls.Add(Me.b11)
        Me.Controls.Add(Me.b10)
        Me.Controls.Add(Me.b9)
        Me.Controls.Add(Me.b8)
        Me.Controls.Add(Me.b7)
        Me.Controls.Add(Me.b6)
        Me.Controls.Add(Me.b5)
        Me.Controls.Add(Me.b4)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnEnterRegNumber)
        Me.Controls.Add(Me.boxRegistrationNumber)
        Me.Controls.Add(Me.lblRegNumber)
        Me.Controls.Add(Me.lblKontakt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ExitGame)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.IsMdiContainer = True
        Me.Name = "Piton"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Piton"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
