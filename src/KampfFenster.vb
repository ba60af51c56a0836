''' <summary>
''' Runs a three-round element duel between the player's signs and the opposing signs, then awards
''' character points. Load reads the two letters in the form's Tag, picks from the INI file the
''' signs whose element starts with each letter, and shows them as three own and three enemy
''' pictures. Each click on an own picture is one round against a random remaining enemy picture,
''' scored from mutual INI values and tallied in the shared fields Punkte1, Punkte2 and Runde. After
''' the third round Auswertung shows the result, enables the close button and leaves the award in
''' Tag as ten T/F flags.
''' </summary>
Public Class KampfFenster
    Dim Ini As New IniDatei
    ''' <summary>
    ''' Rounds won by the player; Punkte2 counts rounds won by the enemy side, and draws add to
    ''' neither.
    ''' </summary>
    Dim Punkte1 As Integer
    Dim Punkte2 As Integer
    Dim EigenElement As String
    Dim GegenElement As String
    Dim Runde As Integer
    ''' <summary>
    ''' Scratch value for each sign's element read during Load, not a third side.
    ''' </summary>
    Dim NeutralElement As String
    Private Sub KampfFenster_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim Zaehler As Integer
        Dim SNR As String
        Me.Ini.Pfad = My.Application.Info.DirectoryPath & "/data/charaktere.ini"

        ' Zaehler is shared by both loops, so the enemy boxes are filled only for counts 4 to 6;
        ' the first loop must have found exactly three own signs for the enemy cases to line up.
        Zaehler = 0
        Runde = 0
        Punkte1 = 0
        Punkte2 = 0
        Label9.Visible = False
        Label8.Visible = False
        Button2.Enabled = False
        For i As Integer = 1 To 12
            SNR = ZahlZuSternzeichen(i)
            NeutralElement = Ini.WertLesen(SNR, "Element", "", 1024)
            ' Compares only the first letter of the element with the first Tag character, so
            ' element names must differ in their first letter.
            If Mid(NeutralElement, 1, 1) = Mid(Me.Tag, 1, 1) Then
                EigenElement = NeutralElement
                Zaehler = Zaehler + 1
                Select Case Zaehler
                    Case 1
                        PictureBox1.Visible = True
                        PictureBox1.Tag = SNR
                        ' The sign name doubles as the icon file name and is kept in Tag so the
                        ' click handlers can use it as an INI section and key.
                        PictureBox1.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/generatoren/" & SNR & ".ico")
                    Case 2
                        PictureBox2.Visible = True
                        PictureBox2.Tag = SNR
                        PictureBox2.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/generatoren/" & SNR & ".ico")
                    Case 3
                        PictureBox3.Visible = True
                        PictureBox3.Tag = SNR
                        PictureBox3.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/generatoren/" & SNR & ".ico")
                End Select
            End If
        Next
        For i As Integer = 1 To 12
            SNR = ZahlZuSternzeichen(i)
            NeutralElement = Ini.WertLesen(SNR, "Element", "", 1024)
            ' The second Tag character selects the enemy element the same way, filling boxes 6, 5
            ' and 4 in that order.
            If Mid(NeutralElement, 1, 1) = Mid(Me.Tag, 2, 1) Then
                GegenElement = NeutralElement
                Zaehler = Zaehler + 1
                Select Case Zaehler
                    Case 4
                        PictureBox6.Visible = True
                        PictureBox6.Tag = SNR
                        PictureBox6.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/generatoren/" & SNR & ".ico")
                    Case 5
                        PictureBox5.Visible = True
                        PictureBox5.Tag = SNR
                        PictureBox5.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/generatoren/" & SNR & ".ico")
                    Case 6
                        PictureBox4.Visible = True
                        PictureBox4.Tag = SNR
                        PictureBox4.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/generatoren/" & SNR & ".ico")
                End Select
            End If
        Next

        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""
        Label5.Text = ""
        Label6.Text = ""
        Label7.Text = ""

        ' Replaces the two-letter input with ten false flags, the same shape Auswertung writes, so
        ' Tag shows no points unless the player wins overall.
        Me.Tag = "FFFFFFFFFF"

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Dim Gegenwert As Integer
        Dim EigenSNR As String
        Dim GegenSNR As String
        Dim EigenWert As Integer

        Dim GegenWert2 As Integer

        ' Redraws until the number maps to a still-visible enemy box; at least one enemy box must
        ' be visible or this loop never ends.
        Do
            Gegenwert = Zufallszahl(1, 3)
        Loop Until (Gegenwert = 1 And PictureBox6.Visible = True) Or (Gegenwert = 2 And PictureBox5.Visible = True) Or (Gegenwert = 3 And PictureBox4.Visible = True)
        EigenSNR = PictureBox1.Tag
        GegenSNR = ""
        If Gegenwert = 1 Then GegenSNR = PictureBox6.Tag
        If Gegenwert = 2 Then GegenSNR = PictureBox5.Tag
        If Gegenwert = 3 Then GegenSNR = PictureBox4.Tag

        ' Reads section = own sign, key = enemy sign for the player's value, and the reverse pair
        ' for the enemy's value, so each matchup can give the two sides different strengths.
        Label2.Text = Ini.WertLesen(EigenSNR, GegenSNR, "", 1024)
        If Gegenwert = 1 Then Label7.Text = Ini.WertLesen(GegenSNR, EigenSNR, "", 1024)
        If Gegenwert = 2 Then Label6.Text = Ini.WertLesen(GegenSNR, EigenSNR, "", 1024)
        If Gegenwert = 3 Then Label5.Text = Ini.WertLesen(GegenSNR, EigenSNR, "", 1024)

        ' Val takes the leading number of the text, so a missing INI entry gives an empty string
        ' and counts as 0. Example: own value "7", enemy value "5" makes the player win the round
        ' and raises Punkte1 by one.
        EigenWert = Val(Label2.Text)
        GegenWert2 = 0
        If Gegenwert = 1 Then GegenWert2 = Val(Label7.Text)
        If Gegenwert = 2 Then GegenWert2 = Val(Label6.Text)
        If Gegenwert = 3 Then GegenWert2 = Val(Label5.Text)

        Runde = Runde + 1
        If EigenWert > GegenWert2 Then
            MsgBox("Ihr Element (" & EigenElement & ") het die " & Runde & ". Runde gwonnen.")
            Punkte1 = Punkte1 + 1
        ElseIf EigenWert < GegenWert2 Then
            MsgBox("Das feindliche Element (" & GegenElement & ") het die " & Runde & ". Runde gwonnen.")
            Punkte2 = Punkte2 + 1
        Else
            MsgBox("Die " & Runde & ". Runde ist unentscheiden.")
        End If

        ' Hiding both pictures removes them from later rounds; the draw loop above then skips the
        ' hidden enemy box.
        Label2.Text = ""
        PictureBox1.Visible = False
        Select Case Gegenwert
            Case 1
                Label7.Text = ""
                PictureBox6.Visible = False
            Case 2
                Label6.Text = ""
                PictureBox5.Visible = False
            Case 3
                Label5.Text = ""
                PictureBox4.Visible = False
        End Select

        ' The third click ends the game, and only then is the result evaluated.
        If Runde = 3 Then
            Auswertung()
        End If

    End Sub
    ''' <summary>
    ''' Turns the round tally into character points: only a strict win over the enemy gives points,
    ''' and Button2 becomes usable whatever the outcome.
    ''' </summary>
    Sub Auswertung()
        Dim erg As Integer
        ' Indices 0 to 10 exist; only 1 to 10 are read when building the result.
        Dim Punkt(10) As Boolean
        Button2.Enabled = True
        If Punkte1 > Punkte2 Then
            Label9.Visible = True
            Label8.Visible = True

            ' Makes two draws per won round, but repeated numbers set the same flag, so fewer
            ' distinct points can result. Example: two wins give four draws; if these are 3, 7, 3
            ' and 9, flags 3, 7 and 9 are set and Tag becomes "FFTFFFTFTF".
            For u As Integer = 1 To Punkte1 * 2
                erg = Zufallszahl(1, 10)
                Punkt(erg) = True
            Next u
            Label8.Text = ""

            ' Tag is rebuilt in slot order 1 to 10, one character per slot, with T for each
            ' awarded point whose name ChPunkte(i) is also listed in Label8.
            Me.Tag = ""
            For i As Integer = 1 To 10
                If Punkt(i) = True Then
                    Label8.Text = Label8.Text & ChPunkte(i) & vbNewLine
                    Me.Tag = Me.Tag & "T"
                Else
                    Me.Tag = Me.Tag & "F"
                End If
            Next i
        Else
            Label8.Visible = True
            Label8.Text = "Leider gibt es in diesem Spielzug keine Charakterpunkte."
        End If
    End Sub

    ''' <summary>
    ''' Same round logic as PictureBox1_Click, but using own picture 2 and Label3 for the player's
    ''' value.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Dim Gegenwert As Integer
        Dim EigenSNR As String
        Dim GegenSNR As String
        Dim EigenWert As Integer

        Dim GegenWert2 As Integer

        Do
            Gegenwert = Zufallszahl(1, 3)
        Loop Until (Gegenwert = 1 And PictureBox6.Visible = True) Or (Gegenwert = 2 And PictureBox5.Visible = True) Or (Gegenwert = 3 And PictureBox4.Visible = True)
        EigenSNR = PictureBox2.Tag
        GegenSNR = ""
        If Gegenwert = 1 Then GegenSNR = PictureBox6.Tag
        If Gegenwert = 2 Then GegenSNR = PictureBox5.Tag
        If Gegenwert = 3 Then GegenSNR = PictureBox4.Tag

        Label3.Text = Ini.WertLesen(EigenSNR, GegenSNR, "", 1024)
        If Gegenwert = 1 Then Label7.Text = Ini.WertLesen(GegenSNR, EigenSNR, "", 1024)
        If Gegenwert = 2 Then Label6.Text = Ini.WertLesen(GegenSNR, EigenSNR, "", 1024)
        If Gegenwert = 3 Then Label5.Text = Ini.WertLesen(GegenSNR, EigenSNR, "", 1024)

        EigenWert = Val(Label3.Text)
        GegenWert2 = 0
        If Gegenwert = 1 Then GegenWert2 = Val(Label7.Text)
        If Gegenwert = 2 Then GegenWert2 = Val(Label6.Text)
        If Gegenwert = 3 Then GegenWert2 = Val(Label5.Text)

        Runde = Runde + 1
        If EigenWert > GegenWert2 Then
            MsgBox("Ihr Element (" & EigenElement & ") het die " & Runde & ". Runde gwonnen.")
            Punkte1 = Punkte1 + 1
        ElseIf EigenWert < GegenWert2 Then
            MsgBox("Das feindliche Element (" & GegenElement & ") het die " & Runde & ". Runde gwonnen.")
            Punkte2 = Punkte2 + 1
        Else
            MsgBox("Die " & Runde & ". Runde ist unentscheiden.")
        End If

        Label3.Text = ""
        PictureBox2.Visible = False

        Select Case Gegenwert
            Case 1
                Label7.Text = ""
                PictureBox6.Visible = False
            Case 2
                Label6.Text = ""
                PictureBox5.Visible = False
            Case 3
                Label5.Text = ""
                PictureBox4.Visible = False
        End Select

        If Runde = 3 Then
            Auswertung()
        End If
    End Sub

    ''' <summary>
    ''' Same round logic as PictureBox1_Click, but using own picture 3 and Label4 for the player's
    ''' value.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Dim Gegenwert As Integer
        Dim EigenSNR As String
        Dim GegenSNR As String
        Dim EigenWert As Integer

        Dim GegenWert2 As Integer

        Do
            Gegenwert = Zufallszahl(1, 3)
        Loop Until (Gegenwert = 1 And PictureBox6.Visible = True) Or (Gegenwert = 2 And PictureBox5.Visible = True) Or (Gegenwert = 3 And PictureBox4.Visible = True)
        EigenSNR = PictureBox3.Tag
        GegenSNR = ""
        If Gegenwert = 1 Then GegenSNR = PictureBox6.Tag
        If Gegenwert = 2 Then GegenSNR = PictureBox5.Tag
        If Gegenwert = 3 Then GegenSNR = PictureBox4.Tag

        Label4.Text = Ini.WertLesen(EigenSNR, GegenSNR, "", 1024)
        If Gegenwert = 1 Then Label7.Text = Ini.WertLesen(GegenSNR, EigenSNR, "", 1024)
        If Gegenwert = 2 Then Label6.Text = Ini.WertLesen(GegenSNR, EigenSNR, "", 1024)
        If Gegenwert = 3 Then Label5.Text = Ini.WertLesen(GegenSNR, EigenSNR, "", 1024)

        EigenWert = Val(Label4.Text)
        GegenWert2 = 0
        If Gegenwert = 1 Then GegenWert2 = Val(Label7.Text)
        If Gegenwert = 2 Then GegenWert2 = Val(Label6.Text)
        If Gegenwert = 3 Then GegenWert2 = Val(Label5.Text)

        Runde = Runde + 1
        If EigenWert > GegenWert2 Then
            MsgBox("Ihr Element (" & EigenElement & ") het die " & Runde & ". Runde gwonnen.")
            Punkte1 = Punkte1 + 1
        ElseIf EigenWert < GegenWert2 Then
            MsgBox("Das feindliche Element (" & GegenElement & ") het die " & Runde & ". Runde gwonnen.")
            Punkte2 = Punkte2 + 1
        Else
            MsgBox("Die " & Runde & ". Runde ist unentscheiden.")
        End If

        Label4.Text = ""
        PictureBox3.Visible = False

        Select Case Gegenwert
            Case 1
                Label7.Text = ""
                PictureBox6.Visible = False
            Case 2
                Label6.Text = ""
                PictureBox5.Visible = False
            Case 3
                Label5.Text = ""
                PictureBox4.Visible = False
        End Select

        If Runde = 3 Then
            Auswertung()
        End If
    End Sub

    ''' <summary>
    ''' Enabled only by Auswertung, so the window can be closed this way only after the third round
    ''' has been scored.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
