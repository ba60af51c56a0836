''' <summary>
''' Shows a randomly chosen task read from an ini file and checks the user's numeric answer against
''' its stored solution. On a correct answer it draws six random values from 1 to 10, lists a
''' ChPunkte entry for each distinct one, and records the result in Tag as ten characters of T or F.
''' Button1 allows a single answer, and Button2 then closes the form.
''' </summary>
Public Class MatheFenster
    Dim Ini As New IniDatei

    Dim Lösung As Integer

    Private Sub MatheFenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Wert, Maximum As Integer

        Ini.Pfad = My.Application.Info.DirectoryPath & "/data/mathematik.ini"

        Maximum = Val(Ini.WertLesen("Aufgaben", "Max", "", 1024))
        Wert = Zufallszahl(1, Maximum)
        Label2.Text = Ini.WertLesen("Aufgabe" & Wert, "Text", "", 1024)
        Lösung = Val(Ini.WertLesen("Aufgabe" & Wert, "Lösung", "", 1024))

        Label7.Visible = False
        Label8.Visible = False
        NumericUpDown1.Value = 0
        Button1.Enabled = True
        Button2.Enabled = False
        ' Before any answer, Tag holds ten F characters, one for each possible draw.
        Tag = "FFFFFFFFFF"
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Wert As Integer
        Dim was(10) As Boolean

        ' Disabling Button1 first means only one answer counts.
        Button1.Enabled = False
        Button2.Enabled = True

        If NumericUpDown1.Value = Lösung Then
            Label8.Visible = True
            Label7.Visible = True

            ' Draws can repeat, so between one and six of the flags end up set; index 0 of was is
            ' never used.
            For i = 1 To 6
                Wert = Zufallszahl(1, 10)
                was(Wert) = True
            Next

            Label7.Text = ""
            Tag = ""

            ' For example, draws 2, 5, 2, 5, 5, 2 give Tag "FTFFTFFFFF".
            For i = 1 To 10
                If was(i) Then
                    Label7.Text = Label7.Text & ChPunkte(i) & vbCrLf
                    Tag = Tag & "T"
                Else
                    Tag = Tag & "F"
                End If
            Next
        Else
            Label7.Visible = True
            Label7.Text = "Leider gibt es in diesem Spielzug keine Charakterpunkte."
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
