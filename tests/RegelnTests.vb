''' <summary>
''' The rules that the games and the main window rest on, where a fault could hide.
''' </summary>
Public Class RegelnTests
    <Fact>
    Sub HöchstensSechsSpielerUndKeinerOhneNamen()
        Using Fenster = Hauptfenster()
            ' The blank name trims to "" and G would be player 7, so both are turned away.
            For Each Name In {"  ", "A", "B", "C", "D", "E", "F", "G"}
                Fenster.TextBox1.Text = Name
                Fenster.Button1.PerformClick()
            Next
            Assert.Equal({"A", "B", "C", "D", "E", "F"}, Fenster.ListBox1.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Sub OhneSpielerWirdKeinSpielGeöffnet()
        Dim Geöffnet As New List(Of String)
        Using Fenster = Hauptfenster(), Takt As New Timer With {.Interval = 20}
            AddHandler Takt.Tick,
                Sub()
                    For Each Offen As Form In Application.OpenForms.Cast(Of Form).ToList()
                        ' Every modal form is recorded and closed. With SpielerNr still 0, Button2
                        ' shows its message box and leaves before any game is chosen.
                        If Offen.Modal Then Geöffnet.Add(Offen.GetType().Name) : Offen.Close()
                    Next
                End Sub
            Takt.Start()
            Fenster.Button2.PerformClick()
        End Using
        Assert.Equal({"MessageBoxForm"}, Geöffnet)
    End Sub

    <Fact>
    Sub FalscheAntwortGibtKeinePunkte()
        Using Fenster = Hauptfenster("Anna", "Widder")
            Dim Mathe = Spielen(Of MatheFenster)(Fenster, 4,
                Sub(F)
                    ' One above the solution is always a wrong answer.
                    F.NumericUpDown1.Value = Feld(F, "Lösung") + 1
                    F.Button1.PerformClick()
                End Sub)
            ' This answers A unless the solution is A, and then B, so the answer is never right.
            Dim Wissen = Spielen(Of WissenFenster)(Fenster, 11, Sub(F) F.Antwort(If(Feld(F, "Lösung") = "A"c, "B"c, "A"c)))
            Assert.Equal("FFFFFFFFFF", Mathe.Tag)
            Assert.Equal("FFFFFFFFFF", Wissen.Tag)
            ' Neither Tag holds a T, so none of Anna's ten counts rises.
            Assert.Equal("0000000000", Punkte(Fenster))
        End Using
    End Sub

    <Fact>
    Sub VerloreneGalgenrundeGibtKeinePunkte()
        Using Fenster = Hauptfenster("Anna", "Widder")
            Dim Galgen = Spielen(Of GalgenFenster)(Fenster, 2,
                Sub(F)
                    Dim Wort As String = Feld(F, "KontrollWort")
                    ' Only letters absent from the word are taken, compared without case, so each
                    ' of the 11 guesses is a miss.
                    For Each Buchstabe In F.ComboBox1.Items.Cast(Of String).Where(Function(B) InStr(Wort, B, CompareMethod.Text) = 0).Take(11)
                        F.ComboBox1.Text = Buchstabe
                        F.Button1.PerformClick()
                    Next
                End Sub)
            Assert.Equal(11, Feld(Galgen, "FehlerPunkte"))
            Assert.Equal("FFFFFFFFFF", Galgen.Tag)
            Assert.Equal("0000000000", Punkte(Fenster))
        End Using
    End Sub

    <Fact>
    Sub VerlorenerKampfGibtKeinePunkte()
        ' The Tag holds two element letters, in the form the main window writes for KampfFenster.
        Using Kampf As New KampfFenster With {.Tag = "FW"}
            Kampf.Show()
            FeldSetzen(Kampf, "Punkte1", 1)
            FeldSetzen(Kampf, "Punkte2", 2)
            ' With Punkte1 at 1 and Punkte2 at 2, the result is a loss.
            Kampf.Auswertung()
            Assert.Equal("FFFFFFFFFF", Kampf.Tag)
            Assert.True(Kampf.Button2.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' A trio counts when its cards lie in a line and the first two, times each other, plus or
    ''' minus the third give the number; the first click must be an end of the line.
    ''' </summary>
    <Theory>
    <InlineData(15, 8, 1, 1)>
    <InlineData(8, 1, 15, 0)>
    <InlineData(1, 2, 9, 0)>
    Sub TrioZähltNurGültigeKlickfolgen(Erste As Integer, Zweite As Integer, Dritte As Integer, Gefunden As Integer)
        Using Trio As New TrioFenster
            Trio.Show()
            Dim Karten As Label() = Feld(Trio, "Zahlenkarten")
            ' Zahl is set so the sum rule holds for the clicked order; cards 3, 4 and 5, say, give
            ' 3 * 4 + 5 = 17. That leaves the line and where it starts to decide.
            FeldSetzen(Trio, "Zahl", CInt(Karten(Erste).Text * Karten(Zweite).Text + Karten(Dritte).Text))
            ' The order 8, 1, 15 starts in the middle of the line that 15, 8, 1 runs along from
            ' its end.
            For Each Nr In {Erste, Zweite, Dritte}
                Trio.KartenKlick(Karten(Nr), EventArgs.Empty)
            Next
            Assert.Equal(Gefunden, Feld(Trio, "Gefunden"))
        End Using
    End Sub

    ''' <summary>
    ''' The right symbol has neither the shape nor the own colour of the two shown. The five boxes
    ''' hold Stern, Dreieck, Quadrat, Kreuz and Kreis; the draws of each pair are repeated from the
    ''' same seed.
    ''' </summary>
    <Fact>
    Sub SchnappLösungFürJedesPaar()
        Dim Paare As New HashSet(Of String)
        Using Schnapp As New SchnappFenster
            For Saat = 1 To 1000
                ' Rnd(-1) followed by Randomize(Saat) restarts Rnd on a sequence fixed by Saat.
                ' The draws below therefore mirror, in order, what SymboleAnzeigen is expected to
                ' draw after the same reset.
                Rnd(-1) : Randomize(Saat)
                Dim Form1 = Zufallszahl(1, 5), Form2, Farbe1, Farbe2 As Integer
                Do : Form2 = Zufallszahl(1, 5) : Loop Until Form2 <> Form1
                Do : Farbe1 = Zufallszahl(1, 5) : Loop Until Farbe1 <> Schnapp.SymbolFarbe(Form1) And Farbe1 <> Schnapp.SymbolFarbe(Form2)
                Do : Farbe2 = Zufallszahl(1, 5) : Loop Until Farbe2 <> Schnapp.SymbolFarbe(Form1) And Farbe2 <> Schnapp.SymbolFarbe(Form2) And Farbe2 <> Farbe1
                ' Three shapes are left and two of their colours are used, so exactly one shape
                ' remains when the five own colours differ; Single fails otherwise.
                Dim Gesucht = Enumerable.Range(1, 5).Single(Function(S) S <> Form1 And S <> Form2 And Schnapp.SymbolFarbe(S) <> Farbe1 And Schnapp.SymbolFarbe(S) <> Farbe2)
                Rnd(-1) : Randomize(Saat)
                Schnapp.SymboleAnzeigen()
                ' Choose maps the shape number to the number of the box that shows it.
                Assert.Equal(Choose(Gesucht, 2, 5, 4, 3, 1), Feld(Schnapp, "Lösung"))
                Paare.Add(Math.Min(Form1, Form2) & Math.Max(Form1, Form2) & Math.Min(Farbe1, Farbe2) & Math.Max(Farbe1, Farbe2))
            Next
        End Using
        ' 30 is the 10 unordered shape pairs times the 3 unordered pairs of the three colours
        ' neither shape owns, so the 1000 seeds must reach every combination.
        Assert.Equal(30, Paare.Count)
    End Sub

    <Fact>
    Sub ZweiteRundeMemoryUndPlanetenBeginntNeu()
        Using Fenster = Hauptfenster("Anna", "Widder")
            Dim Memory As MemoryFenster = Nothing
            For Runde = 1 To 2
                Memory = Spielen(Of MemoryFenster)(Fenster, 5, AddressOf SpieleTests.AllePaareAufdecken)
                Assert.Contains("T", CStr(Memory.Tag))
            Next
            ' There are still 24 cards after the second round, so the second round's cards are not
            ' added to the first round's.
            Assert.Equal(24, Memory.Controls.OfType(Of PictureBox).Count())
            Dim Planeten = Spielen(Of PlanetenSchießenFenster)(Fenster, 6, Sub(F) F.PlanetenKlick(F.Controls.OfType(Of PictureBox).First(), EventArgs.Empty))
            ' A shot was spent in the first round, yet the second round starts with 6.
            Planeten = Spielen(Of PlanetenSchießenFenster)(Fenster, 6, Sub(F) Assert.Equal(6, Feld(F, "Munition")))
            Assert.Equal(8, Planeten.Controls.OfType(Of PictureBox).Count())
        End Using
    End Sub

    ''' <summary>
    ''' A shot at the window's background scores by its distance from the named planet in the
    ''' window, wherever the window stands on the screen; the planets stand where planeten.ini puts
    ''' them.
    ''' </summary>
    <Fact>
    Sub PlanetenSchussZähltImFenster()
        Using Planeten As New PlanetenSchießenFenster
            Planeten.Show()
            Planeten.NeuesSpiel()
            Planeten.Location = New Point(150, 100)
            Dim Ziele As PictureBox() = Feld(Planeten, "Ziele")
            ' Target 1 stands at (360, 100) in window coordinates, though the window has moved to
            ' (150, 100).
            Assert.Equal(New Point(360, 100), Ziele(1).Location)
            Dim Ziel = Ziele(Feld(Planeten, "Ziel"))
            ' PointToScreen turns a point 13 pixels inside the target into screen coordinates, and
            ' Cursor.Position is set there.
            Cursor.Position = Planeten.PointToScreen(New Point(Ziel.Left + 13, Ziel.Top + 13))
            Auslösen(Planeten, "PlanetenSchießenFenster_Click")
            Assert.Equal(100, Feld(Planeten, "Punkte"))
        End Using
    End Sub
End Class
