''' <summary>Jobs 1 to 4 and 8: start, new game, reveal, flag and the mine count menu.</summary>
Public Class VeldTests
    ''' <summary>
    ''' Neighbours of square n. With schuin False it gives the straight ones (dx + dy = 1); with
    ''' True it gives the diagonal ones (dx = 1 and dy = 1). Column and row come from Mod and \, so
    ''' there is no wrap across an edge. Square 10 is in column 9 and square 11 is in column 0, so
    ''' dx is 9 and they are not neighbours. For n = 1 the straight neighbours are 2 and 11, and the
    ''' only diagonal neighbour is 12.
    ''' </summary>
    Private Shared Function Buren(ByVal n As Integer, ByVal schuin As Boolean) As IEnumerable(Of Integer)
        Dim x As Integer = (n - 1) Mod 10, y As Integer = (n - 1) \ 10
        Return Enumerable.Range(1, 100).Where(Function(m)
                                                  Dim dx As Integer = Math.Abs((m - 1) Mod 10 - x), dy As Integer = Math.Abs((m - 1) \ 10 - y)
                                                  Return If(schuin, dx = 1 And dy = 1, dx + dy = 1)
                                              End Function)
    End Function

    <Fact>
    Public Sub Start_opent_het_veld_met_tien_bommen_en_tellingen()
        Using spel As New Spel()
            ' The fresh form must show the title, a counter of 10, the clock label and 0:00, a
            ' Start button and an all-blue field.
            Assert.Equal("mijnenveger", spel.Op(Function() spel.Form.Text))
            Assert.Equal("Nog 10 bommen te gaan.", spel.Tekst("Label5"))
            Assert.Equal("tijd:", spel.Tekst("Label6"))
            Assert.Equal("0:00", spel.Tekst("Label3"))
            Assert.Equal("Start", spel.Tekst("Button101"))
            Assert.All(Enumerable.Range(1, 100), Sub(n) Assert.Equal(Color.Blue, spel.Kleur(n)))
            Dim bommen As List(Of Integer) = spel.Bommen()
            Assert.Equal(10, bommen.Count)
            For Each n As Integer In Enumerable.Range(1, 100).Except(bommen)
                ' The expected count is the number of mines among the straight and diagonal
                ' neighbours, compared as text with what the square holds.
                Dim rond As Integer = Buren(n, False).Concat(Buren(n, True)).Intersect(bommen).Count()
                Assert.Equal(CStr(rond), spel.Inhoud(n))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Start_legt_een_nieuw_veld_met_het_gekozen_aantal_bommen()
        Using spel As New Spel()
            ' After choosing 15 mines, one free square is opened and one mine is flagged, so that
            ' Start has both an opened square and a flag to clear.
            spel.Menu("MenuItem6")
            Dim vrij As Integer = Enumerable.Range(1, 100).First(Function(n) spel.Inhoud(n) <> "bom")
            spel.Klik(spel.Vakje(vrij))
            spel.Klik(spel.Vakje(spel.Bommen()(0)), 3)
            Assert.Equal("Nog 14 bommen te gaan.", spel.Tekst("Label5"))
            ' Start deals a new field with the chosen 15 mines rather than 10, and clears the
            ' text, colours and groenaan marks.
            spel.Klik(spel.Ctl("Button101"))
            Assert.Equal("Nog 15 bommen te gaan.", spel.Tekst("Label5"))
            Assert.Equal(15, spel.Bommen().Count)
            Assert.All(Enumerable.Range(1, 100), Sub(n)
                                                     Assert.Equal(Color.Blue, spel.Kleur(n))
                                                     Assert.Equal("", spel.Tekst("Button" & n))
                                                 End Sub)
            Assert.DoesNotContain(True, CType(spel.Veld("groenaan"), Boolean(,)).Cast(Of Boolean)())
        End Using
    End Sub

    ''' <summary>
    ''' A digit square shows its digit. A zero square opens the empty squares joined to it across
    ''' and down, their straight neighbours, and their diagonal neighbours that show a digit, and
    ''' nothing beyond; a flag in that area is given back.
    ''' </summary>
    <Fact>
    Public Sub Openen_toont_het_getal_en_spreidt_over_lege_vakjes()
        Using spel As New Spel()
            ' Keeps pressing Start until the field has a zero square; there is no limit on the
            ' number of tries.
            While Not Enumerable.Range(1, 100).Any(Function(n) spel.Inhoud(n) = "0")
                spel.Klik(spel.Ctl("Button101"))
            End While
            Dim nul As Integer = Enumerable.Range(1, 100).First(Function(n) spel.Inhoud(n) = "0")
            ' Breadth-first walk over straight neighbours that hold zero. Because leeg grows while
            ' i walks through it, every zero square reached gets expanded. The Contains check
            ' stops a square from being added twice, so the loop ends.
            Dim leeg As New List(Of Integer) From {nul}
            Dim i As Integer = 0
            While i < leeg.Count
                leeg.AddRange(Buren(leeg(i), False).Where(Function(m) spel.Inhoud(m) = "0" And Not leeg.Contains(m)).ToList())
                i += 1
            End While
            ' The expected open area is each zero square, its straight neighbours, and its
            ' diagonal neighbours that show a digit. Union removes the duplicates.
            Dim open As List(Of Integer) = leeg.SelectMany(Function(n) Buren(n, False).Concat(Buren(n, True).Where(Function(m) spel.Inhoud(m) <> "0"))).Union(leeg).ToList()
            ' getal may lie inside or outside the open area, so the check below treats it as open
            ' either way.
            Dim getal As Integer = Enumerable.Range(1, 100).First(Function(n) spel.Inhoud(n) <> "bom" And spel.Inhoud(n) <> "0")
            ' The flag is placed inside the area. After the spread, the counter returns to 10,
            ' which shows the flag was taken back.
            Dim vlag As Integer = open.First(Function(n) n <> nul And n <> getal)

            spel.Klik(spel.Vakje(getal))
            Assert.Equal(spel.Inhoud(getal), spel.Tekst("Button" & getal))
            Assert.Equal(Color.White, spel.Kleur(getal))
            spel.Klik(spel.Vakje(vlag), 3)
            Assert.Equal("Nog 9 bommen te gaan.", spel.Tekst("Label5"))

            spel.Klik(spel.Vakje(nul))
            For n As Integer = 1 To 100
                ' Squares in the area and getal must be white and show their digit, with zero
                ' shown as blank. Every other square must stay blue.
                If open.Contains(n) Or n = getal Then
                    Assert.Equal(Color.White, spel.Kleur(n))
                    Assert.Equal(If(spel.Inhoud(n) = "0", "", spel.Inhoud(n)), spel.Tekst("Button" & n))
                Else
                    Assert.Equal(Color.Blue, spel.Kleur(n))
                End If
            Next
            Assert.Equal("Nog 10 bommen te gaan.", spel.Tekst("Label5"))
        End Using
    End Sub

    <Fact>
    Public Sub Rechtsklik_zet_en_neemt_een_vlag()
        Using spel As New Spel()
            ' Square 42 gets a flag whatever it hides. A second right click takes the flag away
            ' and restores the counter.
            spel.Klik(spel.Vakje(42), 3)
            Assert.Equal(Color.Green, spel.Kleur(42))
            Assert.Equal("Nog 9 bommen te gaan.", spel.Tekst("Label5"))
            spel.Klik(spel.Vakje(42), 3)
            Assert.Equal(Color.Blue, spel.Kleur(42))
            Assert.Equal("Nog 10 bommen te gaan.", spel.Tekst("Label5"))
        End Using
    End Sub

    <Fact>
    Public Sub Geen_vlag_meer_als_de_teller_op_nul_staat()
        Using spel As New Spel()
            ' MenuItem4 deals 5 mines, so five flags bring the counter to 0. A sixth flag is then
            ' refused: square 6 stays blue and the counter stays at 0.
            spel.Menu("MenuItem4")
            For n As Integer = 1 To 5
                spel.Klik(spel.Vakje(n), 3)
            Next
            Assert.Equal("Nog niet alle vakjes zijn geopend", spel.Tekst("Label5"))
            spel.Klik(spel.Vakje(6), 3)
            Assert.Equal(Color.Blue, spel.Kleur(6))
            Assert.Equal(0, spel.Veld("bommennogtegaan"))
        End Using
    End Sub

    <Fact>
    Public Sub Menu_aantal_bommen_start_een_spel_met_dat_aantal()
        Using spel As New Spel()
            ' Square 1 is flagged first. Each menu choice must deal a new field with its mine
            ' count and counter text, with square 1 blue again.
            spel.Klik(spel.Vakje(1), 3)
            For Each keuze As Tuple(Of String, Integer) In {Tuple.Create("MenuItem4", 5), Tuple.Create("MenuItem5", 10), Tuple.Create("MenuItem6", 15), Tuple.Create("MenuItem9", 20)}
                spel.Menu(keuze.Item1)
                Assert.Equal(keuze.Item2, spel.Bommen().Count)
                Assert.Equal("Nog " & keuze.Item2 & " bommen te gaan.", spel.Tekst("Label5"))
                Assert.Equal(Color.Blue, spel.Kleur(1))
            Next
        End Using
    End Sub
End Class
