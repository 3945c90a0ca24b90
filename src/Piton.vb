' Defines the main window of a Windows Forms program along with its entry point. Main starts the
' message loop on a new instance, the constructor builds the controls through InitializeComponent,
' and Dispose releases the components container before the base form. The remaining fields are
' form-wide state (counters, flags, integer codes, strings, two file stream handles and a Decimal
' position and size), each starting at the value given here and shared by every member of the
' class.
Imports System.IO

Partial Public Class Piton
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Visual Basic requires an explicit base constructor call to come first, so the Form exists
    ''' before InitializeComponent attaches controls to it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposing is True only for an explicit Dispose call. On the finalizer path it is False and
    ''' the managed components are left alone. The base call runs last in both cases, so the form's
    ''' own resources are released after its child components.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The container may be Nothing when no component required one, so it is checked before
            ' use to avoid a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Holds the non-visual components that need disposing together. Dispose releases it only when
    ''' disposing is True.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and Friend lets code
    ''' elsewhere in the same assembly reach them.
    ''' </summary>
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents b5 As System.Windows.Forms.PictureBox
    Friend WithEvents b6 As System.Windows.Forms.PictureBox
    Friend WithEvents b7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents b8 As System.Windows.Forms.PictureBox
    Friend WithEvents b9 As System.Windows.Forms.PictureBox
    Friend WithEvents b10 As System.Windows.Forms.PictureBox
    Friend WithEvents b11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents btnByThisGame As System.Windows.Forms.Button
    Friend WithEvents lblReg As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PictureBoxGlobus As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents b4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents ExitGame As System.Windows.Forms.Button
    Friend WithEvents lblKontakt As System.Windows.Forms.Label
    Friend WithEvents lblRegNumber As System.Windows.Forms.Label
    Friend WithEvents boxRegistrationNumber As System.Windows.Forms.TextBox
    Friend WithEvents btnEnterRegNumber As System.Windows.Forms.Button
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents boxPS3 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents boxPS2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents boxPS1 As System.Windows.Forms.TextBox
    Friend WithEvents b3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents b2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents b1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for COM-based features such as the clipboard
    ''' and drag and drop. Application.Run blocks until this form closes, which ends Main.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Piton())
    End Sub
#End Region
    ''' <summary>
    ''' The game starts with startGame at 0 and allreadyStartet False.
    ''' </summary>
    Dim startGame As Integer = 0
    Dim allreadyStartet As Boolean = False


    Dim pasword As Integer
    Dim pasword1 As Integer
    Dim pasword2 As Integer

    ''' <summary>
    ''' Both stream handles start as Nothing, and nothing here opens a file, so each must be
    ''' assigned before it is read from or written to.
    ''' </summary>
    Dim secondTimeReader As StreamReader
    Dim secondTimeWriter As StreamWriter

    ''' <summary>
    ''' These integers start at 0, as do the three pasword fields above.
    ''' </summary>
    Dim regNumber As Integer
    Dim regMask As Integer
    Dim dayOfWeek As Integer

    ''' <summary>
    ''' Starts True. It is the only flag here with a non-default initial value.
    ''' </summary>
    Dim btnByGameVisiable As Boolean = True

    ''' <summary>
    ''' Mozno defaults to 0.0.
    ''' </summary>
    Dim Mozno As Double

    ''' <summary>
    ''' String fields without an initializer start as Nothing, and wrong3Litters below starts False.
    ''' </summary>
    Dim regDate As String

    Dim gameCode As String
    Dim game3Litters As String
    Dim wrong3Litters As Boolean = False

    ''' <summary>
    ''' Both counters start at 0.
    ''' </summary>
    Dim cntrGlob As Integer = 0
    Dim cntrGlobSize As Integer = 0


    ''' <summary>
    ''' With these starting values the rectangle spans 300 to 500 horizontally (300 + 200) and 200
    ''' to 400 vertically (200 + 200). Decimal keeps any fractional changes to these fields exact in
    ''' base ten.
    ''' </summary>
    Dim globcoorX As Decimal = 300
    Dim globcoorY As Decimal = 200
    Dim globWidth As Decimal = 200
    Dim globHeight As Decimal = 200


    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Dim closeProgram As Boolean = False

End Class
