''' <summary>
''' A 24-card memory game with a countdown, drawn as a 6-by-4 grid of picture boxes created at run
''' time. NeuesSpiel resets the counters, fills ListBox1 with the file paths from the memory folder
''' and has BilderLaden give 12 randomly drawn paths to two free slots each, stored in each card's
''' Tag. A click goes to KarteAufdecken, which shows the image; on a second card it locks all cards
''' and starts Timer2 for a match or Timer3 for a mismatch, and the tick reads the shared Index and
''' Aufgedeckt fields. Timer1 counts Zeit down from 99, and at zero or at 12 pairs Auswertung writes
''' a T/F result into the form's Tag.
''' </summary>
Public Class MemoryFenster
    Dim Geladen As Boolean
    ''' <summary>
    ''' Slot 0 stays unused, and cards are addressed 1 to 24.
    ''' </summary>
    Dim Karten(24) As PictureBox
    ''' <summary>
    ''' Aufgedeckt is the first face-up card, or 0 when there is none; Index is the last clicked
    ''' card.
    ''' </summary>
    Dim Zeit, Paare, Aufgedeckt, Index As Integer

    Private Sub MemoryFenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Sub BilderLaden()
        Dim Zufall, ZufallBild As Integer
        ' An empty Tag marks a free slot for the placement loop below.
        For i = 1 To 24 : Karten(i).Tag = "" : Next
        For i = 1 To 12
            ' The drawn path is removed at the end of the pass, so each path makes exactly one
            ' pair.
            Zufall = Zufallszahl(1, ListBox1.Items.Count)
            For j = 1 To 2
                Do
                    ZufallBild = Zufallszahl(1, 24)
                Loop Until Karten(ZufallBild).Tag = ""
                Karten(ZufallBild).Visible = True
                Karten(ZufallBild).Enabled = True
                Karten(ZufallBild).Image = Image.FromFile(My.Application.Info.DirectoryPath & "/deckblätter/memory.png")
                Karten(ZufallBild).Tag = ListBox1.Items(Zufall - 1)
            Next
            ListBox1.Items.RemoveAt(Zufall - 1)
        Next
    End Sub

    Sub KarteAufdecken(sender As Object, e As EventArgs)
        ' Clicks are ignored while a pair is still waiting for its timer.
        If Timer3.Enabled Or Timer2.Enabled Then Exit Sub
        For i = 1 To 24
            If sender Is Karten(i) Then Index = i : Exit For
        Next
        ' Clicking the already open first card again changes nothing.
        If Index = Aufgedeckt Then Exit Sub
        Karten(Index).Image = Image.FromFile(Karten(Index).Tag)
        If Aufgedeckt = 0 Then
            Aufgedeckt = Index
        Else
            ' Locking every card stops a third card being turned before the tick unlocks them.
            For i = 1 To 24 : Karten(i).Enabled = False : Next
            If Karten(Index).Tag = Karten(Aufgedeckt).Tag Then
                Timer2.Enabled = True
            Else
                Timer3.Enabled = True
            End If
        End If
    End Sub

    Sub Auswertung()
        Dim Zufall As Integer : Dim Punkte(10) As Boolean
        Timer1.Enabled = False : Timer2.Enabled = False : Timer3.Enabled = False
        For i = 1 To 24 : Karten(i).Enabled = False : Next
        Label9.Visible = True : Label8.Visible = True
        ' Paare / 2 is a Double, so 5 pairs gives 2 draws (i stops at 2 of 2.5); equal draws set
        ' the same point, so fewer points can result.
        For i = 1 To Paare / 2
            Zufall = Zufallszahl(1, 10)
            Punkte(Zufall) = True
        Next
        ' The form's Tag becomes ten characters, T for each drawn point and F otherwise.
        Label8.Text = "" : Tag = ""
        For i = 1 To 10
            If Punkte(i) = True Then
                Label8.Text = Label8.Text & ChPunkte(i) & vbCrLf : Tag = Tag & "T"
            Else
                Tag = Tag & "F"
            End If
        Next
        Button2.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Zeit = Zeit - 1
        Label2.Text = Paare & vbCrLf & Zeit
        If Zeit = 0 Then Auswertung()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        Karten(Index).Visible = False : Karten(Aufgedeckt).Visible = False
        Paare = Paare + 1 : Label2.Text = Paare & vbCrLf & Zeit
        If Paare = 12 Then Auswertung()
        Aufgedeckt = 0
        For i = 1 To 24 : Karten(i).Enabled = True : Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Timer3.Enabled = False
        Karten(Index).Image = Image.FromFile(My.Application.Info.DirectoryPath & "/deckblätter/memory.png")
        Karten(Aufgedeckt).Image = Image.FromFile(My.Application.Info.DirectoryPath & "/deckblätter/memory.png")
        Aufgedeckt = 0
        For i = 1 To 24 : Karten(i).Enabled = True : Next
    End Sub

    Sub NeuesSpiel()
        Dim Pfad As String
        Zeit = 99 : Paare = 0 : Aufgedeckt = 0 : Index = 0
        Label9.Visible = False : Label8.Visible = False

        ' Geladen ensures cards and Click handlers are added only once.
        If Not Geladen Then
            For i = 1 To 24
                Karten(i) = New PictureBox
                Karten(i).SizeMode = PictureBoxSizeMode.StretchImage
                Karten(i).Width = 59 : Karten(i).Height = 59
                ' Card 8: column 7 Mod 6 = 1 gives Left 90, and row Int(7/6) = 1 gives Top 78.
                Karten(i).Left = ((i - 1) Mod 6) * 65 + 25
                Karten(i).Top = Int((i - 1) / 6) * 65 + 13
                AddHandler Karten(i).Click, AddressOf KarteAufdecken
                Controls.Add(Karten(i))
            Next
            Geladen = True
        End If

        For i = 1 To 24
            Karten(i).Enabled = True
            Karten(i).Image = Image.FromFile(My.Application.Info.DirectoryPath & "/deckblätter/memory.png")
        Next

        ListBox1.Items.Clear()
        For Each Pfad In My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath & "/memory")
            ListBox1.Items.Add(Pfad)
        Next

        Tag = "FFFFFFFFFF"
        BilderLaden()

        Button2.Enabled = False
        Timer1.Enabled = True
    End Sub
End Class
