''' <summary>
''' On load, fills Label2 with a random selection of ChPunkte entries from ten draws and stores the
''' result in Tag as ten T or F characters in slot order, the same scheme Auswertung uses.
''' </summary>
Public Class RaritätFenster
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub RaritätFenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Punktliste(10) As Boolean
        Dim Profi As Integer


        ' Repeated draws collapse onto one slot, so fewer than ten entries may be listed.
        For I = 1 To 10
            Profi = Zufallszahl(1, 10)
            Punktliste(Profi) = True
        Next
        Label2.Text = ""
        Tag = ""
        For I = 1 To 10
            If Punktliste(I) = True Then
                Label2.Text = Label2.Text & ChPunkte(I) & ControlChars.NewLine
                Tag = Tag & "T"
            Else
                Tag = Tag & "F"
            End If
        Next
    End Sub

End Class
