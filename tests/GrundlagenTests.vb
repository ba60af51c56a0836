''' <summary>
''' The parts that every window rests on: the random numbers, the INI files and the horoscope file.
''' </summary>
Public Class GrundlagenTests
    <Fact>
    Sub ZufallszahlBleibtInDenGrenzenUndErreichtBeide()
        ' Zufallszahl(-13, 13) computes Int(27 * Rnd()) - 13. Rnd stays below 1, so this gives -13
        ' to 13, and 2000 draws make missing any of the 27 values very unlikely.
        Dim Gezogen As New HashSet(Of Integer)
        For i = 1 To 2000
            Gezogen.Add(Zufallszahl(-13, 13))
        Next
        Assert.Equal(27, Gezogen.Count)
        Assert.Equal(-13, Gezogen.Min())
        Assert.Equal(13, Gezogen.Max())
    End Sub

    <Fact>
    Sub IniDateiGibtStandardFürWasFehlt()
        ' GetTempFileName creates an empty file, and deleting it leaves a path with no file, for
        ' which Lesen returns no lines.
        Dim Pfad = IO.Path.GetTempFileName()
        IO.File.Delete(Pfad)
        Dim Ini As New IniDatei With {.Pfad = Pfad}
        Assert.Equal("fehlt", Ini.WertLesen("Widder", "Element", "fehlt", 1024))
        ' With no file, Suchen leaves Ende at -1, so the section header and the key are appended
        ' and the file is created.
        Ini.WertSchreiben("Widder", "Element", "Feuer")
        Assert.Equal("fehlt", Ini.WertLesen("Widder", "Stier", "fehlt", 1024))
        Assert.Equal("fehlt", Ini.WertLesen("Stier", "Element", "fehlt", 1024))
        IO.File.Delete(Pfad)
    End Sub

    <Fact>
    Sub IniDateiLiestZurückWasSieSchriebInJederSchreibung()
        ' The empty temp file stays, and WertSchreiben appends to zero lines just as it does for a
        ' missing file.
        Dim Pfad = IO.Path.GetTempFileName()
        Dim Ini As New IniDatei With {.Pfad = Pfad}
        Ini.WertSchreiben("Löwe", "Element", "Wasser")
        Ini.WertSchreiben("Fische", "Element", "Wasser")
        Ini.WertSchreiben("LÖWE", "element", "Feuer")
        ' The lines are then [Löwe], element=Feuer, [Fische], Element=Wasser. Suchen matches
        ' [Löwe] without case and leaves Ende at 2, so Stier=20 goes in before [Fische].
        Ini.WertSchreiben("löwe", "Stier", "20")
        Assert.Equal("Feuer", Ini.WertLesen("löwe", "ELEMENT", "", 1024))
        Assert.Equal("20", Ini.WertLesen("Löwe", "stier", "", 1024))
        Assert.Equal("Wasser", Ini.WertLesen("Fische", "Element", "", 1024))
        ' Größe 3 keeps Größe - 1 = 2 characters.
        Assert.Equal("Fe", Ini.WertLesen("Löwe", "Element", "", 3))
        Assert.Equal({"[Löwe]", "element=Feuer", "Stier=20", "[Fische]", "Element=Wasser"}, IO.File.ReadAllLines(Pfad))
        IO.File.Delete(Pfad)
    End Sub

    <Fact>
    Sub HoroskopDateiFensterSchreibtDeutungenUnterDenSternzeichen()
        ' This is the path the main window reads. Each WertLesen reads the file anew, so the reads
        ' below see what the still-open window has written.
        Dim Ini As New IniDatei With {.Pfad = Ordner() & "/data/Horoskop.ini"}
        IO.File.Delete(Ini.Pfad)
        Using Fenster = HoroskopSchreiben()
            For Each Nr In {0, 1023}
                Assert.NotEqual("", Ini.WertLesen("Widder", "Deutung" & Nr, "", 1024))
            Next
            Assert.NotEqual("", Ini.WertLesen("Stier", "Deutung0", "", 1024))
            ' After 1025 ticks, Stier has only its first saying.
            Assert.Equal("", Ini.WertLesen("Stier", "Deutung1", "", 1024))
            Assert.Equal(8, Fenster.ProgressBar1.Value)
            ' Until the last saying is written, the window stays open.
            Using Meldungen = MeldungenSchließen()
                Fenster.Close()
            End Using
            Assert.True(Fenster.Visible)
        End Using
    End Sub
End Class
