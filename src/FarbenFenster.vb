''' <summary>
''' Lets the user mix an opaque RGB colour with three scroll bars to match a randomly chosen preset
''' colour, then draws winning points based on how close the match is. Load paints the preset, hides
''' the result labels and shows the starting mix, and each scroll repaints the mix through
''' FarbeAnzeigen. Button1 scores and then disables itself, and Button2 closes the form. The form's
''' Tag holds ten T/F flags, one per point, and starts as all F.
''' </summary>
Public Class FarbenFenster


    Private Sub FarbenFenster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim r, g, b As Byte

        r = Zufallszahl(0, 255) 'Vorgabe-Farbe
        g = Now.Millisecond Mod 256
        ' Blue is taken from the seconds counted from day, hour, minute and second, reduced Mod
        ' 256 so that it fits in a Byte.
        b = (Now.Day * 86400 + Now.Hour * 3600 + Now.Minute * 60 + Now.Second) Mod 256
        Label2.BackColor = Color.FromArgb(255, r, g, b)

        Label7.Visible = False
        Label8.Visible = False
        Button1.Enabled = True
        Button2.Enabled = False

        'Ergebnis-Farbe
        FarbeAnzeigen()

        Me.Tag = "FFFFFFFFFF"
    End Sub

    Sub FarbeAnzeigen()
        ' The scroll bar values are passed straight through as colour components, so each bar must
        ' stay within 0 to 255 or FromArgb throws.
        Label6.BackColor = Color.FromArgb(255, HScrollBar1.Value, HScrollBar2.Value, HScrollBar3.Value)
    End Sub

    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll
        FarbeAnzeigen()
    End Sub

    Private Sub HScrollBar2_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar2.Scroll
        FarbeAnzeigen()
    End Sub

    Private Sub HScrollBar3_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar3.Scroll
        FarbeAnzeigen()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim abstand As Integer      'Farbabstand
        Dim ergebnis As Integer     'Anzahl der Ziehungen
        Dim nummer As Integer
        Dim punkte(10) As Boolean

        Button1.Enabled = False
        Button2.Enabled = True

        Label7.Visible = True
        Label8.Visible = True

        'Anzahl der Ziehungen aus dem Farbabstand berechnen
        ergebnis = 0

        'erst Rot
        abstand = Label2.BackColor.R - Label6.BackColor.R
        If abstand < 0 Then abstand = -abstand
        ' The division gives a fractional result that is rounded when it is stored in the Integer.
        ' A distance of 0 adds 3, 255 adds 0, and 128 gives 3 - 1.506 = 1.494, which adds 1.
        ergebnis = ergebnis + 3 - abstand / 85

        'dann Grün
        abstand = Label2.BackColor.G - Label6.BackColor.G
        If abstand < 0 Then abstand = -abstand
        ergebnis = ergebnis + 3 - abstand / 85

        'dann Blau
        abstand = Label2.BackColor.B - Label6.BackColor.B
        If abstand < 0 Then abstand = -abstand
        ergebnis = ergebnis + 3 - abstand / 85

        'Gewinner-Punkte ermitteln
        For i = 1 To ergebnis
            ' Repeated numbers fall on a point that is already won, so fewer than ergebnis points
            ' may be won. When ergebnis is 0, no point is won.
            nummer = Zufallszahl(1, 10)
            punkte(nummer) = True
        Next

        Label7.Text = ""
        Me.Tag = ""

        ' Index 0 of punkte is never read, and Tag gets exactly ten flags in point order.
        For i = 1 To 10
            If punkte(i) Then
                Label7.Text = Label7.Text & ChPunkte(i) & vbCrLf
                Me.Tag = Me.Tag & "T"
            Else
                Me.Tag = Me.Tag & "F"
            End If
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
