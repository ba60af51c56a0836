' Runs a six-shot aiming game. NeuesSpiel places eight planet boxes and starts Timer1, which keeps
' nudging the mouse pointer, and ZielWählen names a random target planet. Each shot uses one round
' and adds up to 100 points based on distance to the target's centre, then picks the next target;
' a shot is either a click on the form background or on a planet box. After the last round,
' Auswertung stops the timer and turns the score into a random set of up to ten entries, recorded
' in Tag as T/F characters. Munition, Ziel and Punkte are shared by both click handlers, and while
' Munition is zero every click is ignored, including before NeuesSpiel has run.
Imports System.ComponentModel
Public Class PlanetenSchießenFenster
    Dim Ziele(8) As PictureBox
    Dim Munition As Integer
    Dim Geladen As Boolean
    Dim Ziel As Integer
    Dim Punkte As Integer
    Private Sub PlanetenSchießenFenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Public Sub NeuesSpiel() 'Bereitet alles auf ein nues Spiel vor
        'Vorbereitung für jeweils eine boxes wird nur einmal ausgeführt
        If Not Geladen Then 'Bereites vorbereitet
            For I = 1 To 8
                Ziele(I) = New PictureBox
                Ziele(I).SizeMode = PictureBoxSizeMode.StretchImage
                Ziele(I).BackColor = Color.Transparent
                Ziele(I).Width = 27
                Ziele(I).Height = 27
                Controls.Add(Ziele(I))
                AddHandler Ziele(I).Click, AddressOf PlanetenKlick
            Next
            Geladen = True
        End If
        For I = 1 To 8
            Ziele(I).Image = Image.FromFile(My.Application.Info.DirectoryPath & "/planeten/planet" & I & ".ico")
            Ziele(I).Visible = True
            Ziele(I).Left = Hauptfenster.PlanetenKoordinate(I, "Left")
            Ziele(I).Top = Hauptfenster.PlanetenKoordinate(I, "Top")
            Ziele(I).BringToFront()
            ' A planet whose coordinates from Hauptfenster are both 0 is placed at random instead,
            ' kept 27 pixels inside the width and height so the whole box fits.
            If ((Ziele(I).Left = 0) And (Ziele(I).Top = 0)) Then
                Ziele(I).Left = Zufallszahl(0, Width - 27)
                Ziele(I).Top = Zufallszahl(0, Height - 27)
            End If
        Next
        Label9.Visible = False
        Label8.Visible = False
        Button2.Enabled = False
        Munition = 6
        Punkte = 0
        ' Tag starts as ten F characters, one per slot that Auswertung later rewrites.
        Tag = "FFFFFFFFFF"
        Cursor = Cursors.Cross
        ZielWählen()
        Timer1.Enabled = True
    End Sub
    Public Sub ZielWählen()
        Ziel = Zufallszahl(1, 8)

        Label3.Text = "Schieße auf folgenden Planeten: " & PlanetName(Ziel)
        Label1.Text = "Verbleibnende Munition: " & Munition
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each tick moves the pointer by a Zufallszahl offset per axis, so the aim drifts while
        ' the timer runs.
        Cursor.Position = New Point(Cursor.Position.X + Zufallszahl(-13, 13), Cursor.Position.Y + Zufallszahl(-13, 13))
    End Sub
    Private Sub PlanetenSchießenFenster_Click(sender As Object, e As EventArgs) Handles MyBase.Click
        If Munition = 0 Then 'Wenn nicht mehr geschossen werden kann, wird ignoriert
            Return
        End If
        ' Pixel distance from the click point, converted to form coordinates, to the centre of the
        ' target box.
        Dim AbstandZumZiel As Integer = CInt(Math.Sqrt((PointToClient(Cursor.Position).X - (Ziele(Ziel).Left + (Ziele(Ziel).Width / 2))) ^ 2 + (PointToClient(Cursor.Position).Y - (Ziele(Ziel).Top + (Ziele(Ziel).Height / 2))) ^ 2))
        ' Points fall linearly with distance relative to form width: with Width 800 and a distance
        ' of 200, 100 − 0.125 × 200 adds 75, while distances above Width subtract points.
        Punkte = CInt(Punkte + 100 - (100 / Width) * AbstandZumZiel)

        Munition -= 1
        Label1.Text = "Verbleibnende Munition: " & Munition
        Label4.Text = "Punkte: " & Punkte
        If Munition = 0 Then
            Auswertung()
        Else
            ZielWählen()
        End If
    End Sub
    Public Sub Auswertung()
        Dim Profi As Integer
        Dim Punktliste(10) As Boolean
        Dim AnzahlPunkte As Double
        Timer1.Enabled = False
        Button2.Enabled = True
        Label9.Visible = True
        Label8.Visible = True
        AnzahlPunkte = Punkte / 100
        ' One draw per full 100 points: Punkte 450 gives 4.5, so the loop runs four times;
        ' repeated draws land on the same slot, so fewer slots may be set, and below 100 points
        ' none are.
        For Durchlauf As Double = 1 To AnzahlPunkte
            Profi = Zufallszahl(1, 10)
            Punktliste(Profi) = True
        Next

        Label8.Text = ""
        Tag = ""

        Cursor = Cursors.Default

        ' Lists ChPunkte for each set slot and rebuilds Tag with one T or F per slot, 1 to 10.
        For I = 1 To 10
            If Punktliste(I) = True Then
                Label8.Text = Label8.Text & ChPunkte(I) & ControlChars.NewLine
                Tag = Tag & "T"
            Else
                Tag = Tag & "F"
            End If
        Next
    End Sub
    Public Sub PlanetenKlick(sender As Object, e As EventArgs)
        If Munition = 0 Then 'Wenn nicht mehr geschossen werden kann, wird ignoriert
            Return
        End If

        Dim Zielübereinstimmung As Integer
        Dim AbstandZumZiel As Integer
        For I = 1 To 8
            ' Finds which of the eight boxes raised the click.
            If sender Is Ziele(I) Then
                Zielübereinstimmung = I
                Exit For
            End If
        Next
        ' Hitting the named planet gives the full 100; any other planet scores like a background
        ' click, by the distance between the two box centres.
        If (Zielübereinstimmung = Ziel) Then
            Punkte += 100
        Else
            AbstandZumZiel = CInt(Math.Sqrt(((Ziele(Zielübereinstimmung).Left + (Ziele(Zielübereinstimmung).Width / 2)) - (Ziele(Ziel).Left + (Ziele(Ziel).Width / 2))) ^ 2 + ((Ziele(Zielübereinstimmung).Top + (Ziele(Zielübereinstimmung).Width / 2)) - (Ziele(Ziel).Top + (Ziele(Ziel).Height / 2))) ^ 2))
            Punkte = CInt(Punkte + 100 - (100 / Width) * AbstandZumZiel)
        End If

        Munition -= 1
        Label1.Text = "Verbleibnende Munition: " & Munition
        Label4.Text = "Punkte: " & Punkte
        If Munition = 0 Then
            Auswertung()
        Else
            ZielWählen()
        End If
    End Sub
    ''' <summary>
    ''' Stops Timer1 so the pointer is no longer moved after the window closes.
    ''' </summary>
    Private Sub PlanetenSchießenFenster_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Timer1.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
