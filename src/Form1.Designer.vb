Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.relay_set_led = New System.Windows.Forms.Label
        Me.relay_down_led = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.rdbKayitHex = New System.Windows.Forms.RadioButton
        Me.rdbKayitDec = New System.Windows.Forms.RadioButton
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.led25 = New System.Windows.Forms.Label
        Me.led23 = New System.Windows.Forms.Label
        Me.led22 = New System.Windows.Forms.Label
        Me.led21 = New System.Windows.Forms.Label
        Me.led20 = New System.Windows.Forms.Label
        Me.led19 = New System.Windows.Forms.Label
        Me.led16 = New System.Windows.Forms.Label
        Me.led15 = New System.Windows.Forms.Label
        Me.led18 = New System.Windows.Forms.Label
        Me.led17 = New System.Windows.Forms.Label
        Me.led14 = New System.Windows.Forms.Label
        Me.led13 = New System.Windows.Forms.Label
        Me.led12 = New System.Windows.Forms.Label
        Me.led11 = New System.Windows.Forms.Label
        Me.led10 = New System.Windows.Forms.Label
        Me.led9 = New System.Windows.Forms.Label
        Me.led8 = New System.Windows.Forms.Label
        Me.led7 = New System.Windows.Forms.Label
        Me.led6 = New System.Windows.Forms.Label
        Me.led5 = New System.Windows.Forms.Label
        Me.led4 = New System.Windows.Forms.Label
        Me.led3 = New System.Windows.Forms.Label
        Me.led2 = New System.Windows.Forms.Label
        Me.led1 = New System.Windows.Forms.Label
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.erase_all_card = New System.Windows.Forms.Button
        Me.card_erase = New System.Windows.Forms.Button
        Me.card_record = New System.Windows.Forms.Button
        Me.enable_read_card = New System.Windows.Forms.Button
        Me.disable_read_card = New System.Windows.Forms.Button
        Me.read_sabotage = New System.Windows.Forms.Button
        Me.read_mag_contact = New System.Windows.Forms.Button
        Me.invalid_voice = New System.Windows.Forms.Button
        Me.valid_voice = New System.Windows.Forms.Button
        Me.relay_down = New System.Windows.Forms.Button
        Me.relay_set_continue = New System.Windows.Forms.Button
        Me.invalid_led_blank = New System.Windows.Forms.Button
        Me.invalid_led_continue = New System.Windows.Forms.Button
        Me.valid_led_blank = New System.Windows.Forms.Button
        Me.valid_led_continue = New System.Windows.Forms.Button
        Me.buzzer_set_msn = New System.Windows.Forms.Button
        Me.relay_set_sn = New System.Windows.Forms.Button
        Me.invalid_led_msn = New System.Windows.Forms.Button
        Me.invalid_led_sn = New System.Windows.Forms.Button
        Me.valid_led_msn = New System.Windows.Forms.Button
        Me.valid_led_sn = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.giden_data_8 = New System.Windows.Forms.TextBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.giden_data_7 = New System.Windows.Forms.TextBox
        Me.giden_data_5 = New System.Windows.Forms.TextBox
        Me.giden_data_4 = New System.Windows.Forms.TextBox
        Me.giden_data_6 = New System.Windows.Forms.TextBox
        Me.giden_data_3 = New System.Windows.Forms.TextBox
        Me.giden_data_2 = New System.Windows.Forms.TextBox
        Me.giden_data_1 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.led33 = New System.Windows.Forms.Label
        Me.led32 = New System.Windows.Forms.Label
        Me.giden_data_islem = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.gelen_data_8 = New System.Windows.Forms.TextBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.gelen_data_7 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.gelen_data_6 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.gelen_data_3 = New System.Windows.Forms.TextBox
        Me.gelen_data_2 = New System.Windows.Forms.TextBox
        Me.gelen_data_1 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.gelen_data_4 = New System.Windows.Forms.TextBox
        Me.gelen_data_5 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.led31 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.led30 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.sp = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.btnManuelAdres = New System.Windows.Forms.Button
        Me.txtAdres = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.RadioButton7)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TextBox27)
        Me.GroupBox1.Controls.Add(Me.RadioButton8)
        Me.GroupBox1.Controls.Add(Me.TextBox25)
        Me.GroupBox1.Controls.Add(Me.relay_set_led)
        Me.GroupBox1.Controls.Add(Me.relay_down_led)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.led25)
        Me.GroupBox1.Controls.Add(Me.led23)
        Me.GroupBox1.Controls.Add(Me.led22)
        Me.GroupBox1.Controls.Add(Me.led21)
        Me.GroupBox1.Controls.Add(Me.led20)
        Me.GroupBox1.Controls.Add(Me.led19)
        Me.GroupBox1.Controls.Add(Me.led16)
        Me.GroupBox1.Controls.Add(Me.led15)
        Me.GroupBox1.Controls.Add(Me.led18)
        Me.GroupBox1.Controls.Add(Me.led17)
        Me.GroupBox1.Controls.Add(Me.led14)
        Me.GroupBox1.Controls.Add(Me.led13)
        Me.GroupBox1.Controls.Add(Me.led12)
        Me.GroupBox1.Controls.Add(Me.led11)
        Me.GroupBox1.Controls.Add(Me.led10)
        Me.GroupBox1.Controls.Add(Me.led9)
        Me.GroupBox1.Controls.Add(Me.led8)
        Me.GroupBox1.Controls.Add(Me.led7)
        Me.GroupBox1.Controls.Add(Me.led6)
        Me.GroupBox1.Controls.Add(Me.led5)
        Me.GroupBox1.Controls.Add(Me.led4)
        Me.GroupBox1.Controls.Add(Me.led3)
        Me.GroupBox1.Controls.Add(Me.led2)
        Me.GroupBox1.Controls.Add(Me.led1)
        Me.GroupBox1.Controls.Add(Me.Button28)
        Me.GroupBox1.Controls.Add(Me.Button27)
        Me.GroupBox1.Controls.Add(Me.Button26)
        Me.GroupBox1.Controls.Add(Me.Button25)
        Me.GroupBox1.Controls.Add(Me.Button24)
        Me.GroupBox1.Controls.Add(Me.Button23)
        Me.GroupBox1.Controls.Add(Me.Button22)
        Me.GroupBox1.Controls.Add(Me.erase_all_card)
        Me.GroupBox1.Controls.Add(Me.card_erase)
        Me.GroupBox1.Controls.Add(Me.card_record)
        Me.GroupBox1.Controls.Add(Me.enable_read_card)
        Me.GroupBox1.Controls.Add(Me.disable_read_card)
        Me.GroupBox1.Controls.Add(Me.read_sabotage)
        Me.GroupBox1.Controls.Add(Me.read_mag_contact)
        Me.GroupBox1.Controls.Add(Me.invalid_voice)
        Me.GroupBox1.Controls.Add(Me.valid_voice)
        Me.GroupBox1.Controls.Add(Me.relay_down)
        Me.GroupBox1.Controls.Add(Me.relay_set_continue)
        Me.GroupBox1.Controls.Add(Me.invalid_led_blank)
        Me.GroupBox1.Controls.Add(Me.invalid_led_continue)
        Me.GroupBox1.Controls.Add(Me.valid_led_blank)
        Me.GroupBox1.Controls.Add(Me.valid_led_continue)
        Me.GroupBox1.Controls.Add(Me.buzzer_set_msn)
        Me.GroupBox1.Controls.Add(Me.relay_set_sn)
        Me.GroupBox1.Controls.Add(Me.invalid_led_msn)
        Me.GroupBox1.Controls.Add(Me.invalid_led_sn)
        Me.GroupBox1.Controls.Add(Me.valid_led_msn)
        Me.GroupBox1.Controls.Add(Me.valid_led_sn)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(351, 835)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kart Okuyucuya Gönderilecek İşlemler"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(234, 742)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 23)
        Me.Button1.TabIndex = 288
        Me.Button1.Text = "LCD Adres Bilgileri"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(234, 778)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(95, 13)
        Me.Label19.TabIndex = 287
        Me.Label19.Text = "Max 5 Karakter Gir"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(201, 140)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 13)
        Me.Label17.TabIndex = 286
        Me.Label17.Text = "Saniye Gir"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(201, 170)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(123, 13)
        Me.Label15.TabIndex = 285
        Me.Label15.Text = "Girilen Değer x 10 Mili sn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(201, 22)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(55, 13)
        Me.Label45.TabIndex = 282
        Me.Label45.Text = "Saniye Gir"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(201, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(123, 13)
        Me.Label16.TabIndex = 284
        Me.Label16.Text = "Girilen Değer x 10 Mili sn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Enabled = False
        Me.RadioButton7.Location = New System.Drawing.Point(235, 713)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton7.TabIndex = 259
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Kapalı"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(201, 76)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(55, 13)
        Me.Label29.TabIndex = 281
        Me.Label29.Text = "Saniye Gir"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(201, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(123, 13)
        Me.Label18.TabIndex = 283
        Me.Label18.Text = "Girilen Değer x 10 Mili sn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox27
        '
        Me.TextBox27.Enabled = False
        Me.TextBox27.Location = New System.Drawing.Point(170, 773)
        Me.TextBox27.MaxLength = 5
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(47, 20)
        Me.TextBox27.TabIndex = 284
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Enabled = False
        Me.RadioButton8.Location = New System.Drawing.Point(172, 713)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton8.TabIndex = 260
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Açık"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(170, 744)
        Me.TextBox25.MaxLength = 3
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(30, 20)
        Me.TextBox25.TabIndex = 282
        '
        'relay_set_led
        '
        Me.relay_set_led.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.relay_set_led.BackColor = System.Drawing.SystemColors.Control
        Me.relay_set_led.Image = My.Resources.Resources.relay1
        Me.relay_set_led.Location = New System.Drawing.Point(264, 179)
        Me.relay_set_led.Name = "relay_set_led"
        Me.relay_set_led.Size = New System.Drawing.Size(66, 45)
        Me.relay_set_led.TabIndex = 281
        Me.relay_set_led.Visible = False
        '
        'relay_down_led
        '
        Me.relay_down_led.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.relay_down_led.BackColor = System.Drawing.SystemColors.Control
        Me.relay_down_led.Image = My.Resources.Resources.relay2
        Me.relay_down_led.Location = New System.Drawing.Point(264, 153)
        Me.relay_down_led.Name = "relay_down_led"
        Me.relay_down_led.Size = New System.Drawing.Size(68, 46)
        Me.relay_down_led.TabIndex = 281
        Me.relay_down_led.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.rdbKayitHex)
        Me.GroupBox7.Controls.Add(Me.rdbKayitDec)
        Me.GroupBox7.Location = New System.Drawing.Point(241, 546)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(111, 32)
        Me.GroupBox7.TabIndex = 261
        Me.GroupBox7.TabStop = False
        '
        'rdbKayitHex
        '
        Me.rdbKayitHex.AutoSize = True
        Me.rdbKayitHex.Location = New System.Drawing.Point(65, 12)
        Me.rdbKayitHex.Name = "rdbKayitHex"
        Me.rdbKayitHex.Size = New System.Drawing.Size(44, 17)
        Me.rdbKayitHex.TabIndex = 257
        Me.rdbKayitHex.TabStop = True
        Me.rdbKayitHex.Text = "Hex"
        Me.rdbKayitHex.UseVisualStyleBackColor = True
        '
        'rdbKayitDec
        '
        Me.rdbKayitDec.AutoSize = True
        Me.rdbKayitDec.Location = New System.Drawing.Point(2, 12)
        Me.rdbKayitDec.Name = "rdbKayitDec"
        Me.rdbKayitDec.Size = New System.Drawing.Size(63, 17)
        Me.rdbKayitDec.TabIndex = 258
        Me.rdbKayitDec.TabStop = True
        Me.rdbKayitDec.Text = "Decimal"
        Me.rdbKayitDec.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(165, 568)
        Me.TextBox8.MaxLength = 10
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(70, 20)
        Me.TextBox8.TabIndex = 255
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(165, 541)
        Me.TextBox7.MaxLength = 10
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(70, 20)
        Me.TextBox7.TabIndex = 254
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(165, 136)
        Me.TextBox5.MaxLength = 3
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(30, 20)
        Me.TextBox5.TabIndex = 237
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(165, 105)
        Me.TextBox4.MaxLength = 3
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(30, 20)
        Me.TextBox4.TabIndex = 236
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(165, 73)
        Me.TextBox3.MaxLength = 3
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(30, 20)
        Me.TextBox3.TabIndex = 235
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(165, 47)
        Me.TextBox2.MaxLength = 3
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(30, 20)
        Me.TextBox2.TabIndex = 234
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(165, 17)
        Me.TextBox1.MaxLength = 3
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(30, 20)
        Me.TextBox1.TabIndex = 233
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(165, 166)
        Me.TextBox6.MaxLength = 3
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(30, 20)
        Me.TextBox6.TabIndex = 232
        '
        'led25
        '
        Me.led25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led25.BackColor = System.Drawing.SystemColors.Control
        Me.led25.Image = My.Resources.Resources.green
        Me.led25.Location = New System.Drawing.Point(137, 713)
        Me.led25.Name = "led25"
        Me.led25.Size = New System.Drawing.Size(32, 23)
        Me.led25.TabIndex = 228
        Me.led25.Visible = False
        '
        'led23
        '
        Me.led23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led23.BackColor = System.Drawing.SystemColors.Control
        Me.led23.Image = My.Resources.Resources.ok1
        Me.led23.Location = New System.Drawing.Point(137, 656)
        Me.led23.Name = "led23"
        Me.led23.Size = New System.Drawing.Size(32, 23)
        Me.led23.TabIndex = 226
        Me.led23.Visible = False
        '
        'led22
        '
        Me.led22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led22.BackColor = System.Drawing.SystemColors.Control
        Me.led22.Image = My.Resources.Resources.red1
        Me.led22.Location = New System.Drawing.Point(137, 627)
        Me.led22.Name = "led22"
        Me.led22.Size = New System.Drawing.Size(32, 23)
        Me.led22.TabIndex = 225
        Me.led22.Visible = False
        '
        'led21
        '
        Me.led21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led21.BackColor = System.Drawing.SystemColors.Control
        Me.led21.Image = My.Resources.Resources.green
        Me.led21.Location = New System.Drawing.Point(137, 597)
        Me.led21.Name = "led21"
        Me.led21.Size = New System.Drawing.Size(32, 23)
        Me.led21.TabIndex = 224
        Me.led21.Visible = False
        '
        'led20
        '
        Me.led20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led20.BackColor = System.Drawing.SystemColors.Control
        Me.led20.Image = My.Resources.Resources.green
        Me.led20.Location = New System.Drawing.Point(137, 568)
        Me.led20.Name = "led20"
        Me.led20.Size = New System.Drawing.Size(32, 23)
        Me.led20.TabIndex = 223
        Me.led20.Visible = False
        '
        'led19
        '
        Me.led19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led19.BackColor = System.Drawing.SystemColors.Control
        Me.led19.Image = My.Resources.Resources.green
        Me.led19.Location = New System.Drawing.Point(137, 539)
        Me.led19.Name = "led19"
        Me.led19.Size = New System.Drawing.Size(32, 23)
        Me.led19.TabIndex = 222
        Me.led19.Visible = False
        '
        'led16
        '
        Me.led16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led16.BackColor = System.Drawing.SystemColors.Control
        Me.led16.Image = My.Resources.Resources.ok1
        Me.led16.Location = New System.Drawing.Point(137, 510)
        Me.led16.Name = "led16"
        Me.led16.Size = New System.Drawing.Size(32, 23)
        Me.led16.TabIndex = 221
        Me.led16.Visible = False
        '
        'led15
        '
        Me.led15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led15.BackColor = System.Drawing.SystemColors.Control
        Me.led15.Image = My.Resources.Resources.red1
        Me.led15.Location = New System.Drawing.Point(137, 481)
        Me.led15.Name = "led15"
        Me.led15.Size = New System.Drawing.Size(32, 23)
        Me.led15.TabIndex = 220
        Me.led15.Visible = False
        '
        'led18
        '
        Me.led18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led18.BackColor = System.Drawing.SystemColors.Control
        Me.led18.Image = My.Resources.Resources.green
        Me.led18.Location = New System.Drawing.Point(137, 453)
        Me.led18.Name = "led18"
        Me.led18.Size = New System.Drawing.Size(32, 23)
        Me.led18.TabIndex = 219
        Me.led18.Visible = False
        '
        'led17
        '
        Me.led17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led17.BackColor = System.Drawing.SystemColors.Control
        Me.led17.Image = My.Resources.Resources.green
        Me.led17.Location = New System.Drawing.Point(137, 424)
        Me.led17.Name = "led17"
        Me.led17.Size = New System.Drawing.Size(32, 23)
        Me.led17.TabIndex = 218
        Me.led17.Visible = False
        '
        'led14
        '
        Me.led14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led14.BackColor = System.Drawing.SystemColors.Control
        Me.led14.Image = My.Resources.Resources.Graphic1
        Me.led14.Location = New System.Drawing.Point(137, 394)
        Me.led14.Name = "led14"
        Me.led14.Size = New System.Drawing.Size(32, 23)
        Me.led14.TabIndex = 217
        Me.led14.Visible = False
        '
        'led13
        '
        Me.led13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led13.BackColor = System.Drawing.SystemColors.Control
        Me.led13.Image = My.Resources.Resources.green
        Me.led13.Location = New System.Drawing.Point(137, 365)
        Me.led13.Name = "led13"
        Me.led13.Size = New System.Drawing.Size(32, 23)
        Me.led13.TabIndex = 216
        Me.led13.Visible = False
        '
        'led12
        '
        Me.led12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led12.BackColor = System.Drawing.SystemColors.Control
        Me.led12.Image = My.Resources.Resources.red_light
        Me.led12.Location = New System.Drawing.Point(137, 336)
        Me.led12.Name = "led12"
        Me.led12.Size = New System.Drawing.Size(32, 23)
        Me.led12.TabIndex = 215
        Me.led12.Visible = False
        '
        'led11
        '
        Me.led11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led11.BackColor = System.Drawing.SystemColors.Control
        Me.led11.Image = My.Resources.Resources.Graphic1
        Me.led11.Location = New System.Drawing.Point(137, 307)
        Me.led11.Name = "led11"
        Me.led11.Size = New System.Drawing.Size(32, 23)
        Me.led11.TabIndex = 214
        Me.led11.Visible = False
        '
        'led10
        '
        Me.led10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led10.BackColor = System.Drawing.SystemColors.Control
        Me.led10.Image = My.Resources.Resources.red_light
        Me.led10.Location = New System.Drawing.Point(137, 278)
        Me.led10.Name = "led10"
        Me.led10.Size = New System.Drawing.Size(32, 23)
        Me.led10.TabIndex = 213
        Me.led10.Visible = False
        '
        'led9
        '
        Me.led9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led9.BackColor = System.Drawing.SystemColors.Control
        Me.led9.Image = My.Resources.Resources.Graphic1
        Me.led9.Location = New System.Drawing.Point(137, 250)
        Me.led9.Name = "led9"
        Me.led9.Size = New System.Drawing.Size(32, 23)
        Me.led9.TabIndex = 212
        Me.led9.Visible = False
        '
        'led8
        '
        Me.led8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led8.BackColor = System.Drawing.SystemColors.Control
        Me.led8.Image = My.Resources.Resources.green_light
        Me.led8.Location = New System.Drawing.Point(137, 221)
        Me.led8.Name = "led8"
        Me.led8.Size = New System.Drawing.Size(32, 23)
        Me.led8.TabIndex = 211
        Me.led8.Visible = False
        '
        'led7
        '
        Me.led7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led7.BackColor = System.Drawing.SystemColors.Control
        Me.led7.Image = My.Resources.Resources.green
        Me.led7.Location = New System.Drawing.Point(137, 192)
        Me.led7.Name = "led7"
        Me.led7.Size = New System.Drawing.Size(32, 23)
        Me.led7.TabIndex = 210
        Me.led7.Visible = False
        '
        'led6
        '
        Me.led6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led6.BackColor = System.Drawing.SystemColors.Control
        Me.led6.Image = My.Resources.Resources.green
        Me.led6.Location = New System.Drawing.Point(137, 163)
        Me.led6.Name = "led6"
        Me.led6.Size = New System.Drawing.Size(32, 23)
        Me.led6.TabIndex = 209
        Me.led6.Visible = False
        '
        'led5
        '
        Me.led5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led5.BackColor = System.Drawing.SystemColors.Control
        Me.led5.Image = My.Resources.Resources.Graphic1
        Me.led5.Location = New System.Drawing.Point(137, 134)
        Me.led5.Name = "led5"
        Me.led5.Size = New System.Drawing.Size(32, 23)
        Me.led5.TabIndex = 208
        Me.led5.Visible = False
        '
        'led4
        '
        Me.led4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led4.BackColor = System.Drawing.SystemColors.Control
        Me.led4.Image = My.Resources.Resources.Graphic1
        Me.led4.Location = New System.Drawing.Point(137, 105)
        Me.led4.Name = "led4"
        Me.led4.Size = New System.Drawing.Size(32, 23)
        Me.led4.TabIndex = 208
        Me.led4.Visible = False
        '
        'led3
        '
        Me.led3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led3.BackColor = System.Drawing.SystemColors.Control
        Me.led3.Image = My.Resources.Resources.Graphic1
        Me.led3.Location = New System.Drawing.Point(137, 76)
        Me.led3.Name = "led3"
        Me.led3.Size = New System.Drawing.Size(32, 23)
        Me.led3.TabIndex = 207
        Me.led3.Visible = False
        '
        'led2
        '
        Me.led2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led2.BackColor = System.Drawing.SystemColors.Control
        Me.led2.Image = My.Resources.Resources.green
        Me.led2.Location = New System.Drawing.Point(137, 47)
        Me.led2.Name = "led2"
        Me.led2.Size = New System.Drawing.Size(32, 23)
        Me.led2.TabIndex = 206
        Me.led2.Visible = False
        '
        'led1
        '
        Me.led1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led1.BackColor = System.Drawing.SystemColors.Control
        Me.led1.Image = My.Resources.Resources.green
        Me.led1.Location = New System.Drawing.Point(137, 15)
        Me.led1.Name = "led1"
        Me.led1.Size = New System.Drawing.Size(32, 23)
        Me.led1.TabIndex = 199
        Me.led1.Visible = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Silver
        Me.Button28.Enabled = False
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button28.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button28.Location = New System.Drawing.Point(6, 802)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(125, 23)
        Me.Button28.TabIndex = 41
        Me.Button28.Text = "LCD Fabrika Ayarı"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Silver
        Me.Button27.Enabled = False
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button27.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button27.Location = New System.Drawing.Point(6, 773)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(125, 23)
        Me.Button27.TabIndex = 40
        Me.Button27.Text = "LCD Karekter"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Silver
        Me.Button26.Enabled = False
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button26.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button26.Location = New System.Drawing.Point(6, 744)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(125, 23)
        Me.Button26.TabIndex = 39
        Me.Button26.Text = "LCD Adres"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Silver
        Me.Button25.Enabled = False
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button25.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button25.Location = New System.Drawing.Point(6, 713)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(125, 23)
        Me.Button25.TabIndex = 38
        Me.Button25.Text = "LCD Cursor"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Silver
        Me.Button24.Enabled = False
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button24.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button24.Location = New System.Drawing.Point(6, 684)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(125, 23)
        Me.Button24.TabIndex = 37
        Me.Button24.Text = "LCD Display Sil"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Silver
        Me.Button23.Enabled = False
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button23.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button23.Location = New System.Drawing.Point(6, 655)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(125, 23)
        Me.Button23.TabIndex = 36
        Me.Button23.Text = "LCD Keypad Açık "
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Silver
        Me.Button22.Enabled = False
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button22.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button22.Location = New System.Drawing.Point(6, 626)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(125, 23)
        Me.Button22.TabIndex = 35
        Me.Button22.Text = "LCD Kaypad İptal"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'erase_all_card
        '
        Me.erase_all_card.BackColor = System.Drawing.Color.Maroon
        Me.erase_all_card.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.erase_all_card.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.erase_all_card.Location = New System.Drawing.Point(6, 597)
        Me.erase_all_card.Name = "erase_all_card"
        Me.erase_all_card.Size = New System.Drawing.Size(125, 23)
        Me.erase_all_card.TabIndex = 34
        Me.erase_all_card.Text = "Tüm Kartları Sil"
        Me.erase_all_card.UseVisualStyleBackColor = False
        '
        'card_erase
        '
        Me.card_erase.BackColor = System.Drawing.Color.Maroon
        Me.card_erase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.card_erase.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.card_erase.Location = New System.Drawing.Point(6, 568)
        Me.card_erase.Name = "card_erase"
        Me.card_erase.Size = New System.Drawing.Size(125, 23)
        Me.card_erase.TabIndex = 33
        Me.card_erase.Text = "Kart Sil"
        Me.card_erase.UseVisualStyleBackColor = False
        '
        'card_record
        '
        Me.card_record.BackColor = System.Drawing.Color.DarkGreen
        Me.card_record.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.card_record.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.card_record.Location = New System.Drawing.Point(6, 539)
        Me.card_record.Name = "card_record"
        Me.card_record.Size = New System.Drawing.Size(125, 23)
        Me.card_record.TabIndex = 32
        Me.card_record.Text = "Kart Kayıt"
        Me.card_record.UseVisualStyleBackColor = False
        '
        'enable_read_card
        '
        Me.enable_read_card.BackColor = System.Drawing.Color.DarkGreen
        Me.enable_read_card.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.enable_read_card.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.enable_read_card.Location = New System.Drawing.Point(6, 510)
        Me.enable_read_card.Name = "enable_read_card"
        Me.enable_read_card.Size = New System.Drawing.Size(125, 23)
        Me.enable_read_card.TabIndex = 32
        Me.enable_read_card.Text = "Kart Okuma Açık"
        Me.enable_read_card.UseVisualStyleBackColor = False
        '
        'disable_read_card
        '
        Me.disable_read_card.BackColor = System.Drawing.Color.Maroon
        Me.disable_read_card.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.disable_read_card.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.disable_read_card.Location = New System.Drawing.Point(6, 481)
        Me.disable_read_card.Name = "disable_read_card"
        Me.disable_read_card.Size = New System.Drawing.Size(125, 23)
        Me.disable_read_card.TabIndex = 31
        Me.disable_read_card.Text = "Kart Okuma İptal"
        Me.disable_read_card.UseVisualStyleBackColor = False
        '
        'read_sabotage
        '
        Me.read_sabotage.BackColor = System.Drawing.Color.DarkOrange
        Me.read_sabotage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.read_sabotage.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.read_sabotage.Location = New System.Drawing.Point(6, 452)
        Me.read_sabotage.Name = "read_sabotage"
        Me.read_sabotage.Size = New System.Drawing.Size(125, 23)
        Me.read_sabotage.TabIndex = 30
        Me.read_sabotage.Text = "Sabotaj Oku"
        Me.read_sabotage.UseVisualStyleBackColor = False
        '
        'read_mag_contact
        '
        Me.read_mag_contact.BackColor = System.Drawing.Color.DarkOrange
        Me.read_mag_contact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.read_mag_contact.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.read_mag_contact.Location = New System.Drawing.Point(6, 423)
        Me.read_mag_contact.Name = "read_mag_contact"
        Me.read_mag_contact.Size = New System.Drawing.Size(125, 23)
        Me.read_mag_contact.TabIndex = 29
        Me.read_mag_contact.Text = "Manyetik Oku"
        Me.read_mag_contact.UseVisualStyleBackColor = False
        '
        'invalid_voice
        '
        Me.invalid_voice.BackColor = System.Drawing.Color.Maroon
        Me.invalid_voice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.invalid_voice.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.invalid_voice.Location = New System.Drawing.Point(6, 394)
        Me.invalid_voice.Name = "invalid_voice"
        Me.invalid_voice.Size = New System.Drawing.Size(125, 23)
        Me.invalid_voice.TabIndex = 28
        Me.invalid_voice.Text = "Hata Sesi"
        Me.invalid_voice.UseVisualStyleBackColor = False
        '
        'valid_voice
        '
        Me.valid_voice.BackColor = System.Drawing.Color.DarkGreen
        Me.valid_voice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.valid_voice.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.valid_voice.Location = New System.Drawing.Point(6, 365)
        Me.valid_voice.Name = "valid_voice"
        Me.valid_voice.Size = New System.Drawing.Size(125, 23)
        Me.valid_voice.TabIndex = 27
        Me.valid_voice.Text = "Onay Sesi"
        Me.valid_voice.UseVisualStyleBackColor = False
        '
        'relay_down
        '
        Me.relay_down.BackColor = System.Drawing.Color.Firebrick
        Me.relay_down.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.relay_down.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.relay_down.Location = New System.Drawing.Point(6, 336)
        Me.relay_down.Name = "relay_down"
        Me.relay_down.Size = New System.Drawing.Size(125, 23)
        Me.relay_down.TabIndex = 27
        Me.relay_down.Text = "Röle Düşür"
        Me.relay_down.UseVisualStyleBackColor = False
        '
        'relay_set_continue
        '
        Me.relay_set_continue.BackColor = System.Drawing.Color.Maroon
        Me.relay_set_continue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.relay_set_continue.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.relay_set_continue.Location = New System.Drawing.Point(6, 307)
        Me.relay_set_continue.Name = "relay_set_continue"
        Me.relay_set_continue.Size = New System.Drawing.Size(125, 23)
        Me.relay_set_continue.TabIndex = 26
        Me.relay_set_continue.Text = "Röle Çektir"
        Me.relay_set_continue.UseVisualStyleBackColor = False
        '
        'invalid_led_blank
        '
        Me.invalid_led_blank.BackColor = System.Drawing.Color.Firebrick
        Me.invalid_led_blank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.invalid_led_blank.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.invalid_led_blank.Location = New System.Drawing.Point(6, 278)
        Me.invalid_led_blank.Name = "invalid_led_blank"
        Me.invalid_led_blank.Size = New System.Drawing.Size(125, 23)
        Me.invalid_led_blank.TabIndex = 25
        Me.invalid_led_blank.Text = "İnvalid Led Söndür"
        Me.invalid_led_blank.UseVisualStyleBackColor = False
        '
        'invalid_led_continue
        '
        Me.invalid_led_continue.BackColor = System.Drawing.Color.Red
        Me.invalid_led_continue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.invalid_led_continue.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.invalid_led_continue.Location = New System.Drawing.Point(6, 250)
        Me.invalid_led_continue.Name = "invalid_led_continue"
        Me.invalid_led_continue.Size = New System.Drawing.Size(125, 23)
        Me.invalid_led_continue.TabIndex = 25
        Me.invalid_led_continue.Text = "İnvalid Led Yak"
        Me.invalid_led_continue.UseVisualStyleBackColor = False
        '
        'valid_led_blank
        '
        Me.valid_led_blank.BackColor = System.Drawing.Color.LimeGreen
        Me.valid_led_blank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.valid_led_blank.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.valid_led_blank.Location = New System.Drawing.Point(6, 221)
        Me.valid_led_blank.Name = "valid_led_blank"
        Me.valid_led_blank.Size = New System.Drawing.Size(125, 23)
        Me.valid_led_blank.TabIndex = 24
        Me.valid_led_blank.Text = "Valid Led Söndür"
        Me.valid_led_blank.UseVisualStyleBackColor = False
        '
        'valid_led_continue
        '
        Me.valid_led_continue.BackColor = System.Drawing.Color.DarkGreen
        Me.valid_led_continue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.valid_led_continue.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.valid_led_continue.Location = New System.Drawing.Point(6, 192)
        Me.valid_led_continue.Name = "valid_led_continue"
        Me.valid_led_continue.Size = New System.Drawing.Size(125, 23)
        Me.valid_led_continue.TabIndex = 24
        Me.valid_led_continue.Text = "Valid Led Yak"
        Me.valid_led_continue.UseVisualStyleBackColor = False
        '
        'buzzer_set_msn
        '
        Me.buzzer_set_msn.BackColor = System.Drawing.Color.DarkGreen
        Me.buzzer_set_msn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.buzzer_set_msn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.buzzer_set_msn.Location = New System.Drawing.Point(6, 163)
        Me.buzzer_set_msn.Name = "buzzer_set_msn"
        Me.buzzer_set_msn.Size = New System.Drawing.Size(125, 23)
        Me.buzzer_set_msn.TabIndex = 23
        Me.buzzer_set_msn.Text = "Buzzer Çaldır"
        Me.buzzer_set_msn.UseVisualStyleBackColor = False
        '
        'relay_set_sn
        '
        Me.relay_set_sn.BackColor = System.Drawing.Color.Maroon
        Me.relay_set_sn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.relay_set_sn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.relay_set_sn.Location = New System.Drawing.Point(6, 134)
        Me.relay_set_sn.Name = "relay_set_sn"
        Me.relay_set_sn.Size = New System.Drawing.Size(125, 23)
        Me.relay_set_sn.TabIndex = 22
        Me.relay_set_sn.Text = "Röle Çektir"
        Me.relay_set_sn.UseVisualStyleBackColor = False
        '
        'invalid_led_msn
        '
        Me.invalid_led_msn.BackColor = System.Drawing.Color.Red
        Me.invalid_led_msn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.invalid_led_msn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.invalid_led_msn.Location = New System.Drawing.Point(6, 105)
        Me.invalid_led_msn.Name = "invalid_led_msn"
        Me.invalid_led_msn.Size = New System.Drawing.Size(125, 23)
        Me.invalid_led_msn.TabIndex = 22
        Me.invalid_led_msn.Text = "İnvalid Led Yak"
        Me.invalid_led_msn.UseVisualStyleBackColor = False
        '
        'invalid_led_sn
        '
        Me.invalid_led_sn.BackColor = System.Drawing.Color.Red
        Me.invalid_led_sn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.invalid_led_sn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.invalid_led_sn.Location = New System.Drawing.Point(6, 76)
        Me.invalid_led_sn.Name = "invalid_led_sn"
        Me.invalid_led_sn.Size = New System.Drawing.Size(125, 23)
        Me.invalid_led_sn.TabIndex = 21
        Me.invalid_led_sn.Text = "İnvalid Led Yak"
        Me.invalid_led_sn.UseVisualStyleBackColor = False
        '
        'valid_led_msn
        '
        Me.valid_led_msn.BackColor = System.Drawing.Color.DarkGreen
        Me.valid_led_msn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.valid_led_msn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.valid_led_msn.Location = New System.Drawing.Point(6, 47)
        Me.valid_led_msn.Name = "valid_led_msn"
        Me.valid_led_msn.Size = New System.Drawing.Size(125, 23)
        Me.valid_led_msn.TabIndex = 20
        Me.valid_led_msn.Text = "Valid Led Yak"
        Me.valid_led_msn.UseVisualStyleBackColor = False
        '
        'valid_led_sn
        '
        Me.valid_led_sn.BackColor = System.Drawing.Color.DarkGreen
        Me.valid_led_sn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.valid_led_sn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.valid_led_sn.Location = New System.Drawing.Point(6, 15)
        Me.valid_led_sn.Name = "valid_led_sn"
        Me.valid_led_sn.Size = New System.Drawing.Size(125, 23)
        Me.valid_led_sn.TabIndex = 19
        Me.valid_led_sn.Text = "Valid Led Yak"
        Me.valid_led_sn.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.giden_data_8)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.giden_data_7)
        Me.GroupBox2.Controls.Add(Me.giden_data_5)
        Me.GroupBox2.Controls.Add(Me.giden_data_4)
        Me.GroupBox2.Controls.Add(Me.giden_data_6)
        Me.GroupBox2.Controls.Add(Me.giden_data_3)
        Me.GroupBox2.Controls.Add(Me.giden_data_2)
        Me.GroupBox2.Controls.Add(Me.giden_data_1)
        Me.GroupBox2.Location = New System.Drawing.Point(374, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(613, 84)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Kart Okuyucuya Giden Byte' lar"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(460, 43)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 13)
        Me.Label21.TabIndex = 279
        Me.Label21.Text = "Byte8"
        '
        'giden_data_8
        '
        Me.giden_data_8.BackColor = System.Drawing.Color.White
        Me.giden_data_8.Enabled = False
        Me.giden_data_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.giden_data_8.ForeColor = System.Drawing.Color.Black
        Me.giden_data_8.Location = New System.Drawing.Point(451, 59)
        Me.giden_data_8.MaxLength = 10
        Me.giden_data_8.Name = "giden_data_8"
        Me.giden_data_8.Size = New System.Drawing.Size(50, 20)
        Me.giden_data_8.TabIndex = 278
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(9, 20)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton3.TabIndex = 260
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Decimal"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(90, 20)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(44, 17)
        Me.RadioButton4.TabIndex = 259
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Hex"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(397, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 277
        Me.Label7.Text = "Byte7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(335, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 277
        Me.Label6.Text = "Byte6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(270, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 276
        Me.Label5.Text = "Byte5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(209, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 275
        Me.Label4.Text = "Byte4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(146, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 274
        Me.Label3.Text = "Byte3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(80, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 273
        Me.Label2.Text = "Byte2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 272
        Me.Label1.Text = "Byte1"
        '
        'giden_data_7
        '
        Me.giden_data_7.BackColor = System.Drawing.Color.White
        Me.giden_data_7.Enabled = False
        Me.giden_data_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.giden_data_7.ForeColor = System.Drawing.Color.Black
        Me.giden_data_7.Location = New System.Drawing.Point(388, 59)
        Me.giden_data_7.MaxLength = 10
        Me.giden_data_7.Name = "giden_data_7"
        Me.giden_data_7.Size = New System.Drawing.Size(50, 20)
        Me.giden_data_7.TabIndex = 264
        '
        'giden_data_5
        '
        Me.giden_data_5.BackColor = System.Drawing.Color.White
        Me.giden_data_5.Enabled = False
        Me.giden_data_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.giden_data_5.ForeColor = System.Drawing.Color.Black
        Me.giden_data_5.Location = New System.Drawing.Point(260, 59)
        Me.giden_data_5.MaxLength = 10
        Me.giden_data_5.Name = "giden_data_5"
        Me.giden_data_5.Size = New System.Drawing.Size(50, 20)
        Me.giden_data_5.TabIndex = 263
        '
        'giden_data_4
        '
        Me.giden_data_4.BackColor = System.Drawing.Color.White
        Me.giden_data_4.Enabled = False
        Me.giden_data_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.giden_data_4.ForeColor = System.Drawing.Color.Black
        Me.giden_data_4.Location = New System.Drawing.Point(198, 59)
        Me.giden_data_4.MaxLength = 10
        Me.giden_data_4.Name = "giden_data_4"
        Me.giden_data_4.Size = New System.Drawing.Size(50, 20)
        Me.giden_data_4.TabIndex = 262
        '
        'giden_data_6
        '
        Me.giden_data_6.BackColor = System.Drawing.Color.White
        Me.giden_data_6.Enabled = False
        Me.giden_data_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.giden_data_6.ForeColor = System.Drawing.Color.Black
        Me.giden_data_6.Location = New System.Drawing.Point(323, 59)
        Me.giden_data_6.MaxLength = 10
        Me.giden_data_6.Name = "giden_data_6"
        Me.giden_data_6.Size = New System.Drawing.Size(50, 20)
        Me.giden_data_6.TabIndex = 264
        '
        'giden_data_3
        '
        Me.giden_data_3.BackColor = System.Drawing.Color.White
        Me.giden_data_3.Enabled = False
        Me.giden_data_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.giden_data_3.ForeColor = System.Drawing.Color.Black
        Me.giden_data_3.Location = New System.Drawing.Point(136, 59)
        Me.giden_data_3.MaxLength = 10
        Me.giden_data_3.Name = "giden_data_3"
        Me.giden_data_3.Size = New System.Drawing.Size(50, 20)
        Me.giden_data_3.TabIndex = 261
        '
        'giden_data_2
        '
        Me.giden_data_2.BackColor = System.Drawing.Color.White
        Me.giden_data_2.Enabled = False
        Me.giden_data_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.giden_data_2.ForeColor = System.Drawing.Color.Black
        Me.giden_data_2.Location = New System.Drawing.Point(73, 59)
        Me.giden_data_2.MaxLength = 10
        Me.giden_data_2.Name = "giden_data_2"
        Me.giden_data_2.Size = New System.Drawing.Size(50, 20)
        Me.giden_data_2.TabIndex = 260
        '
        'giden_data_1
        '
        Me.giden_data_1.BackColor = System.Drawing.Color.White
        Me.giden_data_1.Enabled = False
        Me.giden_data_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.giden_data_1.ForeColor = System.Drawing.Color.Black
        Me.giden_data_1.Location = New System.Drawing.Point(9, 59)
        Me.giden_data_1.MaxLength = 10
        Me.giden_data_1.Name = "giden_data_1"
        Me.giden_data_1.Size = New System.Drawing.Size(50, 20)
        Me.giden_data_1.TabIndex = 259
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.led33)
        Me.GroupBox3.Controls.Add(Me.led32)
        Me.GroupBox3.Controls.Add(Me.giden_data_islem)
        Me.GroupBox3.Location = New System.Drawing.Point(374, 148)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(613, 57)
        Me.GroupBox3.TabIndex = 278
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Kart Okuyucuya Gönderilen İşlem"
        '
        'led33
        '
        Me.led33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led33.BackColor = System.Drawing.SystemColors.Control
        Me.led33.Image = My.Resources.Resources.red1
        Me.led33.Location = New System.Drawing.Point(33, 31)
        Me.led33.Name = "led33"
        Me.led33.Size = New System.Drawing.Size(32, 23)
        Me.led33.TabIndex = 280
        Me.led33.Visible = False
        '
        'led32
        '
        Me.led32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led32.BackColor = System.Drawing.SystemColors.Control
        Me.led32.Image = My.Resources.Resources.ok1
        Me.led32.Location = New System.Drawing.Point(21, 19)
        Me.led32.Name = "led32"
        Me.led32.Size = New System.Drawing.Size(32, 23)
        Me.led32.TabIndex = 279
        Me.led32.Visible = False
        '
        'giden_data_islem
        '
        Me.giden_data_islem.BackColor = System.Drawing.Color.White
        Me.giden_data_islem.Enabled = False
        Me.giden_data_islem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.giden_data_islem.ForeColor = System.Drawing.Color.Black
        Me.giden_data_islem.Location = New System.Drawing.Point(63, 22)
        Me.giden_data_islem.MaxLength = 10
        Me.giden_data_islem.Name = "giden_data_islem"
        Me.giden_data_islem.Size = New System.Drawing.Size(348, 20)
        Me.giden_data_islem.TabIndex = 278
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.gelen_data_8)
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.gelen_data_7)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.gelen_data_6)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.gelen_data_3)
        Me.GroupBox4.Controls.Add(Me.gelen_data_2)
        Me.GroupBox4.Controls.Add(Me.gelen_data_1)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.gelen_data_4)
        Me.GroupBox4.Controls.Add(Me.gelen_data_5)
        Me.GroupBox4.Location = New System.Drawing.Point(373, 234)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(613, 89)
        Me.GroupBox4.TabIndex = 278
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Kart Okuyucuyadan  Gelen Byte' lar"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(464, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 13)
        Me.Label22.TabIndex = 279
        Me.Label22.Text = "Byte8"
        '
        'gelen_data_8
        '
        Me.gelen_data_8.BackColor = System.Drawing.Color.White
        Me.gelen_data_8.Enabled = False
        Me.gelen_data_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.gelen_data_8.ForeColor = System.Drawing.Color.Black
        Me.gelen_data_8.Location = New System.Drawing.Point(447, 65)
        Me.gelen_data_8.MaxLength = 10
        Me.gelen_data_8.Name = "gelen_data_8"
        Me.gelen_data_8.Size = New System.Drawing.Size(50, 20)
        Me.gelen_data_8.TabIndex = 278
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(9, 21)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(63, 17)
        Me.RadioButton5.TabIndex = 260
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Decimal"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(90, 21)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(44, 17)
        Me.RadioButton6.TabIndex = 259
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Hex"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(401, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 277
        Me.Label8.Text = "Byte7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(327, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 277
        Me.Label9.Text = "Byte6"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(280, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 13)
        Me.Label10.TabIndex = 276
        Me.Label10.Text = "Byte5"
        '
        'gelen_data_7
        '
        Me.gelen_data_7.BackColor = System.Drawing.Color.White
        Me.gelen_data_7.Enabled = False
        Me.gelen_data_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.gelen_data_7.ForeColor = System.Drawing.Color.Black
        Me.gelen_data_7.Location = New System.Drawing.Point(384, 65)
        Me.gelen_data_7.MaxLength = 10
        Me.gelen_data_7.Name = "gelen_data_7"
        Me.gelen_data_7.Size = New System.Drawing.Size(50, 20)
        Me.gelen_data_7.TabIndex = 259
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(218, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 13)
        Me.Label11.TabIndex = 275
        Me.Label11.Text = "Byte4"
        '
        'gelen_data_6
        '
        Me.gelen_data_6.BackColor = System.Drawing.Color.White
        Me.gelen_data_6.Enabled = False
        Me.gelen_data_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.gelen_data_6.ForeColor = System.Drawing.Color.Black
        Me.gelen_data_6.Location = New System.Drawing.Point(320, 65)
        Me.gelen_data_6.MaxLength = 10
        Me.gelen_data_6.Name = "gelen_data_6"
        Me.gelen_data_6.Size = New System.Drawing.Size(50, 20)
        Me.gelen_data_6.TabIndex = 260
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(155, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 274
        Me.Label12.Text = "Byte3"
        '
        'gelen_data_3
        '
        Me.gelen_data_3.BackColor = System.Drawing.Color.White
        Me.gelen_data_3.Enabled = False
        Me.gelen_data_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.gelen_data_3.ForeColor = System.Drawing.Color.Black
        Me.gelen_data_3.Location = New System.Drawing.Point(132, 65)
        Me.gelen_data_3.MaxLength = 10
        Me.gelen_data_3.Name = "gelen_data_3"
        Me.gelen_data_3.Size = New System.Drawing.Size(50, 20)
        Me.gelen_data_3.TabIndex = 262
        '
        'gelen_data_2
        '
        Me.gelen_data_2.BackColor = System.Drawing.Color.White
        Me.gelen_data_2.Enabled = False
        Me.gelen_data_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.gelen_data_2.ForeColor = System.Drawing.Color.Black
        Me.gelen_data_2.Location = New System.Drawing.Point(71, 65)
        Me.gelen_data_2.MaxLength = 10
        Me.gelen_data_2.Name = "gelen_data_2"
        Me.gelen_data_2.Size = New System.Drawing.Size(50, 20)
        Me.gelen_data_2.TabIndex = 263
        '
        'gelen_data_1
        '
        Me.gelen_data_1.BackColor = System.Drawing.Color.White
        Me.gelen_data_1.Enabled = False
        Me.gelen_data_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.gelen_data_1.ForeColor = System.Drawing.Color.Black
        Me.gelen_data_1.Location = New System.Drawing.Point(9, 65)
        Me.gelen_data_1.MaxLength = 10
        Me.gelen_data_1.Name = "gelen_data_1"
        Me.gelen_data_1.Size = New System.Drawing.Size(50, 20)
        Me.gelen_data_1.TabIndex = 264
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(85, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 13)
        Me.Label13.TabIndex = 273
        Me.Label13.Text = "Byte2"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(21, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 272
        Me.Label14.Text = "Byte1"
        '
        'gelen_data_4
        '
        Me.gelen_data_4.BackColor = System.Drawing.Color.White
        Me.gelen_data_4.Enabled = False
        Me.gelen_data_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.gelen_data_4.ForeColor = System.Drawing.Color.Black
        Me.gelen_data_4.Location = New System.Drawing.Point(195, 65)
        Me.gelen_data_4.MaxLength = 10
        Me.gelen_data_4.Name = "gelen_data_4"
        Me.gelen_data_4.Size = New System.Drawing.Size(50, 20)
        Me.gelen_data_4.TabIndex = 264
        '
        'gelen_data_5
        '
        Me.gelen_data_5.BackColor = System.Drawing.Color.White
        Me.gelen_data_5.Enabled = False
        Me.gelen_data_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.gelen_data_5.ForeColor = System.Drawing.Color.Black
        Me.gelen_data_5.Location = New System.Drawing.Point(257, 65)
        Me.gelen_data_5.MaxLength = 10
        Me.gelen_data_5.Name = "gelen_data_5"
        Me.gelen_data_5.Size = New System.Drawing.Size(50, 20)
        Me.gelen_data_5.TabIndex = 261
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.led31)
        Me.GroupBox5.Controls.Add(Me.TextBox24)
        Me.GroupBox5.Controls.Add(Me.led30)
        Me.GroupBox5.Location = New System.Drawing.Point(374, 379)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(613, 58)
        Me.GroupBox5.TabIndex = 279
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Kart Okuyucudan Gelen İşlem"
        '
        'led31
        '
        Me.led31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led31.BackColor = System.Drawing.SystemColors.Control
        Me.led31.Image = My.Resources.Resources.red1
        Me.led31.Location = New System.Drawing.Point(25, 16)
        Me.led31.Name = "led31"
        Me.led31.Size = New System.Drawing.Size(32, 23)
        Me.led31.TabIndex = 259
        Me.led31.Visible = False
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.Enabled = False
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox24.Location = New System.Drawing.Point(63, 25)
        Me.TextBox24.MaxLength = 10
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(348, 20)
        Me.TextBox24.TabIndex = 278
        '
        'led30
        '
        Me.led30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.led30.BackColor = System.Drawing.SystemColors.Control
        Me.led30.Image = My.Resources.Resources.ok1
        Me.led30.Location = New System.Drawing.Point(17, 24)
        Me.led30.Name = "led30"
        Me.led30.Size = New System.Drawing.Size(32, 23)
        Me.led30.TabIndex = 259
        Me.led30.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ToolStrip1)
        Me.GroupBox6.Location = New System.Drawing.Point(372, 461)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(613, 46)
        Me.GroupBox6.TabIndex = 280
        Me.GroupBox6.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 16)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(607, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.BackColor = System.Drawing.Color.Lime
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripButton1.Text = "KOD"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripButton2.Text = "YENİLE"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.BackColor = System.Drawing.SystemColors.GrayText
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripButton3.Text = "YAZDIR"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(50, 22)
        Me.ToolStripButton4.Text = "YARDIM"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.BackColor = System.Drawing.Color.DodgerBlue
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(67, 22)
        Me.ToolStripButton5.Text = "AC-07/17 R"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.BackColor = System.Drawing.Color.Gold
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(62, 22)
        Me.ToolStripButton6.Text = "AC-07 LKR"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(38, 22)
        Me.ToolStripButton7.Text = "PORT"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.BackColor = System.Drawing.Color.Red
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(38, 22)
        Me.ToolStripButton8.Text = "ÇIKIŞ"
        '
        'sp
        '
        Me.sp.BaudRate = 19200
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'btnManuelAdres
        '
        Me.btnManuelAdres.BackColor = System.Drawing.Color.DarkGreen
        Me.btnManuelAdres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btnManuelAdres.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnManuelAdres.Location = New System.Drawing.Point(376, 536)
        Me.btnManuelAdres.Name = "btnManuelAdres"
        Me.btnManuelAdres.Size = New System.Drawing.Size(110, 23)
        Me.btnManuelAdres.TabIndex = 289
        Me.btnManuelAdres.Text = "Kapı Adresle"
        Me.btnManuelAdres.UseVisualStyleBackColor = False
        '
        'txtAdres
        '
        Me.txtAdres.BackColor = System.Drawing.Color.White
        Me.txtAdres.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtAdres.ForeColor = System.Drawing.Color.Black
        Me.txtAdres.Location = New System.Drawing.Point(492, 537)
        Me.txtAdres.MaxLength = 10
        Me.txtAdres.Name = "txtAdres"
        Me.txtAdres.Size = New System.Drawing.Size(57, 20)
        Me.txtAdres.TabIndex = 280
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(489, 513)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 13)
        Me.Label24.TabIndex = 296
        Me.Label24.Text = "Adres No"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(373, 573)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(393, 26)
        Me.Label23.TabIndex = 297
        Me.Label23.Text = "Not1:  Kapı Adreslemesi Yaparken Tek Kart Okuyucu Bağlı Olması Gerekmektedir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Not2:  Kart Okuyucuya  İşlem Yaptırılmadan Ö" & _
            "nce Adres Numarası Giriniz"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(374, 616)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox1.TabIndex = 298
        Me.CheckBox1.Text = "Otomatik Cevap" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(482, 619)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(294, 26)
        Me.Label25.TabIndex = 289
        Me.Label25.Text = "Kart Okutulduğunda Okuyucuya Otomatik İşlem Gönderilmesi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Örnek Olarak Onay Sesi Çaldırılır"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1164, 846)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtAdres)
        Me.Controls.Add(Me.btnManuelAdres)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TALBEDEX AC-07/17 R ve AC-07 LKR YAZILIM GELİŞTİRME PROGRAMI"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
