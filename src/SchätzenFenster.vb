''' <summary>
''' Runs a guessing round: on load it draws two random numbers 1–12, shows their ZahlZuSternzeichen
''' names and icons, and offers guesses 20 to 100. Button1 reads two scores from charaktere.ini,
''' looking up the pair in both orders, and compares the guess with their sum. The closer the guess,
''' the more random points it flags, recorded in Tag as a T/F string. Button2 only closes the form.
''' </summary>
Public Class SchätzenFenster
    Private Sub SchätzenFenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Zahl1 = Zufallszahl(1, 12)
        Zahl2 = Zufallszahl(1, 12)

        ComboBox1.Items.Clear()
        For i = 2 To 10
            ComboBox1.Items.Add(i * 10)
        Next
        ComboBox1.Text = "20"
        ComboBox1.Enabled = True

        Label3.Text = ZahlZuSternzeichen(Zahl1)
        PictureBox1.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/generatoren/" & ZahlZuSternzeichen(Zahl1) & ".ico")

        Label4.Text = ZahlZuSternzeichen(Zahl2)
        PictureBox6.Image = Image.FromFile(My.Application.Info.DirectoryPath & "/generatoren/" & ZahlZuSternzeichen(Zahl2) & ".ico")

        Label2.Text = ""
        Label7.Text = ""
        Label5.Text = ""

        Label9.Visible = False
        Label8.Visible = False

        ' Ten F letters, the same shape Button1 writes later, meaning no point 1 to 10 is flagged
        ' yet.
        Tag = "FFFFFFFFFF"

        Button1.Enabled = True
        Button2.Enabled = False
    End Sub

    Dim Zahl1, Zahl2 As Integer
    Dim Ini As New IniDatei

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim ChPunkte(10) As Boolean
        Dim Differenz As Integer
        Dim Zaehler As Double

        Ini.Pfad = My.Application.Info.DirectoryPath & "/data/charaktere.ini"
        Label2.Text = Ini.WertLesen(ZahlZuSternzeichen(Zahl1), ZahlZuSternzeichen(Zahl2), "", 1024)
        Label7.Text = Ini.WertLesen(ZahlZuSternzeichen(Zahl2), ZahlZuSternzeichen(Zahl1), "", 1024)

        ComboBox1.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = True

        Label9.Visible = True
        Label8.Visible = True

        ' The gap between the guess and the summed scores, made positive below; Val gives 0 for
        ' text that isn't a number.
        Differenz = Val(ComboBox1.Text) - (Val(Label2.Text) + Val(Label7.Text))
        If Differenz < 0 Then
            Differenz = -Differenz
        End If

        ' Example: guess 60 with scores 30 and 20 gives a gap of 10 and 7 draws. A gap of 80 or
        ' more gives no draws, and repeated draws set the same flag.
        Zaehler = (80 - Differenz) / 10

        For i = 1 To Zaehler
            Dim Zahl As Integer
            Zahl = Zufallszahl(1, 10)

            ChPunkte(Zahl) = True
        Next

        Label8.Text = ""
        Tag = ""
        For i = 1 To 10
            If ChPunkte(i) = True Then
                Label8.Text = Label8.Text & Module1.ChPunkte(i) & vbNewLine
                Tag = Tag & "T"
            Else
                Tag = Tag & "F"
            End If
        Next

        Label5.Text = WerteTabelle(Val(Label2.Text) + Val(Label7.Text))
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
