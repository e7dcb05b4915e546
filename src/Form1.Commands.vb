Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The demo check of the command handlers, with the same messages as those in
    ''' Form1.OutputCommands.vb: True, after the message, while the program runs as a demo.
    ''' </summary>
    Private Function DemoMu() As Boolean
        If demo.Demomu_kontrol <> True Then
            If DilSecimi = 1 Then
                MessageBox.Show("Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("No Process For Demo Version!", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' The end of every command handler below, after its own input checks: the demo check, then
    ''' the button is disabled, hangibuton set, the frame sent, gittimi set and Timer3 started to
    ''' wait for the answer.
    ''' </summary>
    Private Sub KomutGonder(ByVal dugme As Button, ByVal komut As Integer, ByVal d1 As Integer, ByVal d2 As Integer, ByVal d3 As Integer, ByVal d4 As Integer, ByVal d5 As Integer)
        If DemoMu() = False Then
            dugme.Enabled = False
            hangibuton = komut
            Gönder(txtAdres.Text, komut, d1, d2, d3, d4, d5)
            gittimi = True
            Timer3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The commands that take no input: the command number is the button's place in
    ''' KomutDugmeleri, and the unused places carry "1" as in the handlers of
    ''' Form1.OutputCommands.vb.
    ''' </summary>
    Private Sub DuzKomut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles relay_set_continue.Click, relay_down.Click, invalid_voice.Click, read_mag_contact.Click, read_sabotage.Click, disable_read_card.Click, enable_read_card.Click, erase_all_card.Click, Button22.Click, Button23.Click, Button24.Click, Button28.Click
        KomutGonder(sender, Array.IndexOf(KomutDugmeleri(), sender), "1", "1", "1", "1", "1")
    End Sub

    ''' <summary>
    ''' Timer1_Tick keeps led13 lit for timerinterval, so this sets it as the steady buttons do.
    ''' </summary>
    Private Sub valid_voice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valid_voice.Click
        timerinterval = 1000
        KomutGonder(valid_voice, 13, "1", "1", "1", "1", "1")
    End Sub

    ''' <summary>
    ''' Reads the card number in a card box, in decimal (rdbKayitDec) or hex (rdbKayitHex). An empty
    ''' box, or text that is not a card number from 0 to 4,294,967,295, is refused with a message.
    ''' </summary>
    Private Function KartNoOku(ByVal kutu As TextBox, ByRef kartNo As UInteger) As Boolean
        Dim gecerli As Boolean
        If kutu.Text = "" Then
            If DilSecimi = 1 Then
                MessageBox.Show("Lütfen Yandaki Alana Kart Numarası Giriniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Please Enter The Card Number !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Return False
        End If
        If rdbKayitHex.Checked = True Then
            gecerli = UInteger.TryParse(kutu.Text, Globalization.NumberStyles.HexNumber, Nothing, kartNo)
        Else
            gecerli = UInteger.TryParse(kutu.Text, kartNo)
        End If
        If gecerli = False Then
            If DilSecimi = 1 Then
                MessageBox.Show("Kart Numarası 0 - 4294967295 (Hex 0 - FFFFFFFF) Arasında Olmalıdır !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Card Number Must Be 0 - 4294967295 (Hex 0 - FFFFFFFF) !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
        Return gecerli
    End Function

    ''' <summary>
    ''' Kart Kayıt (19) takes the card number in TextBox7, Kart Sil (20) the one in TextBox8. The
    ''' number goes big-endian in d1 to d4. Example: 66051 (hex 10203) gives 0, 1, 2, 3.
    ''' </summary>
    Private Sub KartKomut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles card_record.Click, card_erase.Click
        Dim kartNo As UInteger
        If KartNoOku(If(sender Is card_record, TextBox7, TextBox8), kartNo) Then
            KomutGonder(sender, Array.IndexOf(KomutDugmeleri(), sender), kartNo >> 24, (kartNo >> 16) And 255, (kartNo >> 8) And 255, kartNo And 255, 1)
        End If
    End Sub

    ''' <summary>
    ''' LCD cursor: d1 is 1 with RadioButton8 (on) and 0 with RadioButton7 (off).
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        KomutGonder(Button25, 25, If(RadioButton8.Checked, 1, 0), "1", "1", "1", "1")
    End Sub

    ''' <summary>
    ''' Checks a box that takes a whole number from 0 to 255, in the order of the timed buttons'
    ''' checks: empty, numeric, upper bound, lower bound.
    ''' </summary>
    Private Function Sayi0_255(ByVal kutu As TextBox) As Boolean
        If kutu.Text = "" Then
            If DilSecimi = 1 Then
                MessageBox.Show("Lütfen Yandaki Alana 0-255 Arasında Bir Değer Giriniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Please Enter 0-255 !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf GetNumerickontrol(kutu.Text) = False Then
            If DilSecimi = 1 Then
                MessageBox.Show("Adres Kısmına Sadece Numeric Değer Girebilirsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Only Numeric !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(kutu.Text) > 255 Then
            If DilSecimi = 1 Then
                MessageBox.Show("Adres Kısmına 255 den Büyük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Up To 255 !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf CInt(kutu.Text) < 0 Then
            If DilSecimi = 1 Then
                MessageBox.Show("Adres Kısmına 0 dan Küçük Değer Giremezsiniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Under 0 Invalid !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            Return True
        End If
        Return False
    End Function

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If Sayi0_255(TextBox25) Then
            KomutGonder(Button26, 26, CInt(TextBox25.Text), "1", "1", "1", "1")
        End If
    End Sub

    ''' <summary>
    ''' Up to five characters, one character code in each of d1 to d5; the places past the text
    ''' carry 32, a space.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        If TextBox27.Text = "" Then
            If DilSecimi = 1 Then
                MessageBox.Show("Lütfen Yandaki Alana En Fazla 5 Karakter Giriniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Please Enter Max 5 Character !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            Dim kod(4) As Integer
            For k As Integer = 0 To 4
                kod(k) = Asc(Mid(TextBox27.Text & "     ", k + 1, 1))
            Next
            KomutGonder(Button27, 27, kod(0), kod(1), kod(2), kod(3), kod(4))
        End If
    End Sub

    ''' <summary>
    ''' Door addressing: the frame [170, 170, address from txtAdres, ...] gives the one connected
    ''' reader that address; it answers [170, 170, address, ...] and Timer1_Tick writes it back into
    ''' txtAdres. No button is disabled, since no 56 answer comes to enable it again.
    ''' </summary>
    Private Sub btnManuelAdres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManuelAdres.Click
        If Sayi0_255(txtAdres) AndAlso DemoMu() = False Then
            Gönder(170, 170, CInt(txtAdres.Text), "1", "1", "1", "1")
            Timer3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The LCD addresses that Button26 takes for each place of the two-line, sixteen-character
    ''' display: the first line 0 to 15, the second 64 to 79.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim satir1 As String = ""
        Dim satir2 As String = ""
        For k As Integer = 0 To 15
            satir1 = satir1 & " " & k
            satir2 = satir2 & " " & (64 + k)
        Next
        If DilSecimi = 1 Then
            MessageBox.Show("2 Satır x 16 Karakterlik LCD'de Her Karakterin Adresi:" & vbCrLf & vbCrLf & "1. Satır (1 - 16. Karakter):" & satir1 & vbCrLf & "2. Satır (1 - 16. Karakter):" & satir2, "LCD ADRES BİLGİLERİ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf DilSecimi = 3 Then
            MessageBox.Show("Address Of Each Character On The 2 Line x 16 Character LCD:" & vbCrLf & vbCrLf & "Line 1 (Character 1 - 16):" & satir1 & vbCrLf & "Line 2 (Character 1 - 16):" & satir2, "LCD ADDRESS INFORMATION", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' ÇIKIŞ closes the panel; Form1_FormClosing asks whether to leave the program.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Me.Close()
    End Sub
End Class
