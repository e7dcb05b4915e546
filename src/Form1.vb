' Holds the declarations of a Windows Forms window that owns a serial port: public fields other
' code can read and set, private flags and counters, and WithEvents references to text boxes,
' labels, radio buttons, tool strip buttons, a SerialPort and four timers. Field initializers run
' first, then the constructor calls InitializeComponent to create the controls, so every control
' field stays Nothing until that call returns. Dispose releases the components container and then
' the base form.
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public with an initial value of 0, so any code holding a reference to the form may change it
    ''' between calls.
    ''' </summary>
    Public FormKod As Integer = 0
    ''' <summary>
    ''' Declared without a size, so the array is Nothing until some code assigns it, and indexing it
    ''' before then throws a NullReferenceException.
    ''' </summary>
    Dim bytes() As Byte
    ''' <summary>
    ''' Both flags start False; geldimi is public and may be set from outside the form, while
    ''' gittimi is visible only inside this class.
    ''' </summary>
    Public geldimi As Boolean = False
    Dim gittimi As Boolean = False
    ''' <summary>
    ''' No initializer, so both start at the Integer default of 0.
    ''' </summary>
    Public timerinterval As Integer
    Public sure As Integer
    ''' <summary>
    ''' The sixteen string fields a1 to a16 start as Nothing, not as an empty string, so calling a
    ''' string member such as Length on one before it is assigned throws.
    ''' </summary>
    Public a1 As String
    Public a2 As String
    Public a3 As String
    Public a4 As String
    Public a5 As String
    Public a6 As String
    Public a7 As String
    Public a8 As String
    Public a9 As String
    Public a10 As String
    Public a11 As String
    Public a12 As String
    Public a13 As String
    Public a14 As String
    Public a15 As String
    Public a16 As String
    Public hangibuton As Integer
    ''' <summary>
    ''' Class-level counters that start at 0; because i lives on the form rather than in a method,
    ''' every method of the class that uses it shares it and sees its value kept between calls.
    ''' </summary>
    Dim count As Integer = 0
    Dim deger As Integer = 0
    Dim i As Integer = 0
    ''' <summary>
    ''' Starts at 1, unlike the other integer fields, which start at 0.
    ''' </summary>
    Public DilSecimi As Integer = 1
    Public Kartreader As String
    ''' <summary>
    ''' Private flags, both False until code in this class sets them.
    ''' </summary>
    Dim Errors As Boolean = False
    Dim KartKod As Boolean = False
    Public AdresNo As Integer

    ''' <summary>
    ''' The field initializers above run before InitializeComponent, so none of them may refer to a
    ''' control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check skips disposal when called from the finalizer, where disposing is False, and
        ' when no components container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called in every case so the base form also releases its own window resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a control to a WithEvents field attaches the methods that name it in a Handles
    ''' clause; assigning a different control detaches them from the first one.
    ''' </summary>
    Friend WithEvents giden_data_5 As System.Windows.Forms.TextBox
    Friend WithEvents giden_data_4 As System.Windows.Forms.TextBox
    Friend WithEvents giden_data_6 As System.Windows.Forms.TextBox
    Friend WithEvents giden_data_3 As System.Windows.Forms.TextBox
    Friend WithEvents giden_data_2 As System.Windows.Forms.TextBox
    Friend WithEvents giden_data_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents giden_data_islem As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents gelen_data_1 As System.Windows.Forms.TextBox
    Friend WithEvents gelen_data_2 As System.Windows.Forms.TextBox
    Friend WithEvents gelen_data_3 As System.Windows.Forms.TextBox
    Friend WithEvents gelen_data_4 As System.Windows.Forms.TextBox
    Friend WithEvents gelen_data_5 As System.Windows.Forms.TextBox
    Friend WithEvents gelen_data_6 As System.Windows.Forms.TextBox
    Friend WithEvents gelen_data_7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents led30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents led31 As System.Windows.Forms.Label
    Friend WithEvents led33 As System.Windows.Forms.Label
    Friend WithEvents led32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents relay_set_led As System.Windows.Forms.Label
    Friend WithEvents relay_down_led As System.Windows.Forms.Label
    Friend WithEvents led15 As System.Windows.Forms.Label
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SerialPort raises DataReceived on a thread pool thread, so a handler for it must pass work
    ''' to the UI thread, for example with Invoke, before touching these controls.
    ''' </summary>
    Friend WithEvents sp As System.IO.Ports.SerialPort
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so Tick handlers may update controls
    ''' directly but block the window while they run.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnManuelAdres As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents giden_data_8 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents gelen_data_8 As System.Windows.Forms.TextBox
    Friend WithEvents txtAdres As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label

End Class
