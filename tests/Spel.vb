Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form1 the way the program does, through Form1.Main on a thread of its own, clicks it
''' with xdotool as a user would, and reads what the form shows from its controls and fields.
''' </summary>
Public Class Spel
    Implements IDisposable

    Private Const Verborgen As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    Public ReadOnly Form As mijnenveger.Form1
    Public ReadOnly Draad As Thread

    Public Sub New()
        Draad = New Thread(AddressOf mijnenveger.Form1.Main)
        Draad.SetApartmentState(ApartmentState.STA)
        Draad.Start()
        Wacht(Function() Application.OpenForms.Count > 0 AndAlso Application.OpenForms(0).Visible, 20000)
        Form = CType(Application.OpenForms(0), mijnenveger.Form1)
        Op(Function() Form.Visible)
    End Sub

    ''' <summary>Runs f on the form's own thread and returns its result.</summary>
    Public Function Op(Of T)(ByVal f As Func(Of T)) As T
        Return CType(Form.Invoke(f), T)
    End Function

    Private Shared Function VeldInfo(ByVal naam As String) As FieldInfo
        Return GetType(mijnenveger.Form1).GetField(naam, Verborgen)
    End Function

    ''' <summary>A private field of the form, such as bommen or bommenaan.</summary>
    Public Function Veld(ByVal naam As String) As Object
        Dim info As FieldInfo = VeldInfo(naam)
        Return Op(Function() info.GetValue(Form))
    End Function

    Public Sub Zet(ByVal naam As String, ByVal waarde As Object)
        Dim info As FieldInfo = VeldInfo(naam)
        Op(Function()
               info.SetValue(Form, waarde)
               Return 0
           End Function)
    End Sub

    Public Function Ctl(ByVal naam As String) As Control
        Return Op(Function() Form.Controls(naam))
    End Function

    ''' <summary>Square n: column (n - 1) mod 10, row (n - 1) \ 10.</summary>
    Public Function Vakje(ByVal n As Integer) As Button
        Return CType(Ctl("Button" & n), Button)
    End Function

    ''' <summary>Reads f of the control named naam on the form's own thread.</summary>
    Private Function Lees(Of T)(ByVal naam As String, ByVal f As Func(Of Object, T)) As T
        Dim c As Control = Ctl(naam)
        Return Op(Function() f(c))
    End Function

    Public Function Tekst(ByVal naam As String) As String
        Return Lees(naam, Function(c) c.Text)
    End Function

    Public Function Maat(ByVal naam As String) As Size
        Return Lees(naam, Function(c) c.Size)
    End Function

    Public Function Kleur(ByVal n As Integer) As Color
        Return Lees("Button" & n, Function(c) c.BackColor)
    End Function

    Public Function Plaatje(ByVal naam As String) As Image
        Return Lees(naam, Function(c) c.Image)
    End Function

    ''' <summary>What square n hides: "bom" or the count of its mined neighbours.</summary>
    Public Function Inhoud(ByVal n As Integer) As String
        Return CType(Veld("bommen"), String(,))((n - 1) Mod 10, (n - 1) \ 10)
    End Function

    Public Function Bommen() As List(Of Integer)
        Return Enumerable.Range(1, 100).Where(Function(n) Inhoud(n) = "bom").ToList()
    End Function

    ''' <summary>The middle of c on the screen.</summary>
    Public Function Plek(ByVal c As Control) As Point
        Return Op(Function() c.PointToScreen(New Point(c.Width \ 2, c.Height \ 2)))
    End Function

    ''' <summary>A spot on the form itself, left of the field and below the clock.</summary>
    Public Function LeegePlek() As Point
        Return Op(Function() Form.PointToScreen(New Point(30, 150)))
    End Function

    ''' <summary>Presses mouse button knop (1 left, 3 right) at p, or over the middle of c.</summary>
    Public Sub Klik(ByVal p As Point, Optional ByVal knop As Integer = 1)
        Wijs(p)
        Xdotool("click " & knop)
    End Sub

    Public Sub Klik(ByVal c As Control, Optional ByVal knop As Integer = 1)
        Klik(Plek(c), knop)
    End Sub

    Public Sub Wijs(ByVal p As Point)
        Xdotool("mousemove --sync " & p.X & " " & p.Y)
    End Sub

    ''' <summary>Clicks c and types tekst into it.</summary>
    Public Sub Typ(ByVal c As Control, ByVal tekst As String)
        Klik(c)
        Xdotool("type " & tekst)
    End Sub

    Public Sub Xdotool(ByVal args As String)
        Using p As Process = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
        Thread.Sleep(200)
        Op(Function() 0)
    End Sub

    Public Sub Menu(ByVal naam As String)
        Dim item As MenuItem = CType(GetType(mijnenveger.Form1).GetProperty(naam, Verborgen).GetValue(Form), MenuItem)
        Op(Function()
               item.PerformClick()
               Return 0
           End Function)
    End Sub

    Public Shared Sub Wacht(ByVal klaar As Func(Of Boolean), Optional ByVal ms As Integer = 5000)
        Dim tot As Date = Now.AddMilliseconds(ms)
        While Not klaar()
            If Now > tot Then Throw New TimeoutException()
            Thread.Sleep(50)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Draad.IsAlive Then
            Op(Function()
                   Form.Close()
                   Return 0
               End Function)
        End If
        Draad.Join(5000)
    End Sub
End Class
