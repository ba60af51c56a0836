Public Class HauptfensterTests
    <Fact>
    Sub RaritätZähltFürDenGewähltenSpieler()
        Using Fenster = Hauptfenster("Anna", "Widder", "Bernd", "Krebs")
            Fenster.ListBox1.SelectedIndex = 1
            Dim Spiel = Spielen(Of RaritätFenster)(Fenster, 7, Sub(F) Assert.NotEqual("", F.Label2.Text))
            Assert.Contains("T", CStr(Spiel.Tag))
            Assert.Equal(AlsPunkte(Spiel.Tag), Punkte(Fenster))
            Assert.Contains(ChPunkte(1) & ": " & Mid(Punkte(Fenster), 1, 1), Fenster.Label2.Text)
            Fenster.ListBox1.SelectedIndex = 0
            Assert.Equal("0000000000", Punkte(Fenster))
        End Using
    End Sub
End Class
