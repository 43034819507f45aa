''' <summary>Jobs 9 to 12: custom mine count, cheats, help and exit.</summary>
Public Class MenuTests
    <Fact>
    Public Sub Aangepast_aantal_bommen_via_het_paneel()
        Using spel As New Spel()
            Dim voor As List(Of Integer) = spel.Bommen()
            Dim vrij As Integer = Enumerable.Range(1, 100).First(Function(n) Not voor.Contains(n))
            ' MenuItem7 opens the panel Label1. While it is open, a click on a free square leaves
            ' that square blue.
            spel.Menu("MenuItem7")
            Assert.Equal(New Size(208, 128), spel.Maat("Label1"))
            spel.Klik(spel.Vakje(vrij))
            Assert.Equal(Color.Blue, spel.Kleur(vrij))
            ' Letters typed into TextBox3 do not appear in it. Confirming the empty box closes the
            ' panel and keeps the same mines.
            spel.Typ(spel.Ctl("TextBox3"), "ab")
            Assert.Equal("", spel.Tekst("TextBox3"))
            spel.Klik(spel.Ctl("Button102"))
            Assert.Equal(New Size(0, 0), spel.Maat("Label1"))
            Assert.Equal(voor, spel.Bommen())

            spel.Menu("MenuItem7")
            ' Entering 25 and confirming deals a new field with 25 mines and updates the counter
            ' text to match.
            spel.Typ(spel.Ctl("TextBox3"), "25")
            spel.Klik(spel.Ctl("Button102"))
            Assert.Equal("Nog 25 bommen te gaan.", spel.Tekst("Label5"))
            Assert.Equal(25, spel.Bommen().Count)

            spel.Menu("MenuItem7")
            ' Clicking a bare spot of the form also closes the panel, and bommenaan ends up True.
            spel.Klik(spel.LeegePlek())
            Assert.Equal(New Size(0, 0), spel.Maat("Label1"))
            Assert.True(spel.Veld("bommenaan"))
        End Using
    End Sub

    ''' <summary>
    ''' Opens the cheat box with MenuItem11, checks that TextBox4 has its open size, types the word
    ''' and confirms with Button105. The box must then have zero width.
    ''' </summary>
    Private Shared Sub Cheat(ByVal spel As Spel, ByVal woord As String)
        spel.Menu("MenuItem11")
        Assert.Equal(New Size(274, 20), spel.Maat("TextBox4"))
        spel.Typ(spel.Ctl("TextBox4"), woord)
        spel.Klik(spel.Ctl("Button105"))
        Assert.Equal(0, spel.Maat("TextBox4").Width)
    End Sub

    <Fact>
    Public Sub Cheat_allbombs_markeert_elke_mijn_eenmaal()
        Using spel As New Spel()
            Dim bommen As List(Of Integer) = spel.Bommen()
            ' One mine is flagged first, so allbombs must mark each mine once without counting
            ' that flag again. The counter stops at 0 and Label5 switches to its not-all-opened
            ' text.
            spel.Klik(spel.Vakje(bommen(0)), 3)
            Cheat(spel, "allbombs")
            Assert.All(bommen, Sub(b) Assert.Equal(Color.Green, spel.Kleur(b)))
            Assert.Equal(0, spel.Veld("bommennogtegaan"))
            Assert.Equal("Nog niet alle vakjes zijn geopend", spel.Tekst("Label5"))
        End Using
    End Sub

    <Fact>
    Public Sub Cheat_hint_markeert_een_mijn()
        Using spel As New Spel()
            Cheat(spel, "hint")
            ' Exactly one mine turns green, and the counter drops by one from 10.
            Assert.Single(spel.Bommen().Where(Function(b) spel.Kleur(b) = Color.Green))
            Assert.Equal("Nog 9 bommen te gaan.", spel.Tekst("Label5"))
        End Using
    End Sub

    <Fact>
    Public Sub Cheat_flashlight_toont_het_vakje_onder_de_muis()
        Using spel As New Spel()
            Cheat(spel, "flashlight")
            ' Either square may hide a mine, so the branch below checks both outcomes.
            For Each n As Integer In {11, 85}
                ' Hovering shows a mine as red. Any other square turns white and shows its count,
                ' with zero shown as blank.
                spel.Wijs(spel.Plek(spel.Vakje(n)))
                If spel.Inhoud(n) = "bom" Then
                    Assert.Equal(Color.Red, spel.Kleur(n))
                Else
                    Assert.Equal(Color.White, spel.Kleur(n))
                    Assert.Equal(If(spel.Inhoud(n) = "0", "", spel.Inhoud(n)), spel.Tekst("Button" & n))
                End If
                ' Moving the mouse away restores blue with no text.
                spel.Wijs(spel.LeegePlek())
                Assert.Equal(Color.Blue, spel.Kleur(n))
                Assert.Equal("", spel.Tekst("Button" & n))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Uitleg_verschijnt_en_verdwijnt_bij_een_klik()
        Using spel As New Spel()
            ' MenuItem8 shows the help label at this size, and a click on it hides it again.
            spel.Menu("MenuItem8")
            Assert.Equal(New Size(274, 248), spel.Maat("Label2"))
            Assert.StartsWith("- U maakt een vakje open", spel.Tekst("Label2"))
            spel.Klik(spel.Ctl("Label2"))
            Assert.Equal(New Size(0, 0), spel.Maat("Label2"))
        End Using
    End Sub

    <Fact>
    Public Sub Afsluiten_sluit_het_venster_en_beeindigt_Main()
        Using spel As New Spel()
            ' MenuItem10 must close the form and let Main return within 5 seconds.
            spel.Menu("MenuItem10")
            Assert.True(spel.Draad.Join(5000))
            Assert.True(spel.Form.IsDisposed)
        End Using
    End Sub
End Class
