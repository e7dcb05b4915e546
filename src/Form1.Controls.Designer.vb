Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents led1 As System.Windows.Forms.Label
	Friend WithEvents led2 As System.Windows.Forms.Label
	Friend WithEvents Button28 As System.Windows.Forms.Button
	Friend WithEvents Button27 As System.Windows.Forms.Button
	Friend WithEvents Button26 As System.Windows.Forms.Button
	Friend WithEvents Button25 As System.Windows.Forms.Button
	Friend WithEvents Button24 As System.Windows.Forms.Button
	Friend WithEvents Button23 As System.Windows.Forms.Button
	Friend WithEvents Button22 As System.Windows.Forms.Button
	Friend WithEvents erase_all_card As System.Windows.Forms.Button
	Friend WithEvents card_erase As System.Windows.Forms.Button
	Friend WithEvents card_record As System.Windows.Forms.Button
	Friend WithEvents enable_read_card As System.Windows.Forms.Button
	Friend WithEvents disable_read_card As System.Windows.Forms.Button
	Friend WithEvents read_sabotage As System.Windows.Forms.Button
	Friend WithEvents read_mag_contact As System.Windows.Forms.Button
	Friend WithEvents invalid_voice As System.Windows.Forms.Button
	Friend WithEvents valid_voice As System.Windows.Forms.Button
	Friend WithEvents relay_down As System.Windows.Forms.Button
	Friend WithEvents relay_set_continue As System.Windows.Forms.Button
	Friend WithEvents invalid_led_blank As System.Windows.Forms.Button
    Friend WithEvents invalid_led_continue As System.Windows.Forms.Button
    Friend WithEvents valid_led_blank As System.Windows.Forms.Button
    Friend WithEvents valid_led_continue As System.Windows.Forms.Button
    Friend WithEvents buzzer_set_msn As System.Windows.Forms.Button
	Friend WithEvents relay_set_sn As System.Windows.Forms.Button
	Friend WithEvents invalid_led_msn As System.Windows.Forms.Button
	Friend WithEvents valid_led_msn As System.Windows.Forms.Button
	Friend WithEvents valid_led_sn As System.Windows.Forms.Button
	Friend WithEvents led3 As System.Windows.Forms.Label
	Friend WithEvents invalid_led_sn As System.Windows.Forms.Button
	Friend WithEvents led5 As System.Windows.Forms.Label
    Friend WithEvents led4 As System.Windows.Forms.Label
    Friend WithEvents led6 As System.Windows.Forms.Label
    Friend WithEvents led11 As System.Windows.Forms.Label
    Friend WithEvents led10 As System.Windows.Forms.Label
    Friend WithEvents led9 As System.Windows.Forms.Label
    Friend WithEvents led8 As System.Windows.Forms.Label
    Friend WithEvents led7 As System.Windows.Forms.Label
    Friend WithEvents led25 As System.Windows.Forms.Label
    Friend WithEvents led23 As System.Windows.Forms.Label
    Friend WithEvents led22 As System.Windows.Forms.Label
    Friend WithEvents led21 As System.Windows.Forms.Label
    Friend WithEvents led16 As System.Windows.Forms.Label
    Friend WithEvents led14 As System.Windows.Forms.Label
    Friend WithEvents led13 As System.Windows.Forms.Label
    Friend WithEvents led12 As System.Windows.Forms.Label
    Friend WithEvents led20 As System.Windows.Forms.Label
    Friend WithEvents led19 As System.Windows.Forms.Label
    Friend WithEvents led18 As System.Windows.Forms.Label
    Friend WithEvents led17 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents rdbKayitDec As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKayitHex As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents giden_data_7 As System.Windows.Forms.TextBox
#End Region
End Class
