Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The hex text of a whole number up to 4,294,967,295, given as a number or as text. Example:
    ''' 66051 and "66051" both give "10203".
    ''' </summary>
    Public Function Decimal_to_Hex(ByVal deger As Object) As String
        Return Hex(CLng(deger))
    End Function

    ''' <summary>
    ''' True only for text that CInt takes as a whole number, so the handlers call CInt after it.
    ''' </summary>
    Public Function GetNumerickontrol(ByVal deger As String) As Boolean
        Dim sayi As Integer
        Return Integer.TryParse(deger, sayi)
    End Function

    ''' <summary>
    ''' The command buttons, each at the place of its command number: the numbers follow the order
    ''' of the panel, 1 valid_led_sn to 28 Button28.
    ''' </summary>
    Function KomutDugmeleri() As Button()
        Return {Nothing, valid_led_sn, valid_led_msn, invalid_led_sn, invalid_led_msn, relay_set_sn, buzzer_set_msn, valid_led_continue, valid_led_blank, invalid_led_continue, invalid_led_blank, relay_set_continue, relay_down, valid_voice, invalid_voice, read_mag_contact, read_sabotage, disable_read_card, enable_read_card, card_record, card_erase, erase_all_card, Button22, Button23, Button24, Button25, Button26, Button27, Button28}
    End Function

    ''' <summary>
    ''' Sends one frame to the reader: address, command, d1 to d5 and a checksum, the sum of the
    ''' first seven bytes Mod 256. An address that is not 0 to 255 is refused and nothing is sent.
    ''' The eight bytes are shown in decimal (RadioButton3) or hex (RadioButton4), the command in
    ''' giden_data_islem, and led32 or led33 tells whether the port took the frame.
    ''' </summary>
    Sub Gönder(ByVal adres As String, ByVal komut As Integer, ByVal d1 As Integer, ByVal d2 As Integer, ByVal d3 As Integer, ByVal d4 As Integer, ByVal d5 As Integer)
        If GetNumerickontrol(adres) = False OrElse CInt(adres) < 0 OrElse CInt(adres) > 255 Then
            If DilSecimi = 1 Then
                MessageBox.Show("Lütfen Adres Numarası Giriniz !", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf DilSecimi = 3 Then
                MessageBox.Show("Please Enter The Address Number !", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Exit Sub
        End If
        Dim cerceve() As Byte = {CInt(adres), komut, d1, d2, d3, d4, d5, 0}
        Dim toplam As Integer = 0
        For k As Integer = 0 To 6
            toplam = toplam + cerceve(k)
        Next
        cerceve(7) = toplam Mod 256

        Dim kutular() As TextBox = {giden_data_1, giden_data_2, giden_data_3, giden_data_4, giden_data_5, giden_data_6, giden_data_7, giden_data_8}
        For k As Integer = 0 To 7
            If RadioButton3.Checked = True Then
                kutular(k).Text = cerceve(k)
            ElseIf RadioButton4.Checked = True Then
                kutular(k).Text = Decimal_to_Hex(cerceve(k))
            End If
        Next
        ' Each button's caption names its command in the form's language.
        If komut = 170 Then
            giden_data_islem.Text = btnManuelAdres.Text
        Else
            giden_data_islem.Text = komut & " - " & KomutDugmeleri()(komut).Text
        End If

        Try
            sp.Write(cerceve, 0, 8)
            led33.Visible = False : led32.Visible = True
        Catch ex As Exception
            led32.Visible = False : led33.Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' The time of a timed command is up: its indicator goes out (for the relay, relay_set_led
    ''' gives way to relay_down_led again).
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        If hangibuton = 1 Then
            led1.Visible = False
        ElseIf hangibuton = 2 Then
            led2.Visible = False
        ElseIf hangibuton = 3 Then
            led3.Visible = False
        ElseIf hangibuton = 4 Then
            led4.Visible = False
        ElseIf hangibuton = 5 Then
            relay_set_led.Visible = False : relay_down_led.Visible = True
        ElseIf hangibuton = 6 Then
            led6.Visible = False
        ElseIf hangibuton = 13 Then
            led13.Visible = False
        ElseIf hangibuton = 14 Then
            led14.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' No answer came within Timer3's interval after a command was sent.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Enabled = False
        gittimi = False
        KomutButonlariniAc()
        If DilSecimi = 1 Then
            TextBox24.Text = "Kart Okuyucu Cevap Vermedi"
        ElseIf DilSecimi = 3 Then
            TextBox24.Text = "Card Reader Did Not Answer"
        End If
    End Sub
End Class
