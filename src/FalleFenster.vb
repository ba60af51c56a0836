Public Class FalleFenster
    Dim ZahlenStöpsel(20) As Label
    Dim Zeit As Integer
    Dim Zahl As Integer
    Dim Geladen As Boolean
    Dim ZahlKette As String
    Dim Index As Integer

    Private Sub FalleFenster_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Geladen = False Then
            ZahlenLaden()
            Geladen = True
        End If
        ' ZahlenStöpseln uses up this string, so it must be rebuilt before every round.
        ZahlKette = ""
        For c As Integer = 1 To 20
            ' Each number c is stored as the character Chr(c + 34), so the string holds one
            ' character per number 1 to 20.
            ZahlKette &= Chr(c + 34)
        Next
        ZahlenStöpseln()
        Zeit = 99
        Zahl = 1
        Button2.Enabled = False
        Label8.Visible = False
        Label9.Visible = False
        Tag = "FFFFFFFFFF"
        Timer1.Enabled = True
    End Sub

    Sub ZahlenLaden()                                                'Beim Starten nur einmal drüberlaufen und die 20 Label-Objekte erstellen
        For c As Integer = 1 To 20
            ZahlenStöpsel(c) = New System.Windows.Forms.Label
            With ZahlenStöpsel(c)
                .AutoSize = False
                .Width = 38
                .Height = 25
                .TextAlign = ContentAlignment.MiddleCenter
                .Font = Label8.Font
                ' Five columns of 38 by 25 pixels, e.g. c = 7 gives Left 38, Top 25.
                .Left = ((c - 1) Mod 5) * 38
                .Top = Int((c - 1) / 5) * 25
                .ForeColor = Color.Lime
                .BackColor = Color.Transparent
                .BorderStyle = BorderStyle.FixedSingle
                AddHandler .Click, AddressOf StöpselKlick
                Me.Controls.Add(ZahlenStöpsel(c))
            End With
        Next c
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Zeit -= 1
        Label2.Text = Zahl & vbCrLf & Zeit
        ' Starting at 99, this is reached after 99 one-second ticks.
        If Zeit = 0 Then                                             'Vorzeitiges Auswerten der Fallensituation bei Zeitablauf
            Auswertung()
        End If
    End Sub

    Sub ZahlenStöpseln()
        Dim Welche As Integer
        For c As Integer = 1 To 20
            Welche = Zufallszahl(1, Len(ZahlKette))
            ' Removing the drawn character keeps numbers from repeating, so the 20 labels get a
            ' shuffle of 1 to 20.
            ZahlenStöpsel(c).Tag = Asc(Mid(ZahlKette, Welche, 1)) - 34
            ZahlKette = ZeichenLöschen(ZahlKette, Welche, 1)
            ZahlenStöpsel(c).Visible = True
            ZahlenStöpsel(c).Text = "x"
            ZahlenStöpsel(c).Enabled = True
        Next
    End Sub

    Sub StöpselKlick(sender As Object, e As EventArgs)
        ' A number still shown from the click before is covered before Index moves on.
        If Timer2.Enabled Then Timer2_Tick(Timer2, EventArgs.Empty)
        For c As Integer = 1 To 20
            If sender Is ZahlenStöpsel(c) Then
                Index = c
                Exit For
            End If
        Next
        ZahlenStöpsel(Index).Text = ZahlenStöpsel(Index).Tag
        If Val(ZahlenStöpsel(Index).Tag) = Zahl Then                 'Wenn die Zahl stimmt, dann soll diese verschwinden, ansonsten wird sie nur kurz aufgedeckt
            ZahlenStöpsel(Index).Visible = False
            Zahl += 1
            Label2.Text = Zahl & vbCrLf & Zeit
            If Zahl = 21 Then                                        'Wenn die 20 Zahlen weg sind, dann kann man ausrechnen, wie viele PUnkte man erhält
                Auswertung()
            End If
        End If
        Timer2.Enabled = True
    End Sub

    Sub Auswertung()
        Dim Welche As Integer
        Dim Punkte(20) As Boolean
        ' Stopping both timers keeps Auswertung from running a second time.
        Timer1.Enabled = False
        Timer2.Enabled = False
        For c As Integer = 1 To 20
            ZahlenStöpsel(c).Enabled = False
        Next
        Label9.Visible = True
        Label8.Visible = True
        ' One random draw per four numbers found, e.g. 20 found gives 5 draws and 7 found gives 1
        ' (c = 2 exceeds 1.75); repeated draws give fewer distinct points.
        For c As Double = 1 To ((Zahl - 1) / 4)
            Welche = Zufallszahl(1, 10)
            Punkte(Welche) = True
        Next
        Label8.Text = ""
        ' Tag holds one T or F per point slot 1 to 10.
        Tag = ""
        For c As Integer = 1 To 10
            If Punkte(c) = True Then
                Label8.Text &= ChPunkte(c) & vbCrLf
                Tag &= "T"
            Else
                Tag &= "F"
            End If
        Next
        Button2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick 'durch diesen Timer wird sichergestellt, dass die offenliegende Zahl für kurze Zeit sichtbar ist
        Timer2.Enabled = False
        ZahlenStöpsel(Index).Text = "x"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

End Class
