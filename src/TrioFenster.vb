''' <summary>
''' Runs a timed round on a 7 by 7 grid of digit cards. The player clicks three cards in a straight
''' line (vertical, horizontal or either diagonal) so that the first two digits multiplied, plus or
''' minus the third, equal the target shown in Label2. Load builds the grid once, resets the round
''' state and starts Timer1; each tick lowers Zeit, and at zero Auswertung locks the grid and turns
''' the hit count into randomly drawn features. KartenKlick collects clicks in KlickIndex and checks
''' each complete triple; on a hit it raises Gefunden and draws a new target through NächsteZahl.
''' The form's Tag holds the drawn features as a ten-letter T/F string.
''' </summary>
Public Class TrioFenster

    Dim Zahlenkarten(49) As Label
    ''' <summary>
    ''' Zeit is the remaining tick count, Zahl the current target and Gefunden the number of triples
    ''' found this round.
    ''' </summary>
    Dim Zeit, Zahl, Gefunden As Integer
    ''' <summary>
    ''' Holds the card indices of the current clicks in slots 1 to 3, in click order; slot 0 is not
    ''' used.
    ''' </summary>
    Dim KlickIndex(3) As Integer
    ''' <summary>
    ''' Number of clicks in the current triple; it runs from 0 to 3 and is set back to 0 after each
    ''' evaluation.
    ''' </summary>
    Dim Geklickt As Integer
    ''' <summary>
    ''' Guards KartenLaden so the labels are created and added to the form only on the first load.
    ''' </summary>
    Dim Geladen As Boolean

    Private Sub TrioFenster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim I As Integer
        ' On later loads the existing cards are reused, so their digits and frames stay the ones
        ' drawn the first time.
        If Geladen = False Then
            KartenLaden()
            Geladen = True
        End If
        ' Re-enables the cards, because Auswertung disabled them at the end of the previous round.
        For I = 1 To 49
            Zahlenkarten(I).Enabled = True
        Next
        ' The round lasts 99 timer ticks, shown as the countdown in Label2.
        Zeit = 99
        Gefunden = 0
        Geklickt = 0
        Button2.Enabled = False
        Label8.Visible = False
        Label9.Visible = False
        ' Ten F letters, one per feature slot, meaning no features drawn yet; Auswertung
        ' overwrites this string in the same format.
        Tag = "FFFFFFFFFF"
        ' Runs before the timer starts, so Label2 already shows a target and the starting counts
        ' before the first tick.
        NächsteZahl()
        Timer1.Enabled = True
    End Sub

    Sub KartenLaden()
        Dim Zz, Zf, I As Integer
        ' Zahlenkarten laden
        For I = 1 To 49
            ' Zz picks the frame picture through RahmenFarbe, and Zf becomes the card's digit; the
            ' checks in KartenKlick read only the digit.
            Zz = Zufallszahl(1, 5)
            Zf = Zufallszahl(1, 9)
            Zahlenkarten(I) = New Label
            Zahlenkarten(I).AutoSize = False
            Zahlenkarten(I).Width = 42
            Zahlenkarten(I).Height = 42
            Zahlenkarten(I).TextAlign = ContentAlignment.MiddleCenter
            ' The frame image is loaded from a rahmen folder beside the executable; Image.FromFile
            ' throws if the file is missing, which aborts the load.
            Zahlenkarten(I).Image = Drawing.Image.FromFile(My.Application.Info.DirectoryPath & "/rahmen/" & RahmenFarbe(Zz) & ".bmp")
            Zahlenkarten(I).Text = Zf
            Zahlenkarten(I).Font = Label2.Font
            ' Places the cards 42 pixels apart, seven per row. For I = 10, (10-1) Mod 7 = 2 gives
            ' Left 84, and Int(9/7) = 1 gives Top 42.
            Zahlenkarten(I).Left = ((I - 1) Mod 7) * 42
            Zahlenkarten(I).Top = Int((I - 1) / 7) * 42
            ' All 49 cards share one handler, which identifies the clicked card by comparing the
            ' sender with the array entries.
            AddHandler Zahlenkarten(I).Click, AddressOf KartenKlick
            Me.Controls.Add(Zahlenkarten(I))
        Next
    End Sub

    Sub NächsteZahl()
        ' Neue Zahl und Anzeige
        Zahl = Zufallszahl(1, 50)
        ' Label2 shows three lines: the target, the found count and the remaining time.
        ' Timer1_Tick rebuilds the same text on every tick.
        Label2.Text = Zahl & vbNewLine & Gefunden & vbNewLine & Zeit
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Zeitrunterzählen
        Zeit -= 1
        Label2.Text = Zahl & vbNewLine & Gefunden & vbNewLine & Zeit
        ' Load resets Zeit to 99 and each tick subtracts one, so this branch is reached once per
        ' round. The timer is stopped before the evaluation so it cannot trigger a second one.
        If Zeit = 0 Then
            Timer1.Enabled = False
            Auswertung()
        End If
    End Sub

    Sub Auswertung()
        Dim I, Z As Integer
        ' Slots 1 to 10 mark which features were drawn; the loops below never read slot 0.
        Dim Features(10) As Boolean
        Button2.Enabled = True
        Label9.Visible = True
        Label8.Visible = True
        ' Karten deaktivieren
        For I = 1 To 49
            ' Disabling the cards stops further clicks from changing Gefunden after the time has
            ' run out.
            Zahlenkarten(I).Enabled = False
        Next
        ' Features auslosen
        For I = 1 To Gefunden
            ' Makes one draw per found triple. Repeated values land in the same slot, so Gefunden
            ' = 3 with draws 2, 7, 2 sets only slots 2 and 7.
            Z = Zufallszahl(1, 10)
            Features(Z) = True
        Next
        ' Label8-Text zusammensetzen
        Label8.Text = ""
        Tag = ""
        For I = 1 To 10
            If Features(I) = True Then
                ' Each drawn feature's ChPunkte text gets its own line in Label8.
                Label8.Text &= ChPunkte(I) & vbNewLine
                Tag &= "T"
            Else
                Tag &= "F"
            End If
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Button2 is enabled only by Auswertung, so this route to closing the window opens up
        ' after the countdown has ended.
        Me.Close()
    End Sub


    Sub KartenKlick(sender As Object, e As EventArgs)
        Dim I, Lauf, Ist, I1, I2, I3, Erg1, Erg2 As Integer
        Dim L As Integer
        Dim Bool As Boolean

        ' Index der Angeklickten Karten speichern
        For I = 1 To 49
            ' Finds the clicked card's grid index by comparing references with the array.
            If sender Is Zahlenkarten(I) Then
                L = I
                Exit For
            End If
        Next
        ' Clicking the same card twice counts as two clicks. A triple with a repeated index
        ' matches none of the line patterns below, so it only uses up the attempt.
        Geklickt += 1
        KlickIndex(Geklickt) = L
        ' Die angeklickten Labels färben, auch eine Form, eine Bestätigung
        Zahlenkarten(L).ForeColor = Color.Violet
        ' Karten auswerten, nach Dudokus 3er Spielen
        If Geklickt = 3 Then ' Erst wenn drei Felder geklickt wurden, muss was ausgewertet werden
            ' Bool records a hit. Each later block runs only while it is still False, and the Exit
            ' For statements leave the loops as soon as it is set.
            Bool = False

            ' je 7 Senkrechte 
            For Lauf = 1 To 7
                ' Vertical triples: Lauf is the column (1 to 7), and Ist steps down through rows 0
                ' to 4, so Ist, Ist+7 and Ist+14 are three stacked cards; the largest start, 35,
                ' ends at 49.
                For Ist = Lauf To Lauf + 28 Step 7
                    ' Every block tests four click orders over the end cells a and c and the
                    ' middle cell b: a-b-c, a-c-b, c-b-a and c-a-b. The first two clicked digits
                    ' are multiplied and the third is added or subtracted, so a triple whose first
                    ' click is the middle card is not accepted.
                    If KlickIndex(1) = Ist And KlickIndex(2) = Ist + 7 And KlickIndex(3) = Ist + 14 Then
                        I1 = Val(Zahlenkarten(Ist).Text)
                        I2 = Val(Zahlenkarten(Ist + 7).Text)
                        I3 = Val(Zahlenkarten(Ist + 14).Text)
                        ' Example: digits 6, 4 and 7 clicked in this order give 6*4+7 = 31 and
                        ' 6*4-7 = 17, so a target of either 31 or 17 counts as a hit.
                        Erg1 = I1 * I2 + I3
                        Erg2 = I1 * I2 - I3
                        If Erg1 = Zahl Then Bool = True
                        If Erg2 = Zahl Then Bool = True
                        If Bool Then Exit For
                    End If
                    ' Checks the order a, c, b, in which the middle card is the one added or
                    ' subtracted.
                    If Bool = False Then
                        If KlickIndex(1) = Ist And KlickIndex(2) = Ist + 14 And KlickIndex(3) = Ist + 7 Then
                            I1 = Val(Zahlenkarten(Ist).Text)
                            I2 = Val(Zahlenkarten(Ist + 14).Text)
                            I3 = Val(Zahlenkarten(Ist + 7).Text)
                            Erg1 = I1 * I2 + I3
                            Erg2 = I1 * I2 - I3
                            If Erg1 = Zahl Then Bool = True
                            If Erg2 = Zahl Then Bool = True
                            If Bool Then Exit For
                        End If
                    Else
                        Exit For
                    End If
                    If Bool = False Then
                        If KlickIndex(1) = Ist + 14 And KlickIndex(2) = Ist + 7 And KlickIndex(3) = Ist Then
                            I1 = Val(Zahlenkarten(Ist + 14).Text)
                            I2 = Val(Zahlenkarten(Ist + 7).Text)
                            I3 = Val(Zahlenkarten(Ist).Text)
                            Erg1 = I1 * I2 + I3
                            Erg2 = I1 * I2 - I3
                            If Erg1 = Zahl Then Bool = True
                            If Erg2 = Zahl Then Bool = True
                            If Bool Then Exit For
                        End If
                    Else
                        Exit For
                    End If
                    If Bool = False Then
                        If KlickIndex(1) = Ist + 14 And KlickIndex(2) = Ist And KlickIndex(3) = Ist + 7 Then
                            I1 = Val(Zahlenkarten(Ist + 14).Text)
                            I2 = Val(Zahlenkarten(Ist).Text)
                            I3 = Val(Zahlenkarten(Ist + 7).Text)
                            Erg1 = I1 * I2 + I3
                            Erg2 = I1 * I2 - I3
                            If Erg1 = Zahl Then Bool = True
                            If Erg2 = Zahl Then Bool = True
                            If Bool Then Exit For
                        End If
                    Else
                        Exit For
                    End If
                Next
                If Bool Then Exit For
            Next


            ' je 5 Waagracht
            If Not Bool Then
                ' Horizontal triples: Lauf is the first index of each row (1, 8, ..., 43), and Ist
                ' covers columns 0 to 4, so Ist+2 never wraps into the next row.
                For Lauf = 1 To 43 Step 7
                    For Ist = Lauf To Lauf + 4
                        If KlickIndex(1) = Ist And KlickIndex(2) = Ist + 1 And KlickIndex(3) = Ist + 2 Then
                            I1 = Val(Zahlenkarten(Ist).Text)
                            I2 = Val(Zahlenkarten(Ist + 1).Text)
                            I3 = Val(Zahlenkarten(Ist + 2).Text)
                            Erg1 = I1 * I2 + I3
                            Erg2 = I1 * I2 - I3
                            If Erg1 = Zahl Then Bool = True
                            If Erg2 = Zahl Then Bool = True
                            If Bool Then Exit For
                        End If
                        If Bool = False Then
                            If KlickIndex(1) = Ist And KlickIndex(2) = Ist + 2 And KlickIndex(3) = Ist + 1 Then
                                I1 = Val(Zahlenkarten(Ist).Text)
                                I2 = Val(Zahlenkarten(Ist + 2).Text)
                                I3 = Val(Zahlenkarten(Ist + 1).Text)
                                Erg1 = I1 * I2 + I3
                                Erg2 = I1 * I2 - I3
                                If Erg1 = Zahl Then Bool = True
                                If Erg2 = Zahl Then Bool = True
                                If Bool Then Exit For
                            End If
                        End If
                        If Bool = False Then
                            If KlickIndex(1) = Ist + 2 And KlickIndex(2) = Ist + 1 And KlickIndex(3) = Ist Then
                                I1 = Val(Zahlenkarten(Ist + 2).Text)
                                I2 = Val(Zahlenkarten(Ist + 1).Text)
                                I3 = Val(Zahlenkarten(Ist).Text)
                                Erg1 = I1 * I2 + I3
                                Erg2 = I1 * I2 - I3
                                If Erg1 = Zahl Then Bool = True
                                If Erg2 = Zahl Then Bool = True
                                If Bool Then Exit For
                            End If
                        End If
                        If Bool = False Then
                            If KlickIndex(1) = Ist + 2 And KlickIndex(2) = Ist And KlickIndex(3) = Ist + 1 Then
                                I1 = Val(Zahlenkarten(Ist + 2).Text)
                                I2 = Val(Zahlenkarten(Ist).Text)
                                I3 = Val(Zahlenkarten(Ist + 1).Text)
                                Erg1 = I1 * I2 + I3
                                Erg2 = I1 * I2 - I3
                                If Erg1 = Zahl Then Bool = True
                                If Erg2 = Zahl Then Bool = True
                                If Bool Then Exit For
                            End If
                        End If
                    Next
                    If Bool Then Exit For
                Next
            End If

            ' je 6, d.h. 3 versetzte Senkrechte
            If Not Bool Then
                ' Diagonals running down to the right: each step of 8 moves one row down and one
                ' column right, so Lauf is limited to columns 1 to 5; the start 33 ends at 49.
                For Lauf = 1 To 5
                    For Ist = Lauf To Lauf + 28 Step 7
                        If KlickIndex(1) = Ist And KlickIndex(2) = Ist + 8 And KlickIndex(3) = Ist + 16 Then
                            I1 = Val(Zahlenkarten(Ist).Text)
                            I2 = Val(Zahlenkarten(Ist + 8).Text)
                            I3 = Val(Zahlenkarten(Ist + 16).Text)
                            Erg1 = I1 * I2 + I3
                            Erg2 = I1 * I2 - I3
                            If Erg1 = Zahl Then Bool = True
                            If Erg2 = Zahl Then Bool = True
                            If Bool Then Exit For
                        End If
                    Next
                    If Not Bool Then
                        For Ist = Lauf To Lauf + 28 Step 7
                            If KlickIndex(1) = Ist And KlickIndex(2) = Ist + 16 And KlickIndex(3) = Ist + 8 Then
                                I1 = Val(Zahlenkarten(Ist).Text)
                                I2 = Val(Zahlenkarten(Ist + 16).Text)
                                I3 = Val(Zahlenkarten(Ist + 8).Text)
                                Erg1 = I1 * I2 + I3
                                Erg2 = I1 * I2 - I3
                                If Erg1 = Zahl Then Bool = True
                                If Erg2 = Zahl Then Bool = True
                                If Bool Then Exit For
                            End If
                        Next
                    End If
                    If Not Bool Then
                        For Ist = Lauf To Lauf + 28 Step 7
                            If KlickIndex(1) = Ist + 16 And KlickIndex(2) = Ist + 8 And KlickIndex(3) = Ist Then
                                I1 = Val(Zahlenkarten(Ist + 16).Text)
                                I2 = Val(Zahlenkarten(Ist + 8).Text)
                                I3 = Val(Zahlenkarten(Ist).Text)
                                Erg1 = I1 * I2 + I3
                                Erg2 = I1 * I2 - I3
                                If Erg1 = Zahl Then Bool = True
                                If Erg2 = Zahl Then Bool = True
                                If Bool Then Exit For
                            End If
                        Next
                    End If
                    If Not Bool Then
                        For Ist = Lauf To Lauf + 28 Step 7
                            If KlickIndex(1) = Ist + 16 And KlickIndex(2) = Ist And KlickIndex(3) = Ist + 8 Then
                                I1 = Val(Zahlenkarten(Ist + 16).Text)
                                I2 = Val(Zahlenkarten(Ist).Text)
                                I3 = Val(Zahlenkarten(Ist + 8).Text)
                                Erg1 = I1 * I2 + I3
                                Erg2 = I1 * I2 - I3
                                If Erg1 = Zahl Then Bool = True
                                If Erg2 = Zahl Then Bool = True
                                If Bool Then Exit For
                            End If
                        Next
                    End If
                    If Bool Then Exit For
                Next
            End If

            ' je 4 zweimal versetzte Senkrechte
            If Not Bool Then
                ' Diagonals running down to the left: each step of 6 moves one row down and one
                ' column left, so Lauf starts at column 3; for Ist = 3 the cells are 3, 9 and 15.
                For Lauf = 3 To 7
                    For Ist = Lauf To Lauf + 28 Step 7
                        If KlickIndex(1) = Ist And KlickIndex(2) = Ist + 6 And KlickIndex(3) = Ist + 12 Then
                            I1 = Val(Zahlenkarten(Ist).Text)
                            I2 = Val(Zahlenkarten(Ist + 6).Text)
                            I3 = Val(Zahlenkarten(Ist + 12).Text)
                            Erg1 = I1 * I2 + I3
                            Erg2 = I1 * I2 - I3
                            If Erg1 = Zahl Then Bool = True
                            If Erg2 = Zahl Then Bool = True
                            If Bool Then Exit For
                        End If
                    Next
                    If Not Bool Then
                        For Ist = Lauf To Lauf + 28 Step 7
                            If KlickIndex(1) = Ist And KlickIndex(2) = Ist + 12 And KlickIndex(3) = Ist + 6 Then
                                I1 = Val(Zahlenkarten(Ist).Text)
                                I2 = Val(Zahlenkarten(Ist + 12).Text)
                                I3 = Val(Zahlenkarten(Ist + 6).Text)
                                Erg1 = I1 * I2 + I3
                                Erg2 = I1 * I2 - I3
                                If Erg1 = Zahl Then Bool = True
                                If Erg2 = Zahl Then Bool = True
                                If Bool Then Exit For
                            End If
                        Next
                    End If
                    If Not Bool Then
                        For Ist = Lauf To Lauf + 28 Step 7
                            If KlickIndex(1) = Ist + 12 And KlickIndex(2) = Ist + 6 And KlickIndex(3) = Ist Then
                                I1 = Val(Zahlenkarten(Ist + 12).Text)
                                I2 = Val(Zahlenkarten(Ist + 6).Text)
                                I3 = Val(Zahlenkarten(Ist).Text)
                                Erg1 = I1 * I2 + I3
                                Erg2 = I1 * I2 - I3
                                If Erg1 = Zahl Then Bool = True
                                If Erg2 = Zahl Then Bool = True
                                If Bool Then Exit For
                            End If
                        Next
                    End If
                    If Not Bool Then
                        For Ist = Lauf To Lauf + 28 Step 7
                            If KlickIndex(1) = Ist + 12 And KlickIndex(2) = Ist And KlickIndex(3) = Ist + 6 Then
                                I1 = Val(Zahlenkarten(Ist + 12).Text)
                                I2 = Val(Zahlenkarten(Ist).Text)
                                I3 = Val(Zahlenkarten(Ist + 6).Text)
                                Erg1 = I1 * I2 + I3
                                Erg2 = I1 * I2 - I3
                                If Erg1 = Zahl Then Bool = True
                                If Erg2 = Zahl Then Bool = True
                                If Bool Then Exit For
                            End If
                        Next
                    End If
                    If Bool Then Exit For
                Next
            End If

            ' Alle Label ohne Klick-Faktor setzen
            Geklickt = 0
            For I = 1 To 49
                Zahlenkarten(I).ForeColor = Drawing.Color.Black
            Next
            ' Bei einem Treffer eine neue Zahl bestimmen
            If Bool Then
                ' Only a hit advances the round: Gefunden grows, and NächsteZahl draws a new
                ' target and refreshes Label2 with the new count.
                Gefunden += 1
                NächsteZahl()
            End If

        End If
    End Sub

End Class
