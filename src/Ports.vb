Imports System.Data.OleDb
''' <summary>
''' The serial port's baud rate setting. BoutrateChange marks a new rate that waits for the
''' reader's answer: Timer1_Tick clears it and, when the reader accepted (56), calls
''' boutraterecord to keep the rate in the baud column of Options.
''' </summary>
Module Ports
    Public BoutrateChange As Boolean = False

    Public Sub boutraterecord()
        Dim vt As String
        vt = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Database\EEP.mdb"
        Dim baglanti As OleDbConnection = New OleDbConnection(vt)
        Dim sorgu As OleDbCommand = New OleDbCommand("Update Options set BaudRate=?", baglanti)
        sorgu.Parameters.AddWithValue("BaudRate", Form1.sp.BaudRate)
        baglanti.Open()
        Try
            sorgu.ExecuteNonQuery()
        Finally
            baglanti.Close()
            baglanti.Dispose()
            sorgu.Dispose()
        End Try
    End Sub
End Module
