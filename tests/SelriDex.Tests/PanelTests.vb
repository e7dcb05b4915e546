''' <summary>The test panel (Form1): its Load, model buttons, demo check and Gönder.</summary>
Public Class PanelTests
    Inherits ProgramTest

    ''' <summary>
    ''' Set through OpenPanel to Form1's default instance, which is new for each test.
    ''' </summary>
    Private panel As SelriDex.Form1

    <Fact>
    Public Sub LoadTakesTheLanguageFromGeneralsIniAndTheModelFromOptions()
        ' Both settings are written before OpenPanel because Load reads them; the port warning
        ' then comes in English.
        SetLanguage(3)
        SetOptions(NoPort, "AC-07 LKR", 9600)
        Assert.Equal({"WARNING|This Port is Used For Other !"}, OpenPanel(panel))
        Assert.Equal(3, panel.DilSecimi)
        Assert.Equal("Lighten Invalid Led", panel.invalid_led_sn.Text)
        Assert.Equal("Lighten LCD LED", panel.valid_led_sn.Text)
        Assert.Equal("AC-07 LKR", panel.Kartreader)
        ' In this model the baud rate from Options, 9600, is used as it is.
        Assert.Equal(9600, panel.sp.BaudRate)
        Assert.True(panel.Button22.Enabled)
        ' AC-07 LKR enables Button22 and disables card_erase; AC-07/17 R does the reverse.
        Assert.False(panel.card_erase.Enabled)
    End Sub

    <Fact>
    Public Sub TheAc0717RModelAlwaysTakes2400Baud()
        OpenPanel(panel)
        ' Options say 9600, but this model opens the port at 2400.
        Assert.Equal(2400, panel.sp.BaudRate)
        Assert.False(panel.Button22.Enabled)
        Assert.True(panel.card_erase.Enabled)
    End Sub

    <Fact>
    Public Sub EachModelButtonRelaysThePanelAndSavesTheModel()
        OpenPanel(panel)
        panel.ToolStripButton6.PerformClick()
        Assert.True(panel.Button27.Enabled)
        Assert.False(panel.invalid_led_sn.Enabled)
        Assert.False(panel.card_erase.Enabled)
        Assert.Equal("AC-07 LKR", Sql(OptionsDb, "select CardReader from Options"))

        ' After a restart the panel comes back in the saved model.
        panel.Dispose()
        ' My.Forms makes a new Form1 once the old one is disposed, so this Load reads the saved
        ' model afresh.
        OpenPanel(panel)
        Assert.True(panel.Button27.Enabled)

        panel.ToolStripButton5.PerformClick()
        Assert.False(panel.Button27.Enabled)
        Assert.True(panel.card_erase.Enabled)
        Assert.Equal("AC-07/17 R", Sql(OptionsDb, "select CardReader from Options"))
    End Sub

    <Fact>
    Public Sub DemoModeRefusesACommandAfterItsInputChecks()
        OpenPanel(panel, licensed:=False)
        ' With TextBox1 empty, the range check refuses first; only valid input reaches the demo
        ' refusal.
        Assert.Equal({"UYARI|Lütfen Yandaki Alana 1-255 Arasında Bir Değer Giriniz !"}, Messages(Sub() panel.valid_led_sn.PerformClick()))
        panel.TextBox1.Text = "2"
        Assert.Equal({"UYARI|Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !"}, Messages(Sub() panel.valid_led_sn.PerformClick()))
        ' The sent-byte boxes are still empty and the button was never disabled, so nothing went
        ' out.
        Assert.Equal("", panel.giden_data_1.Text)
        Assert.True(panel.valid_led_sn.Enabled)
    End Sub

    <Fact>
    Public Sub GonderShowsTheFrameWithItsChecksumInDecimalAndHex()
        OpenPanel(panel)
        panel.txtAdres.Text = "200"
        panel.TextBox1.Text = "100"
        panel.valid_led_sn.PerformClick()
        ' 200 + 1 + 100 + 4 = 305, and 305 Mod 256 = 49.
        Assert.Equal("200 1 100 1 1 1 1 49", Sent(panel))
        Assert.Equal("1 - Valid Led Yak", panel.giden_data_islem.Text)

        panel.RadioButton4.Checked = True
        panel.invalid_led_blank.PerformClick()
        ' RadioButton4 shows the bytes in hex: 200 is C8, command 10 is A, and 200 + 10 + 5 = 215
        ' = D7.
        Assert.Equal("C8 A 1 1 1 1 1 D7", Sent(panel))
    End Sub

    <Fact>
    Public Sub AnAddressThatIsNotZeroTo255IsRefusedAndNothingIsSent()
        OpenPanel(panel)
        For Each address In {"", "256", "abc"}
            panel.txtAdres.Text = address
            ' Enabled by hand so that every address goes through a real click, whatever state the
            ' button was left in.
            panel.valid_led_continue.Enabled = True
            Assert.Equal({"UYARI|Lütfen Adres Numarası Giriniz !"}, Messages(Sub() panel.valid_led_continue.PerformClick()))
        Next
        Assert.Equal("       ", Sent(panel))
        ' Neither the success lamp nor the failure lamp is lit, because no send was tried.
        Assert.False(panel.led32.Visible Or panel.led33.Visible)
    End Sub

    <Fact>
    Public Sub ASendOnAClosedPortIsMarkedFailed()
        OpenPanel(panel)
        panel.txtAdres.Text = "1"
        panel.valid_led_continue.PerformClick()
        ' The frame is shown even though the write to the missing port fails; 1 + 7 + 5 = 13.
        Assert.Equal("1 7 1 1 1 1 1 13", Sent(panel))
        Assert.True(panel.led33.Visible)
        Assert.False(panel.led32.Visible)
    End Sub

    <Fact>
    Public Sub WithNoAnswerTheButtonsComeBackAfterTimer3()
        OpenPanel(panel)
        panel.txtAdres.Text = "1"
        panel.valid_led_continue.PerformClick()
        Assert.False(panel.valid_led_continue.Enabled)
        ' With no reader attached, Timer3 ends the wait within 3000 ms. It enables the button,
        ' lights led31 and stops itself.
        Assert.True(WaitFor(Function() panel.valid_led_continue.Enabled))
        Assert.Equal("Kart Okuyucu Cevap Vermedi", panel.TextBox24.Text)
        Assert.True(panel.led31.Visible)
        Assert.False(panel.Timer3.Enabled)
    End Sub

    <Fact>
    Public Sub HexAndNumberRules()
        OpenPanel(panel)
        ' The hex has no leading zeros: 66051 gives 10203.
        Assert.Equal("10203", panel.Decimal_to_Hex("66051"))
        Assert.Equal("FFFFFFFF", panel.Decimal_to_Hex(4294967295L))
        Assert.True(panel.GetNumerickontrol("255"))
        ' An empty value, a fraction, letters and an eleven-digit number all fail the number
        ' check.
        For Each value In {"", "1.5", "abc", "99999999999"}
            Assert.False(panel.GetNumerickontrol(value))
        Next
    End Sub
End Class
