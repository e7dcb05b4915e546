Imports System.Data.OleDb
''' <summary>
''' The serial port's baud rate setting. BaudrateChange marks a new rate that waits for the
''' reader's answer: Timer1_Tick clears it and, when the reader accepted (56), calls
''' baudraterecord to keep the rate in the baud column of Options.
''' </summary>
Module Ports
    Public BaudrateChange As Boolean = False

    Public Sub baudraterecord()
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
