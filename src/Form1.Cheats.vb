' Adds debug-style cheats to the minefield form, driven by the grid arrays velden, bommen and
' groenaan. A hidden code box (TextBox4 with Button105) is revealed from a menu item, and the
' button then applies the typed code. Codes can mark every bomb or one random bomb green, lowering
' bommennogtegaan and refreshing Label5, or set zaklamp. While zaklamp is True, hovering any of
' the 100 grid buttons previews that cell's content. Leaving the button restores the cell from
' state saved on enter, so enter and leave must stay paired.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the hovered cell's text, colour and control in shared fields before painting a
    ''' preview, so Button_Mouseleave can undo it.
    ''' </summary>
    Private Sub Button_mouseenter(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.MouseEnter, Button2.MouseEnter, Button3.MouseEnter, Button4.MouseEnter, Button5.MouseEnter, Button6.MouseEnter, Button7.MouseEnter, Button8.MouseEnter, Button9.MouseEnter, Button10.MouseEnter, Button11.MouseEnter, Button12.MouseEnter, Button13.MouseEnter, Button14.MouseEnter, Button15.MouseEnter, Button16.MouseEnter, Button17.MouseEnter, Button18.MouseEnter, Button19.MouseEnter, Button20.MouseEnter, Button21.MouseEnter, Button22.MouseEnter, Button23.MouseEnter, Button24.MouseEnter, Button25.MouseEnter, Button26.MouseEnter, Button27.MouseEnter, Button28.MouseEnter, Button29.MouseEnter, Button30.MouseEnter, Button31.MouseEnter, Button32.MouseEnter, Button33.MouseEnter, Button34.MouseEnter, Button35.MouseEnter, Button36.MouseEnter, Button37.MouseEnter, Button38.MouseEnter, Button39.MouseEnter, Button40.MouseEnter, Button41.MouseEnter, Button42.MouseEnter, Button43.MouseEnter, Button44.MouseEnter, Button45.MouseEnter, Button46.MouseEnter, Button47.MouseEnter, Button48.MouseEnter, Button49.MouseEnter, Button50.MouseEnter, Button51.MouseEnter, Button52.MouseEnter, Button53.MouseEnter, Button54.MouseEnter, Button55.MouseEnter, Button56.MouseEnter, Button57.MouseEnter, Button58.MouseEnter, Button59.MouseEnter, Button60.MouseEnter, Button61.MouseEnter, Button62.MouseEnter, Button63.MouseEnter, Button64.MouseEnter, Button65.MouseEnter, Button66.MouseEnter, Button67.MouseEnter, Button68.MouseEnter, Button69.MouseEnter, Button70.MouseEnter, Button71.MouseEnter, Button72.MouseEnter, Button73.MouseEnter, Button74.MouseEnter, Button75.MouseEnter, Button76.MouseEnter, Button77.MouseEnter, Button78.MouseEnter, Button79.MouseEnter, Button80.MouseEnter, Button81.MouseEnter, Button82.MouseEnter, Button83.MouseEnter, Button84.MouseEnter, Button85.MouseEnter, Button86.MouseEnter, Button87.MouseEnter, Button88.MouseEnter, Button89.MouseEnter, Button90.MouseEnter, Button91.MouseEnter, Button92.MouseEnter, Button93.MouseEnter, Button94.MouseEnter, Button95.MouseEnter, Button96.MouseEnter, Button97.MouseEnter, Button98.MouseEnter, Button99.MouseEnter, Button100.MouseEnter
        If zaklamp = True Then
            Dim knopnaam As String = DirectCast(sender, Button).Name
            Dim knop_num As String
            Dim x, y As Integer
            ' TrimStart strips any leading characters from the set B, u, t, o, n, so "Button37"
            ' becomes "37".
            knop_num = knopnaam.TrimStart(New Char() {"B"c, "u"c, "t"c, "o"c, "n"c})
            ' Maps button number n to x = (n - 1) mod 10 and y = (n - 1) \ 10; for Button37, x =
            ' 36 - 3 * 10 = 6 and y = 3.
            x = CInt(CDbl(knop_num) - 1 - Int((CDbl(knop_num) - 1) / 10) * 10)
            y = CInt(Int((CDbl(knop_num) - 1) / 10))
            zaklamptext = velden(x, y).Text
            zaklampkleur = velden(x, y).BackColor
            zaklampvakje = velden(x, y)
            ' A bomb shows red, a "0" cell shows white with its text unchanged, and any other cell
            ' shows white with its count from bommen.
            If bommen(x, y) = "bom" Then
                velden(x, y).BackColor = Color.Red
            ElseIf bommen(x, y) = "0" Then
                velden(x, y).BackColor = Color.White
            Else
                velden(x, y).BackColor = Color.White
                velden(x, y).Text = bommen(x, y)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restores the control saved by the last MouseEnter, so it relies on an enter having run first
    ''' while zaklamp was True.
    ''' </summary>
    Private Sub Button_Mouseleave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave, Button2.MouseLeave, Button3.MouseLeave, Button4.MouseLeave, Button5.MouseLeave, Button6.MouseLeave, Button7.MouseLeave, Button8.MouseLeave, Button9.MouseLeave, Button10.MouseLeave, Button11.MouseLeave, Button12.MouseLeave, Button13.MouseLeave, Button14.MouseLeave, Button15.MouseLeave, Button16.MouseLeave, Button17.MouseLeave, Button18.MouseLeave, Button19.MouseLeave, Button20.MouseLeave, Button21.MouseLeave, Button22.MouseLeave, Button23.MouseLeave, Button24.MouseLeave, Button25.MouseLeave, Button26.MouseLeave, Button27.MouseLeave, Button28.MouseLeave, Button29.MouseLeave, Button30.MouseLeave, Button31.MouseLeave, Button32.MouseLeave, Button33.MouseLeave, Button34.MouseLeave, Button35.MouseLeave, Button36.MouseLeave, Button37.MouseLeave, Button38.MouseLeave, Button39.MouseLeave, Button40.MouseLeave, Button41.MouseLeave, Button42.MouseLeave, Button43.MouseLeave, Button44.MouseLeave, Button45.MouseLeave, Button46.MouseLeave, Button47.MouseLeave, Button48.MouseLeave, Button49.MouseLeave, Button50.MouseLeave, Button51.MouseLeave, Button52.MouseLeave, Button53.MouseLeave, Button54.MouseLeave, Button55.MouseLeave, Button56.MouseLeave, Button57.MouseLeave, Button58.MouseLeave, Button59.MouseLeave, Button60.MouseLeave, Button61.MouseLeave, Button62.MouseLeave, Button63.MouseLeave, Button64.MouseLeave, Button65.MouseLeave, Button66.MouseLeave, Button67.MouseLeave, Button68.MouseLeave, Button69.MouseLeave, Button70.MouseLeave, Button71.MouseLeave, Button72.MouseLeave, Button73.MouseLeave, Button74.MouseLeave, Button75.MouseLeave, Button76.MouseLeave, Button77.MouseLeave, Button78.MouseLeave, Button79.MouseLeave, Button80.MouseLeave, Button81.MouseLeave, Button82.MouseLeave, Button83.MouseLeave, Button84.MouseLeave, Button85.MouseLeave, Button86.MouseLeave, Button87.MouseLeave, Button88.MouseLeave, Button89.MouseLeave, Button90.MouseLeave, Button91.MouseLeave, Button92.MouseLeave, Button93.MouseLeave, Button94.MouseLeave, Button95.MouseLeave, Button96.MouseLeave, Button97.MouseLeave, Button98.MouseLeave, Button99.MouseLeave, Button100.MouseLeave
        If zaklamp = True Then
            zaklampvakje.Text = zaklamptext
            zaklampvakje.BackColor = zaklampkleur
        End If
    End Sub

    ''' <summary>
    ''' Gives the collapsed code box and its button a visible size; Button105_Click shrinks them
    ''' back to zero after use.
    ''' </summary>
    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles MenuItem11.Click
        TextBox4.Width = 274
        TextBox4.Height = 20
        Button105.Width = 28
        Button105.Height = 22
    End Sub

    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click

        Dim x, y, teller As Integer

        teller = 1
        If TextBox4.Text = "allbombs" Then 'allbombs geopend
            'groenvakjes worden weergegeven
            Do Until teller > 100
                ' Same mapping as the hover handler; teller 1 to 100 covers x and y from 0 to 9 in
                ' row order.
                x = CInt(teller - 1 - Int((teller - 1) / 10) * 10)
                y = CInt(Int((teller - 1) / 10))
                ' groenaan stops a bomb already marked green from lowering bommennogtegaan a
                ' second time.
                If bommen(x, y) = "bom" And groenaan(x, y) = False Then
                    velden(x, y).BackColor = Color.Green
                    bommennogtegaan -= 1
                    groenaan(x, y) = True
                End If
                teller += 1
            Loop
        End If

        ' Label5 shows this text only after bommennogtegaan has reached zero or below, so a hint
        ' is only given while the counter is still positive.
        If TextBox4.Text = "hint" And Label5.Text <> "Nog niet alle vakjes zijn geopend" Then 'hint geopend
            'een random bom wordt groen
            Do Until teller > 100
                ' Two separate gokgetal(0, 9) calls pick the candidate cell.
                x = gokgetal(0, 9)
                y = gokgetal(0, 9)
                If bommen(x, y) = "bom" And groenaan(x, y) = False Then
                    velden(x, y).BackColor = Color.Green
                    bommennogtegaan -= 1
                    groenaan(x, y) = True
                    ' Setting teller past 100 ends the loop after exactly one new green bomb.
                    teller = 101
                ElseIf groenaan(x, y) = False Then
                    ' Any cell not yet green that is not a bomb resets the count, so the loop ends
                    ' only on a new bomb or once teller climbs past 100 through hits on cells that
                    ' are already green.
                    teller = 0 'als het vakje geen bom is, wordt hij opnieuw bepaald
                Else
                    teller += 1
                End If
            Loop
        End If

        'zaklampcode geopend
        If TextBox4.Text = "flashlight" Then
            zaklamp = True
        End If
        ' Collapses the code box and button again, whatever code was entered.
        TextBox4.Width = 0
        TextBox4.Height = 0
        Button105.Width = 0
        Button105.Height = 0

        'aantal bommen werd ook veranderd
        If bommennogtegaan <= 0 Then
            Label5.Text = "Nog niet alle vakjes zijn geopend"
        Else
            ' For example, with bommennogtegaan at 3 the label reads "Nog 3 bommen te gaan."
            Label5.Text = "Nog " & CStr(bommennogtegaan) & " bommen te gaan."
        End If

    End Sub

End Class
