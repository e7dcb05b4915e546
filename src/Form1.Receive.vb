' Handles the serial link to a card reader. sp_DataReceived pulls 8-byte frames, or 16-byte
' card-plus-PIN pairs, off the port into the shared fields a1 to a16 and raises geldimi.
' Timer1_Tick, on the UI thread, shows that frame, acts on its code byte and then clears geldimi.
' While geldimi is set the receive handler reads nothing, and KartKod marks a stored pair as a
' card with PIN. Replies 56 and 57 re-enable the command buttons, and which model buttons come
' back depends on Kartreader, which ToolStripButton5_Click sets and saves to the Options table of
' the Access database.
Imports System.Data.OleDb
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the form to the AC-07/17 R reader: Button22 to Button28 are disabled and greyed,
    ''' card_erase is enabled, and the choice is kept both in Kartreader, which ModelButonlariniAc
    ''' reads, and in the CardReader column of the Options table.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Button22.Enabled = False
        Button23.Enabled = False
        Button24.Enabled = False
        Button25.Enabled = False
        Button26.Enabled = False
        Button27.Enabled = False
        Button28.Enabled = False
        Button1.Enabled = False
        Button22.BackColor = Color.Silver
        Button23.BackColor = Color.Silver
        Button24.BackColor = Color.Silver
        Button25.BackColor = Color.Silver
        Button26.BackColor = Color.Silver
        Button27.BackColor = Color.Silver
        Button28.BackColor = Color.Silver
        ' DilSecimi 1 picks the Turkish texts and 3 the English ones; any other value leaves the
        ' existing text as it was.
        If DilSecimi = 1 Then
            valid_led_sn.Text = "Valid Led Yak"
        ElseIf DilSecimi = 3 Then
            valid_led_sn.Text = "Lighten Valid Led"
        End If
        valid_led_msn.Enabled = True : invalid_led_sn.Enabled = True : invalid_led_msn.Enabled = True
        TextBox2.Enabled = True : TextBox3.Enabled = True : TextBox4.Enabled = True
        valid_led_msn.BackColor = Color.DarkGreen : invalid_led_sn.BackColor = Color.Red : invalid_led_msn.BackColor = Color.Red
        If DilSecimi = 1 Then
            valid_led_continue.Text = "Valid Led Yak" : valid_led_blank.Text = "Valid Led Söndür"
        ElseIf DilSecimi = 3 Then
            valid_led_continue.Text = "Lighten Valid Led" : valid_led_blank.Text = "Set Valid Led"
        End If
        invalid_led_continue.BackColor = Color.Red : invalid_led_blank.BackColor = Color.Firebrick
        RadioButton7.Enabled = False : RadioButton8.Enabled = False : TextBox25.Enabled = False : TextBox27.Enabled = False
        card_erase.Enabled = True : TextBox8.Enabled = True : invalid_led_continue.Enabled = True : invalid_led_blank.Enabled = True
        ' Kartreader is set before the database write, so ModelButonlariniAc already uses the new
        ' model even if the update below throws.
        Kartreader = "AC-07/17 R"
        Dim myconnection As String
        Dim MyOledbConnection As OleDbConnection
        Dim myoledbcommand As OleDbCommand
        ' The database is looked up in the Database folder under the executable's startup path;
        ' Open throws if the file is not there.
        myconnection = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Database\EEP.mdb"
        MyOledbConnection = New OleDbConnection(myconnection)
        ' The update has no WHERE clause, so every row of Options gets the new reader name.
        myoledbcommand = New OleDbCommand("Update Options set CardReader='AC-07/17 R'", MyOledbConnection)
        MyOledbConnection.Open()
        ' Finally closes and disposes the connection and command even when the update throws; the
        ' exception still propagates to the caller.
        Try
            myoledbcommand.ExecuteNonQuery()
        Finally
            MyOledbConnection.Close()
            MyOledbConnection.Dispose()
            myoledbcommand.Dispose()
        End Try
        If DilSecimi = 1 Then
            Label25.Text = "Kart Okutulduğunda Okuyucuya Otomatik İşlem Gönderilmesi" & ControlChars.NewLine & "Örnek Olarak Onay Sesi Çaldırılır "
        ElseIf DilSecimi = 3 Then
            Label25.Text = "When Time Proksimity Card Reading Aoto Respons" & ControlChars.NewLine & "Example Set Okey Buzzer"
        End If
    End Sub


    ''' <summary>
    ''' Runs on the serial port's own thread rather than the UI thread, so it only fills shared
    ''' fields and leaves all display work to Timer1_Tick.
    ''' </summary>
    Private Sub sp_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles sp.DataReceived
        ' A frame is still waiting for Timer1_Tick; returning without reading leaves the new bytes
        ' queued in the port for a later call instead of overwriting a1 to a16.
        If geldimi = True Then
            Exit Sub
        End If
        Dim adet As Integer = sp.BytesToRead
        ' A frame is 8 bytes, a card with its PIN 16. Fewer stay in the port until the rest has
        ' come, and only one frame (or pair) is read, so the bytes after it wait for the next read.
        If adet < 8 Then
            Exit Sub
        End If
        ' With 9 to 15 bytes waiting only 8 are taken; for example, 12 waiting gives one 8-byte
        ' frame now and leaves 4 behind.
        adet = If(adet >= 16, 16, 8)
        ' ReDim gives adet + 1 elements. Only the first adet are filled.
        ReDim bytes(adet)
        sp.Read(bytes, 0, adet)
        If adet = 8 Then
            ' A frame whose code byte is below 50 is dropped: its bytes are already consumed and
            ' no flag is raised. A value of exactly 50 is kept.
            If bytes(1) < 50 Then
                Exit Sub
            End If
            ' The fields are written first and geldimi last, the order the timer relies on once it
            ' sees the flag.
            a1 = bytes(0) : a2 = bytes(1) : a3 = bytes(2) : a4 = bytes(3) : a5 = bytes(4) : a6 = bytes(5) : a7 = bytes(6) : a8 = bytes(7)
            geldimi = True
        ElseIf adet = 16 Then
            ' In a pair the second frame's code byte (index 9) decides first: below 50 the whole
            ' 16 bytes are dropped, even if the first frame looked valid.
            If bytes(9) < 50 Then
                Exit Sub
            End If
            ' Both codes above 50 keep the pair as a1 to a16. If bytes(9) is exactly 50, neither
            ' branch matches and the pair is discarded without raising a flag.
            If (bytes(1) > 50) And (bytes(9) > 50) Then
                a1 = bytes(0) : a2 = bytes(1) : a3 = bytes(2) : a4 = bytes(3) : a5 = bytes(4) : a6 = bytes(5) : a7 = bytes(6) : a8 = bytes(7)
                a9 = bytes(8) : a10 = bytes(9) : a11 = bytes(10) : a12 = bytes(11) : a13 = bytes(12) : a14 = bytes(13) : a15 = bytes(14) : a16 = bytes(15)
                ' A first frame starting 170, 170 is handled like a plain addressing frame, so
                ' KartKod stays off. Any other pair, for example one with codes 51 and 57, is
                ' flagged as a card with PIN.
                If (a1 = 170) And (a2 = 170) Then
                    geldimi = True
                Else
                    geldimi = True
                    KartKod = True
                End If
            ElseIf bytes(9) > 50 Then
                ' First code 50 or lower but second above 50: only the second frame is kept,
                ' shifted into a1 to a8 and handled as a single frame, while a9 to a16 keep their
                ' old values.
                a1 = bytes(8) : a2 = bytes(9) : a3 = bytes(10) : a4 = bytes(11) : a5 = bytes(12) : a6 = bytes(13) : a7 = bytes(14) : a8 = bytes(15)
                geldimi = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Polls on the UI thread for a frame published by sp_DataReceived. The flag is cleared only
    ''' when this frame has been displayed, so the handler does not overwrite it meanwhile.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Mono never raises DataReceived; there the waiting bytes are handed to its handler from here.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso sp.IsOpen AndAlso sp.BytesToRead > 0 Then
            sp_DataReceived(sp, Nothing)
        End If
        If geldimi = True Then
            ' A pending baud-rate change is consumed by the first frame after it, whatever its
            ' code. It is recorded through Ports.baudraterecord only when that frame is the 56
            ' acceptance reply.
            If Ports.BaudrateChange = True Then
                Ports.BaudrateChange = False
                If a2 = "56" Then
                    Ports.baudraterecord()
                End If
            End If
            ' Card-with-PIN pairs are handled completely here and return early, so the
            ' single-frame display and the code dispatch below do not run for them.
            If KartKod = True Then
                KartKod = False
                ' When a1 and a2 are both 170 the address comes from a3, otherwise from a1. If
                ' neither radio button is checked, the address and the data boxes keep their old
                ' text.
                If RadioButton5.Checked = True Then
                    If (a1 = 170) And (a2 = 170) Then
                        txtAdres.Text = a3
                    Else
                        txtAdres.Text = a1
                    End If
                ElseIf RadioButton6.Checked = True Then
                    If (a1 = 170) And (a2 = 170) Then
                        txtAdres.Text = a3
                    Else
                        txtAdres.Text = a1
                    End If
                End If

                ' The eight boxes show the second frame, a9 to a16. RadioButton5 shows raw values
                ' and RadioButton6 passes each one through Decimal_to_Hex.
                If RadioButton5.Checked = True Then
                    gelen_data_1.Text = a9 : gelen_data_2.Text = a10 : gelen_data_3.Text = a11 : gelen_data_4.Text = a12
                    gelen_data_5.Text = a13 : gelen_data_6.Text = a14 : gelen_data_7.Text = a15 : gelen_data_8.Text = a16
                ElseIf RadioButton6.Checked = True Then
                    gelen_data_1.Text = Decimal_to_Hex(a9) : gelen_data_2.Text = Decimal_to_Hex(a10) : gelen_data_3.Text = Decimal_to_Hex(a11) : gelen_data_4.Text = Decimal_to_Hex(a12)
                    gelen_data_5.Text = Decimal_to_Hex(a13) : gelen_data_6.Text = Decimal_to_Hex(a14) : gelen_data_7.Text = Decimal_to_Hex(a15) : gelen_data_8.Text = Decimal_to_Hex(a16)
                End If
                If DilSecimi = 1 Then
                    TextBox24.Text = "Kart Okutuldu Ve Kart Şifresi Tuşlandı"
                ElseIf DilSecimi = 3 Then
                    TextBox24.Text = "Card is Read And Card Pin is Enter"
                End If
                ' Only a first frame with code 51 yields a card number, built from a4 to a7. With
                ' CheckBox1 checked, command 13 is then sent back to the address just shown as the
                ' automatic reply that Label25 describes.
                If a2 = 51 Then
                    KartNoHesaplama(a4, a5, a6, a7)
                    If CheckBox1.Checked = True Then
                        Gönder(txtAdres.Text, 13, 1, 1, 1, 1, 1)
                    End If
                End If
                ' Clearing the flag only after all fields are read reopens sp_DataReceived for the
                ' next frame.
                geldimi = False
                Exit Sub
            End If
            ' Single 8-byte frame: bytes 2 to 8 are shown here, and byte 1 together with the
            ' address below.
            If RadioButton5.Checked = True Then
                gelen_data_2.Text = a2 : gelen_data_3.Text = a3 : gelen_data_4.Text = a4 : gelen_data_5.Text = a5
                gelen_data_6.Text = a6 : gelen_data_7.Text = a7 : gelen_data_8.Text = a8
            ElseIf RadioButton6.Checked = True Then
                gelen_data_2.Text = Decimal_to_Hex(a2) : gelen_data_3.Text = Decimal_to_Hex(a3) : gelen_data_4.Text = Decimal_to_Hex(a4) : gelen_data_5.Text = Decimal_to_Hex(a5)
                gelen_data_6.Text = Decimal_to_Hex(a6) : gelen_data_7.Text = Decimal_to_Hex(a7) : gelen_data_8.Text = Decimal_to_Hex(a8)
            End If
            If RadioButton5.Checked = True Then
                gelen_data_1.Text = a1
                If (a1 = 170) And (a2 = 170) Then
                    txtAdres.Text = a3
                Else
                    txtAdres.Text = a1
                End If
            ElseIf RadioButton6.Checked = True Then
                gelen_data_1.Text = Decimal_to_Hex(a1)
                If (a1 = 170) And (a2 = 170) Then
                    txtAdres.Text = a3
                Else
                    txtAdres.Text = a1
                End If
            End If

            ' Any frame counts as the reader's answer, so the Timer3 no-answer timeout is stopped
            ' before the code in a2 is dispatched.
            Timer3.Enabled = False
            ' a2 carries the code. 51 means card read, 52/53 magnetic contact opened/closed and
            ' 54/55 sabotage switch opened/closed. 56 means accepted, 57 rejected, and 58
            ' re-enables the buttons without a message. A frame with a1 = a2 = 170 is an
            ' addressing frame, and any other code only updates the display.
            If a2 = "51" Then
                led31.Visible = False : led30.Visible = True
                If DilSecimi = 1 Then
                    TextBox24.Text = "Kart Okutuldu"
                ElseIf DilSecimi = 3 Then
                    TextBox24.Text = "Read Card"
                End If

                If a2 = 51 Then
                    KartNoHesaplama(a4, a5, a6, a7)
                    If CheckBox1.Checked = True Then
                        Gönder(txtAdres.Text, 13, 1, 1, 1, 1, 1)
                    End If
                End If
            ElseIf a2 = "52" Then
                led31.Visible = False : led30.Visible = True
                If DilSecimi = 1 Then
                    TextBox24.Text = "Manyetik Kontak Açıldı"
                ElseIf DilSecimi = 3 Then
                    TextBox24.Text = "Magnetic Contact İs Opening"
                End If
                read_mag_contact.Enabled = True
            ElseIf a2 = "53" Then
                led31.Visible = False : led30.Visible = True
                If DilSecimi = 1 Then
                    TextBox24.Text = "Manyetik Kontak Kapandı"
                ElseIf DilSecimi = 3 Then
                    TextBox24.Text = "Magnetic Contact İs Closing"
                End If
                read_mag_contact.Enabled = True
            ElseIf a2 = "54" Then
                led31.Visible = False : led30.Visible = True
                If DilSecimi = 1 Then
                    TextBox24.Text = "Sabotaj Swicth'i Açıldı"
                ElseIf DilSecimi = 3 Then
                    TextBox24.Text = "Sabotage Switch is Opening"
                End If
                read_sabotage.Enabled = True
            ElseIf a2 = "55" Then
                led31.Visible = False : led30.Visible = True
                If DilSecimi = 1 Then
                    TextBox24.Text = "Sabotaj Swicth'i Kapandı"
                ElseIf DilSecimi = 3 Then
                    TextBox24.Text = "Sabotage Switch is Closing"
                End If
                read_sabotage.Enabled = True
            ElseIf a2 = "56" Then
                ' These are the same buttons that KomutButonlariniAc enables, except read_sabotage
                ' and read_mag_contact, and here led30 rather than led31 is shown.
                valid_led_sn.Enabled = True : valid_led_msn.Enabled = True : invalid_led_sn.Enabled = True : invalid_led_msn.Enabled = True : relay_set_sn.Enabled = True : buzzer_set_msn.Enabled = True : valid_led_continue.Enabled = True : valid_led_blank.Enabled = True : invalid_led_continue.Enabled = True : invalid_led_blank.Enabled = True : relay_set_continue.Enabled = True
                relay_down.Enabled = True : valid_voice.Enabled = True : invalid_voice.Enabled = True : disable_read_card.Enabled = True : enable_read_card.Enabled = True : card_record.Enabled = True
                ModelButonlariniAc()
                erase_all_card.Enabled = True
                led31.Visible = False : led30.Visible = True
                If DilSecimi = 1 Then
                    TextBox24.Text = "Gönderilen Data Kabul Edildi"
                ElseIf DilSecimi = 3 Then
                    TextBox24.Text = "All Data İnput İs Accepted"
                End If
                ' gittimi, cleared here, marks a pending command, and hangibuton selects the
                ' indicator that goes with it. For 1 to 6, Timer2 runs for timerinterval * sure
                ' milliseconds, so 100 and 5 give 500. Code 13 uses timerinterval alone, and 14
                ' uses a fixed 100 plus Timer4. The on/off pairs 7 to 12, 17/18 and 22/23 only
                ' swap their two indicators.
                If gittimi = True Then
                    gittimi = False
                    If hangibuton = 1 Then
                        led1.Visible = True : Timer2.Interval = timerinterval * sure : Timer2.Enabled = True
                    ElseIf hangibuton = 2 Then
                        led2.Visible = True : Timer2.Interval = timerinterval * sure : Timer2.Enabled = True
                    ElseIf hangibuton = 3 Then
                        led3.Visible = True : Timer2.Interval = timerinterval * sure : Timer2.Enabled = True
                    ElseIf hangibuton = 4 Then
                        led4.Visible = True : Timer2.Interval = timerinterval * sure : Timer2.Enabled = True
                    ElseIf hangibuton = 5 Then
                        relay_down_led.Visible = False : relay_set_led.Visible = True : Timer2.Interval = timerinterval * sure : Timer2.Enabled = True
                    ElseIf hangibuton = 6 Then
                        led6.Visible = True : Timer2.Interval = timerinterval * sure : Timer2.Enabled = True
                    ElseIf hangibuton = 7 Then
                        led8.Visible = False : led7.Visible = True
                    ElseIf hangibuton = 8 Then
                        led8.Visible = True : led7.Visible = False
                    ElseIf hangibuton = 9 Then
                        led10.Visible = False : led9.Visible = True
                    ElseIf hangibuton = 10 Then
                        led9.Visible = False : led10.Visible = True
                    ElseIf hangibuton = 11 Then
                        relay_down_led.Visible = False : relay_set_led.Visible = True
                    ElseIf hangibuton = 12 Then
                        relay_set_led.Visible = False : relay_down_led.Visible = True
                    ElseIf hangibuton = 13 Then
                        led13.Visible = True : Timer2.Interval = timerinterval : Timer2.Enabled = True
                    ElseIf hangibuton = 14 Then
                        led14.Visible = True : Timer4.Enabled = True : Timer2.Interval = 100 : Timer2.Enabled = True
                    ElseIf hangibuton = 17 Then
                        led15.Visible = True : led16.Visible = False
                    ElseIf hangibuton = 18 Then
                        led15.Visible = False : led16.Visible = True
                    ElseIf hangibuton = 22 Then
                        led23.Visible = False : led22.Visible = True
                    ElseIf hangibuton = 23 Then
                        led22.Visible = False : led23.Visible = True
                    ElseIf hangibuton = 24 Then
                    End If
                End If
            ElseIf a2 = "57" Then
                ' gittimi is not cleared on a rejection, so the next 56 reply still acts on the
                ' stored hangibuton.
                KomutButonlariniAc()
                If DilSecimi = 1 Then
                    TextBox24.Text = "Gönderilen Data Red Edildi"
                ElseIf DilSecimi = 3 Then
                    TextBox24.Text = "All Data İnput İs Rejected"
                End If
            ElseIf a2 = "58" Then
                ' Code 58 enables the same controls as KomutButonlariniAc plus card_erase,
                ' whatever the model. It does not call ModelButonlariniAc and writes no status
                ' text.
                valid_led_sn.Enabled = True : valid_led_msn.Enabled = True : invalid_led_sn.Enabled = True : invalid_led_msn.Enabled = True : relay_set_sn.Enabled = True : buzzer_set_msn.Enabled = True : valid_led_continue.Enabled = True : valid_led_blank.Enabled = True : invalid_led_continue.Enabled = True : invalid_led_blank.Enabled = True : relay_set_continue.Enabled = True
                relay_down.Enabled = True : valid_voice.Enabled = True : invalid_voice.Enabled = True : read_sabotage.Enabled = True : read_mag_contact.Enabled = True
                led30.Visible = False : led31.Visible = True : disable_read_card.Enabled = True : enable_read_card.Enabled = True : card_record.Enabled = True : card_erase.Enabled = True
                erase_all_card.Enabled = True
            ElseIf (a1 = 170) And (a2 = 170) Then
                If DilSecimi = 1 Then
                    TextBox24.Text = "Kart Okuyucu Adresle."
                ElseIf DilSecimi = 3 Then
                    TextBox24.Text = "Addressing Card Reader"
                End If
            End If
            ' The flag is cleared for every single frame, including codes with no branch, so an
            ' unrecognised code does not block reception.
            geldimi = False
        End If
    End Sub
    ''' <summary>
    ''' Enables the command buttons again and shows led31 instead of led30, after a rejected
    ''' command (57) or one that got no answer (Timer3).
    ''' </summary>
    Sub KomutButonlariniAc()
        valid_led_sn.Enabled = True : valid_led_msn.Enabled = True : invalid_led_sn.Enabled = True : invalid_led_msn.Enabled = True : relay_set_sn.Enabled = True : buzzer_set_msn.Enabled = True : valid_led_continue.Enabled = True : valid_led_blank.Enabled = True : invalid_led_continue.Enabled = True : invalid_led_blank.Enabled = True : relay_set_continue.Enabled = True
        relay_down.Enabled = True : valid_voice.Enabled = True : invalid_voice.Enabled = True : read_sabotage.Enabled = True : read_mag_contact.Enabled = True
        led30.Visible = False : led31.Visible = True : disable_read_card.Enabled = True : enable_read_card.Enabled = True : card_record.Enabled = True
        ModelButonlariniAc()
        erase_all_card.Enabled = True
    End Sub
    ''' <summary>
    ''' Single-card erase is enabled only for the AC-07/17 R model, the LCD buttons only for the
    ''' AC-07 LKR.
    ''' </summary>
    Sub ModelButonlariniAc()
        ' Only this exact string, which ToolStripButton5_Click sets, selects card_erase. Any other
        ' value enables the Button22 to Button28 group instead.
        If Kartreader = "AC-07/17 R" Then
            card_erase.Enabled = True
        Else
            Button22.Enabled = True : Button23.Enabled = True : Button24.Enabled = True : Button25.Enabled = True : Button26.Enabled = True : Button27.Enabled = True : Button28.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Builds the card number big-endian from the four bytes it is given (bytes 3 to 6 of the frame)
    ''' and writes it to both TextBox7 and TextBox8.
    ''' </summary>
    Function KartNoHesaplama(ByVal byte4 As Integer, ByVal byte5 As Integer, ByVal byte6 As Integer, ByVal byte7 As Integer) As String
        If rdbKayitDec.Checked = True Then
            ' The weights are Double literals, so the sum is computed as Double and four 255 bytes
            ' give 4294967295 without Integer overflow. For example, bytes 0, 18, 52 and 86 give
            ' 18*65536 + 52*256 + 86 = 1193046.
            TextBox7.Text = (byte4 * 16777216.0) + (byte5 * 65536.0) + (byte6 * 256.0) + byte7
            TextBox8.Text = (byte4 * 16777216.0) + (byte5 * 65536.0) + (byte6 * 256.0) + byte7
        ElseIf rdbKayitHex.Checked = True Then
            TextBox7.Text = (byte4 * 16777216.0) + (byte5 * 65536.0) + (byte6 * 256.0) + byte7
            TextBox8.Text = (byte4 * 16777216.0) + (byte5 * 65536.0) + (byte6 * 256.0) + byte7
            ' In hex mode the decimal sum is written first and then converted through
            ' Decimal_to_Hex. If neither radio button is checked, both boxes keep their old text.
            TextBox7.Text = Decimal_to_Hex(TextBox7.Text)
            TextBox8.Text = Decimal_to_Hex(TextBox8.Text)
        End If

    End Function


End Class
