' Gates the application behind an activation code tied to this machine. On load it reads a flag
' from a password-protected Access database through Jet OLE DB, and if the flag is false it opens
' Form1 modally before going on. It then derives four hex codes from the C: volume serial number
' and shows them. On save, the codes the user typed are parsed from hex, offset and compared with
' values recomputed from the same serial; a match sets the table's demo column to 0 and opens a
' new Form1.
Imports System.Data
Imports System.Data.OleDb

Public Class demo
    ''' <summary>
    ''' Set_Code and Code_control both write the pass and pstr fields, so each call overwrites the
    ''' previous call's values.
    ''' </summary>
    Private pass1, pass2, pass3, pass4 As Integer
    Private pstr1, pstr2, pstr3, pstr4 As String
    Private Yol, Sorgu As String
    Private kontrol As Boolean = False
    Public Demomu_kontrol As Boolean

    ''' <summary>
    ''' Calls the ANSI version of the Win32 API. The volume serial comes back through the ByRef
    ''' Integer; the string buffers must already be long enough for the API to write into.
    ''' </summary>
    Private Declare Function GetVolumeInformation Lib "Kernel32" Alias _
        "GetVolumeInformationA" (ByVal lpRootPathName As String, _
        ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, _
        ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength _
        As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer _
        As String, ByVal nFileSystemNameSize As Integer) As Integer


    Private Sub demo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' End stops the whole process at once, not just this form.
        If Form1.FormKod = 1 Then End
    End Sub


    Private Sub demo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Yol = "C:\WINDOWS\EEPO\dontdelete.mdb"
        Sorgu = "select * from Demokontrol"
        Dim objBaglanti2 As New OleDb.OleDbConnection("Provider=Microsoft.Jet.Oledb.4.0;Data Source=" + Yol + ";Jet Oledb:Database Password=YOUR_DB_PASSWORD")
        Dim objKomut2 As New OleDb.OleDbCommand(Sorgu, objBaglanti2)
        Dim dr2 As OleDb.OleDbDataReader
        Try
            objBaglanti2.Open()
            dr2 = objKomut2.ExecuteReader()
            ' If there are several rows, the last row's second column decides kontrol. An empty
            ' table or a failed open leaves kontrol False.
            While dr2.Read()
                kontrol = Convert.ToBoolean(dr2.Item(1))
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            objBaglanti2.Close()
        End Try
        If kontrol = False Then
            Demomu_kontrol = True
            ' ShowDialog blocks, so Set_Code runs only after Form1 closes.
            Form1.ShowDialog()
        End If
        Set_Code()

    End Sub


    Private Sub code1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles code1.KeyUp
        ' Focus moves only when the length is exactly 15 at key release.
        If Len(code1.Text) = 15 Then code2.Select()
    End Sub


    Private Sub code2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles code2.KeyUp
        If Len(code2.Text) = 15 Then code3.Select()
    End Sub


    Private Sub code3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles code3.KeyUp
        If Len(code3.Text) = 15 Then code4.Select()
    End Sub


    Private Sub code4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles code4.KeyUp
        If Len(code4.Text) = 15 Then btnSave.Select()
    End Sub

    Private Sub passdemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles passdemo.Click
        Demomu_kontrol = False
        Me.Hide()
        ' This local shadows the default Form1 instance, so a fresh form is shown.
        Dim Form1 As New Form1
        Form1.Show()
    End Sub
    Private Function Set_Code()
        Dim Serial As Integer
        Dim MaxFN As Integer
        Dim FNS As Integer
        ' The 255-space strings are writable buffers whose lengths match the sizes passed to the
        ' API.
        Dim vFSType As String = Space(255)
        Dim drive As String
        Dim sFileName As String = Space(255)
        drive = "C:\"
        MaxFN = 255
        Serial = 0
        FNS = 0
        GetVolumeInformation(drive, sFileName, MaxFN, Serial, FNS, 0, vFSType, 255)

        ' Str puts a leading space before a non-negative number, so Trim is needed. For serial
        ' 123456789 the four slices are 123456, 234567, 345678 and 456789, converted to Integer on
        ' assignment, so pass1 becomes 123456 + 1938 = 125394.
        pass1 = Mid(Trim(Str(Math.Abs(Serial))), 1, 6)
        pass2 = Mid(Trim(Str(Math.Abs(Serial))), 2, 6)
        pass3 = Mid(Trim(Str(Math.Abs(Serial))), 3, 6)
        pass4 = Mid(Trim(Str(Math.Abs(Serial))), 4, 6)
        pass1 = pass1 + 1938
        pass2 = pass2 + 2723
        pass3 = pass3 + 3029
        pass4 = pass4 + 1063
        pstr1 = Form1.Decimal_to_Hex(pass1)
        pstr2 = Form1.Decimal_to_Hex(pass2)
        pstr3 = Form1.Decimal_to_Hex(pass3)
        pstr4 = Form1.Decimal_to_Hex(pass4)
        kod1.Text = pstr1
        kod2.Text = pstr2
        kod3.Text = pstr3
        kod4.Text = pstr4
        Return True
    End Function
    Private Function Code_control() As Boolean
        Dim str1, str2, str3, str4 As String
        Dim int1, int2, int3, int4 As Integer
        str1 = code1.Text
        str2 = code2.Text
        str3 = code3.Text
        str4 = code4.Text
        int1 = Hex_To_Decimal(str1)
        int2 = Hex_To_Decimal(str2)
        int3 = Hex_To_Decimal(str3)
        int4 = Hex_To_Decimal(str4)
        ' The same offsets are added on both sides, so a pair matches when the entered hex value
        ' equals the matching six-digit slice of the serial. For the serial above, code1 must
        ' parse to 123456.
        int1 = int1 + 1938
        int2 = int2 + 2723
        int3 = int3 + 3029
        int4 = int4 + 1063
        Dim Serial As Integer
        Dim MaxFN As Integer
        Dim FNS As Integer
        Dim vFSType As String = Space(255)
        Dim drive As String
        Dim sFileName As String = Space(255)
        drive = "C:\"
        MaxFN = 255
        Serial = 0
        FNS = 0
        GetVolumeInformation(drive, sFileName, MaxFN, Serial, FNS, 0, vFSType, 255)

        pass1 = Mid(Trim(Str(Math.Abs(Serial))), 1, 6)
        pass2 = Mid(Trim(Str(Math.Abs(Serial))), 2, 6)
        pass3 = Mid(Trim(Str(Math.Abs(Serial))), 3, 6)
        pass4 = Mid(Trim(Str(Math.Abs(Serial))), 4)
        pass1 = pass1 + 1938
        pass2 = pass2 + 2723
        pass3 = pass3 + 3029
        pass4 = pass4 + 1063
        ' And evaluates every operand, and all three comparisons must hold for True.
        If pass1 = int1 And pass2 = int2 And pass3 = int3 Then
            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Builds the value from the left, weighting each digit by 16 to the power of its distance from
    ''' the end. For "1F" that is 1*16 + 15*1 = 31. An empty string gives 0.
    ''' </summary>
    Public Function Hex_To_Decimal(ByVal deger As String) As Double
        Dim result, cevir As Double
        Dim k As Integer = 0
        Dim i As Integer
        result = 0
        Try
            For i = 1 To deger.Length
                If Mid(deger, i, 1) = "A" Or Mid(deger, i, 1) = "a" Then
                    k = 10
                ElseIf Mid(deger, i, 1) = "B" Or Mid(deger, i, 1) = "b" Then
                    k = 11
                ElseIf Mid(deger, i, 1) = "C" Or Mid(deger, i, 1) = "c" Then
                    k = 12
                ElseIf Mid(deger, i, 1) = "D" Or Mid(deger, i, 1) = "d" Then
                    k = 13
                ElseIf Mid(deger, i, 1) = "E" Or Mid(deger, i, 1) = "e" Then
                    k = 14
                ElseIf Mid(deger, i, 1) = "F" Or Mid(deger, i, 1) = "f" Then
                    k = 15
                Else
                    ' Any character other than 0-9 or A-F makes Convert.ToInt32 throw, which sends
                    ' control to the Catch block.
                    k = Convert.ToInt32((Mid(deger, i, 1)))
                End If
                result = result + k * 16 ^ (deger.Length - i)

            Next
        Catch ex As Exception
            MessageBox.Show("Lisans Kodu Kısmına Yanlış Bir Değer Girdiniz", "HATA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Exit Function returns the default Double, 0, after the error message.
            Exit Function
        End Try
        cevir = result
        Return cevir
    End Function
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Starts explorer.exe with a web address, in a maximised window with focus.
        Shell("explorer.exe http:\\www.vendor.example", AppWinStyle.MaximizedFocus)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Code_control() = True Then

            Yol = "C:\WINDOWS\EEPO\dontdelete.mdb"
            ' There is no Where clause, so every row's demo column is set to 0.
            Sorgu = "Update Demokontrol Set  demo=0"
            Dim objbaglanti As New OleDb.OleDbConnection("Provider=Microsoft.Jet.Oledb.4.0;Data Source=" + Yol + ";Jet Oledb:Database Password=YOUR_DB_PASSWORD")
            Dim objkomut As New OleDb.OleDbCommand(Sorgu, objbaglanti)
            Try
                objbaglanti.Open()
                objkomut.ExecuteNonQuery()
            Catch ex As Exception

            Finally
                objbaglanti.Close()
            End Try
            Demomu_kontrol = True
            Me.Hide()
            Dim Form1 As New Form1
            Form1.Show()
        Else : Demomu_kontrol = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub
End Class
