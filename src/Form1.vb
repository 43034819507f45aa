' Form1 is the application's only form and its entry point: Main starts a Windows Forms message
' loop on it, the constructor builds its controls through InitializeComponent, and Dispose
' releases the designer's component container. It declares over a hundred Button fields, several
' labels, text boxes and menu items, and three timers, all WithEvents so that Handles clauses can
' bind their events. Besides those it keeps game state in form-level fields that every handler can
' reach: a 10 by 10 grid of Buttons with parallel String and Boolean grids of the same shape,
' counters, edge flags and animation buffers. A second group of fields holds one Button reference
' together with a String and a Color.
Partial Public Class Form1
    Inherits Form
#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread for COM-based features such
    ''' as the clipboard and common dialogs; Application.Run blocks here and returns once the form
    ''' closes, which ends the program.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1())
    End Sub

    ''' <summary>
    ''' The base Form constructor runs first, then InitializeComponent; any code added here that
    ''' touches the control fields belongs after that call, because those fields stay Nothing until
    ''' they are assigned.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' disposing is True on an explicit Dispose and False when called from the finalizer; managed
    ''' objects such as the components container may only be touched in the True case, and the base
    ''' call must run in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components can be Nothing when no designer component needed a container, so the
            ' check avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a Handles clause bind this button's events; assigning a different Button to
    ''' the field moves the bound handlers to the new object.
    ''' </summary>
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button

    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button

    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button99 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Button15 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers may update controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
#End Region
#Region "velden en bommen variable"

    ''' <summary>
    ''' Bounds of (9, 9) give indices 0 through 9 in each dimension, so 10 by 10 = 100 Buttons, all
    ''' Nothing until assigned.
    ''' </summary>
    Dim velden(9, 9) As Button
    ''' <summary>
    ''' Same 0 to 9 shape as velden, so one (x, y) index addresses both; the String elements start
    ''' as Nothing.
    ''' </summary>
    Dim bommen(9, 9) As String
    Dim aantalbommen As Integer = 10
    ''' <summary>
    ''' Declared without bounds, so xmoetnog (and ymoetnog below) is Nothing until a ReDim; reading
    ''' its Length or an element before that throws.
    ''' </summary>
    Dim xmoetnog() As Integer
    Dim ymoetnog() As Integer
    ''' <summary>
    ''' Field initializers run in declaration order, so this reads aantalbommen after it has been
    ''' set and starts at 10; moved above that declaration it would start at 0.
    ''' </summary>
    Dim bommennogtegaan As Integer = aantalbommen
    Dim bommenaan As Boolean
    ''' <summary>
    ''' Another 10 by 10 grid on the same indices as velden; every Boolean starts False, as does
    ''' groenaan below.
    ''' </summary>
    Dim opendicht(9, 9) As Boolean
    Dim groenaan(9, 9) As Boolean
    ''' <summary>
    ''' Starts at 0 on each new form instance; nothing here resets it, so any reset has to assign it
    ''' explicitly.
    ''' </summary>
    Dim tijd As Integer = 0
    Dim timer As Boolean
    ''' <summary>
    ''' Starts at 1 rather than 0, like tellervooranimatie below; code that counts from it must
    ''' allow for that first value.
    ''' </summary>
    Dim tel As Integer = 1
    Dim xlinks As Integer
    Dim xrechts As Integer
    Dim ytel As Integer
    ''' <summary>
    ''' Setting False explicitly matches the Boolean default, so these two edge flags and einde1
    ''' begin cleared.
    ''' </summary>
    Dim linkerrandbereikt As Boolean = False
    Dim rechterrandbereikt As Boolean = False
    Dim einde1 As Boolean = False
    ''' <summary>
    ''' Holds only a file name with no folder, so as a path it would be resolved against the
    ''' process's current directory.
    ''' </summary>
    Dim bommengeluid As String = "bomb.wav"
    ''' <summary>
    ''' Bounds (18, 50) give 19 by 51 = 969 slots, far more than the 100 cells of velden; every slot
    ''' starts as Nothing.
    ''' </summary>
    Dim vakjesmetbom(18, 50) As Button
    Dim tellervooranimatie As Integer = 1
    Dim tellervoorbommenzoeken As Integer = 0
    ''' <summary>
    ''' Bound 99 gives 100 slots, one for each cell of the 10 by 10 grid.
    ''' </summary>
    Dim stopboem(99) As Button
    ''' <summary>
    ''' Nothing until assigned, so code reading it must check for Nothing first.
    ''' </summary>
    Dim eerstebom As Button
#End Region
#Region "zaklamp"
    'zaklamp variablen
    Dim zaklamp As Boolean
    ''' <summary>
    ''' Nothing until assigned; it is kept alongside a String and a Color in the next two fields.
    ''' </summary>
    Dim zaklampvakje As Button
    Dim zaklamptext As String
    ''' <summary>
    ''' Color is a structure, so this field never holds Nothing; it starts as Color.Empty until
    ''' assigned.
    ''' </summary>
    Dim zaklampkleur As Color
#End Region

End Class
