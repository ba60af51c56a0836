''' <summary>
''' Drives the shared main window through Hilfen: players are added and selected, and a game runs
''' from Button2 while a timer plays its dialog and closes it. The tests check that a Tag's points
''' go only to the selected player, that the saying shown stands in the horoscope file under the
''' player's sign, and that a first start writes that file to its last saying.
''' </summary>
Public Class HauptfensterTests
    <Fact>
    Sub RaritätZähltFürDenGewähltenSpieler()
        Using Fenster = Hauptfenster("Anna", "Widder", "Bernd", "Krebs")
            ' Index 1 makes Bernd, the second player, current, so Punkte reads his row.
            Fenster.ListBox1.SelectedIndex = 1
            Dim Spiel = Spielen(Of RaritätFenster)(Fenster, 7, Sub(F) Assert.NotEqual("", F.Label2.Text))
            Assert.Contains("T", CStr(Spiel.Tag))
            Assert.Equal(AlsPunkte(Spiel.Tag), Punkte(Fenster))
            Assert.Contains(ChPunkte(1) & ": " & Mid(Punkte(Fenster), 1, 1), Fenster.Label2.Text)
            ' Anna's row stays all zero.
            Fenster.ListBox1.SelectedIndex = 0
            Assert.Equal("0000000000", Punkte(Fenster))
        End Using
    End Sub

    <Fact>
    Sub ZeigtEinenSpruchZumSternzeichenDesSpielers()
        Using Fenster = Hauptfenster("Anna", "Widder")
            Dim Zeilen = Fenster.Label1.Text.Split({vbCrLf}, StringSplitOptions.None)
            Assert.Equal("Widder:", Zeilen(0))
            Assert.NotEqual("", Zeilen(1))
            ' Widder is written first, so its header and its 1024 sayings are the file's first
            ' 1025 lines.
            Assert.Contains(IO.File.ReadLines(Ordner() & "/data/Horoskop.ini").Take(1025), Function(Z) Z.EndsWith("=" & Zeilen(1)))
        End Using
    End Sub

    ''' <summary>
    ''' Without a horoscope file, the main window's start shows the horoscope window until it has
    ''' written the last saying; here it starts at Fische's last four.
    ''' </summary>
    <Fact>
    Sub ErsterStartSchreibtDieHoroskopDatei()
        Dim Ini As New IniDatei With {.Pfad = Ordner() & "/data/Horoskop.ini"}
        Dim Horoskop As HoroskopDateiFenster = Nothing
        IO.File.Delete(Ini.Pfad)
        Using Takt = Sobald(Of HoroskopDateiFenster)(
                Sub(F)
                    Horoskop = F
                    ' Show runs Load, which blocks in ShowDialog; the Sobald timer ticks inside
                    ' that modal loop and sets the counters.
                    FeldSetzen(F, "SternZeichenZahl", 12)
                    FeldSetzen(F, "HoroskopZahl", 1019)
                End Sub)
            Orakel.My.MyProject.Forms.Hauptfenster.Show()
        End Using
        Orakel.My.MyProject.Forms.Hauptfenster.Dispose()
        Assert.True(Horoskop.IsDisposed Or Not Horoskop.Visible)
        Assert.NotEqual("", Ini.WertLesen("Fische", "Deutung1023", "", 1024))
        IO.File.Delete(Ini.Pfad)
    End Sub
End Class
