Imports System.Reflection

''' <summary>
''' What the tests share: the program's folder, private members of the windows, and a main window
''' whose games are played while their dialog is open.
''' </summary>
Module Hilfen
    Function Ordner() As String
        Return Orakel.My.MyProject.Application.Info.DirectoryPath
    End Function

    Function Feld(Objekt As Object, Name As String) As Object
        Return Objekt.GetType().GetField(Name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Objekt)
    End Function

    Sub FeldSetzen(Objekt As Object, Name As String, Wert As Object)
        Objekt.GetType().GetField(Name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Objekt, Wert)
    End Sub

    ''' <summary>
    ''' Calls a handler of the window, such as Timer1_Tick or PictureBox1_Click, as its event does.
    ''' </summary>
    Sub Auslösen(Objekt As Object, Name As String, Optional Sender As Object = Nothing)
        Objekt.GetType().GetMethod(Name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(Objekt, {Sender, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Shows the horoscope window and drives its timer through the 1024 sayings of Widder and the
    ''' first of Stier. The window is still open and writing.
    ''' </summary>
    Function HoroskopSchreiben() As HoroskopDateiFenster
        Dim Fenster As New HoroskopDateiFenster
        Fenster.Show()
        For i = 1 To 1025
            Auslösen(Fenster, "Timer1_Tick")
        Next
        Return Fenster
    End Function

    ''' <summary>
    ''' The main window as the program starts it, with a horoscope file beside the program, and the
    ''' given players, each a name and a sign; the first of them is the current one.
    ''' </summary>
    Function Hauptfenster(ParamArray Spieler() As String) As Hauptfenster
        If Not IO.File.Exists(Ordner() & "/data/Horoskop.ini") Then HoroskopSchreiben().Dispose()
        Dim Fenster = Orakel.My.MyProject.Forms.Hauptfenster
        Fenster.Show()
        For i = 0 To Spieler.Length - 1 Step 2
            Fenster.TextBox1.Text = Spieler(i)
            Fenster.ComboBox1.SelectedItem = Spieler(i + 1)
            Fenster.Button1.PerformClick()
        Next
        If Spieler.Length > 0 Then Fenster.ListBox1.SelectedIndex = 0
        Return Fenster
    End Function

    ''' <summary>
    ''' Plays game Nr of the main window's list: Zug makes the moves once the game's dialog is open,
    ''' then the dialog is closed. Message boxes are answered as they come up. Returns the game
    ''' window.
    ''' </summary>
    Function Spielen(Of T As Form)(Fenster As Hauptfenster, Nr As Integer, Zug As Action(Of T)) As T
        Dim Spiel As T = Nothing
        Fenster.ListBox2.SelectedIndex = Nr
        Using Meldungen = MeldungenSchließen(), Takt = Sobald(Of T)(
                Sub(F)
                    Spiel = F
                    Zug(F)
                    F.Close()
                End Sub)
            Fenster.Button2.PerformClick()
        End Using
        Return Spiel
    End Function

    ''' <summary>
    ''' Starts a timer that, once a window of type T is shown, stops and hands the window to Zug.
    ''' </summary>
    Function Sobald(Of T As Form)(Zug As Action(Of T)) As Timer
        Dim Takt As New Timer With {.Interval = 20}
        AddHandler Takt.Tick,
            Sub()
                Dim Offen = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(F) F.Visible)
                If Offen Is Nothing Then Exit Sub
                Takt.Stop()
                Zug(Offen)
            End Sub
        Takt.Start()
        Return Takt
    End Function

    ''' <summary>
    ''' Plays game Nr for Anna (Widder), or for the given players, with the winning moves of Zug:
    ''' the game's Tag awards points, and the main window counts them for the current player.
    ''' </summary>
    Function Gewinnen(Of T As Form)(Nr As Integer, Zug As Action(Of T), ParamArray Spieler() As String) As T
        Using Fenster = Hauptfenster(If(Spieler.Length > 0, Spieler, {"Anna", "Widder"}))
            Dim Spiel = Spielen(Fenster, Nr, Zug)
            Assert.Contains("T", CStr(Spiel.Tag))
            Assert.Equal(AlsPunkte(Spiel.Tag), Punkte(Fenster))
            Return Spiel
        End Using
    End Function

    ''' <summary>
    ''' Answers every message box that comes up until the returned timer is disposed.
    ''' </summary>
    Function MeldungenSchließen() As Timer
        Dim Takt As New Timer With {.Interval = 20}
        AddHandler Takt.Tick,
            Sub()
                For Each Offen As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Offen.GetType().Name = "MessageBoxForm" Then Offen.Close()
                Next
            End Sub
        Takt.Start()
        Return Takt
    End Function

    ''' <summary>
    ''' The current player's ten counts as digits, in the form of a Tag: "1" where "T".
    ''' </summary>
    Function Punkte(Fenster As Hauptfenster) As String
        Dim Zahlen(,) As Integer = Feld(Fenster, "Punkte")
        Dim Nr As Integer = Feld(Fenster, "SpielerNr")
        Punkte = ""
        For i = 1 To 10
            Punkte &= Zahlen(Nr, i)
        Next
    End Function

    Function AlsPunkte(Tag As String) As String
        Return Tag.Replace("T", "1").Replace("F", "0")
    End Function
End Module
