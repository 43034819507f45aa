' Runs a ten-by-ten mine-sweeping game on a form whose hundred buttons are held in the velden
' grid, with each cell's hidden content in bommen, its open state in opendicht and its flag in
' groenaan. nieuwspel resets these arrays, places aantalbommen mines at random and stores each
' non-mine cell's neighbour count. Every press on a cell goes through Button_MouseDown, which
' flags the cell, opens it, flood-fills through recht and schuin, or ends the game. When a mine is
' hit, all mines are sorted by distance into vakjesmetbom, Timer2 reveals them ring by ring, and
' Timer3 stops Timer2 after the last ring. Timer1 counts the time of play, and the menu handlers
' and the panels shown by giving them a size change the mine count or show the rules.
Imports System.Console
Imports System.Math
Imports System.Timers
Imports Microsoft.VisualBasic.DateAndTime

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Grid cell (x, y) holds button number y * 10 + x + 1, so Button37 sits at x = 6, y = 3;
        ' the mouse handler relies on this to turn a button's name back into coordinates.
        velden(0, 0) = Button1
        velden(1, 0) = Button2
        velden(2, 0) = Button3
        velden(3, 0) = Button4
        velden(4, 0) = Button5
        velden(5, 0) = Button6
        velden(6, 0) = Button7
        velden(7, 0) = Button8
        velden(8, 0) = Button9
        velden(9, 0) = Button10
        velden(0, 1) = Button11
        velden(1, 1) = Button12
        velden(2, 1) = Button13
        velden(3, 1) = Button14
        velden(4, 1) = Button15
        velden(5, 1) = Button16
        velden(6, 1) = Button17
        velden(7, 1) = Button18
        velden(8, 1) = Button19
        velden(9, 1) = Button20
        velden(0, 2) = Button21
        velden(1, 2) = Button22
        velden(2, 2) = Button23
        velden(3, 2) = Button24
        velden(4, 2) = Button25
        velden(5, 2) = Button26
        velden(6, 2) = Button27
        velden(7, 2) = Button28
        velden(8, 2) = Button29
        velden(9, 2) = Button30
        velden(0, 3) = Button31
        velden(1, 3) = Button32
        velden(2, 3) = Button33
        velden(3, 3) = Button34
        velden(4, 3) = Button35
        velden(5, 3) = Button36
        velden(6, 3) = Button37
        velden(7, 3) = Button38
        velden(8, 3) = Button39
        velden(9, 3) = Button40
        velden(0, 4) = Button41
        velden(1, 4) = Button42
        velden(2, 4) = Button43
        velden(3, 4) = Button44
        velden(4, 4) = Button45
        velden(5, 4) = Button46
        velden(6, 4) = Button47
        velden(7, 4) = Button48
        velden(8, 4) = Button49
        velden(9, 4) = Button50
        velden(0, 5) = Button51
        velden(1, 5) = Button52
        velden(2, 5) = Button53
        velden(3, 5) = Button54
        velden(4, 5) = Button55
        velden(5, 5) = Button56
        velden(6, 5) = Button57
        velden(7, 5) = Button58
        velden(8, 5) = Button59
        velden(9, 5) = Button60
        velden(0, 6) = Button61
        velden(1, 6) = Button62
        velden(2, 6) = Button63
        velden(3, 6) = Button64
        velden(4, 6) = Button65
        velden(5, 6) = Button66
        velden(6, 6) = Button67
        velden(7, 6) = Button68
        velden(8, 6) = Button69
        velden(9, 6) = Button70
        velden(0, 7) = Button71
        velden(1, 7) = Button72
        velden(2, 7) = Button73
        velden(3, 7) = Button74
        velden(4, 7) = Button75
        velden(5, 7) = Button76
        velden(6, 7) = Button77
        velden(7, 7) = Button78
        velden(8, 7) = Button79
        velden(9, 7) = Button80
        velden(0, 8) = Button81
        velden(1, 8) = Button82
        velden(2, 8) = Button83
        velden(3, 8) = Button84
        velden(4, 8) = Button85
        velden(5, 8) = Button86
        velden(6, 8) = Button87
        velden(7, 8) = Button88
        velden(8, 8) = Button89
        velden(9, 8) = Button90
        velden(0, 9) = Button91
        velden(1, 9) = Button92
        velden(2, 9) = Button93
        velden(3, 9) = Button94
        velden(4, 9) = Button95
        velden(5, 9) = Button96
        velden(6, 9) = Button97
        velden(7, 9) = Button98
        velden(8, 9) = Button99
        velden(9, 9) = Button100

        ' The grid must be filled before nieuwspel runs, because nieuwspel writes to every velden
        ' entry.
        Call nieuwspel()

        ' Rules text; it stays invisible until MenuItem8 gives Label2 a size.
        Label2.Text = "- U maakt een vakje open door erop te klikken. Als u een mijn blootlegt, hebt u verloren." & vbCr & vbLf & _
                                    vbCr & vbLf & "- Een getal in een vakje geeft aan hoeveel mijnen er in de acht aangrenzende vakjes liggen." & vbCr & vbLf & vbCr & vbLf & _
                                    "- Markeer de vakjes waarvan u vermoedt dat er een mijn in ligt door er met de rechtermuisknop op te klikken." & vbCr & vbLf & vbCr & vbLf & _
                                    "- Het speelgebied van Mijnenveger bestaat uit de mijnenteller, de timer en het speelveld. "
    End Sub

    ''' <summary>
    ''' Resets all per-game state and builds a new board; it is called on load, from Start, from the
    ''' mine-count menu items, from the custom count panel and from the congratulation picture.
    ''' </summary>
    Private Sub nieuwspel()
        Dim i As Integer = 1
        Dim j As Integer = 0
        Dim aantbomhier As Integer
        Dim x, y As Integer

        ' Ring 0 of the explosion animation holds only the clicked mine, which is shown at once,
        ' so Timer2 starts searching at ring 1.
        tellervooranimatie = 1
        tellervoorbommenzoeken = 0
        ' bommenaan gates all cell clicks, and timer stays False until the first click of the new
        ' game so Timer1 does not count yet.
        bommenaan = True
        timer = False

        ' Stops any explosion animation still running from the previous game.
        Timer2.Enabled = False

        zaklamp = False
        ' Button103 serves as the empty marker in the button arrays: the code compares names
        ' against "Button103" to find free or unused slots.
        zaklampvakje = Button103

        While i <= 100  'Alle vakjes op leeg en blauw zetten
            ' Turns the 1-based counter into coordinates: i = 37 gives x = 36 - 30 = 6 and y = 3.
            x = (i - 1) - Int((i - 1) / 10) * 10
            y = Int((i - 1) / 10)
            bommen(x, y) = ""
            opendicht(x, y) = False
            groenaan(x, y) = False
            velden(x, y).Text = "1"
            velden(x, y).BackColor = Color.Blue
            ' This clears any picture left from the last game.
            velden(x, y).Image = Nothing
            velden(x, y).Text = ""
            i = i + 1
        End While

        i = 0
        ' All 100 slots are marked empty so Timer2 can tell where the list of already exploded
        ' mines ends.
        While i <= 99   'Alle vakjes op Button103 stellen, want op een bom moest nog gaan drukken
            stopboem(i) = Button103
            i = i + 1
        End While

        i = 0
        ' Nineteen rings cover every Manhattan distance on the board, from 0 up to 9 + 9 = 18,
        ' each with 51 slots.
        While i <= 18 'Alle vakjes voor animatie bepalen
            While j <= 50
                vakjesmetbom(i, j) = Button103
                j = j + 1
            End While
            j = 0
            i = i + 1
        End While

            ' Only a successful placement advances i, so the loop ends once aantalbommen different
            ' cells hold "bom"; the count has to fit within the 100 cells for the loop to finish.
            i = 1
            While i <= aantalbommen
                x = gokgetal(0, 9)
                y = gokgetal(0, 9)
                If bommen(x, y) <> "bom" Then 'Zorgen dat elke plaats maar een bom heeft, er niet twee op dezelfde plaats zijn
                    bommen(x, y) = "bom"
                    i += 1
                End If
            End While

        'Kijken waar bommen zijn
        i = 1
        While i <= 100
            aantbomhier = 0
            x = (i - 1) - Int((i - 1) / 10) * 10
            y = Int((i - 1) / 10)
            ' Mine cells keep "bom", and every other cell is overwritten with its number of mines
            ' among up to eight neighbours, each edge check skipping neighbours off the board;
            ' corner (0, 0) looks only at (1, 0), (0, 1) and (1, 1), and with mines at (1, 0) and
            ' (1, 1) it stores 2.
            If bommen(x, y) <> "bom" Then
                'Bommen aantal per vakje berekenen
                'ofwel zijn het reguliere vakjes, ofwel het zijn rode vakjes
                If x <> 0 Then
                    If bommen(x - 1, y) = "bom" Then
                        aantbomhier = aantbomhier + 1
                    End If
                End If

                If y <> 0 Then
                    If bommen(x, y - 1) = "bom" Then
                        aantbomhier = aantbomhier + 1
                    End If
                End If

                If y <> 9 Then
                    If bommen(x, y + 1) = "bom" Then
                        aantbomhier = aantbomhier + 1
                    End If
                End If

                If x <> 9 Then
                    If bommen(x + 1, y) = "bom" Then
                        aantbomhier = aantbomhier + 1
                    End If
                End If

                If x <> 0 And y <> 0 Then
                    If bommen(x - 1, y - 1) = "bom" Then
                        aantbomhier = aantbomhier + 1
                    End If
                End If

                If x <> 9 And y <> 0 Then
                    If bommen(x + 1, y - 1) = "bom" Then
                        aantbomhier = aantbomhier + 1
                    End If
                End If

                If x <> 0 And y <> 9 Then
                    If bommen(x - 1, y + 1) = "bom" Then
                        aantbomhier = aantbomhier + 1
                    End If
                End If

                If x <> 9 And y <> 9 Then
                    If bommen(x + 1, y + 1) = "bom" Then
                        aantbomhier = aantbomhier + 1
                    End If
                End If
                'Plaats opslaan van bom in array
                bommen(x, y) = aantbomhier
            End If
            i = i + 1
        End While

            ' Shows the previous game's final time until the first click resets it; seconds below
            ' 10 get a leading zero, so tijd = 65 shows 1:05 and tijd = 75 shows 1:15.
            If (tijd - Int((tijd / 60)) * 60) <= 9 Then
                Label3.Text = Int(tijd / 60) & ":0" & (tijd - (Int(tijd / 60)) * 60)
            Else
                Label3.Text = Int(tijd / 60) & ":" & (tijd - (Int(tijd / 60)) * 60)
            End If

        ' The flag counter starts at the mine count and limits how many flags can be placed.
        bommennogtegaan = aantalbommen
        Label5.Text = "Nog " & CStr(bommennogtegaan) & " bommen te gaan."

    End Sub

    ''' <summary>
    ''' Returns a whole number from laagste to hoogste inclusive: Rnd lies in [0, 1), so for 0 and 9
    ''' the product lies in [0, 10) and Int yields 0 to 9. The generator is reseeded with the
    ''' current second on each call.
    ''' </summary>
    Private Function gokgetal(ByVal laagste As Integer, ByVal hoogste As Integer) As Integer

        Randomize(DatePart(DateInterval.Second, Now))
        gokgetal = Int((hoogste - laagste + 1) * Rnd() + laagste)
    End Function

    ''' <summary>
    ''' Handles a press of either mouse button on any of the 100 cells, then checks for a win after
    ''' every press.
    ''' </summary>
    Private Sub Button_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseDown, Button2.MouseDown, Button3.MouseDown, Button4.MouseDown, Button5.MouseDown, Button6.MouseDown, Button7.MouseDown, _
            Button8.MouseDown, Button9.MouseDown, Button10.MouseDown, Button11.MouseDown, Button12.MouseDown, Button13.MouseDown, Button14.MouseDown, Button15.MouseDown, Button16.MouseDown, Button17.MouseDown, Button18.MouseDown, Button19.MouseDown, _
            Button20.MouseDown, Button21.MouseDown, Button22.MouseDown, Button23.MouseDown, Button24.MouseDown, Button25.MouseDown, Button26.MouseDown, Button27.MouseDown, Button28.MouseDown, Button29.MouseDown, Button30.MouseDown, Button31.MouseDown, _
            Button32.MouseDown, Button33.MouseDown, Button34.MouseDown, Button35.MouseDown, Button36.MouseDown, Button37.MouseDown, Button38.MouseDown, Button39.MouseDown, Button40.MouseDown, Button41.MouseDown, Button42.MouseDown, Button43.MouseDown, _
            Button44.MouseDown, Button45.MouseDown, Button46.MouseDown, Button47.MouseDown, Button48.MouseDown, Button49.MouseDown, Button50.MouseDown, Button51.MouseDown, Button52.MouseDown, Button53.MouseDown, Button54.MouseDown, Button55.MouseDown, _
            Button56.MouseDown, Button57.MouseDown, Button58.MouseDown, Button59.MouseDown, Button60.MouseDown, Button61.MouseDown, Button62.MouseDown, Button63.MouseDown, Button64.MouseDown, Button65.MouseDown, Button66.MouseDown, Button67.MouseDown, _
            Button68.MouseDown, Button69.MouseDown, Button70.MouseDown, Button71.MouseDown, Button72.MouseDown, Button73.MouseDown, Button74.MouseDown, Button75.MouseDown, Button76.MouseDown, Button77.MouseDown, Button78.MouseDown, Button79.MouseDown, _
            Button80.MouseDown, Button81.MouseDown, Button82.MouseDown, Button83.MouseDown, Button84.MouseDown, Button85.MouseDown, Button86.MouseDown, Button87.MouseDown, Button88.MouseDown, Button89.MouseDown, Button90.MouseDown, Button91.MouseDown, _
            Button92.MouseDown, Button93.MouseDown, Button94.MouseDown, Button95.MouseDown, Button96.MouseDown, Button97.MouseDown, Button98.MouseDown, Button99.MouseDown, Button100.MouseDown
        Dim vlag As Integer
        Dim vlag2 As Integer = 0
        Dim pushmouse As String
        Dim afstand As Integer
        Dim juisteknop As Integer = 100
        Dim h As String
        ' A new SoundClass is made for each press and plays the explosion or applause sound.
        Dim geluidfiles As New SoundClass
        Dim b As Integer = 1
        Dim xint, yint As Integer
        Dim x1 As Integer = 0
        Dim xbulk, ybulk As Integer
        Dim y1 As Integer = 0

        ' CStr of the MouseButtons enum gives its numeric value, and removing six characters from
        ' position 1 leaves the first digit, so the right button (2097152) becomes "2" and the
        ' left (1048576) becomes "1".
        pushmouse = CStr(System.Windows.Forms.Control.MouseButtons)
        pushmouse = pushmouse.Remove(1, 6)
        ' Strips the leading letters of the button name, leaving its number: "Button37" gives
        ' "37", which maps to x = 6, y = 3 as in the velden grid.
        h = CType(sender, System.Windows.Forms.Button).Name.TrimStart("B"c, "u"c, "t"c, "o"c, "n"c)
        xint = CInt(h) - 1 - Int((CInt(h) - 1) / 10) * 10
        yint = Int((CInt(h) - 1) / 10)

        ' The first press of a game, with either button, starts the clock from zero.
        If timer = False And bommenaan = True Then
            Timer1.Enabled = True
            timer = True
            tijd = 0
            Label3.Text = "0:00"
        End If

        ' Presses on open cells, or while a loss, a win or the count panel has blocked the game,
        ' change nothing on the board.
        If bommenaan = True And opendicht(xint, yint) = False Then
            If pushmouse = "2" Then 'rechtermuisknop is ingedrukt
                ' A flag is placed only while the counter is above zero, so at most aantalbommen
                ' flags exist at once; removing a flag gives it back.
                If groenaan(xint, yint) = False And bommennogtegaan > 0 Then
                    velden(xint, yint).BackColor = Color.Green
                    bommennogtegaan -= 1
                    groenaan(xint, yint) = True
                    velden(xint, yint).Text = ""
                ElseIf groenaan(xint, yint) = True Then
                    velden(xint, yint).BackColor = Color.Blue
                    bommennogtegaan += 1
                    groenaan(xint, yint) = False
                    velden(xint, yint).Text = ""
                End If
            Else
                ' Flagged cells ignore the left button until the flag is removed.
                If groenaan(xint, yint) = False Then
                    If bommen(xint, yint) = "bom" Then
                        ' Collects every mine, the clicked one included at distance 0, into the
                        ' ring of vakjesmetbom matching its Manhattan distance from the click,
                        ' taking the first Button103 slot of that ring; a mine at (2, 5) clicked
                        ' from (4, 1) goes into ring 2 + 4 = 6.
                        While b <= 100
                            x1 = b - 1 - Int((b - 1) / 10) * 10
                            y1 = Int((b - 1) / 10)
                            If bommen(x1, y1) = "bom" Then
                                afstand = positiefmaken(xint - x1) + positiefmaken(yint - y1)
                                tellervoorbommenzoeken += 1
                                While vlag2 <= 50
                                    If vakjesmetbom(afstand, vlag2).Name = "Button103" Then
                                        vakjesmetbom(afstand, vlag2) = velden(x1, y1)
                                        vlag2 = 51
                                    Else
                                        vlag2 += 1
                                    End If
                                End While
                                vlag2 = 0
                            End If
                            vlag2 = 0
                            b += 1
                        End While
                        geluidfiles.PlaySoundFile(bommengeluid)
                        velden(xint, yint).BackColor = Color.White
                        velden(xint, yint).Image = Image.FromFile("bommen.gif")
                        ' eerstebom is kept so that each Timer2 tick can turn the clicked mine
                        ' red.
                        eerstebom = velden(xint, yint)
                        Timer2.Enabled = True

                        ' The game stops here: further cell presses are ignored and Timer1 stops
                        ' counting while Timer2 plays the explosion.
                        bommenaan = False
                        timer = False
                        zaklamp = False

                    ElseIf bommen(xint, yint) = "1" Or bommen(xint, yint) = "2" Or bommen(xint, yint) = "3" Or bommen(xint, yint) = "4" Or bommen(xint, yint) = "5" Or bommen(xint, yint) = "6" Or bommen(xint, yint) = "7" Or bommen(xint, yint) = "8" Then
                        velden(xint, yint).Text = bommen(xint, yint)
                        velden(xint, yint).BackColor = Color.White
                        opendicht(xint, yint) = True
                        Call groenvakjeopenen(xint, yint)

                    ElseIf bommen(xint, yint) = "0" Then
                        velden(xint, yint).BackColor = Color.White
                        opendicht(xint, yint) = True
                        ' xmoetnog and ymoetnog form a queue of zero cells whose neighbours still
                        ' need opening; it starts with the clicked cell and grows as recht finds
                        ' new zero cells.
                        ReDim xmoetnog(0)
                        ReDim ymoetnog(0)
                        xmoetnog(0) = xint
                        ymoetnog(0) = yint

                        'alle naburige vakjes weergeven
                        'recht
                        While vlag <= UBound(xmoetnog)
                            xbulk = xmoetnog(vlag)
                            ybulk = ymoetnog(vlag)

                            If xbulk <> 0 Then
                                Call recht(xbulk - 1, ybulk)
                            End If

                            If xbulk <> 9 Then
                                Call recht(xbulk + 1, ybulk)
                            End If

                            If ybulk <> 9 Then
                                Call recht(xbulk, ybulk + 1)
                            End If

                            If ybulk <> 0 Then
                                Call recht(xbulk, ybulk - 1)
                            End If

                            ' Diagonal neighbours go through schuin, which never queues a zero
                            ' cell, so zero regions spread only by straight steps.
                            If xbulk <> 0 And ybulk <> 0 Then
                                Call schuin(xbulk - 1, ybulk - 1)
                            End If

                            If xbulk <> 9 And ybulk <> 0 Then
                                Call schuin(xbulk + 1, ybulk - 1)
                            End If

                            If xbulk <> 9 And ybulk <> 9 Then
                                Call schuin(xbulk + 1, ybulk + 1)
                            End If

                            If xbulk <> 0 And ybulk <> 9 Then
                                Call schuin(xbulk - 1, ybulk + 1)
                            End If

                            vlag += 1
                        End While
                    End If
                End If
                End If
        End If

                ' Keeps the clicked cell's colour and text as they stand after this press.
                zaklampkleur = velden(xint, yint).BackColor
                zaklamptext = velden(xint, yint).Text

                ' Counts the cells still closed: juisteknop starts at 100 and loses one per open
                ' cell, so with 10 mines, 90 open cells leave 10 and the game is won because only
                ' mines can remain closed.
                vlag = 1
                While vlag <= 100
                    x1 = vlag - 1 - Int((vlag - 1) / 10) * 10
                    y1 = Int((vlag - 1) / 10)
                    If opendicht(x1, y1) Then
                        juisteknop -= 1
                    End If
                    vlag += 1
            End While
            If juisteknop <= aantalbommen Then
                bommenaan = False
                timer = False
                Label4.Width = 288
                Label4.Height = 240
                Label4.Image = Image.FromFile("gefeliciteerd.gif")
                geluidfiles.PlaySoundFile("applause.wav")
            ElseIf bommennogtegaan <= 0 Then
                Label5.Text = "Nog niet alle vakjes zijn geopend"
            Else
                Label5.Text = "Nog " & CStr(bommennogtegaan) & " bommen te gaan."
            End If

    End Sub

    ''' <summary>
    ''' Opens a straight neighbour of a zero cell. A zero cell has no mines around it, so the
    ''' neighbour holds a digit string that compares numerically with 0. A zero neighbour not yet
    ''' queued (per controll) joins both queue arrays so its own neighbours get opened; an already
    ''' queued one is only coloured; a numbered one shows its count. Every branch marks the cell
    ''' open.
    ''' </summary>
    Private Sub recht(ByVal x2 As Object, ByVal y2 As Object)
        If bommen(x2, y2) = 0 And controll(x2, y2) Then
            ReDim Preserve xmoetnog(UBound(xmoetnog) + 1)
            xmoetnog(UBound(xmoetnog)) = x2
            ReDim Preserve ymoetnog(UBound(ymoetnog) + 1)
            ymoetnog(UBound(ymoetnog)) = y2
            velden(x2, y2).BackColor = Color.White
            Call groenvakjeopenen(x2, y2)
        ElseIf bommen(x2, y2) = 0 Then
            velden(x2, y2).BackColor = Color.White
        Else
            velden(x2, y2).BackColor = Color.White
            velden(x2, y2).Text = bommen(x2, y2)
            Call groenvakjeopenen(x2, y2)
        End If
        opendicht(x2, y2) = True
    End Sub

    ''' <summary>
    ''' Opens a diagonal neighbour only when its count is above zero; a diagonal zero cell stays
    ''' closed here and is reached, if at all, by a straight step from another zero cell.
    ''' </summary>
    Private Sub schuin(ByVal x2 As Object, ByVal y2 As Object)
        If bommen(x2, y2) <> 0 Then
            velden(x2, y2).BackColor = Color.White
            velden(x2, y2).Text = bommen(x2, y2)
            opendicht(x2, y2) = True
            Call groenvakjeopenen(x2, y2)
        End If

    End Sub

    ''' <summary>
    ''' Returns the absolute value, so -3 gives 3 and 4 stays 4; the mine handler adds two of these
    ''' to get a Manhattan distance.
    ''' </summary>
    Private Function positiefmaken(ByVal getal) As Object
        If getal < 0 Then
            positiefmaken = getal * -1
        Else
            positiefmaken = getal
        End If
    End Function

    ''' <summary>
    ''' Removes the flag from a cell being opened and returns it to the counter, so flags swept up
    ''' by the flood fill do not stay counted.
    ''' </summary>
    Private Sub groenvakjeopenen(ByVal x As Integer, ByVal y As Integer)
        If groenaan(x, y) = True Then
            groenaan(x, y) = False
            bommennogtegaan += 1
        End If
    End Sub

    ''' <summary>
    ''' Returns True when (x, y) is not yet in the queue. A match moves i past the end to stop the
    ''' scan, and since the queue always holds at least the clicked cell, the result is always set.
    ''' With queue (3, 4), (3, 5), asking for (3, 5) gives False and (2, 5) gives True.
    ''' </summary>
    Private Function controll(ByVal x As Integer, ByVal y As Integer) As Boolean
        Dim i As Integer

        While i <= UBound(xmoetnog)
            If x = xmoetnog(i) And y = ymoetnog(i) Then
                controll = False
                i = UBound(xmoetnog) + 1
            Else
                controll = True
            End If
            i += 1
        End While

    End Function


    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        Call nieuwspel()
    End Sub

    ''' <summary>
    ''' Each of these menu items sets a fixed mine count and starts a new game at once.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        aantalbommen = 5
        Call nieuwspel()

    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        aantalbommen = 10
        Call nieuwspel()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        aantalbommen = 15
        Call nieuwspel()
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        aantalbommen = 20
        Call nieuwspel()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the custom mine-count panel by giving its controls a size, and blocks cell presses and
    ''' Start until the panel is closed.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Label1.Width = 208
        Label1.Height = 128
        TextBox3.Width = 48
        TextBox3.Height = 20
        Button102.Width = 96
        Button102.Height = 24
        bommenaan = False
        Button101.Enabled = False
        TextBox3.TabIndex = 1
    End Sub

    ''' <summary>
    ''' Closes the panel by zeroing the sizes of its controls; an empty box only closes it, while a
    ''' number also sets aantalbommen and starts a new game.
    ''' </summary>
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        If TextBox3.Text = "" Then
            Label1.Width = 0
            Label1.Height = 0
            TextBox3.Width = 0
            TextBox3.Height = 0
            Button102.Width = 0
            Button102.Height = 0
            bommenaan = True
            Button101.Enabled = True
            TextBox3.TabIndex = 45
        Else
            aantalbommen = CInt(TextBox3.Text)
            Label1.Width = 0
            Label1.Height = 0
            TextBox3.Width = 0
            TextBox3.Height = 0
            Button102.Width = 0
            Button102.Height = 0
            bommenaan = True
            Button101.Enabled = True
            TextBox3.TabIndex = 45
            Call nieuwspel()
        End If

    End Sub

    ''' <summary>
    ''' Clicking the form closes the mine-count panel without applying it. Start is disabled only
    ''' while the panel is open, so after a loss or a win the field stays blocked.
    ''' </summary>
    Private Sub Form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Label1.Width = 0
        Label1.Height = 0
        TextBox3.Width = 0
        TextBox3.Height = 0
        Button102.Width = 0
        Button102.Height = 0
        If Button101.Enabled = False Then bommenaan = True
        Button101.Enabled = True
        TextBox3.TabIndex = 45
    End Sub

    ''' <summary>
    ''' Text that is not numeric is wiped at once, so the apply button sees either an empty box or a
    ''' number for CInt.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If Not IsNumeric(TextBox3.Text) Then
            TextBox3.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Shows the rules label by giving it a size; clicking the label hides it again.
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Label2.Width = 274
        Label2.Height = 248
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Label2.Width = 0
        Label2.Height = 0
    End Sub

    ''' <summary>
    ''' Adds one to tijd per tick only while a game runs, but redraws the clock on every tick in the
    ''' same minutes:seconds form as nieuwspel, so tijd = 125 shows 2:05.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If timer = True Then
            tijd += 1          'Bij elke blokje wordt de tijd met 1 verhoogd
        End If
        If (tijd - Int((tijd / 60)) * 60) <= 9 Then
            Label3.Text = Int(tijd / 60) & ":0" & (tijd - (Int(tijd / 60)) * 60)
        Else
            Label3.Text = Int(tijd / 60) & ":" & (tijd - (Int(tijd / 60)) * 60)
        End If
    End Sub

    ''' <summary>
    ''' Each tick reveals one more ring of the explosion: it turns the clicked mine and every mine
    ''' already in stopboem red, then searches from ring tellervooranimatie for the next ring
    ''' holding a mine, shows all its mines, adds them to stopboem, and stores the following ring as
    ''' the start for the next tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim afstand As Integer = tellervooranimatie
        Dim plek As Integer
        Dim vlag As Integer
        Dim geluidfiles As New SoundClass

        plek = 0

        ' This and the loop below clear the pictures of every mine already exploded while turning
        ' them red. The scan stops at the first Button103 slot.
        eerstebom.Image = Nothing
        eerstebom.BackColor = Color.Red
        While plek < 99
            If stopboem(plek).Name <> "Button103" Then
                stopboem(plek).Image = Nothing
                stopboem(plek).BackColor = Color.Red
                plek += 1
            Else
                plek = 100
            End If
        End While
        plek = 0
        While afstand <= 18
            ' einde1 tells Timer3 to switch off Timer2 once the search reaches ring 18, the last.
            If afstand = 18 Then
                einde1 = True
            End If
            ' Slots fill from 0, so a ring whose first slot is empty has no mines and the search
            ' moves on to the next ring.
            If vakjesmetbom(afstand, 0).Name <> "Button103" Then
                While plek < 50
                    If vakjesmetbom(afstand, plek).Name <> "Button103" Then
                        vakjesmetbom(afstand, plek).BackColor = Color.White
                        vakjesmetbom(afstand, plek).Image = Image.FromFile("bommen.gif")
                        geluidfiles.PlaySoundFile(bommengeluid)
                        ' Appends the revealed mine to the first free stopboem slot so the next
                        ' tick turns it red.
                        While vlag <= 99
                            If stopboem(vlag).Name = "Button103" Then
                                stopboem(vlag) = vakjesmetbom(afstand, plek)
                                vlag = 100
                            Else
                                vlag += 1
                            End If
                        End While
                        vlag = 0
                        plek += 1
                    Else
                        plek = 51
                    End If
                End While

                tellervooranimatie = afstand + 1
                ' Setting afstand to 99 ends the search, so each tick shows only one ring.
                afstand = 99
            Else
                afstand += 1
            End If
        End While
    End Sub

    ''' <summary>
    ''' Switches Timer2 off once the animation has reached its last ring, then clears einde1 for the
    ''' next game.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If einde1 = True Then
            Timer2.Enabled = False
            einde1 = False
        End If
    End Sub

    ''' <summary>
    ''' Clicking the congratulation picture hides it and starts a new game.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Label4.Height = 0
        Label4.Width = 0

        nieuwspel()
    End Sub
End Class
