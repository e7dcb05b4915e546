' Runs the main form of a serial-port tool that sends commands to a card reader and shows the
' bytes going out and coming back. On load it first lays the controls out for the primary screen.
' It then reads the language code from GENERALS.INI and the port name, reader model and baud rate
' from the Options table of EEP.mdb. Next it sets the captions for that language, switches the
' controls to the stored model and opens the serial port sp. DilSecimi (1 gives Turkish captions,
' 3 English) is read by every method here, and Kartreader holds the current model. On closing, the
' user is asked once to confirm, guarded by the flag i.
Imports System
Imports System.Threading.Thread
Imports System.IO
Imports System.IO.Ports
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation before the application ends, in the language set by DilSecimi; the
    ''' answer decides whether the close goes on or is cancelled.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The question is asked only while i is 0. Application.Exit raises FormClosing again for
        ' the open forms, so i is set to 1 before Exit; the nested call then skips the question
        ' and lets the close go through.
        If (i = 0) Then

            ' With a DilSecimi other than 1 or 3, no question is asked and e.Cancel keeps its
            ' default, so the form simply closes.
            If (DilSecimi = 1) Then
                If (MessageBox.Show("Programdan çıkmak İstediğinize Emin misiniz?", "SORU", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then
                    i = 1
                    FormKod = 1
                    Application.Exit()
                    e.Cancel = False
                    Exit Sub
                Else
                    ' Answering No cancels the close and leaves i at 0, so the next attempt asks
                    ' again.
                    e.Cancel = True
                    Exit Sub
                End If
            ElseIf (DilSecimi = 3) Then
                If (MessageBox.Show("Do You Want To Exit Program?", "QUESTION", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then
                    i = 1
                    FormKod = 1
                    Application.Exit()
                    e.Cancel = False
                    Exit Sub
                Else
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs the startup in a fixed order: layout, configuration file, database, captions, model
    ''' setup, then the port. Each later step reads what an earlier one set, such as DilSecimi,
    ''' Kartreader, portadres and DeviceBaudRate.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vt As String
        Dim DeviceBaudRate As Integer
        ' There is room for eight lines only. A ninth line in GENERALS.INI indexes past the array
        ' and throws, and Load has no handler around this read (the file is still closed).
        Dim satirlar(7) As String
        Dim dosya As FileStream
        Dim okuyucu As StreamReader
        Dim kontrol As Integer
        kontrol = 0
        EkranAyarlari()
        Dim dosyaninyeri As String
        dosyaninyeri = Application.StartupPath & "\Database\GENERALS.INI"
        ' FileMode.Open needs GENERALS.INI to exist. A missing file throws here, before any Try,
        ' and the rest of Load does not run.
        dosya = New System.IO.FileStream(dosyaninyeri, IO.FileMode.Open)
        okuyucu = New System.IO.StreamReader(dosya)

        Try
            ' Peek returns -1 at end of file, so the lines are stored in order until the end. An
            ' empty file leaves satirlar(0) as Nothing, and the Split below then throws.
            While okuyucu.Peek <> -1
                satirlar(kontrol) = okuyucu.ReadLine
                kontrol = kontrol + 1
            End While
        Finally
            ' The reader is closed before the stream it wraps, and both are closed in Finally, so
            ' a failed read still releases the file.
            okuyucu.Close()
            dosya.Close()
        End Try
        ' The first INI line must contain "{". The language code is the one character after it, so
        ' a line "Dil{3}" gives 3. Without "{", parcalar(1) throws.
        Dim parcalar As String() = satirlar(0).Split("{")
        DilSecimi = Mid(parcalar(1), 1, 1)
        ' The Jet 4.0 OLE DB provider opens the Access file EEP.mdb in the Database folder beside
        ' the executable. That provider is 32-bit only, so the connection works only in a 32-bit
        ' process.
        vt = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Database\EEP.mdb"
        Dim baglanti As OleDbConnection = New OleDbConnection(vt)
        Dim sorgu As OleDbCommand = New OleDbCommand("Select * From Options", baglanti)
        Dim okuma As OleDbDataReader
        Dim portadres As String
        ' Errors here are swallowed. If no row is read, portadres stays Nothing and
        ' DeviceBaudRate stays 0, so the port setup below throws and ends in the port message.
        Try
            baglanti.Open()

            okuma = sorgu.ExecuteReader
            ' Every row of Options is read, and each overwrites the values from the row before, so
            ' with several rows the last one wins. Columns are taken by position: 1 is the port
            ' name, 2 the reader model and 4 the baud rate, which is converted implicitly from the
            ' stored value.
            While okuma.Read

                portadres = okuma.Item(1).ToString
                Kartreader = okuma.Item(2).ToString
                DeviceBaudRate = okuma.Item(4)

            End While
        Catch ex As Exception

        Finally
            baglanti.Close()
        End Try


        ' Selects this radio button as the default before any model setup runs.
        rdbKayitDec.Checked = True
        ' The captions of the language come before the model click below, so that the LCD captions
        ' that ToolStripButton6_Click puts on valid_led_sn, valid_led_continue and valid_led_blank
        ' stay.
        DilAyarları()
        Try
            ' The model picks both the baud rate and the controls. The model compared here always
            ' runs at 2400 baud, whatever the table holds. Any other string takes the stored rate
            ' and goes through ToolStripButton6_Click, which sets Kartreader and every Options row
            ' to its own model, so an unrecognised value is replaced there.
            If (Kartreader = "AC-07/17 R") Then
                sp.BaudRate = 2400
                ' PerformClick raises the button's Click handler as if the user had clicked it. It
                ' runs before the port is opened, so an exception from that handler, such as from
                ' the database update in ToolStripButton6_Click, also ends in the port warning
                ' below, and the port is not opened.
                ToolStripButton5.PerformClick()
            Else
                sp.BaudRate = DeviceBaudRate
                ToolStripButton6.PerformClick()
            End If

            ' The baud rate and port name can be set while the port is closed, and Open applies
            ' them. DiscardInBuffer then drops any bytes already received, so later reads start
            ' from an empty buffer.
            sp.PortName = portadres
            sp.Open()
            sp.DiscardInBuffer()

        Catch ex As Exception
            ' Every exception in the block above, from setting the baud rate to Open, shows this
            ' same message. With a DilSecimi other than 1 or 3, nothing is shown.
            If (DilSecimi = 1) Then
                MessageBox.Show("Port Başka Bir Program Tarafından Kullanılıyor.Lütfen Programı Kapatım Tekrar Deneyin !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ElseIf (DilSecimi = 3) Then
                MessageBox.Show("This Port is Used For Other !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
        ' Timer1 is started whether or not the port opened, and the two radio-button defaults are
        ' set last.
        Timer1.Enabled = True
        RadioButton3.Checked = True
        RadioButton5.Checked = True

    End Sub
    ''' <summary>
    ''' Sets the caption of every command button, label and group for language 1 or 3; any other
    ''' DilSecimi leaves the designer's texts in place. For the LCD model, ToolStripButton6_Click
    ''' later overwrites the three valid-LED captions set here.
    ''' </summary>
    Sub DilAyarları()
        If (DilSecimi = 1) Then
            valid_led_sn.Text = "Valid Led Yak"
            valid_led_msn.Text = "Valid Led Yak"
            invalid_led_sn.Text = "İnvalid Led Yak"
            invalid_led_msn.Text = "İnvalid Led Yak"
            relay_set_sn.Text = "Röle Çektir"
            buzzer_set_msn.Text = "Buzzer Çaldır"
            valid_led_continue.Text = "Valid Led Yak"
            valid_led_blank.Text = "Valid Led Söndür"
            invalid_led_continue.Text = "İnvalid Led Yak"
            invalid_led_blank.Text = "İnvalid Led Söndür"
            relay_set_continue.Text = "Röle Çektir"
            relay_down.Text = "Röle Düşür"
            valid_voice.Text = "Onay Sesi"
            invalid_voice.Text = "Hata Sesi"
            read_mag_contact.Text = "Manyetik oku"
            read_sabotage.Text = "Sabotaj oku"
            disable_read_card.Text = "Kart Okuma İptal"
            enable_read_card.Text = "Kart okuma Açık"
            card_record.Text = "Kart Kayıt"
            card_erase.Text = "Kart Sil"
            erase_all_card.Text = "Tüm Kartları Sil"
            Button22.Text = "LCD Keypad İptal"
            Button23.Text = "LCD Keypad Açık"
            Button24.Text = "LCD Display Sil"
            Button25.Text = "LCD Cursor"
            Button26.Text = "LCD Adres"
            Button27.Text = "LCD Karakter"
            Button28.Text = "LCD Fabrika Ayarı"
            Me.Text = "TALBEDEX AC-07/17 R ve AC-07 LKR YAZILIM GELİŞTİRME PROGRAMI"
            GroupBox1.Text = "Kart Okuyucuya Gönderilecek İşlemler"
            Label45.Text = "Saniye Gir"
            Label29.Text = "Saniye Gir"
            Label17.Text = "Saniye Gir"
            Label18.Text = "Girilen Değer x 10 Mili sn"
            Label16.Text = "Girilen Değer x 10 Mili sn"
            Label15.Text = "Girilen Değer x 10 Mili sn"
            RadioButton8.Text = "Açık"
            RadioButton7.Text = "Kapalı"
            Label19.Text = "Max 5 Karakter Gir"
            GroupBox2.Text = "Kart Okuyucuya Giden Byte'lar"
            GroupBox3.Text = "Kart Okuyucuya Gönderilen İşlem"
            GroupBox4.Text = "Kart Okuyucuyadan  Gelen Byte' lar"
            GroupBox5.Text = "Kart Okuyucudan Gelen İşlem"
            ToolStripButton1.Text = "Kod"
            ToolStripButton2.Text = "Yenile"
            ToolStripButton3.Text = "Yazdır"
            ToolStripButton4.Text = "Yardım"
            ToolStripButton8.Text = "Çıkış"
            btnManuelAdres.Text = "Kapı Adresle"
            ' vbCrLf breaks the note into two lines inside the one label; Label25 below does the
            ' same.
            Label23.Text = "Not1:  Kapı Adreslemesi Yaparken Tek Kart Okuyucu Bağlı Olması Gerekmektedir." & vbCrLf & "Not2:  Kart Okuyucuya  İşlem Yaptırılmadan Önce Adres Numarası Giriniz."
            CheckBox1.Text = "Otomatik Cevap"
            Label25.Text = " Kart Okutulduğunda Okuyucuya Otomatik İşlem Gönderilmesi" & vbCrLf & " Örnek Olarak Onay Sesi Çaldırılır "
        ElseIf (DilSecimi = 3) Then

            valid_led_sn.Text = "Lighten Valid Led"
            valid_led_msn.Text = "Lighten Valid Led"
            invalid_led_sn.Text = "Lighten Invalid Led"
            invalid_led_msn.Text = "Lighten Invalid Led"
            relay_set_sn.Text = "Pull Relay"
            buzzer_set_msn.Text = "Ring Buzzer"
            valid_led_continue.Text = "Lighten Valid Led"
            valid_led_blank.Text = "Set Valid Led "
            invalid_led_continue.Text = "Lighten Invalid Led"
            invalid_led_blank.Text = "Set Invalid Led"
            relay_set_continue.Text = "Pull Relay"
            relay_down.Text = "Clear Relay"
            valid_voice.Text = "Set okey Buzzer"
            invalid_voice.Text = "Set Error Buzzer "
            read_mag_contact.Text = "Read Mag."
            read_sabotage.Text = "Read Sabotage"
            disable_read_card.Text = "Disable Read Card"
            enable_read_card.Text = "Enable Read Card"
            card_record.Text = "Card Record"
            card_erase.Text = "Single Card Erase "
            erase_all_card.Text = "All Card Erase"
            Button22.Text = "Disable LCD Keypad"
            Button23.Text = "Enable LCD Keypad"
            Button24.Text = "Erase LCD Display"
            Button25.Text = "LCD Command"
            Button26.Text = "LCD Address"
            Button27.Text = "LCD Data"
            Button28.Text = "LCD Factory Set"
            Me.Text = "TALBEDEX AC-07/17 R And AC-07 LKR Software Development Program"
            GroupBox1.Text = "Sent Parameters For Card Reader"
            Label45.Text = "Entry Second"
            Label29.Text = "Entry Second"
            Label17.Text = "Entry Second"
            Label18.Text = "Entry Value x 10 Mili Second"
            Label16.Text = "Entry Value x 10 Mili Second"
            Label15.Text = "Entry Value x 10 Mili Second"
            RadioButton8.Text = "Open"
            RadioButton7.Text = "Close"
            Label19.Text = "Entry Max 5 Character"
            GroupBox2.Text = "Sent Bytes For Card Reader"
            GroupBox3.Text = "Sent Parameter For Card Reader"
            GroupBox4.Text = "Received Bytes For Card Reade"
            GroupBox5.Text = "Received Parameter For Card Reader"
            ToolStripButton1.Text = "Cod"
            ToolStripButton2.Text = "New"
            ToolStripButton3.Text = "Print"
            ToolStripButton4.Text = "Help"
            ToolStripButton8.Text = "Exit"
            btnManuelAdres.Text = "Door Adressing"
            Label23.Text = "Note1:  When The Card Reader Address You Must Be Connect Only One Reader." & vbCrLf & "Note2:  Firstly Enter The Address Number Card Reader Operate."
            CheckBox1.Text = "Auto Respons"
            Label25.Text = "When Time Proksimity Card Reading Aoto Respons" & vbCrLf & "Example Set Okey Buzzer"
        End If
    End Sub
    ''' <summary>
    ''' Sizes the form to the primary screen and spreads the left column of command buttons evenly
    ''' over GroupBox1's height. Every other control is then placed relative to those buttons or to
    ''' the byte cells, so most positions depend on positions set earlier in this method.
    ''' </summary>
    Sub EkranAyarlari()
        Dim EkranGenisligi As Integer
        EkranGenisligi = Screen.PrimaryScreen.Bounds.Width
        Dim ekranyuksekligi As Integer
        ekranyuksekligi = Screen.PrimaryScreen.Bounds.Height

        ' The sizes come from the full screen bounds, not the working area. The form is made 18
        ' pixels shorter than the screen, and GroupBox1 another 60 pixels shorter than the form.
        Me.Height = ekranyuksekligi - 18
        Me.Width = EkranGenisligi
        GroupBox1.Height = Me.Height - 60
        Dim asagikisim As Integer
        ' The space left after 29 button heights is shared out as gaps. For example, a 1080-pixel
        ' screen gives a form of 1062 and a group of 1002; with a 30-pixel button, 1002 - 870
        ' leaves 132. On a short screen the result goes negative and the buttons overlap.
        asagikisim = GroupBox1.Height - valid_led_sn.Height * 29 'soldaki 29 satırına göre layout yaptık onun için .
        ' The / operator gives a Double, and assigning it to an Integer rounds to the nearest
        ' whole number, halves to even: 132 / 32 = 4.125 becomes a gap of 4 pixels, and 4.5 would
        ' also become 4.
        asagikisim = asagikisim / 32
        ' Each button is placed below the Bottom of the button before it, with valid_led_sn
        ' keeping its designer Top as the anchor. These lines must stay in this order, because
        ' moving one shifts every Top after it.
        valid_led_msn.Top = valid_led_sn.Bottom + asagikisim
        invalid_led_sn.Top = valid_led_msn.Bottom + asagikisim
        invalid_led_msn.Top = invalid_led_sn.Bottom + asagikisim
        relay_set_sn.Top = invalid_led_msn.Bottom + asagikisim
        buzzer_set_msn.Top = relay_set_sn.Bottom + asagikisim
        valid_led_continue.Top = buzzer_set_msn.Bottom + asagikisim
        valid_led_blank.Top = valid_led_continue.Bottom + asagikisim
        invalid_led_continue.Top = valid_led_blank.Bottom + asagikisim
        invalid_led_blank.Top = invalid_led_continue.Bottom + asagikisim
        relay_set_continue.Top = invalid_led_blank.Bottom + asagikisim
        relay_down.Top = relay_set_continue.Bottom + asagikisim
        valid_voice.Top = relay_down.Bottom + asagikisim
        invalid_voice.Top = valid_voice.Bottom + asagikisim
        read_mag_contact.Top = invalid_voice.Bottom + asagikisim
        read_sabotage.Top = read_mag_contact.Bottom + asagikisim
        disable_read_card.Top = read_sabotage.Bottom + asagikisim
        enable_read_card.Top = disable_read_card.Bottom + asagikisim
        card_record.Top = enable_read_card.Bottom + asagikisim
        card_erase.Top = card_record.Bottom + asagikisim
        erase_all_card.Top = card_erase.Bottom + asagikisim
        Button22.Top = erase_all_card.Bottom + asagikisim
        Button23.Top = Button22.Bottom + asagikisim
        Button24.Top = Button23.Bottom + asagikisim
        Button25.Top = Button24.Bottom + asagikisim
        Button26.Top = Button25.Bottom + asagikisim
        Button27.Top = Button26.Bottom + asagikisim
        Button28.Top = Button27.Bottom + asagikisim


        ' Each indicator is put on its button's row, just right of it. These lines read the new
        ' Tops, so they must come after the button chain above.
        led1.Top = valid_led_sn.Top
        led1.Left = valid_led_sn.Right

        led2.Top = valid_led_msn.Top
        led2.Left = valid_led_msn.Right

        led3.Top = invalid_led_sn.Top
        led3.Left = invalid_led_sn.Right

        led4.Top = invalid_led_msn.Top
        led4.Left = invalid_led_msn.Right

        led5.Top = relay_set_sn.Top
        led5.Left = relay_set_sn.Right

        led6.Top = buzzer_set_msn.Top
        led6.Left = buzzer_set_msn.Right

        led7.Top = valid_led_continue.Top
        led7.Left = valid_led_continue.Right

        led8.Top = valid_led_blank.Top
        led8.Left = valid_led_blank.Right

        led9.Top = invalid_led_continue.Top
        led9.Left = invalid_led_continue.Right

        led10.Top = invalid_led_blank.Top
        led10.Left = invalid_led_blank.Right

        led11.Top = relay_set_continue.Top
        led11.Left = relay_set_continue.Right

        led12.Top = relay_down.Top
        led12.Left = relay_down.Right

        led13.Top = valid_voice.Top
        led13.Left = relay_down.Right

        led14.Top = invalid_voice.Top
        led14.Left = invalid_voice.Right

        led17.Top = read_mag_contact.Top
        led17.Left = read_mag_contact.Right

        led18.Top = read_sabotage.Top
        led18.Left = read_sabotage.Right

        led15.Top = disable_read_card.Top
        led15.Left = disable_read_card.Right

        led16.Top = enable_read_card.Top
        led16.Left = enable_read_card.Right

        led19.Top = card_record.Top
        led19.Left = card_record.Right

        led20.Top = card_erase.Top
        led20.Left = card_erase.Right

        led21.Top = erase_all_card.Top
        led21.Left = erase_all_card.Right

        led22.Top = Button22.Top
        led22.Left = Button22.Right

        led23.Top = Button23.Top
        led23.Left = Button23.Right

        led25.Top = Button25.Top
        led25.Left = Button25.Right

        ' Text boxes sit to the right of the indicators on the rows that take a numeric value.
        ' TextBox1 keeps its designer Top, while the others take their own button's Top.
        TextBox1.Left = led1.Right
        TextBox2.Left = led2.Right
        TextBox3.Left = led3.Right
        TextBox4.Left = led4.Right
        TextBox5.Left = led5.Right
        TextBox6.Left = led6.Right
        TextBox7.Left = led19.Right
        TextBox8.Left = led20.Right

        TextBox2.Top = valid_led_msn.Top
        TextBox3.Top = invalid_led_sn.Top
        TextBox4.Top = invalid_led_msn.Top
        TextBox5.Top = relay_set_sn.Top
        TextBox6.Top = buzzer_set_msn.Top
        TextBox7.Top = card_record.Top
        TextBox8.Top = card_erase.Top
        TextBox25.Top = Button26.Top
        TextBox27.Top = Button27.Top

        ' The two radio buttons sit side by side on Button25's row, starting right of its
        ' indicator.
        RadioButton8.Left = led25.Right
        RadioButton7.Left = RadioButton8.Right
        RadioButton8.Top = Button25.Top
        RadioButton7.Top = Button25.Top

        ' GroupBox7 is placed just right of TextBox7 and 10 pixels above it.
        GroupBox2.Top = GroupBox1.Top
        GroupBox7.Left = TextBox7.Right + 6
        GroupBox7.Top = TextBox7.Top - 10

        ' The eight sent-byte cells are packed edge to edge from giden_data_1, each Left read from
        ' the previous cell's Right, so their order matters.
        giden_data_2.Left = giden_data_1.Right
        giden_data_3.Left = giden_data_2.Right
        giden_data_4.Left = giden_data_3.Right
        giden_data_5.Left = giden_data_4.Right
        giden_data_6.Left = giden_data_5.Right
        giden_data_7.Left = giden_data_6.Right
        giden_data_8.Left = giden_data_7.Right

        ' Labele Göre
        Label1.Left = giden_data_1.Left + 12
        ' Each caption sits 12 pixels in from the left edge of its cell.
        Label2.Left = giden_data_2.Left + 12
        Label3.Left = giden_data_3.Left + 12
        Label4.Left = giden_data_4.Left + 12
        Label5.Left = giden_data_5.Left + 12
        Label6.Left = giden_data_6.Left + 12
        Label7.Left = giden_data_7.Left + 12
        Label21.Left = giden_data_8.Left + 12


        ' The operation box starts at the second cell and is seven cell widths wide, so with equal
        ' cell widths it ends at the right edge of giden_data_8.
        giden_data_islem.Left = giden_data_2.Left
        giden_data_islem.Width = giden_data_2.Width * 7
        ' GroupBox2 ends 10 pixels past the last cell. Groups 3 to 6 copy that width, so all the
        ' right-hand groups line up.
        GroupBox2.Width = giden_data_8.Right + 10
        GroupBox3.Width = GroupBox2.Width

        led32.Left = Label1.Left
        led33.Left = Label1.Left
        led33.Top = led32.Top

        GroupBox4.Width = GroupBox2.Width
        GroupBox5.Width = GroupBox2.Width
        GroupBox6.Width = GroupBox5.Width

        led30.Left = Label1.Left
        led31.Left = led30.Left
        led31.Top = led30.Top
        relay_down_led.Top = TextBox5.Top - 5
        relay_set_led.Top = TextBox5.Top - 5

        ' The received-byte cells reuse the Lefts of the sent-byte cells, so both rows line up
        ' byte for byte, and their captions follow the same columns.
        gelen_data_1.Left = giden_data_1.Left
        gelen_data_2.Left = giden_data_2.Left
        gelen_data_3.Left = giden_data_3.Left
        gelen_data_4.Left = giden_data_4.Left
        gelen_data_5.Left = giden_data_5.Left
        gelen_data_6.Left = giden_data_6.Left
        gelen_data_7.Left = giden_data_7.Left
        gelen_data_8.Left = giden_data_8.Left

        TextBox24.Left = gelen_data_2.Left
        TextBox24.Width = gelen_data_2.Width * 7
        Label14.Left = Label1.Left
        Label13.Left = Label2.Left
        Label12.Left = Label3.Left
        Label11.Left = Label4.Left
        Label10.Left = Label5.Left
        Label9.Left = Label6.Left
        Label8.Left = Label7.Left
        Label22.Left = Label21.Left

        ' The unit labels form one column 10 pixels right of TextBox1, each lowered 4 pixels from
        ' its text box's Top.
        Label45.Left = TextBox1.Right + 10
        Label18.Left = TextBox1.Right + 10
        Label29.Left = TextBox1.Right + 10
        Label16.Left = TextBox1.Right + 10
        Label15.Left = TextBox1.Right + 10
        Label17.Left = TextBox1.Right + 10

        Label45.Top = TextBox1.Top + 4
        Label18.Top = TextBox2.Top + 4
        Label29.Top = TextBox3.Top + 4
        Label16.Top = TextBox4.Top + 4
        Label17.Top = TextBox5.Top + 4
        Label15.Top = TextBox6.Top + 4
        Label19.Left = TextBox27.Right + 3
        Label19.Top = TextBox27.Top + 3

        ' GroupBox6 is fixed 45 pixels above GroupBox1's bottom. Groups 3 to 5 are stacked 18
        ' pixels apart under GroupBox2, each reading the previous group's Bottom.
        GroupBox6.Top = GroupBox1.Bottom - 45
        GroupBox3.Top = GroupBox2.Bottom + 18
        GroupBox4.Top = GroupBox3.Bottom + 18
        GroupBox5.Top = GroupBox4.Bottom + 18

        ' The addressing controls, the notes and the auto-response check box are chained downwards
        ' under GroupBox5 and aligned to its left edge.
        Label24.Top = GroupBox5.Bottom + 18
        btnManuelAdres.Top = Label24.Bottom + 5
        txtAdres.Top = Label24.Bottom + 5
        Label23.Top = btnManuelAdres.Bottom + 5
        btnManuelAdres.Left = GroupBox5.Left
        txtAdres.Left = btnManuelAdres.Right + 10
        Label23.Left = btnManuelAdres.Left
        CheckBox1.Left = Label23.Left
        CheckBox1.Top = Label23.Bottom + 5
        Label25.Top = CheckBox1.Top + 3
        Label25.Left = CheckBox1.Right + 20
        TextBox25.Left = TextBox8.Left
        TextBox27.Left = TextBox8.Left

        Button1.Top = Button26.Top
        Button1.Left = RadioButton7.Left

    End Sub
    ''' <summary>
    ''' Switches the controls to the LCD model. It enables and colours the LCD command buttons and
    ''' turns the valid-LED commands into LCD-light commands. It greys out the invalid-LED,
    ''' second-LED and single-card-erase controls and enables the cursor options. It then stores the
    ''' model in Kartreader and in Options. Load calls it through PerformClick, so it runs at
    ''' startup as well as on a click.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click

        Button22.Enabled = True
        Button23.Enabled = True
        Button24.Enabled = True
        Button25.Enabled = True
        Button26.Enabled = True
        Button27.Enabled = True
        Button28.Enabled = True
        Button22.BackColor = Color.Maroon
        Button23.BackColor = Color.DarkGreen
        Button24.BackColor = Color.DarkOrange
        Button25.BackColor = Color.DarkOrange
        Button26.BackColor = Color.DarkGreen
        Button27.BackColor = Color.DarkGreen
        Button28.BackColor = Color.Maroon

        Button1.Enabled = True
        If (DilSecimi = 1) Then
            valid_led_sn.Text = "LCD Işık Yak"
        ElseIf (DilSecimi = 3) Then
            valid_led_sn.Text = "Lighten LCD LED"
        End If

        ' Controls with no meaning for this model are disabled and painted Silver.
        ' valid_led_continue and valid_led_blank stay enabled under their new captions.
        valid_led_msn.Enabled = False
        invalid_led_sn.Enabled = False
        invalid_led_msn.Enabled = False
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        TextBox4.Enabled = False
        valid_led_msn.BackColor = Color.Silver
        invalid_led_sn.BackColor = Color.Silver
        invalid_led_msn.BackColor = Color.Silver
        If (DilSecimi = 1) Then
            valid_led_continue.Text = "LCD Işık Yak"
            valid_led_blank.Text = "LCD Işık Söndür"
        ElseIf (DilSecimi = 3) Then
            valid_led_continue.Text = "Lighten LCD LED"
            valid_led_blank.Text = "Set LCD LED"
        End If

        invalid_led_continue.BackColor = Color.Silver
        invalid_led_blank.BackColor = Color.Silver
        RadioButton7.Enabled = True
        RadioButton8.Enabled = True
        TextBox25.Enabled = True
        TextBox27.Enabled = True
        invalid_led_continue.Enabled = False
        invalid_led_blank.Enabled = False
        ' RadioButton8 becomes the default of the pair enabled just above.
        RadioButton8.Checked = True
        card_erase.Enabled = False
        TextBox8.Enabled = False
        ' Kartreader is changed before the database update, so the value in memory is already
        ' switched even if the update below throws.
        Kartreader = "AC-07 LKR"

        '#############################################################################################

        Dim vt As String
        vt = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Database\EEP.mdb"

        Dim baglanti As OleDbConnection = New OleDbConnection(vt)
        ' There is no Where clause, so every row of Options gets this model, and Load reads it
        ' back from the last row. Database errors are not caught in this handler, but the
        ' connection is closed.
        Dim sorgu As OleDbCommand = New OleDbCommand("Update Options set CardReader='AC-07 LKR'", baglanti)
        ' Open runs before the Try, so only a failure of the update itself reaches the Finally.
        baglanti.Open()
        Try
            sorgu.ExecuteNonQuery()
        Finally
            baglanti.Close()
            baglanti.Dispose()
            sorgu.Dispose()
        End Try


        '#############################################################################################
        If (DilSecimi = 1) Then
            ' Label25 is rewritten for the current language; with any other DilSecimi it keeps its
            ' previous text.
            Label25.Text = "Kart Okutulduğunda Okuyucuya Otomatik İşlem Gönderilmesi" & vbCrLf & "Örnek Olarak Onay Sesi Çaldırılır "
        ElseIf (DilSecimi = 3) Then
            Label25.Text = "When Time Proksimity Card Reading Aoto Respons" & vbCrLf & "Example Set Okey Buzzer"
        End If
    End Sub
End Class
