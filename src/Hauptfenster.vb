''' <summary>
''' The main window: up to six players with their star signs, a saying from the horoscope file for
''' the current player, and the games, whose Tag adds to that player's character points.
''' </summary>
Public Class Hauptfenster
    Dim Ini As New IniDatei
    Dim SpielerNamen(6) As String
    Dim Sternzeichen(6) As String
    ''' <summary>
    ''' The character points of each player: Punkte(Spieler, Nr) counts ChPunkte(Nr).
    ''' </summary>
    Dim Punkte(6, 10) As Integer
    ''' <summary>
    ''' The current player, 1 to 6; 0 while none is chosen.
    ''' </summary>
    Dim SpielerNr As Integer

    Private Sub Hauptfenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Randomize()
        For i = 1 To 12
            ComboBox1.Items.Add(ZahlZuSternzeichen(i))
        Next
        ComboBox1.SelectedIndex = 0
        ListBox2.SelectedIndex = 0
        If Not IO.File.Exists(My.Application.Info.DirectoryPath & "/data/Horoskop.ini") Then
            HoroskopDateiFenster.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Adds the player of the name box with the chosen sign; a blank name or a seventh player is
    ''' not added.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Nr As Integer = ListBox1.Items.Count + 1
        If Trim(TextBox1.Text) = "" Or Nr > 6 Then Exit Sub
        SpielerNamen(Nr) = TextBox1.Text
        Sternzeichen(Nr) = ComboBox1.Text
        ListBox1.Items.Add(TextBox1.Text)
        TextBox1.Text = ""
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        SpielerNr = ListBox1.SelectedIndex + 1
        Ini.Pfad = My.Application.Info.DirectoryPath & "/data/Horoskop.ini"
        Label1.Text = Sternzeichen(SpielerNr) & ":" & vbCrLf & Ini.WertLesen(Sternzeichen(SpielerNr), "Deutung" & Zufallszahl(0, 1023), "", 1024)
        PunkteAnzeigen()
    End Sub

    ''' <summary>
    ''' Plays the chosen game for the current player, then adds one point for every T in its Tag.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Spiel As Form
        Dim Eigen, Gegen As String
        If SpielerNr = 0 Then
            MsgBox("Bitte wählen Sie zuerst einen Spieler aus.")
            Exit Sub
        End If
        Select Case ListBox2.SelectedIndex
            Case 0
                Spiel = FarbenFenster
            Case 1
                Spiel = FalleFenster
            Case 2
                Spiel = GalgenFenster
            Case 3
                ' KampfFenster reads the first letters of the two elements from its Tag.
                Ini.Pfad = My.Application.Info.DirectoryPath & "/data/charaktere.ini"
                Eigen = Ini.WertLesen(Sternzeichen(SpielerNr), "Element", "", 1024)
                Do
                    Gegen = Ini.WertLesen(ZahlZuSternzeichen(Zufallszahl(1, 12)), "Element", "", 1024)
                Loop While Gegen = Eigen
                Spiel = KampfFenster
                Spiel.Tag = Mid(Eigen, 1, 1) & Mid(Gegen, 1, 1)
            Case 4
                Spiel = MatheFenster
            Case 5
                MemoryFenster.NeuesSpiel()
                Spiel = MemoryFenster
            Case 6
                PlanetenSchießenFenster.NeuesSpiel()
                Spiel = PlanetenSchießenFenster
            Case 7
                Spiel = RaritätFenster
            Case 8
                Spiel = SchätzenFenster
            Case 9
                Spiel = SchnappFenster
            Case 10
                Spiel = TrioFenster
            Case 11
                Spiel = WissenFenster
            Case Else
                ZusammensteckenFenster.SpielerNamen = SpielerNamen
                ZusammensteckenFenster.Sternzeichen = Sternzeichen
                ZusammensteckenFenster.SpielerNr = SpielerNr
                Spiel = ZusammensteckenFenster
        End Select
        Spiel.ShowDialog()
        For i = 1 To 10
            If Mid(Spiel.Tag, i, 1) = "T" Then Punkte(SpielerNr, i) += 1
        Next
        PunkteAnzeigen()
    End Sub

    Sub PunkteAnzeigen()
        Label2.Text = "Charakterpunkte von " & SpielerNamen(SpielerNr) & ":" & vbCrLf
        For i = 1 To 10
            Label2.Text &= ChPunkte(i) & ": " & Punkte(SpielerNr, i) & vbCrLf
        Next
    End Sub

    ''' <summary>
    ''' The stored position of planet Nr on the axis "Left" or "Top" in PlanetenSchießenFenster; 0
    ''' where none is stored.
    ''' </summary>
    Public Function PlanetenKoordinate(Nr As Integer, Achse As String) As Integer
        Ini.Pfad = My.Application.Info.DirectoryPath & "/data/planeten.ini"
        Return Val(Ini.WertLesen("Planet" & Nr, Achse, "", 1024))
    End Function
End Class
