Option Explicit On

Public Class SchnappFenster
  Dim Zeit As Integer                   'Verbleibende Zeit in Sekunden
  Dim Richtige As Integer               'Anzahl richtiger Symbole
  Dim Lösung As Integer


  ''' <summary>
  ''' Starts a 99-second round. Tag starts as ten F, so a caller reading it after the window is
  ''' closed early sees no points earned.
  ''' </summary>
  Private Sub SchnappFenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    '=== Grafik ausblenden
    PictureBox6.Image = Nothing
    PictureBox7.Image = Nothing

    '=== Button disablen
    Button2.Enabled = False

    '=== Variable initialisieren
    Zeit = 99                       'Restzeit 99 Sekunden
    Richtige = 0                    'Anzahl richtiger Symbole = 0
    Label1.Text = Richtige & vbCrLf & Zeit   'Anzeige der richtigen Symbole und Zeit

    '=== Meldungsfelder disablen
    Label8.Visible = False
    Label9.Visible = False

    '=== Timer aktivieren
    Timer1.Enabled = True

    '=== Versteckte Eigenschaft: Ergebnis
    Me.Tag = "FFFFFFFFFF"             'ungelöste Aufgaben auf F setzen
  End Sub


  Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    Zeit = Zeit - 1
    Label1.Text = Richtige & vbCrLf & Zeit   'Anzeige der richtigen Symbole und Zeit
    ' New symbols appear when Zeit reaches 96, 92, and so on down to 4 and 0. The first pair shows
    ' three seconds after loading, and until then Lösung is 0, so no click scores.
    If Zeit Mod 4 = 0 Then          'alle vier Sekunden neue Symbole anzeigen
      SymboleAnzeigen()
    End If
    ' This runs after SymboleAnzeigen on the last tick. Auswertung then clears the pair drawn at 0
    ' and resets Lösung, so that pair can never score.
    If Zeit = 0 Then
      Auswertung()
    End If
  End Sub


  Sub SymboleAnzeigen()
    '=== Prozedur zeigt zwei Symbole und ermittelt die Lösung
    Dim S1 As Integer               'Symbol 1
    Dim S2 As Integer               'Symbol 2
    Dim FS1 As Integer              'Farbe Symbol 1
    Dim FS2 As Integer              'Farbe Symbol 2
    Dim SBild As String             'Zu ladendes Symbol

    '=== Alle Booleans auf False setzen
    Dim Formen(5) As Boolean        'Form angezeigt?
    ' Index 0 is not used; shapes and colours count from 1.
    Dim Farben(5) As Boolean        'Farbe angezeigt?
    Dim i As Integer
    For i = 1 To 5
      Formen(i) = False
      Farben(i) = False
    Next

    '=== Zwei Formen anzeigen
    S1 = Zufallszahl(1, 5)
    Formen(S1) = True
    Do
      S2 = Zufallszahl(1, 5)
    Loop Until S2 <> S1
    Formen(S2) = True

    '=== Zwei Farben anzeigen
    Do
      FS1 = Zufallszahl(1, 5)
    Loop Until (FS1 <> SymbolFarbe(S1) And FS1 <> SymbolFarbe(S2))
    Farben(FS1) = True
    Do
      FS2 = Zufallszahl(1, 5)
    Loop Until (FS2 <> SymbolFarbe(S1) And FS2 <> SymbolFarbe(S2) And FS2 <> FS1)
    Farben(FS2) = True


    '=== Bilder anzeigen
    SBild = ""                      'Bildname aus Form und Farbe
    Select Case S1                  'Form des Symbols
      Case 1
        SBild = "Dreieck"
      Case 2
        SBild = "Kreis"
      Case 3
        SBild = "Kreuz"
      Case 4
        SBild = "Quadrat"
      Case 5
        SBild = "Stern"
    End Select
    Select Case FS1
      Case 1
        SBild = SBild & "Blau"
      Case 2
        SBild = SBild & "Gelb"
      Case 3
        SBild = SBild & "Grün"
      Case 4
        SBild = SBild & "Orange"
      Case 5
        SBild = SBild & "Rot"
    End Select
    ' The file name is the shape word plus the colour word. For example, S1 = 2 and FS1 = 1 load
    ' KreisBlau.emf from the schnappen folder beside the program.
    PictureBox7.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/schnappen/" & SBild & ".emf")

    SBild = ""                      'Bildname aus Form und Farbe
    Select Case S2                  'Form des Symbols
      Case 1
        SBild = "Dreieck"
      Case 2
        SBild = "Kreis"
      Case 3
        SBild = "Kreuz"
      Case 4
        SBild = "Quadrat"
      Case 5
        SBild = "Stern"
    End Select
    Select Case FS2
      Case 1
        SBild = SBild & "Blau"
      Case 2
        SBild = SBild & "Gelb"
      Case 3
        SBild = SBild & "Grün"
      Case 4
        SBild = SBild & "Orange"
      Case 5
        SBild = SBild & "Rot"
    End Select
    PictureBox6.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/schnappen/" & SBild & ".emf")


    '=== Lösung
    Lösung = 0
    ' Exactly two Formen and two Farben are True, so at most one line matches. The 30 lines cover
    ' every shape pair with each of its three allowed colour pairs, so Lösung always ends between
    ' 1 and 5. Example: shapes 1 and 2 exclude colours 3 and 2, leaving the pairs 1-4, 1-5 and
    ' 4-5.
    If Formen(1) And Formen(2) And Farben(1) And Farben(4) Then Lösung = 1
    If Formen(1) And Formen(2) And Farben(1) And Farben(5) Then Lösung = 3
    If Formen(1) And Formen(2) And Farben(4) And Farben(5) Then Lösung = 4
    If Formen(1) And Formen(3) And Farben(2) And Farben(4) Then Lösung = 1
    If Formen(1) And Formen(3) And Farben(2) And Farben(5) Then Lösung = 3
    If Formen(1) And Formen(3) And Farben(4) And Farben(5) Then Lösung = 5
    If Formen(1) And Formen(4) And Farben(1) And Farben(2) Then Lösung = 1
    If Formen(1) And Formen(4) And Farben(1) And Farben(5) Then Lösung = 5
    If Formen(1) And Formen(4) And Farben(2) And Farben(5) Then Lösung = 4
    If Formen(1) And Formen(5) And Farben(1) And Farben(2) Then Lösung = 3
    If Formen(1) And Formen(5) And Farben(1) And Farben(4) Then Lösung = 5
    If Formen(1) And Formen(5) And Farben(2) And Farben(4) Then Lösung = 4

    If Formen(2) And Formen(3) And Farben(3) And Farben(4) Then Lösung = 1
    If Formen(2) And Formen(3) And Farben(3) And Farben(5) Then Lösung = 3
    If Formen(2) And Formen(3) And Farben(4) And Farben(5) Then Lösung = 2
    If Formen(2) And Formen(4) And Farben(1) And Farben(3) Then Lösung = 1
    If Formen(2) And Formen(4) And Farben(1) And Farben(5) Then Lösung = 2
    If Formen(2) And Formen(4) And Farben(3) And Farben(5) Then Lösung = 4
    If Formen(2) And Formen(5) And Farben(1) And Farben(3) Then Lösung = 3
    If Formen(2) And Formen(5) And Farben(1) And Farben(4) Then Lösung = 2
    If Formen(2) And Formen(5) And Farben(3) And Farben(4) Then Lösung = 4

    If Formen(3) And Formen(4) And Farben(2) And Farben(3) Then Lösung = 1
    If Formen(3) And Formen(4) And Farben(2) And Farben(5) Then Lösung = 2
    If Formen(3) And Formen(4) And Farben(3) And Farben(5) Then Lösung = 5
    If Formen(3) And Formen(5) And Farben(2) And Farben(3) Then Lösung = 3
    If Formen(3) And Formen(5) And Farben(2) And Farben(4) Then Lösung = 2
    If Formen(3) And Formen(5) And Farben(3) And Farben(4) Then Lösung = 5

    If Formen(4) And Formen(5) And Farben(1) And Farben(2) Then Lösung = 2
    If Formen(4) And Formen(5) And Farben(1) And Farben(3) Then Lösung = 5
    If Formen(4) And Formen(5) And Farben(2) And Farben(3) Then Lösung = 4
  End Sub


  Sub Auswertung()
    '=== Zufällige Positionen für die verdienten Punkte belegen
    '===

    '=== 1. Deklaration
    Dim PMenge As Double              'Menge der Punkte, die du verdienst
    Dim Feld(10) As Boolean           'Feld mit Boolean-Werten für Zahlen
    Dim PZahl As Integer              'Potentielle Zahl


    '=== 2. Spiel beenden und Positionen zufällig belegen
    PictureBox6.Image = Nothing
    PictureBox7.Image = Nothing
    Lösung = 0

    Button2.Enabled = True
    ' Stopping the timer keeps Zeit from going below 0 and Auswertung from running twice.
    Timer1.Enabled = False
    Label9.Visible = True
    Label8.Visible = True

    ' This is floating division, and the Double loop below runs floor(Richtige / 6) times.
    ' Example: 13 right gives 2.17, so two draws; 5 right gives 0.83 and no draw.
    PMenge = Richtige / 6             'je sechs richtige Symbole ein Punkt
    For j As Double = 1 To PMenge     'für jeden verdienten Punkt
      PZahl = Zufallszahl(1, 10)        'Potentielle Zahl
      ' Two draws can hit the same position, which then counts once, so fewer points may show than
      ' were earned.
      Feld(PZahl) = True              'Position auf True setzen
    Next j

    '=== 3. Ergebnis anzeigen
    Label8.Text = ""
    ' Tag becomes ten letters, T or F for positions 1 to 10 in order.
    Me.Tag = ""
    For i As Integer = 1 To 10
      If Feld(i) = True Then
        Label8.Text = Label8.Text & ChPunkte(i) & vbCrLf
        Me.Tag = Me.Tag & "T"
      Else
        Me.Tag = Me.Tag & "F"
      End If
    Next
  End Sub

  ''' <summary>
  ''' Own colour number of each shape. The values 1 to 5 are all different, which the colour loops
  ''' rely on. Any other number gives 0.
  ''' </summary>
  Function SymbolFarbe(SymbolNr As Integer) As Integer
    '=== Gibt Primärfarbe zu einem symbol
    Select Case SymbolNr
      Case 1
        Return 3
      Case 2
        Return 2
      Case 3
        Return 1
      Case 4
        Return 4
      Case 5
        Return 5
      Case Else
        Return 0
    End Select
  End Function

  ''' <summary>
  ''' Any click ends the round: the images clear and Lösung drops to 0, so a second click on the
  ''' same pair scores nothing. The other four handlers work the same way.
  ''' </summary>
  Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
    If Lösung = 1 Then
      Richtige = Richtige + 1                   'Richtige Symbole + 1
      Label1.Text = Richtige & vbCrLf & Zeit    'Anzeige der richtigen Symbole und Zeit
    End If
    PictureBox6.Image = Nothing                 'Bilder wieder raus
    PictureBox7.Image = Nothing                 'Bilder wieder raus
    Lösung = 0
  End Sub

  Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
    If Lösung = 2 Then
      Richtige = Richtige + 1                   'Richtige Symbole + 1
      Label1.Text = Richtige & vbCrLf & Zeit    'Anzeige der richtigen Symbole und Zeit
    End If
    PictureBox6.Image = Nothing                 'Bilder wieder raus
    PictureBox7.Image = Nothing                 'Bilder wieder raus
    Lösung = 0
  End Sub

  Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
    If Lösung = 3 Then
      Richtige = Richtige + 1                   'Richtige Symbole + 1
      Label1.Text = Richtige & vbCrLf & Zeit    'Anzeige der richtigen Symbole und Zeit
    End If
    PictureBox6.Image = Nothing                 'Bilder wieder raus
    PictureBox7.Image = Nothing                 'Bilder wieder raus
    Lösung = 0
  End Sub

  Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
    If Lösung = 4 Then
      Richtige = Richtige + 1                   'Richtige Symbole + 1
      Label1.Text = Richtige & vbCrLf & Zeit    'Anzeige der richtigen Symbole und Zeit
    End If
    PictureBox6.Image = Nothing                 'Bilder wieder raus
    PictureBox7.Image = Nothing                 'Bilder wieder raus
    Lösung = 0
  End Sub

  Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
    If Lösung = 5 Then
      Richtige = Richtige + 1                   'Richtige Symbole + 1
      Label1.Text = Richtige & vbCrLf & Zeit    'Anzeige der richtigen Symbole und Zeit
    End If
    PictureBox6.Image = Nothing                 'Bilder wieder raus
    PictureBox7.Image = Nothing                 'Bilder wieder raus
    Lösung = 0
  End Sub

  Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
    Me.Close()                      'Schließe das Fenster
  End Sub
End Class
