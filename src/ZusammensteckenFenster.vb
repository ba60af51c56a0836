''' <summary>
''' Lets the current player compare their star sign with another player's sign or with a random one.
''' On load it lists the other named players plus a random option. When a choice is made, it reads
''' two values from an ini file, one for each direction, and randomly marks points based on their
''' sum. The caller must set SpielerNamen, SpielerNr and Sternzeichen first. Index 0 of Sternzeichen
''' holds the random sign, and Me.Tag ends up as a ten-letter T/F record of the marked points.
''' </summary>
Public Class ZusammensteckenFenster
    Public SpielerNamen(6) As String
    Public Sternzeichen(6) As String
    Public SpielerNr As Integer
    Private Ini As New IniDatei

    Private Sub ZusammensteckenFenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        ComboBox1.Items.Clear()
        For i = 1 To 6
            ' Skips the current player and any empty name slot.
            If i <> SpielerNr And SpielerNamen(i) <> "" Then ComboBox1.Items.Add(SpielerNamen(i))
        Next
        ComboBox1.Text = "Zufälliges Sternzeichen"
        ComboBox1.Items.Add("Zufälliges Sternzeichen")
        ComboBox1.Enabled = True
        Label3.Text = "Ihr Sternzeichen:" & vbCrLf & Sternzeichen(SpielerNr)
        PictureBox1.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/generatoren/" & Sternzeichen(SpielerNr) & ".ico")
        Label2.Text = ""
        Label7.Text = ""
        Label4.Text = ""
        Label5.Text = ""
        PictureBox6.Visible = False
        Label9.Visible = False
        Label8.Visible = False
        ' Ten F's mean that no point is marked until a choice is made.
        Me.Tag = "FFFFFFFFFF"
        Button2.Enabled = False
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim TnNr As Integer, i As Integer, zz As Integer, cp(10) As Boolean
        Ini.Pfad = My.Application.Info.DirectoryPath & "/data/charaktere.ini"
        TnNr = 0
        ' Disabling the box allows only one comparison per opening.
        ComboBox1.Enabled = False
        For i = 1 To 6
            If ComboBox1.Text = SpielerNamen(i) Then
                TnNr = i
                Exit For
            End If
        Next
        If TnNr <> 0 Then Label4.Text = "Sternzeichen von " & ComboBox1.Text & ":" & vbCrLf & Sternzeichen(TnNr)
        ' If the chosen text is not a player's name, TnNr stays 0, so every lookup below uses the
        ' random sign stored in slot 0.
        If TnNr = 0 Then
            zz = Zufallszahl(1, 12)
            Me.Sternzeichen(0) = ZahlZuSternzeichen(zz)
            Label4.Text = "Zufälliges Sternzeichen: " & vbCrLf & Me.Sternzeichen(0)
        End If
        PictureBox6.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/generatoren/" & Sternzeichen(TnNr) & ".ico")
        PictureBox6.Visible = True
        ' Label2 is read with the player's sign as section and the other sign as key, and Label7
        ' the other way round.
        Label2.Text = Ini.WertLesen(Sternzeichen(SpielerNr), Sternzeichen(TnNr), "", 1024)
        Label7.Text = Ini.WertLesen(Sternzeichen(TnNr), Sternzeichen(SpielerNr), "", 1024)
        Button2.Enabled = True
        Label9.Visible = True
        Label8.Visible = True
        ' There is one draw for every 20 points of the sum. For example, 50+30=80 gives 4 draws,
        ' but repeated numbers hit the same slot, so fewer than 4 points can be marked.
        For k As Double = 1 To (Val(Label2.Text) + Val(Label7.Text)) / 20
            zz = Zufallszahl(1, 10)
            cp(zz) = True
        Next
        Label8.Text = ""
        Me.Tag = ""
        For i = 1 To 10
            If cp(i) = True Then
                Label8.Text = Label8.Text & ChPunkte(i) & vbCrLf
                Me.Tag = Me.Tag & "T"
            Else
                Me.Tag = Me.Tag & "F"
            End If
        Next
        Label5.Text = WerteTabelle(Val(Label2.Text) + Val(Label7.Text))
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
