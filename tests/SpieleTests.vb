''' <summary>
''' Each of the thirteen games, played from the main window to the points that its rule gives.
''' The numbers are the games' places in the main window's list; Rarität is played in
''' HauptfensterTests.
''' </summary>
Public Class SpieleTests
    <Fact>
    Sub FarbenMitDerVorgegebenenFarbe()
        Gewinnen(Of FarbenFenster)(0,
            Sub(F)
                ' The three bars copy Label2's colour, channel by channel.
                F.HScrollBar1.Value = F.Label2.BackColor.R
                F.HScrollBar2.Value = F.Label2.BackColor.G
                F.HScrollBar3.Value = F.Label2.BackColor.B
                F.FarbeAnzeigen()
                F.Button1.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Sub FalleVonEinsBisZwanzig()
        Gewinnen(Of FalleFenster)(1,
            Sub(F)
                Dim Stöpsel As Label() = Feld(F, "ZahlenStöpsel")
                ' Index 0 is skipped and the rest are sorted by the number in each Tag, so
                ' Reihe(0) holds 1 and Reihe(19) holds 20.
                Dim Reihe = Stöpsel.Skip(1).OrderBy(Function(S) CInt(S.Tag)).ToList()
                ' Two wrong numbers clicked in quick succession are both covered again.
                F.StöpselKlick(Reihe(19), EventArgs.Empty)
                ' 20 and 19 are both wrong while 1 is due.
                F.StöpselKlick(Reihe(18), EventArgs.Empty)
                Auslösen(F, "Timer2_Tick")
                Assert.All(Reihe, Sub(S) Assert.Equal("x", S.Text))
                ' Then the numbers 1 to 20 are clicked in order.
                For Each Nächster In Reihe
                    F.StöpselKlick(Nächster, EventArgs.Empty)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub GalgenJederBuchstabeGeraten()
        Dim Wort As String = ""
        Dim Spiel = Gewinnen(Of GalgenFenster)(2,
            Sub(F)
                Wort = Feld(F, "KontrollWort")
                ' Each distinct letter is guessed once, in capitals, so no guess is a miss.
                For Each Buchstabe In Wort.ToUpper().Distinct()
                    F.ComboBox1.Text = Buchstabe
                    F.Button1.PerformClick()
                Next
            End Sub)
        Assert.NotEqual("", Wort)
        ' Once every letter is guessed, Label1 shows the word exactly as KontrollWort holds it.
        Assert.Equal(Wort, Spiel.Label1.Text)
    End Sub

    <Fact>
    Sub KampfÜberDreiRundenMitDenElementenDesSpielers()
        Using Fenster = Hauptfenster("Anna", "Widder")
            Dim Ini As New IniDatei With {.Pfad = Ordner() & "/data/charaktere.ini"}
            Dim Eigene, Gegner As New List(Of String)
            Dim Spiel = Spielen(Of KampfFenster)(Fenster, 3,
                Sub(F)
                    For Each Bild In {F.PictureBox1, F.PictureBox2, F.PictureBox3}
                        ' Each picture's Tag is a sign name, and charaktere.ini gives that sign's
                        ' element.
                        Eigene.Add(Ini.WertLesen(Bild.Tag, "Element", "", 1024))
                    Next
                    For Each Bild In {F.PictureBox4, F.PictureBox5, F.PictureBox6}
                        Gegner.Add(Ini.WertLesen(Bild.Tag, "Element", "", 1024))
                    Next
                    Auslösen(F, "PictureBox1_Click")
                    Auslösen(F, "PictureBox2_Click")
                    Auslösen(F, "PictureBox3_Click")
                End Sub)
            ' Every own card carries the element of Widder, the sign Anna was added with.
            Assert.Equal({"Feuer", "Feuer", "Feuer"}, Eigene)
            ' All three opponent cards share one element.
            Assert.Single(Gegner.Distinct())
            ' The main window draws an opponent sign until its element differs from the player's,
            ' so Feuer cannot come up here.
            Assert.NotEqual("Feuer", Gegner(0))
            Assert.NotEqual("", Gegner(0))
            Assert.Equal(Feld(Spiel, "Runde"), 3)
            ' The Tag holds a T exactly when player 1 ends with more points than player 2.
            Assert.Equal(Feld(Spiel, "Punkte1") > Feld(Spiel, "Punkte2"), CStr(Spiel.Tag).Contains("T"))
            Assert.Equal(AlsPunkte(Spiel.Tag), Punkte(Fenster))
        End Using
    End Sub

    <Fact>
    Sub MatheRichtigGerechnet()
        Gewinnen(Of MatheFenster)(4,
            Sub(F)
                ' The field Lösung holds the expected number, so this answer is right.
                F.NumericUpDown1.Value = Feld(F, "Lösung")
                F.Button1.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Sub MemoryAllePaareGefunden()
        Dim Karten As PictureBox() = Feld(Gewinnen(Of MemoryFenster)(5, AddressOf AllePaareAufdecken), "Karten")
        ' The 24 cards lie side by side, none over another.
        For i = 1 To 24
            ' Each of the 276 pairs with i < j is checked once.
            For j = i + 1 To 24
                Assert.False(Karten(i).Bounds.IntersectsWith(Karten(j).Bounds))
            Next
        Next
    End Sub

    Friend Shared Sub AllePaareAufdecken(F As MemoryFenster)
        Dim Karten As PictureBox() = Feld(F, "Karten")
        For i = 1 To 24
            For j = i + 1 To 24
                ' The Visible checks pass over cards no longer shown, and equal Tags mark the two
                ' halves of a pair.
                If Karten(i).Visible AndAlso Karten(j).Visible AndAlso Karten(i).Tag = Karten(j).Tag Then
                    F.KarteAufdecken(Karten(i), EventArgs.Empty)
                    F.KarteAufdecken(Karten(j), EventArgs.Empty)
                    ' A tick of Timer2 settles the open pair before the next two cards are turned.
                    Auslösen(F, "Timer2_Tick")
                End If
            Next
        Next
    End Sub

    <Fact>
    Sub PlanetenDenGenanntenGetroffen()
        Gewinnen(Of PlanetenSchießenFenster)(6,
            Sub(F)
                Dim Ziele As PictureBox() = Feld(F, "Ziele")
                For Schuss = 1 To 6
                    ' Each of the six shots goes at whichever planet Ziel names at that moment.
                    F.PlanetenKlick(Ziele(Feld(F, "Ziel")), EventArgs.Empty)
                Next
                ' Six hits at 100 each, the score that a hit on the named planet gives in
                ' PlanetenSchussZähltImFenster.
                Assert.Equal(600, Feld(F, "Punkte"))
            End Sub)
    End Sub

    <Fact>
    Sub SchätzenMitDerGenauenSumme()
        Dim Summe As Integer
        Dim Spiel = Gewinnen(Of SchätzenFenster)(8,
            Sub(F)
                Dim Ini As New IniDatei With {.Pfad = Ordner() & "/data/charaktere.ini"}
                Dim Zeichen1 = ZahlZuSternzeichen(Feld(F, "Zahl1")), Zeichen2 = ZahlZuSternzeichen(Feld(F, "Zahl2"))
                ' The values for both directions are added. Each lies from 10 to 50, so the sum
                ' runs from 20 to 100, and a sum of 65, say, reads "Das passt gut."
                Summe = Val(Ini.WertLesen(Zeichen1, Zeichen2, "", 1024)) + Val(Ini.WertLesen(Zeichen2, Zeichen1, "", 1024))
                F.ComboBox1.Text = Summe
                F.Button1.PerformClick()
            End Sub)
        Assert.InRange(Summe, 20, 100)
        Assert.Equal(WerteTabelle(Summe), Spiel.Label5.Text)
    End Sub

    <Fact>
    Sub SchnappImmerDasRichtigeSymbol()
        Gewinnen(Of SchnappFenster)(9,
            Sub(F)
                For Sekunde = 1 To 99
                    ' After each tick, the box that Lösung names is clicked, but only while Lösung
                    ' is above 0.
                    Auslösen(F, "Timer1_Tick")
                    If Feld(F, "Lösung") > 0 Then Auslösen(F, "PictureBox" & Feld(F, "Lösung") & "_Click")
                Next
                ' 24 right answers over the 99 ticks.
                Assert.Equal(24, Feld(F, "Richtige"))
            End Sub)
    End Sub

    <Fact>
    Sub TrioDasDieZahlErgibt()
        Gewinnen(Of TrioFenster)(10,
            Sub(F)
                Dim Karten As Label() = Feld(F, "Zahlenkarten")
                ' Cards 1, 8 and 15 lie in a line, as TrioZähltNurGültigeKlickfolgen uses, and
                ' Zahl is set so that they give it.
                FeldSetzen(F, "Zahl", CInt(Karten(1).Text * Karten(8).Text + Karten(15).Text))
                For Each Nr In {1, 8, 15}
                    F.KartenKlick(Karten(Nr), EventArgs.Empty)
                Next
                Assert.Equal(1, Feld(F, "Gefunden"))
                ' These ticks run the game's timer on after the trio is found.
                For Sekunde = 1 To 99
                    Auslösen(F, "Timer1_Tick")
                Next
            End Sub)
    End Sub

    <Fact>
    Sub WissenRichtigBeantwortet()
        ' Answering with Lösung itself is the right answer.
        Gewinnen(Of WissenFenster)(11, Sub(F) F.Antwort(Feld(F, "Lösung")))
    End Sub

    <Fact>
    Sub ZusammensteckenMitEinemAnderenSpieler()
        ' Bernd, with Krebs, is chosen as the partner of Anna, the current player, with Widder.
        Dim Spiel = Gewinnen(Of ZusammensteckenFenster)(12, Sub(F) F.ComboBox1.SelectedItem = "Bernd", "Anna", "Widder", "Bernd", "Krebs")
        Assert.Contains("Krebs", Spiel.Label4.Text)
        Assert.Contains("Widder", Spiel.Label3.Text)
        ' The random entry that the list shows on opening is drawn only when the player picks it.
        Using Fenster = Hauptfenster("Anna", "Widder")
            Spielen(Of ZusammensteckenFenster)(Fenster, 12,
                Sub(F)
                    Assert.Equal("", F.Label4.Text)
                    F.ComboBox1.SelectedItem = "Zufälliges Sternzeichen"
                    Assert.True(F.Button2.Enabled)
                End Sub)
        End Using
    End Sub
End Class
