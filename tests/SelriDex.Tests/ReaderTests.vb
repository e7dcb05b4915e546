''' <summary>
''' The panel and the card-reader stand-in over a real pseudo-terminal pair: what the reader says
''' reaches sp_DataReceived and Timer1_Tick, and Timer2 ends a timed command's indicator.
''' </summary>
Public Class ReaderTests
    Inherits ProgramTest

    ''' <summary>
    ''' VB runs field initializers after MyBase.New, so ProgramTest's reset happens first and the
    ''' line exists before SetOptions points Options at it.
    ''' </summary>
    Private ReadOnly line As New ReaderLine()
    Private panel As SelriDex.Form1

    Public Sub New()
        SetOptions(line.Port, "AC-07/17 R", 9600)
        ' The port now exists, so Load shows no warning.
        Assert.Empty(OpenPanel(panel))
        panel.txtAdres.Text = "1"
    End Sub

    Public Overrides Sub Dispose()
        ' The forms are disposed first, which closes the panel's port, before the reader and socat
        ' are killed.
        MyBase.Dispose()
        line.Dispose()
    End Sub

    <Fact>
    Public Sub ATimedCommandIsAcceptedAndItsIndicatorEndsAfterItsTime()
        ' 50 is the time byte; the frame is 1 2 50 1 1 1 1, with checksum 1 + 2 + 50 + 4 = 57.
        panel.TextBox2.Text = "50"
        panel.valid_led_msn.PerformClick()
        Assert.True(WaitFor(Function() panel.led2.Visible))
        Assert.Equal("Gönderilen Data Kabul Edildi", panel.TextBox24.Text)
        ' An accepted answer enables the button again without waiting for Timer3.
        Assert.True(panel.valid_led_msn.Enabled)
        Assert.Contains("<- 1 2 50 1 1 1 1 57", line.Lines)
        ' 50 x 10 ms.
        Assert.True(WaitFor(Function() Not panel.led2.Visible, 2000))
        ' Timer2 stops itself once it has hidden the indicator.
        Assert.False(panel.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub TheRelayIndicatorGoesBackAfterItsTime()
        panel.TextBox5.Text = "1"
        panel.relay_set_sn.PerformClick()
        ' The two relay lamps are shown one at a time: set lights first, and down comes back after
        ' the time given in TextBox5.
        Assert.True(WaitFor(Function() panel.relay_set_led.Visible AndAlso Not panel.relay_down_led.Visible))
        Assert.True(WaitFor(Function() panel.relay_down_led.Visible AndAlso Not panel.relay_set_led.Visible, 3000))
    End Sub

    <Fact>
    Public Sub ACardShowsItsBytesAndNumberInDecimalAndHex()
        ' The reader answers 1 51 0 0 1 2 3 58. Bytes four to seven, 0 1 2 3, read big-endian give
        ' 66051, and 1 + 51 + 6 = 58.
        line.Say("card 66051")
        Assert.True(WaitFor(Function() panel.TextBox7.Text = "66051"))
        Assert.Equal("66051", panel.TextBox8.Text)
        Assert.Equal("1 51 0 0 1 2 3 58", Received(panel))
        Assert.Equal("Kart Okutuldu", panel.TextBox24.Text)

        panel.rdbKayitHex.Checked = True
        panel.RadioButton6.Checked = True
        line.Say("card 4294967295")
        ' With hex chosen, the card shows as FFFFFFFF and the bytes in hex; 1 + 51 + 4 × 255 =
        ' 1072, and 1072 Mod 256 = 48, which is hex 30.
        Assert.True(WaitFor(Function() panel.TextBox7.Text = "FFFFFFFF"))
        Assert.Equal("1 33 0 FF FF FF FF 30", Received(panel))
    End Sub

    <Fact>
    Public Sub ACardWithItsPin()
        line.Say("card 66051 pin 1234")
        Assert.True(WaitFor(Function() panel.TextBox24.Text = "Kart Okutuldu Ve Kart Şifresi Tuşlandı"))
        ' Received shows the last frame, which carries the digits 1 2 3 4. TextBox7 keeps the card
        ' number, and txtAdres stays at 1.
        Assert.Equal("1 51 1 2 3 4 0 62", Received(panel))
        Assert.Equal("66051", panel.TextBox7.Text)
        Assert.Equal("1", panel.txtAdres.Text)
    End Sub

    <Fact>
    Public Sub DoorAndTamperAnswers()
        line.Say("door open")
        Assert.True(WaitFor(Function() panel.TextBox24.Text = "Manyetik Kontak Açıldı"))
        panel.read_sabotage.PerformClick()
        Assert.False(panel.read_sabotage.Enabled)
        ' Asking the reader disables read_sabotage; its answer enables the button again.
        Assert.True(WaitFor(Function() panel.TextBox24.Text = "Sabotaj Swicth'i Kapandı"))
        Assert.True(panel.read_sabotage.Enabled)
        line.Say("tamper open")
        Assert.True(WaitFor(Function() panel.TextBox24.Text = "Sabotaj Swicth'i Açıldı"))
    End Sub

    <Fact>
    Public Sub AutoAnswerSendsCommand13OnACard()
        panel.CheckBox1.Checked = True
        line.Say("card 5")
        ' With CheckBox1 on, the panel answers a card with command 13 by itself; 1 + 13 + 5 = 19.
        Assert.True(WaitFor(Function() line.Lines.Contains("<- 1 13 1 1 1 1 1 19")))
        Assert.Equal("1 13 1 1 1 1 1 19", Sent(panel))
    End Sub

    <Fact>
    Public Sub AFrameWithAWrongChecksumComesBackRejected()
        ' Written straight to the port, bypassing the panel's send; the checksum is 0, not 13, so
        ' the reader answers with 57.
        panel.sp.Write({1, 7, 1, 1, 1, 1, 1, 0}, 0, 8)
        Assert.True(WaitFor(Function() panel.TextBox24.Text = "Gönderilen Data Red Edildi"))
        Assert.True(panel.led31.Visible)
        Assert.Equal("1 57 0 0 0 0 0 58", Received(panel))

        ' The rejection is taken once: a later command that gets no answer waits for Timer3.
        panel.txtAdres.Text = "2"
        panel.valid_led_continue.PerformClick()
        Assert.True(WaitFor(Function() panel.valid_led_continue.Enabled))
        Assert.Equal("Kart Okuyucu Cevap Vermedi", panel.TextBox24.Text)
    End Sub

    <Fact>
    Public Sub FramesAreTakenWholeHoweverTheirBytesArrive()
        ' A frame in two parts.
        line.Send(1, 51, 0, 0, 1)
        ' Pumps the message loop for 300 ms so the first five bytes arrive and are handled on
        ' their own.
        WaitFor(Function() False, 300)
        line.Send(2, 3, 58)
        Assert.True(WaitFor(Function() panel.TextBox7.Text = "66051"))

        ' A frame with the start of the next one, whose rest comes later.
        line.Send(1, 52, 0, 0, 0, 0, 0, 53, 1, 53, 0)
        ' 1 52 0 0 0 0 0 53 is handled whole while 1 53 0 waits; the next send completes it as 1
        ' 53 0 0 0 0 0 54.
        Assert.True(WaitFor(Function() panel.TextBox24.Text = "Manyetik Kontak Açıldı"))
        line.Send(0, 0, 0, 0, 54)
        Assert.True(WaitFor(Function() panel.TextBox24.Text = "Manyetik Kontak Kapandı"))

        ' Sixteen bytes whose first frame is not kept: the card number comes from the second.
        line.Send(1, 0, 0, 0, 0, 0, 0, 1, 1, 51, 0, 0, 0, 1, 0, 53)
        ' The first frame, 1 0 0 0 0 0 0 1, has a matching checksum but is not kept. The second, 1
        ' 51 0 0 0 1 0 53, carries 0 0 1 0, which is 256.
        Assert.True(WaitFor(Function() panel.TextBox7.Text = "256"))
    End Sub

    <Fact>
    Public Sub AnAcceptedBaudRateChangeIsSavedInOptions()
        ' With the flag set, the accepted answer to the next command clears it and saves the rate.
        SelriDex.Ports.BaudrateChange = True
        panel.valid_led_continue.PerformClick()
        Assert.True(WaitFor(Function() Not SelriDex.Ports.BaudrateChange))
        ' 2400, the rate the AC-07/17 R model opens at, comes back as Long from SQLite.
        Assert.Equal(2400L, Sql(OptionsDb, "select BaudRate from Options"))
    End Sub
End Class
