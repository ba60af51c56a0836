''' <summary>
''' Runs one round of a hangman-style word game. On load it reads the word stored under a numbered
''' key in an INI file and shows it masked as underscores. Each Button1 guess reveals matching
''' positions or adds a miss, and each miss shows one more gallows label. When no underscore remains
''' or the eleventh miss is reached, Auswertung locks input and, on a win, draws points that it
''' lists in Label14 and records in Tag. Button2 then closes the form.
''' </summary>
Public Class GalgenFenster
    ''' <summary>
    ''' Holds the word being guessed. Each guessed position is overwritten with "•", so guessing the
    ''' same letter again finds nothing and counts as a miss.
    ''' </summary>
    Dim KontrollWort As String
    ''' <summary>
    ''' Always the same length as KontrollWort, with "_" marking each position not yet revealed.
    ''' </summary>
    Dim TafelWort As String
    Dim Ini As New IniDatei
    Dim FehlerPunkte As Integer
    Private Sub GalgenFenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Zeile As Integer

        Ini.Pfad = My.Application.Info.DirectoryPath & "/data/wortschatz.ini"
        Zeile = Zufallszahl(0, 23983)
        ' Format pads the number to five digits, so 42 reads key "Wort00042". If the key is
        ' missing and the default "" comes back, the board is empty, and the first guess ends the
        ' round.
        KontrollWort = Ini.WertLesen("Wortschatz", "Wort" & Format(Zeile, "0000#"), "", 1024)
        TafelWort = ""
        FehlerPunkte = 0
        For i As Integer = 1 To Len(KontrollWort)
            TafelWort &= "_"
        Next
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        Label12.Visible = False
        Label13.Visible = False
        Label14.Visible = False
        Label15.Visible = False
        ComboBox1.Enabled = True
        Button1.Enabled = True
        Button2.Enabled = False
        ' Ten "F" characters, the same shape that Auswertung writes when a round is won.
        Tag = "FFFFFFFFFF"
        WortAnzeigen()
    End Sub
    Public Sub WortAnzeigen()
        Label1.Text = TafelWort
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim gefunden As Boolean
        For A As Integer = 1 To Len(KontrollWort)
            ' Compares each single character with the whole ComboBox text, so text longer than one
            ' character never matches in this pass.
            If Mid(KontrollWort, A, 1) = ComboBox1.Text Then
                gefunden = True
                Mid(TafelWort, A, 1) = Mid(KontrollWort, A, 1)
                Mid(KontrollWort, A, 1) = "•"
            End If
        Next
        For A As Integer = 1 To Len(KontrollWort)
            ' Positions already taken by the first pass now hold "•", so they are not counted
            ' twice.
            If Mid(KontrollWort, A, 1) = Kleinbuchstaben(Mid(ComboBox1.Text, 1, 1)) Then
                gefunden = True
                Mid(TafelWort, A, 1) = Mid(KontrollWort, A, 1)
                Mid(KontrollWort, A, 1) = "•"
            End If
        Next
        If gefunden = False Then
            FehlerPunkte += 1
            GalgenAnzeigen()
        End If
        WortAnzeigen()
        ' A round ends on a full reveal or on the eleventh miss. The eleventh miss leads
        ' Auswertung into its no-points branch.
        If InStr(TafelWort, "_") = 0 Or FehlerPunkte = 11 Then
            Auswertung()
        End If
    End Sub
    Public Sub Auswertung()
        Dim Punkte(10) As Boolean
        Dim D As Integer
        Dim PunkteAnzahl As Integer
        ComboBox1.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = True
        If FehlerPunkte < 11 Then
            ' Integer assignment rounds the product, so a 6-letter word gives 10 / 26 × 20 ≈ 7.7,
            ' which becomes 8 draws, and a 13-letter word gives 5. An empty word gives 10.
            PunkteAnzahl = 10 / 26 * (26 - Len(TafelWort))
            ' A 26-letter word gives 0 here, which is raised to one draw.
            If PunkteAnzahl = 0 Then PunkteAnzahl = 1
            For A As Integer = 1 To PunkteAnzahl
                D = Zufallszahl(1, 10)
                ' Repeated values of D hit the same slot, so fewer distinct points than
                ' PunkteAnzahl can result.
                Punkte(D) = True
            Next
            Label14.Text = ""
            Tag = ""
            Label14.Visible = True
            Label15.Visible = True
            ' Slots 2 and 5 set give Tag "FTFFTFFFFF".
            For bb As Integer = 1 To 10
                If Punkte(bb) = True Then
                    Label14.Text &= ChPunkte(bb) & ControlChars.CrLf
                    Tag &= "T"
                Else
                    Tag &= "F"
                End If
            Next
        Else
            Label14.Visible = True
            Label14.Text = "Leider gibt es in diesem Spielzug keine Charakterpunkte."
        End If
    End Sub
    Public Sub GalgenAnzeigen()
        ' Labels are only ever made visible here, so earlier gallows parts stay shown.
        Select Case FehlerPunkte
            Case 1
                Label3.Visible = True
            Case 2
                Label4.Visible = True
            Case 3
                Label5.Visible = True
            Case 4
                Label6.Visible = True
            Case 5
                Label7.Visible = True
            Case 6
                Label8.Visible = True
            Case 7
                Label9.Visible = True
            Case 8
                Label10.Visible = True
            Case 9
                Label11.Visible = True
            Case 10
                Label12.Visible = True
            Case 11
                Label13.Visible = True
        End Select
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
