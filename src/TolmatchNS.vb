' Defines a Windows Forms form's designer-managed members: a main menu with many menu items, a
' label and a timer, plus the constructor and Dispose override that build and tear them down. The
' constructor must run the base Form setup before InitializeComponent creates and wires the
' controls. Dispose frees the components container only on an explicit dispose and then always
' defers to the base form. Three form-level fields hold a flag, a table of strings and a counter,
' each starting from a fixed default for every new instance.
Option Strict Off
Option Explicit On
Imports System.Threading
Imports System.Data.OleDb

Partial Public Class TolmatchNS
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Calling MyBase.New first ensures the base Form exists before any control is created. VB then
	''' runs this class's field initializers, so pickTime and PlayersCNTR are set before
	''' InitializeComponent runs.
	''' </summary>
	Public Sub New()
		MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' When disposing is True (an explicit Dispose call), managed components are released. When
		' it is False (the finalizer path), they are skipped, because those objects may already
		' have been finalized.
		If disposing Then
			' components stays Nothing when the designer added no components that need disposal,
			' so this guard avoids a NullReferenceException.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' This runs on both paths so that the base Form always releases its own window handle and
		' resources.
		MyBase.Dispose(disposing)
	End Sub
	''' <summary>
	''' WithEvents lets handlers bind to these menu items through Handles clauses, and assigning a
	''' new instance to a field moves those handlers to it. Friend exposes each field to the whole
	''' assembly, not just this form.
	''' </summary>
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem33 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem37 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem39 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem40 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem41 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem42 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem43 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem46 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem48 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem50 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem44 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem47 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem49 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem51 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem52 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem53 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem54 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem55 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem56 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem57 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem58 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem59 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem60 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem45 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem61 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem62 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem63 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem64 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem65 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem66 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem67 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem68 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem69 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem70 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem71 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem72 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem73 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem74 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem75 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem76 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem77 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem80 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem81 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem82 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem83 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem84 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem91 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem92 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem93 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem94 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem103 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem104 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem105 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem106 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem107 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem108 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Declared WithEvents like the menu items, so its events can be handled by name.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so Tick handlers can touch these
    ''' controls directly but block the form while they run.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuItem112 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem113 As System.Windows.Forms.MenuItem


#End Region

    ''' <summary>
    ''' A class-level Dim is Private, so this flag is visible only inside the form and resets to
    ''' False for each new instance.
    ''' </summary>
    Dim pickTime As Boolean = False

    ''' <summary>
    ''' The 30 is the upper bound, not the length, so the array has 31 slots indexed 0 through 30,
    ''' and each slot starts as Nothing.
    ''' </summary>
    Dim URLS(30) As String
    ''' <summary>
    ''' Starts at 0 for each new form instance and, being a class-level Dim, is private to the form.
    ''' </summary>
    Dim PlayersCNTR As Integer = 0


End Class
