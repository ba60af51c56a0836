''' <summary>
''' Helpers shared by all windows: random numbers, text functions and the names behind the numbers
''' that the games use.
''' </summary>
Module Module1
    ''' <summary>
    ''' A random whole number from Von to Bis, both included. Hauptfenster seeds the generator once
    ''' at program start.
    ''' </summary>
    Function Zufallszahl(Von As Integer, Bis As Integer) As Integer
        Return Int((Bis - Von + 1) * Rnd()) + Von
    End Function

    ''' <summary>
    ''' The name of character point Nr, 1 to 10; the letter Nr of a game's Tag awards it.
    ''' </summary>
    Function ChPunkte(Nr As Integer) As String
        Return Choose(Nr, "Mut", "Geduld", "Fantasie", "Ehrgeiz", "Humor", "Treue", "Neugier", "Gelassenheit", "Charme", "Weisheit")
    End Function

    ''' <summary>
    ''' Text without the Anzahl characters that start at Position, counted from 1.
    ''' </summary>
    Function ZeichenLöschen(Text As String, Position As Integer, Anzahl As Integer) As String
        Return Left(Text, Position - 1) & Mid(Text, Position + Anzahl)
    End Function

    Function Kleinbuchstaben(Text As String) As String
        Return LCase(Text)
    End Function

    ''' <summary>
    ''' The star sign with number 1 to 12: the section names of the INI files and the icon names in
    ''' generatoren.
    ''' </summary>
    Function ZahlZuSternzeichen(Nr As Integer) As String
        Return Choose(Nr, "Widder", "Stier", "Zwillinge", "Krebs", "Löwe", "Jungfrau", "Waage", "Skorpion", "Schütze", "Steinbock", "Wassermann", "Fische")
    End Function

    ''' <summary>
    ''' A verdict on the sum of two compatibility values, each 10 to 50.
    ''' </summary>
    Function WerteTabelle(Summe As Integer) As String
        Select Case Summe
            Case Is < 40
                Return "Das passt schlecht."
            Case Is < 60
                Return "Das passt mäßig."
            Case Is < 80
                Return "Das passt gut."
            Case Is < 100
                Return "Das passt sehr gut."
            Case Else
                Return "Das passt perfekt!"
        End Select
    End Function

    ''' <summary>
    ''' The planet with number 1 to 8, as in planeten/planet1.ico to planet8.ico.
    ''' </summary>
    Function PlanetName(Nr As Integer) As String
        Return Choose(Nr, "Merkur", "Venus", "Erde", "Mars", "Jupiter", "Saturn", "Uranus", "Neptun")
    End Function

    ''' <summary>
    ''' The colour of Trio's card frame number 1 to 5, as in rahmen/&lt;Farbe&gt;.bmp.
    ''' </summary>
    Function RahmenFarbe(Nr As Integer) As String
        Return Choose(Nr, "Blau", "Gelb", "Grün", "Orange", "Rot")
    End Function
End Module
