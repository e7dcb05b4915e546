''' <summary>The command buttons of the panel that send a fixed frame, and ÇIKIŞ.</summary>
Public Class CommandTests
    Inherits ProgramTest

    ''' <summary>
    ''' Set through OpenPanel to Form1's default instance; the base Dispose drops that instance, so
    ''' each test gets a fresh panel.
    ''' </summary>
    Private panel As SelriDex.Form1

    <Fact>
    Public Sub EachPlainCommandReachesTheReaderAndItsAnswerComesBack()
        ' ReaderLine builds the pseudo-terminal pair and starts the reader; SetOptions must point
        ' Options at its port before OpenPanel, because Load reads the port from Options.
        Using line As New ReaderLine()
            SetOptions(line.Port, "AC-07/17 R", 9600)
            OpenPanel(panel)
            panel.txtAdres.Text = "1"
            ' Each button is paired with the command byte it sends. Every other frame byte is 1,
            ' so the checksum is the sum of the first seven bytes Mod 256.
            Dim commands = New Dictionary(Of Button, Integer) From {
                {panel.relay_set_continue, 11}, {panel.relay_down, 12}, {panel.valid_voice, 13}, {panel.invalid_voice, 14},
                {panel.read_mag_contact, 15}, {panel.read_sabotage, 16}, {panel.disable_read_card, 17}, {panel.enable_read_card, 18},
                {panel.erase_all_card, 21}, {panel.Button22, 22}, {panel.Button23, 23}, {panel.Button24, 24}, {panel.Button28, 28}}
            For Each entry In commands
                ' Button22 is disabled in the AC-07/17 R model (see PanelTests), so the loop
                ' switches to AC-07 LKR first; 23, 24 and 28 then run in that model too.
                If entry.Value = 22 Then panel.ToolStripButton6.PerformClick()
                entry.Key.PerformClick()
                ' For command 11 the checksum is 1 + 11 + 1 + 1 + 1 + 1 + 1 = 17, which is Value +
                ' 6.
                Dim frame As String = "1 " & entry.Value & " 1 1 1 1 1 " & (entry.Value + 6)
                Assert.Equal(frame, Sent(panel))
                Assert.Equal(entry.Value, panel.hangibuton)
                ' A sent command disables its button until an answer comes or Timer3 ends the
                ' wait.
                Assert.False(entry.Key.Enabled)
                Assert.True(WaitFor(Function() entry.Key.Enabled), frame)
                ' The reader prints "<- " before each frame it received, so this shows the frame
                ' crossed the line unchanged.
                Assert.Contains("<- " & frame, line.Lines)
            Next
            Assert.Equal(1000, panel.timerinterval)
            Assert.True(panel.led15.Visible Xor panel.led16.Visible)
            Assert.True(panel.led23.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CardRecordAndEraseSendTheCardNumberBigEndian()
        OpenPanel(panel)
        panel.txtAdres.Text = "1"
        Assert.Equal({"UYARI|Lütfen Yandaki Alana Kart Numarası Giriniz !"}, Messages(Sub() panel.card_record.PerformClick()))
        panel.TextBox7.Text = "4294967296"
        Assert.Equal({"UYARI|Kart Numarası 0 - 4294967295 (Hex 0 - FFFFFFFF) Arasında Olmalıdır !"}, Messages(Sub() panel.card_record.PerformClick()))
        ' Eight empty byte boxes joined by spaces make seven spaces, so neither refused number
        ' sent anything.
        Assert.Equal("       ", Sent(panel))

        panel.TextBox7.Text = "66051"
        panel.card_record.PerformClick()
        ' 66051 is hex 10203 and is sent big-endian as 0 1 2 3; the checksum is 1 + 19 + 0 + 1 + 2
        ' + 3 + 1 = 27.
        Assert.Equal("1 19 0 1 2 3 1 27", Sent(panel))

        panel.rdbKayitHex.Checked = True
        panel.TextBox8.Text = "A0B0C0D0"
        panel.card_erase.PerformClick()
        ' With hex input, A0B0C0D0 gives 160 176 192 208; adding 1, 20 and 1 makes 758, and 758
        ' Mod 256 = 246.
        Assert.Equal("1 20 160 176 192 208 1 246", Sent(panel))
    End Sub

    <Fact>
    Public Sub LcdCharactersFillFivePlacesWithSpaces()
        OpenPanel(panel)
        ' ToolStripButton6 selects AC-07 LKR, the model in which the LCD buttons are enabled.
        panel.ToolStripButton6.PerformClick()
        panel.txtAdres.Text = "1"
        Assert.Equal({"UYARI|Lütfen Yandaki Alana En Fazla 5 Karakter Giriniz !"}, Messages(Sub() panel.Button27.PerformClick()))
        panel.TextBox27.Text = "AB"
        panel.Button27.PerformClick()
        ' "AB" is padded to five places with spaces (32); 1 + 27 + 65 + 66 + 3 × 32 = 255.
        Assert.Equal("1 27 65 66 32 32 32 255", Sent(panel))
    End Sub

    <Fact>
    Public Sub LcdCursorSendsOnAsOneAndOffAsZero()
        OpenPanel(panel)
        panel.ToolStripButton6.PerformClick()
        panel.txtAdres.Text = "1"
        panel.Button25.PerformClick()
        Assert.Equal("1 25 1 1 1 1 1 31", Sent(panel))
        panel.RadioButton7.Checked = True
        ' The first send left Button25 disabled while it waited for an answer. Enabling it by hand
        ' lets the second click send at once.
        panel.Button25.Enabled = True
        panel.Button25.PerformClick()
        ' Only the third byte drops, from 1 to 0, so the checksum drops from 31 to 30.
        Assert.Equal("1 25 0 1 1 1 1 30", Sent(panel))
    End Sub

    <Fact>
    Public Sub LcdAddressTakesZeroTo255()
        OpenPanel(panel)
        panel.ToolStripButton6.PerformClick()
        panel.txtAdres.Text = "1"
        panel.TextBox25.Text = "256"
        Assert.Equal({"UYARI|Adres Kısmına 255 den Büyük Değer Giremezsiniz !"}, Messages(Sub() panel.Button26.PerformClick()))
        panel.TextBox25.Text = "64"
        panel.Button26.PerformClick()
        ' 1 + 26 + 64 + four ones = 95.
        Assert.Equal("1 26 64 1 1 1 1 95", Sent(panel))
    End Sub

    <Fact>
    Public Sub LcdAddressInformationNamesBothLines()
        OpenPanel(panel)
        panel.ToolStripButton6.PerformClick()
        ' This button only shows the LCD addresses and sends nothing: 0 to 15 for one line, 64 to
        ' 79 for the other.
        Dim shown = Messages(Sub() panel.Button1.PerformClick()).Single()
        Assert.StartsWith("LCD ADRES BİLGİLERİ|", shown)
        Assert.Contains(": 0 1 2 3 4 5 6 7 8 9 10 11 12 13 14 15" & vbCrLf, shown)
        Assert.EndsWith(": 64 65 66 67 68 69 70 71 72 73 74 75 76 77 78 79", shown)
    End Sub

    <Fact>
    Public Sub DoorAddressingSendsTheAddressingFrame()
        OpenPanel(panel)
        panel.txtAdres.Text = ""
        Assert.Equal({"UYARI|Lütfen Yandaki Alana 0-255 Arasında Bir Değer Giriniz !"}, Messages(Sub() panel.btnManuelAdres.PerformClick()))
        panel.txtAdres.Text = "5"
        panel.btnManuelAdres.PerformClick()
        ' The addressing frame starts with two 170 bytes; 170 + 170 + 5 + 4 = 349, and 349 Mod 256
        ' = 93.
        Assert.Equal("170 170 5 1 1 1 1 93", Sent(panel))
        ' Unlike the other commands, this button stays enabled while Timer3 runs.
        Assert.True(panel.btnManuelAdres.Enabled)
        Assert.True(panel.Timer3.Enabled)
    End Sub

    <Fact>
    Public Sub ExitAsksTheClosingQuestion()
        OpenPanel(panel)
        ' Answering No keeps the program open.
        Assert.Equal({"SORU|Programdan çıkmak İstediğinize Emin misiniz?"}, Messages(Sub() panel.ToolStripButton8.PerformClick(), DialogResult.No))
        Assert.True(panel.Visible)
    End Sub
End Class
