''' <summary>
''' Runs one multiple-choice quiz round. On load it picks a question number via Zufallszahl up to
''' the count stored in the INI file, fills the question and four answer labels, and keeps the
''' answer letter. Each answer label's click passes its letter to Antwort, which locks all four
''' answers. On a correct pick, Antwort awards character points, lists them in Label7 and records
''' them in the form's Tag as a ten-letter T/F string. Button2 becomes usable only after an answer
''' and closes the form.
''' </summary>
Public Class WissenFenster

    Private Ini As New IniDatei
    Private Lösung As Char
    Private FrageNr As Integer
    Private MaxFragen As Integer

    Private Sub WissenFenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Ini.Pfad = My.Application.Info.DirectoryPath & "/data/allgemeinwissen.ini"
        ' Val yields 0 for an empty or non-numeric entry; questions are expected in sections named
        ' "Frage" plus the number.
        MaxFragen = Val(Ini.WertLesen("Fragen", "Max", "", 1024))
        ' Zufällige Frage auswählen:
        FrageNr = Zufallszahl(1, MaxFragen)
        ' Einlesen der Frage und Antworten:
        Label1.Text = Ini.WertLesen("Frage" & FrageNr, "Frage", "", 1024)
        Label2.Text = Ini.WertLesen("Frage" & FrageNr, "A", "", 1024)
        Label3.Text = Ini.WertLesen("Frage" & FrageNr, "B", "", 1024)
        Label4.Text = Ini.WertLesen("Frage" & FrageNr, "C", "", 1024)
        Label5.Text = Ini.WertLesen("Frage" & FrageNr, "D", "", 1024)
        ' Einlesen, ob A, B, C oder D 
        Lösung = Ini.WertLesen("Frage" & FrageNr, "Lösung", "", 1024)

        Label2.Enabled = True
        Label3.Enabled = True
        Label4.Enabled = True
        Label5.Enabled = True
        Label7.Visible = False
        Label8.Visible = False
        Button2.Enabled = False
        ' Ten "F"s mean no point awarded, which is what a wrong answer leaves behind.
        Tag = "FFFFFFFFFF"
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Antwort("A")
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Antwort("B")
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Antwort("C")
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        Antwort("D")
    End Sub

    Sub Antwort(Buchstabe As Char)
        Dim S, Anz As Integer
        Dim Chars(10) As Boolean

        Label2.Enabled = False
        Label3.Enabled = False
        Label4.Enabled = False
        Label5.Enabled = False
        Button2.Enabled = True
        If Buchstabe = Lösung Then
            ' Richtige Antwort
            Label8.Visible = True
            Label7.Visible = True

            ' Anzahl der zu vergebenden Charakterpunkte berechnen:
            Anz = 10 / MaxFragen * FrageNr
            ' Small ratios round to 0, so at least one draw happens.
            If Anz = 0 Then Anz = 1
            ' Die zu vergebenden Charakterpunkte als unsichtbare Liste erstellen
            For i = 1 To Anz
                ' Einen zufälligen Charakterpunkt auswählen:
                S = Zufallszahl(1, 10)
                ' Draws can hit the same index again, so fewer than Anz distinct points may
                ' result.
                Chars(S) = True
            Next
            ' Die gegebenen Freiheiten auflisten und im Tag vermerken
            Label7.Text = ""
            Tag = ""
            For i = 1 To 10
                If Chars(i) Then
                    Label7.Text &= ChPunkte(i) & vbNewLine
                    ' Tag position i is "T" exactly when ChPunkte(i) was listed.
                    Tag &= "T"
                Else
                    Tag &= "F"
                End If
            Next
        Else
            ' Falsche Antwort:
            Label7.Visible = True
            Label7.Text = "Leider gibt es in diesem Spielzug keine Charakterpunkte."
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
