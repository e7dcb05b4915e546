Imports System.Data.OleDb
Imports System.Diagnostics
Imports System.IO
Imports System.Threading

' Tests run one at a time: the forms share the program's data files and the message loop.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: puts the program's data in a known state before each test (the licence
''' database in its demo state, Turkish in GENERALS.INI, the AC-07/17 R model on a port that does
''' not exist) and disposes every form after it.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Public Const NoPort As String = "/tmp/SelriDex-tests/no-port"
    Protected ReadOnly Folder As String = Application.StartupPath

    Protected Sub New()
        Dim licence As String = Path.Combine(Path.GetTempPath(), "SelriDex-tests", "C")
        Directory.CreateDirectory(Path.Combine(licence, "WINDOWS", "EEPO"))
        File.Copy(Path.Combine(Folder, "C", "WINDOWS", "EEPO", "dontdelete.mdb"), Path.Combine(licence, "WINDOWS", "EEPO", "dontdelete.mdb"), True)
        Environment.SetEnvironmentVariable("OLEDB_DRIVE_C", licence)
        SetLanguage(1)
        SetOptions(NoPort, "AC-07/17 R", 9600)
        SelriDex.Ports.BaudrateChange = False
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        SelriDex.My.MyProject.Forms.demo = Nothing
        SelriDex.My.MyProject.Forms.Form1 = Nothing
    End Sub

    Protected Sub SetLanguage(ByVal code As Integer)
        File.WriteAllText(Path.Combine(Folder, "Database", "GENERALS.INI"), "Dil{" & code & "}" & vbCrLf)
    End Sub

    Protected Sub SetOptions(ByVal port As String, ByVal model As String, ByVal baud As Integer)
        Sql(OptionsDb, "Update Options set PortName=?, CardReader=?, BaudRate=?", port, model, baud)
    End Sub

    Protected ReadOnly Property OptionsDb As String
        Get
            Return Folder & "\Database\EEP.mdb"
        End Get
    End Property

    ''' <summary>Runs SQL through the OleDb stand-in, as the program does; returns the first value read.</summary>
    Protected Function Sql(ByVal database As String, ByVal query As String, ByVal ParamArray values() As Object) As Object
        Dim connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & database)
        Dim command As New OleDbCommand(query, connection)
        For Each value As Object In values
            command.Parameters.AddWithValue("?", value)
        Next
        connection.Open()
        Try
            Dim reader As OleDbDataReader = command.ExecuteReader()
            Return If(reader.Read(), reader(0), Nothing)
        Finally
            connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Runs the action and answers every message box it shows with the given answer. Returns each
    ''' as "caption|text".
    ''' </summary>
    Protected Function Messages(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim seen As New List(Of String)
        Dim watcher As New Windows.Forms.Timer With {.Interval = 20}
        AddHandler watcher.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                        seen.Add(f.Text & "|" & f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                        f.DialogResult = answer
                    End If
                Next
            End Sub
        watcher.Start()
        Try
            action()
        Finally
            watcher.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Runs the message loop until the condition holds or the time is up.</summary>
    Protected Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 3000) As Boolean
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(10)
        Loop While DateTime.Now < until
        Return condition()
    End Function

    ''' <summary>The licence form's default instance, which Form1 reads Demomu_kontrol from.</summary>
    Protected ReadOnly Property Licence As SelriDex.demo
        Get
            Return SelriDex.My.MyProject.Forms.demo
        End Get
    End Property

    ''' <summary>
    ''' Opens the panel as the licensed path of demo_Load does (Form1's default instance), with the
    ''' given licence flag. Returns the messages its Load showed.
    ''' </summary>
    Protected Function OpenPanel(ByRef panel As SelriDex.Form1, Optional ByVal licensed As Boolean = True) As List(Of String)
        Licence.Demomu_kontrol = licensed
        Dim f As SelriDex.Form1 = SelriDex.My.MyProject.Forms.Form1
        panel = f
        Return Messages(Sub() f.Show())
    End Function

    ''' <summary>The eight bytes of the last frame sent, as giden_data_1 to giden_data_8 show them.</summary>
    Protected Function Sent(ByVal panel As SelriDex.Form1) As String
        Return String.Join(" ", {panel.giden_data_1, panel.giden_data_2, panel.giden_data_3, panel.giden_data_4, panel.giden_data_5, panel.giden_data_6, panel.giden_data_7, panel.giden_data_8}.Select(Function(t) t.Text))
    End Function

    ''' <summary>The eight bytes received, as gelen_data_1 to gelen_data_8 show them.</summary>
    Protected Function Received(ByVal panel As SelriDex.Form1) As String
        Return String.Join(" ", {panel.gelen_data_1, panel.gelen_data_2, panel.gelen_data_3, panel.gelen_data_4, panel.gelen_data_5, panel.gelen_data_6, panel.gelen_data_7, panel.gelen_data_8}.Select(Function(t) t.Text))
    End Function
End Class

''' <summary>
''' A pseudo-terminal pair made with socat, the program's end put into Options, and the card-reader
''' stand-in (CardReader.exe) on the other end, its standard input and output in the test's hands.
''' </summary>
Public Class ReaderLine
    Implements IDisposable

    Public ReadOnly Port As String = Path.Combine(Path.GetTempPath(), "SelriDex-tests", "COM" & Process.GetCurrentProcess().Id)
    Private ReadOnly socat As Process
    Private ReadOnly reader As Process
    Private ReadOnly output As New List(Of String)

    Public Sub New()
        socat = Process.Start("socat", "pty,raw,echo=0,link=" & Port & " pty,raw,echo=0,link=" & Port & ".reader")
        Dim until As DateTime = DateTime.Now.AddSeconds(5)
        While Not File.Exists(Port & ".reader") AndAlso DateTime.Now < until
            Thread.Sleep(20)
        End While
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(Application.StartupPath, "CardReader.exe") & """ """ & Port & ".reader""") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        reader = Process.Start(start)
        AddHandler reader.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing Then SyncLock output : output.Add(e.Data) : End SyncLock
        reader.BeginOutputReadLine()
        until = DateTime.Now.AddSeconds(10)
        While Lines.Count = 0 AndAlso DateTime.Now < until
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Types a line at the reader, such as "card 66051" or "door open".</summary>
    Public Sub Say(ByVal line As String)
        reader.StandardInput.WriteLine(line)
        reader.StandardInput.Flush()
    End Sub

    ''' <summary>Puts the bytes on the line in one write, as the reader sends them.</summary>
    Public Sub Send(ByVal ParamArray bytes() As Byte)
        Using line As New FileStream(Port & ".reader", FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
            line.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    ''' <summary>What the reader printed: the frames it received (&lt;-) and sent (-&gt;).</summary>
    Public ReadOnly Property Lines As List(Of String)
        Get
            SyncLock output
                Return output.ToList()
            End SyncLock
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not reader.HasExited Then reader.Kill()
        If Not socat.HasExited Then socat.Kill()
        reader.WaitForExit()
        socat.WaitForExit()
    End Sub
End Class
