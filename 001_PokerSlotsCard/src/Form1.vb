' Defines the application's main window and its entry point: Main runs the form on a
' single-threaded apartment and blocks in the message loop until it closes. The designer region
' declares the event-bound controls: five reel picture boxes with labels, payout labels, menus and
' buttons. The second region imports functions from a native DLL through ANSI Declare statements,
' for other form code to call. The last region holds state shared across spins: arrays for card
' pictures and payout labels, a first-spin flag and six timestamps for button hold timing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread for COM-based features such
    ''' as drag-and-drop and the clipboard, so the attribute must stay on the entry method.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Run shows the new form and blocks here pumping messages; Main returns and the process
        ' ends once this form closes.
        System.Windows.Forms.Application.Run(New Form1)
    End Sub

    ''' <summary>
    ''' The WithEvents control fields below default to Nothing, so InitializeComponent must run
    ''' before any code reads them or relies on their Handles clauses.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call; on the finalizer path it is False,
        ' and managed objects are left alone because they may already be finalized.
        If disposing Then
            ' Components stays Nothing when the form holds no container-owned components, so the
            ' check avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths so the Form releases its window handle and other
        ' resources whatever the flag is.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls; assigning a new control to one of
    ''' these fields moves its handlers to the new instance.
    ''' </summary>
    Friend WithEvents Button_StartSpin As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button_Register As System.Windows.Forms.Button
    Friend WithEvents GB_WindowSelect As System.Windows.Forms.GroupBox
    Friend WithEvents Button_FinalSpin As System.Windows.Forms.Button
    Friend WithEvents Button_SendHolds As System.Windows.Forms.Button
    Friend WithEvents Button_ExitWindowSelect As System.Windows.Forms.Button
    ''' <summary>
    ''' Reel1 to Reel5 pair with Label_Reel1 to Label_Reel5, giving five reel positions with a
    ''' caption each.
    ''' </summary>
    Friend WithEvents Reel1 As System.Windows.Forms.PictureBox
    Friend WithEvents Reel2 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Reel3 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Reel2 As System.Windows.Forms.Label
    Friend WithEvents Label_Reel3 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Reel1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_dapiRefresh As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TB_Points As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents PB_Blank As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents GB_PayOuts As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' PayOut1 to PayOut12 form twelve payout labels inside GB_PayOuts.
    ''' </summary>
    Friend WithEvents PayOut1 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents PayOut2 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents PayOut3 As System.Windows.Forms.Label
    Friend WithEvents Button_TYforHosting As System.Windows.Forms.Button
    Friend WithEvents PayOut4 As System.Windows.Forms.Label
    Friend WithEvents PayOut5 As System.Windows.Forms.Label
    Friend WithEvents PayOut6 As System.Windows.Forms.Label
    Friend WithEvents Button_GoodLuck As System.Windows.Forms.Button
    Friend WithEvents Button_WTG As System.Windows.Forms.Button
    Friend WithEvents TB_HostName As System.Windows.Forms.TextBox
    Friend WithEvents PayOut7 As System.Windows.Forms.Label
    Friend WithEvents RTB_Temp As System.Windows.Forms.RichTextBox
    Friend WithEvents PayOut8 As System.Windows.Forms.Label
    Friend WithEvents PayOut9 As System.Windows.Forms.Label
    Friend WithEvents PayOut12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PayOut10 As System.Windows.Forms.Label
    Friend WithEvents PayOut11 As System.Windows.Forms.Label
    Friend WithEvents GB_SmallSize As System.Windows.Forms.GroupBox
    Friend WithEvents GB_LargeSize As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' MainMenu and MenuItem are the older Windows Forms menu classes, attached through the form's
    ''' Menu property rather than a MenuStrip.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MI_ViewWindowSelect As System.Windows.Forms.MenuItem
    Friend WithEvents MI_ViewPayouts As System.Windows.Forms.MenuItem
    Friend WithEvents MI_AlwaysOnTop As System.Windows.Forms.MenuItem
    Friend WithEvents MI_ReSet As System.Windows.Forms.MenuItem
    Friend WithEvents MI_Exit As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Counting PictureBox00 and PictureBox1 to PictureBox52, fifty-three picture boxes are
    ''' declared, the same number of slots as SpinIcons holds.
    ''' </summary>
    Friend WithEvents PictureBox00 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label_Reel5 As System.Windows.Forms.Label
    Friend WithEvents Reel5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_Reel4 As System.Windows.Forms.Label
    Friend WithEvents Reel4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Activate As System.Windows.Forms.Label
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

#Region "DapiStuff"

    ''' <summary>
    ''' Declare Ansi marshals each String argument as an ANSI, single-byte character string; a
    ''' Boolean result is read as a 4-byte Win32 BOOL, so any nonzero value becomes True.
    ''' </summary>
    Private Declare Ansi Function DapiStart Lib "vzdapiold.dll" (ByVal AppName As String) As Boolean
    Private Declare Ansi Function DapiStop Lib "vzdapiold.dll" () As Integer
    Private Declare Ansi Function DapiIsVZThere Lib "vzdapiold.dll" () As Boolean
    ''' <summary>
    ''' Buffer, length and Timeout travel as an ANSI string and two 32-bit integers, and the result
    ''' is marshalled back as a String.
    ''' </summary>
    Private Declare Ansi Function DapiGetText Lib "vzdapiold.dll" (ByVal Buffer As String, ByVal length As Integer, ByVal Timeout As Integer) As String
    Private Declare Ansi Function DapiSpeak Lib "vzdapiold.dll" (ByVal txt As String, ByVal Timeout As Integer) As Boolean
    Private Declare Ansi Function DapiThink Lib "vzdapiold.dll" (ByVal txt As String, ByVal Timeout As Integer) As Boolean
    Private Declare Ansi Function DapiESP Lib "vzdapiold.dll" (ByVal Avatar As String, ByVal txt As String, ByVal Timeout As Integer) As Boolean
    ''' <summary>
    ''' ButtonNumber is a Short, so the native side receives a 16-bit value; passing an Integer
    ''' above 32767 overflows when converted.
    ''' </summary>
    Private Declare Ansi Function DapiPressButton Lib "vzdapiold.dll" (ByVal ButtonNumber As Short) As Boolean
    Private Declare Ansi Function DapiIsButtonActive Lib "vzdapiold.dll" (ByVal ButtonNumber As Short) As Boolean
    Private Declare Ansi Function DapiSetVZWindow Lib "vzdapiold.dll" (ByVal Window As Integer) As Boolean
    Private Declare Ansi Function DapiGetVZWindowList Lib "vzdapiold.dll" (ByVal Buffer As String, ByVal length As Integer, ByVal Timeout As Integer) As String

#End Region

#Region "The Slot Components"

    ''' <summary>
    ''' VB array bounds are upper indices, so SpinIcons(52) has 53 slots, indices 0 through 52, each
    ''' Nothing until assigned.
    ''' </summary>
    Private SpinIcons(52) As PictureBox 'Store spinning card pictures
    ''' <summary>
    ''' Payouts(12) has 13 slots, indices 0 through 12, while twelve PayOut labels numbered 1 to 12
    ''' are declared, so one index is left over for whichever numbering fills it.
    ''' </summary>
    Private Payouts(12) As Label
    ''' <summary>
    ''' Being an instance field, the flag starts False for every new Form1 and is not shared between
    ''' instances.
    ''' </summary>
    Private FirstSpin As Boolean = False 'Denote if this is the first spin
    ''' <summary>
    ''' Start and end times of the 300 ms hold of the WTG (t0, t1), Good Luck (t2, t3) and TY for
    ''' Hosting (t4, t5) buttons.
    ''' </summary>
    Private t0, t1, t2, t3, t4, t5 As DateTime

#End Region

End Class 'Form1
