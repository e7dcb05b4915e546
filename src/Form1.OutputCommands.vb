Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The checks run in a fixed order: empty, numeric, upper bound, lower bound, demo. CInt is
    ''' reached only after GetNumerickontrol returns True, because CInt throws InvalidCastException
    ''' on text such as "abc".
    ''' </summary>
    Private Sub valid_led_sn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valid_led_sn.Click
        ' The empty test compares against "", so a field holding only spaces is not caught here
        ' and goes on to GetNumerickontrol. Each failed check shows at most one message and leaves
        ' the handler with nothing sent and no field, flag or timer changed.
        If TextBox1.Text = "" Then
            ' Messages exist only for DilSecimi 1 and 3. For any other value a failed check shows
            ' nothing, and the handler still returns without sending.
            If DilSecimi = 1 Then
                MessageBox.Show("Lütfen Yandaki Alana 1-255 Arasında Bir Değer Giriniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Please Enter 1-255  !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf GetNumerickontrol(TextBox1.Text) = False Then
            If DilSecimi = 1 Then
                MessageBox.Show("Saniye Kısmına Sadece Numeric Değer Girebilirsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show(" Only Numeric  !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox1.Text) > 255 Then
            ' Reached for 256 and up, for example "300". The entry 255 itself passes, so the
            ' accepted range is 1 to 255 inclusive.
            If DilSecimi = 1 Then
                MessageBox.Show("Saniye Kısmına 255 den Büyük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Up To 255  !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox1.Text) < 1 Then
            ' Catches "0", and negative numbers if GetNumerickontrol lets them through. If it lets
            ' through text with a fraction, CInt rounds halves to even first, so "0.5" becomes 0
            ' and is stopped here while "1.5" becomes 2 and passes.
            If DilSecimi = 1 Then
                MessageBox.Show("Saniye Kısmına 1 den Küçük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("0 Invalid !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf demo.Demomu_kontrol <> True Then
            ' The demo test comes after all input checks. In demo mode a bad entry still gets its
            ' input message, and the demo message appears only for a valid one. Any value of
            ' Demomu_kontrol other than True blocks the send.
            If DilSecimi = 1 Then
                MessageBox.Show("Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("No Process For Demo Version! ", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            ' Disabling the button before sending stops a second click from issuing the same
            ' command while it runs. This handler never re-enables it.
            valid_led_sn.Enabled = False
            ' hangibuton records which button started the command. In every handler it carries the
            ' same number as the command string passed to Gönder as the second argument, here 1
            ' and "1".
            hangibuton = 1
            ' The address goes to Gönder exactly as typed, empty included. Only the duration field
            ' is checked.
            Gönder(txtAdres.Text, "1", CInt(TextBox1.Text), "1", "1", "1", "1")
            ' gittimi, timerinterval, sure and Timer3 are set only after Gönder returns. If Gönder
            ' throws, none of them change and the button stays disabled, because it was switched
            ' off before the call.
            gittimi = True
            ' The seconds and millisecond scales meet at the same product. A 2 here and a 200 in
            ' TextBox2 both give sure × timerinterval = 2000 (2 × 1000 and 200 × 10).
            timerinterval = 1000
            ' sure gets the same checked value that was sent. An entry of "5" sends 5 and sets
            ' sure to 5, giving 5 × 1000 = 5000 on the seconds scale.
            sure = CInt(TextBox1.Text)
            ' Timer3 is switched on last, once timerinterval and sure already hold the values that
            ' belong to this command.
            Timer3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same check order and messages as valid_led_sn_Click, applied to TextBox2. Here timerinterval
    ''' is 10 and the command number is 2.
    ''' </summary>
    Private Sub valid_led_msn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valid_led_msn.Click
        ' Mirrors valid_led_sn_Click check for check. Only the field read, the unit named in the
        ' Turkish messages, the command number and timerinterval differ.
        If TextBox2.Text = "" Then
            If DilSecimi = 1 Then
                MessageBox.Show("Lütfen Yandaki Alana 1-255 Arasında Bir Değer Giriniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Please Enter 1-255 !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf GetNumerickontrol(TextBox2.Text) = False Then
            If DilSecimi = 1 Then
                MessageBox.Show("Mili Saniye Kısmına Sadece Numeric Değer Girebilirsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Only Numeric !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox2.Text) > 255 Then
            ' The millisecond field has the same 1 to 255 limit as the seconds field, so "300" is
            ' refused here as well.
            If DilSecimi = 1 Then
                MessageBox.Show("Milisaniye Kısmına 255 den Büyük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Up To 255 !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox2.Text) < 1 Then
            If DilSecimi = 1 Then
                MessageBox.Show("Milisaniye Kısmına 1 den Küçük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("0 Invalid !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf demo.Demomu_kontrol <> True Then
            If DilSecimi = 1 Then
                MessageBox.Show("Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("No Process For Demo Version !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            ' Each handler disables only its own button. The other nine stay clickable while this
            ' command's timer runs, and any of them overwrites the shared hangibuton,
            ' timerinterval and sure, and sets gittimi again.
            valid_led_msn.Enabled = False
            hangibuton = 2
            ' The duration slot gets the checked Integer, 1 to 255, exactly as command 1 does.
            ' Only the command number "2" tells the two scales apart in the call itself.
            Gönder(txtAdres.Text, "2", CInt(TextBox2.Text), "1", "1", "1", "1")
            gittimi = True
            ' The millisecond buttons pair sure with 10, so the largest entry, 255, gives 255 × 10
            ' = 2550.
            timerinterval = 10
            ' An entry of 50 gives sure = 50 and 50 × 10 = 500 with the interval set just above.
            sure = CInt(TextBox2.Text)
            Timer3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same checks as valid_led_sn_Click, applied to TextBox3, with command number 3 and
    ''' timerinterval 1000.
    ''' </summary>
    Private Sub invalid_led_sn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles invalid_led_sn.Click
        ' TextBox3 is read here. A value typed into TextBox1 has no effect on this button.
        If TextBox3.Text = "" Then
            If DilSecimi = 1 Then
                MessageBox.Show("Lütfen Yandaki Alana 1-255 Arasında Bir Değer Giriniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Please Enter 1-255  !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf GetNumerickontrol(TextBox3.Text) = False Then
            If DilSecimi = 1 Then
                MessageBox.Show("Saniye Kısmına Sadece Numeric Değer Girebilirsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Only Numeric  !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox3.Text) > 255 Then
            If DilSecimi = 1 Then
                MessageBox.Show("Saniye Kısmına 255 den Büyük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Up To 255  !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox3.Text) < 1 Then
            ' "0" lands here with the seconds-field message, and "1" is the smallest value that
            ' reaches the demo test.
            If DilSecimi = 1 Then
                MessageBox.Show("Saniye Kısmına 1 den Küçük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("0 Invalid  !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf demo.Demomu_kontrol <> True Then
            If DilSecimi = 1 Then
                MessageBox.Show("Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("No Process For Demo Version  !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            ' As with the other timed buttons, the button is disabled before Gönder runs and is
            ' not turned back on anywhere in this handler.
            invalid_led_sn.Enabled = False
            hangibuton = 3
            ' Command "3" carries a value from the seconds-scale field, so it pairs with
            ' timerinterval 1000 below.
            Gönder(txtAdres.Text, "3", CInt(TextBox3.Text), "1", "1", "1", "1")
            gittimi = True
            ' An entry of 3 gives 3 × 1000 = 3000, the same product as 255 gives on a millisecond
            ' button plus 450.
            timerinterval = 1000
            sure = CInt(TextBox3.Text)
            Timer3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same checks as valid_led_msn_Click, applied to TextBox4, with command number 4 and
    ''' timerinterval 10.
    ''' </summary>
    Private Sub invalid_led_msn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles invalid_led_msn.Click
        ' TextBox4 feeds the fourth command. Its checks and messages match those of
        ' valid_led_msn_Click.
        If TextBox4.Text = "" Then
            If DilSecimi = 1 Then
                MessageBox.Show("Lütfen Yandaki Alana 1-255 Arasında Bir Değer Giriniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Please Enter 1-255  !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf GetNumerickontrol(TextBox4.Text) = False Then
            If DilSecimi = 1 Then
                MessageBox.Show("Mili Saniye Kısmına Sadece Numeric Değer Girebilirsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Only Numeric  !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox4.Text) > 255 Then
            If DilSecimi = 1 Then
                MessageBox.Show("Milisaniye Kısmına 255 den Büyük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Up To 255  !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox4.Text) < 1 Then
            If DilSecimi = 1 Then
                ' Reached for "0". "255" passes the upper bound just before, so the entries
                ' accepted are 1 to 255.
                MessageBox.Show("Milisaniye Kısmına 1 den Küçük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("0 Invalid !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf demo.Demomu_kontrol <> True Then
            If DilSecimi = 1 Then
                MessageBox.Show("Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("No Process For Demo Version !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            ' As in the other handlers, the button is disabled before sending and stays off after
            ' this handler ends.
            invalid_led_msn.Enabled = False
            hangibuton = 4
            ' The value passed is the checked Integer from TextBox4, paired with command string
            ' "4" and hangibuton 4.
            Gönder(txtAdres.Text, "4", CInt(TextBox4.Text), "1", "1", "1", "1")
            gittimi = True
            ' An entry of 50 gives 50 × 10 = 500, and the largest entry, 255, gives 2550.
            timerinterval = 10
            sure = CInt(TextBox4.Text)
            Timer3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Validates TextBox5 the same way, with command number 5. Here timerinterval is 1000, as for
    ''' the seconds buttons.
    ''' </summary>
    Private Sub relay_set_sn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles relay_set_sn.Click
        ' TextBox5 is checked in the same order as the other timed fields: empty, numeric, above
        ' 255, below 1, then demo.
        If TextBox5.Text = "" Then
            If DilSecimi = 1 Then
                MessageBox.Show("Lütfen Yandaki Alana 1-255 Arasında Bir Değer Giriniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Please Enter 1-255 !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf GetNumerickontrol(TextBox5.Text) = False Then
            If DilSecimi = 1 Then
                MessageBox.Show("Mili Saniye Kısmına Sadece Numeric Değer Girebilirsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Only Numeric !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox5.Text) > 255 Then
            If DilSecimi = 1 Then
                MessageBox.Show("Milisaniye Kısmına 255 den Büyük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Up To 255 !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox5.Text) < 1 Then
            If DilSecimi = 1 Then
                MessageBox.Show("Milisaniye Kısmına 1 den Küçük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("0 Invalid !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf demo.Demomu_kontrol <> True Then
            ' As elsewhere, the demo message appears only once the entry has already passed all
            ' four input checks.
            If DilSecimi = 1 Then
                MessageBox.Show("Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("No Process For Demo Version !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            ' Only this button is disabled. The shared state it sets below can still be
            ' overwritten by any other button.
            relay_set_sn.Enabled = False
            hangibuton = 5
            ' Command "5" sends the checked entry in the same Integer slot used by commands 1 to
            ' 4.
            Gönder(txtAdres.Text, "5", CInt(TextBox5.Text), "1", "1", "1", "1")
            gittimi = True
            ' With 1000 here, an entry of 2 gives 2 × 1000 = 2000, the same product as 200 on a
            ' millisecond button.
            timerinterval = 1000
            sure = CInt(TextBox5.Text)
            Timer3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Validates TextBox6 the same way, with command number 6 and timerinterval 10.
    ''' </summary>
    Private Sub buzzer_set_msn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buzzer_set_msn.Click
        ' TextBox6 goes through the same five checks. Each failed check shows its message and ends
        ' the handler.
        If TextBox6.Text = "" Then
            If DilSecimi = 1 Then
                MessageBox.Show("Lütfen Yandaki Alana 1-255 Arasında Bir Değer Giriniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Please Enter 1-255 !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf GetNumerickontrol(TextBox6.Text) = False Then
            If DilSecimi = 1 Then
                MessageBox.Show("Mili Saniye Kısmına Sadece Numeric Değer Girebilirsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Only Numeric !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox6.Text) > 255 Then
            If DilSecimi = 1 Then
                MessageBox.Show("Milisaniye Kısmına 255 den Büyük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Up To 255 !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(TextBox6.Text) < 1 Then
            If DilSecimi = 1 Then
                MessageBox.Show("Milisaniye Kısmına 1 den Küçük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("0 Invalid !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf demo.Demomu_kontrol <> True Then
            ' Any value of Demomu_kontrol other than True reaches this branch, after the input has
            ' already passed.
            If DilSecimi = 1 Then
                MessageBox.Show("Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("No Process For Demo Version !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            ' The button stays disabled after this handler ends. Only code outside it can turn it
            ' back on.
            buzzer_set_msn.Enabled = False
            hangibuton = 6
            ' Command "6" with the checked Integer from TextBox6. hangibuton was set to the
            ' matching 6 just before.
            Gönder(txtAdres.Text, "6", CInt(TextBox6.Text), "1", "1", "1", "1")
            gittimi = True
            ' An entry of 100 gives 100 × 10 = 1000, the same product as 1 on a seconds button.
            timerinterval = 10
            sure = CInt(TextBox6.Text)
            Timer3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The mode buttons skip every input check, so only the demo test applies. The duration slot is
    ''' fixed at "1", and sure keeps whatever an earlier timed button left.
    ''' </summary>
    Private Sub valid_led_continue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valid_led_continue.Click
        ' No text box is read, so their contents, even empty or non-numeric, do not matter here.
        ' The only gate is the demo test.
        If demo.Demomu_kontrol <> True Then
            If DilSecimi = 1 Then
                MessageBox.Show("Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("No Process For Demo Version!", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            valid_led_continue.Enabled = False
            ' hangibuton 7 matches command string "7". sure is not assigned in this handler.
            hangibuton = 7
            ' The third argument is the string "1" here, whereas the timed buttons pass an Integer
            ' from CInt.
            Gönder(txtAdres.Text, "7", "1", "1", "1", "1", "1")
            gittimi = True
            ' timerinterval 1000 pairs with whatever sure already holds. After valid_led_msn_Click
            ' with 200, sure is still 200, and the product becomes 200 × 1000 = 200000.
            timerinterval = 1000
            Timer3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same shape as valid_led_continue_Click, with command number 8.
    ''' </summary>
    Private Sub valid_led_blank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valid_led_blank.Click
        ' Like the other mode buttons, this handler reads no text box, and only a non-True
        ' Demomu_kontrol stops it.
        If demo.Demomu_kontrol <> True Then
            If DilSecimi = 1 Then
                MessageBox.Show("Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("No Process For Demo Version!", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            valid_led_blank.Enabled = False
            ' hangibuton 8 matches command string "8", and every slot after the address is the
            ' string "1".
            hangibuton = 8
            Gönder(txtAdres.Text, "8", "1", "1", "1", "1", "1")
            gittimi = True
            ' sure is left unchanged here too, so the timer's product depends on the last timed
            ' button that ran before it.
            timerinterval = 1000
            Timer3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same shape as valid_led_continue_Click, with command number 9.
    ''' </summary>
    Private Sub invalid_led_continue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles invalid_led_continue.Click
        ' No input check runs here. The demo test alone decides between the warning and the send.
        If demo.Demomu_kontrol <> True Then
            If DilSecimi = 1 Then
                MessageBox.Show("Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("No Process For Demo Version!", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            invalid_led_continue.Enabled = False
            hangibuton = 9
            ' Command "9" uses the same fixed "1" arguments as commands 7, 8 and 10.
            Gönder(txtAdres.Text, "9", "1", "1", "1", "1", "1")
            gittimi = True
            ' The interval is on the seconds scale, and it is paired with the sure left by an
            ' earlier timed button.
            timerinterval = 1000
            Timer3.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same shape as valid_led_continue_Click, with command number 10.
    ''' </summary>
    Private Sub invalid_led_blank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles invalid_led_blank.Click
        ' The last mode button follows the same path: the demo test, then disable, send, set
        ' gittimi and start Timer3.
        If demo.Demomu_kontrol <> True Then
            If DilSecimi = 1 Then
                MessageBox.Show("Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("No Process For Demo Version!", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            invalid_led_blank.Enabled = False
            hangibuton = 10
            ' "10" is the only two-character command string, and hangibuton holds the matching 10.
            Gönder(txtAdres.Text, "10", "1", "1", "1", "1", "1")
            gittimi = True
            ' As with commands 7 to 9, the interval is 1000 and sure is not set, so whatever value
            ' it held before is paired with this interval.
            timerinterval = 1000
            Timer3.Enabled = True
        End If
    End Sub
End Class
