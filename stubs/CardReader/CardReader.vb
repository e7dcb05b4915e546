' Stand-in for the AC-07/17 R and AC-07 LKR card reader on the serial line, which cannot be had
' here. It opens its end of a pseudo-terminal pair (the program has the other end) and speaks the
' reader's frames: 8 bytes [address, command or code, d1 to d5, checksum], the checksum being the
' sum of the first seven bytes Mod 256, as Form1.Gönder makes it.
'
' Each frame it receives gets, at once:
'   a wrong checksum                 -> code 57 (rejected)
'   [170, 170, new address, ...]     -> it takes the address and answers [170, 170, address, 0, ...]
'   another reader's address         -> no answer
'   command 15 (door contact)        -> 52 open or 53 closed
'   command 16 (tamper switch)       -> 54 open or 55 closed
'   any other command                -> 56 (accepted)
' Lines on standard input make it speak first:
'   card N            a card read: [address, 51, 0, N as four bytes big-endian, checksum]
'   card N pin P      that frame and, in the same write, a second one with the keyed digits of P
'   door open|closed, tamper open|closed   set its state and send 52/53 or 54/55
' It starts at address 1 and prints every frame it receives (<-) and sends (->) in decimal.
' Usage: mono CardReader.exe PORT
Imports System.IO
Imports System.Threading

Module CardReader
    Private adres As Integer = 1
    Private kapiAcik As Boolean = False
    Private sabotajAcik As Boolean = False
    Private yazici As FileStream
    Private ReadOnly kilit As New Object

    Sub Main(ByVal args() As String)
        Dim okuyucu As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        yazici = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Console.WriteLine("Card reader at address " & adres & " on " & args(0))
        Dim dinleyici As New Thread(Sub() Dinle(okuyucu))
        dinleyici.Start()
        Dim satir As String = Console.ReadLine()
        While satir IsNot Nothing
            Try
                Soyle(satir.Trim().ToLowerInvariant().Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
            Catch ex As Exception
                Console.WriteLine("? " & ex.Message)
            End Try
            satir = Console.ReadLine()
        End While
        dinleyici.Join()
    End Sub

    ''' <summary>
    ''' Reads the program's frames, eight bytes at a time, and answers each. A part of a frame
    ''' that waited more than 200 ms is dropped, so that the next frame starts in step.
    ''' </summary>
    Private Sub Dinle(ByVal okuyucu As FileStream)
        Dim cerceve(7) As Byte
        Dim dolu As Integer = 0
        Dim son As DateTime = DateTime.Now
        Do
            Dim n As Integer = okuyucu.Read(cerceve, dolu, 8 - dolu)
            If n <= 0 Then
                Console.WriteLine("The port was closed.")
                Environment.Exit(0)
            End If
            If dolu > 0 AndAlso (DateTime.Now - son).TotalMilliseconds > 200 Then
                Array.Copy(cerceve, dolu, cerceve, 0, n)
                dolu = 0
            End If
            son = DateTime.Now
            dolu += n
            If dolu = 8 Then
                dolu = 0
                Console.WriteLine("<- " & String.Join(" ", cerceve))
                Cevapla(cerceve)
            End If
        Loop
    End Sub

    Private Sub Cevapla(ByVal c() As Byte)
        If Toplam(c) <> c(7) Then
            Gonder(Cerceve(adres, 57))
        ElseIf c(0) = 170 AndAlso c(1) = 170 Then
            adres = c(2)
            Gonder(Cerceve(170, 170, adres))
        ElseIf c(0) <> adres Then
            Return
        ElseIf c(1) = 15 Then
            Gonder(Cerceve(adres, If(kapiAcik, 52, 53)))
        ElseIf c(1) = 16 Then
            Gonder(Cerceve(adres, If(sabotajAcik, 54, 55)))
        Else
            Gonder(Cerceve(adres, 56))
        End If
    End Sub

    Private Sub Soyle(ByVal s() As String)
        If s.Length >= 2 AndAlso s(0) = "card" Then
            Dim no As Long = Long.Parse(s(1))
            Dim kart() As Byte = Cerceve(adres, 51, 0, CInt((no >> 24) And 255), CInt((no >> 16) And 255), CInt((no >> 8) And 255), CInt(no And 255))
            If s.Length = 4 AndAlso s(2) = "pin" Then
                Dim rakam(4) As Integer
                For k As Integer = 0 To Math.Min(s(3).Length, 5) - 1
                    rakam(k) = Integer.Parse(s(3)(k))
                Next
                Gonder(kart.Concat(Cerceve(adres, 51, rakam(0), rakam(1), rakam(2), rakam(3), rakam(4))).ToArray())
            Else
                Gonder(kart)
            End If
        ElseIf s.Length = 2 AndAlso s(0) = "door" AndAlso (s(1) = "open" OrElse s(1) = "closed") Then
            kapiAcik = (s(1) = "open")
            Gonder(Cerceve(adres, If(kapiAcik, 52, 53)))
        ElseIf s.Length = 2 AndAlso s(0) = "tamper" AndAlso (s(1) = "open" OrElse s(1) = "closed") Then
            sabotajAcik = (s(1) = "open")
            Gonder(Cerceve(adres, If(sabotajAcik, 54, 55)))
        ElseIf s.Length > 0 Then
            Console.WriteLine("? card N | card N pin P | door open|closed | tamper open|closed")
        End If
    End Sub

    Private Function Cerceve(ByVal ParamArray b() As Integer) As Byte()
        Dim c(7) As Byte
        For k As Integer = 0 To b.Length - 1
            c(k) = CByte(b(k))
        Next
        c(7) = Toplam(c)
        Return c
    End Function

    Private Function Toplam(ByVal c() As Byte) As Byte
        Dim t As Integer = 0
        For k As Integer = 0 To 6
            t += c(k)
        Next
        Return CByte(t Mod 256)
    End Function

    Private Sub Gonder(ByVal veri() As Byte)
        SyncLock kilit
            yazici.Write(veri, 0, veri.Length)
            yazici.Flush()
            For k As Integer = 0 To veri.Length - 1 Step 8
                Console.WriteLine("-> " & String.Join(" ", veri.Skip(k).Take(8)))
            Next
        End SyncLock
    End Sub
End Module
