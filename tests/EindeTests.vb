Imports System.Threading

''' <summary>Jobs 5 to 7: losing, winning and the clock.</summary>
Public Class EindeTests
    ''' <summary>
    ''' Manhattan distance between two squares on the 10-wide field, using column (n - 1) Mod 10 and
    ''' row (n - 1) \ 10. For squares 1 and 23 the columns are 0 and 2 and the rows are 0 and 2,
    ''' which gives 2 + 2 = 4.
    ''' </summary>
    Private Shared Function Afstand(ByVal a As Integer, ByVal b As Integer) As Integer
        Return Math.Abs((a - 1) Mod 10 - (b - 1) Mod 10) + Math.Abs((a - 1) \ 10 - (b - 1) \ 10)
    End Function

    <Fact>
    Public Sub Een_mijn_laat_de_mijnen_ring_na_ring_ontploffen()
        Using spel As New Spel()
            Dim bommen As List(Of Integer) = spel.Bommen()
            ' Takes the first mine whose distances to the other mines have at least two different
            ' values, so that ringen(0) and ringen(1) below both exist. If no mine qualifies,
            ' First throws.
            Dim eerste As Integer = bommen.First(Function(m) bommen.Where(Function(b) b <> m).Select(Function(b) Afstand(m, b)).Distinct().Count() >= 2)
            ' Groups the other mines by their distance from eerste, nearest first. Each group is a
            ' ring that is expected to go off in turn.
            Dim ringen = bommen.Where(Function(b) b <> eerste).GroupBy(Function(b) Afstand(eerste, b)).OrderBy(Function(g) g.Key).ToList()
            ' A mine counts as exploded once its button is white and shows an image.
            Dim ontploft = Function(b As Integer) spel.Kleur(b) = Color.White AndAlso spel.Plaatje("Button" & b) IsNot Nothing

            ' The clicked mine must explode at once, while the rings follow over time, so the
            ' rings are polled with Wacht.
            spel.Klik(spel.Vakje(eerste))
            Assert.True(ontploft(eerste))
            Spel.Wacht(Function() ringen(0).All(ontploft))
            ' Once ring 0 has gone off, the first mine has turned red and ring 1 is still blue,
            ' which shows the rings explode one after another.
            Assert.Equal(Color.Red, spel.Kleur(eerste))
            Assert.All(ringen(1), Sub(b) Assert.Equal(Color.Blue, spel.Kleur(b)))
            Spel.Wacht(Function() ringen(1).All(ontploft))
            Assert.All(ringen(0), Sub(b) Assert.Equal(Color.Red, spel.Kleur(b)))

            ' After the loss, a left and a right click on a mine-free square both leave it blue,
            ' so the field no longer reacts to the player.
            Dim vrij As Integer = Enumerable.Range(1, 100).First(Function(n) Not bommen.Contains(n))
            spel.Klik(spel.Vakje(vrij))
            spel.Klik(spel.Vakje(vrij), 3)
            Assert.Equal(Color.Blue, spel.Kleur(vrij))
            ' Start resets all squares to blue, and the thread running Main stays alive.
            spel.Klik(spel.Ctl("Button101"))
            Assert.All(Enumerable.Range(1, 100), Sub(n) Assert.Equal(Color.Blue, spel.Kleur(n)))
            Assert.True(spel.Draad.IsAlive)
        End Using
    End Sub

    <Fact>
    Public Sub Alle_vrije_vakjes_open_toont_de_felicitatie()
        Using spel As New Spel()
            For n As Integer = 1 To 100
                ' Squares already opened by the spread from an earlier click are skipped;
                ' opendicht is indexed by column and row, in the same way as bommen.
                If spel.Inhoud(n) <> "bom" And Not CType(spel.Veld("opendicht"), Boolean(,))((n - 1) Mod 10, (n - 1) \ 10) Then
                    spel.Klik(spel.Vakje(n))
                End If
            Next
            ' Opening the last free square shows the congratulation label at this size with an
            ' image, and bommenaan is False while the label is up.
            Assert.Equal(New Size(288, 240), spel.Maat("Label4"))
            Assert.NotNull(spel.Plaatje("Label4"))
            Assert.False(spel.Veld("bommenaan"))
            ' Clicking the label hides it, sets bommenaan back to True and shows a blue field.
            spel.Klik(spel.Ctl("Label4"))
            Assert.Equal(New Size(0, 0), spel.Maat("Label4"))
            Assert.True(spel.Veld("bommenaan"))
            Assert.All(Enumerable.Range(1, 100), Sub(n) Assert.Equal(Color.Blue, spel.Kleur(n)))
        End Using
    End Sub

    <Fact>
    Public Sub De_klok_loopt_vanaf_de_eerste_klik_tot_het_verlies()
        Using spel As New Spel()
            ' If the clock started by itself, it would read 0:01 by now; it must still read 0:00.
            Thread.Sleep(1500)
            Assert.Equal("0:00", spel.Tekst("Label3"))
            ' A right click, which places a flag, is enough to start the clock.
            spel.Klik(spel.Vakje(1), 3)
            Spel.Wacht(Function() spel.Tekst("Label3") = "0:01")
            ' After tijd is set to 64, the next tick is expected to show 65 seconds as minutes and
            ' seconds, which is 1:05.
            spel.Zet("tijd", 64)
            Spel.Wacht(Function() spel.Tekst("Label3") = "1:05")
            ' Square 1 is excluded because it carries the flag placed earlier.
            spel.Klik(spel.Vakje(spel.Bommen().First(Function(b) b <> 1)))
            ' The reading taken right after the loss must not change over 2.5 seconds, so the
            ' clock has stopped.
            Dim stand As String = spel.Tekst("Label3")
            Thread.Sleep(2500)
            Assert.Equal(stand, spel.Tekst("Label3"))
        End Using
    End Sub
End Class
