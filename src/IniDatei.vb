''' <summary>
''' Reads and writes an INI file in UTF-8, as Windows' profile functions do: sections in brackets,
''' lines Schlüssel=Wert, names matched without regard to case.
''' </summary>
Public Class IniDatei
    Public Pfad As String

    ''' <summary>
    ''' The value of Schlüssel in Sektion, at most Größe - 1 characters; Standard where the file,
    ''' the section or the key is missing.
    ''' </summary>
    Public Function WertLesen(Sektion As String, Schlüssel As String, Standard As String, Größe As Integer) As String
        Dim Ende As Integer
        Dim Zeilen = Lesen()
        Dim Nr = Suchen(Zeilen, Sektion, Schlüssel, Ende)
        If Nr < 0 Then Return Standard
        Return Left(Trim(Mid(Zeilen(Nr), InStr(Zeilen(Nr), "=") + 1)), Größe - 1)
    End Function

    ''' <summary>
    ''' Sets Schlüssel in Sektion to Wert, adding the file, the section and the key as needed.
    ''' </summary>
    Public Sub WertSchreiben(Sektion As String, Schlüssel As String, Wert As String)
        Dim Ende As Integer
        Dim Zeilen = Lesen()
        Dim Nr = Suchen(Zeilen, Sektion, Schlüssel, Ende)
        If Nr >= 0 Then
            Zeilen(Nr) = Schlüssel & "=" & Wert
        ElseIf Ende >= 0 Then
            Zeilen.Insert(Ende, Schlüssel & "=" & Wert)
        Else
            Zeilen.Add("[" & Sektion & "]")
            Zeilen.Add(Schlüssel & "=" & Wert)
        End If
        IO.File.WriteAllLines(Pfad, Zeilen)
    End Sub

    Private Function Lesen() As List(Of String)
        If Not IO.File.Exists(Pfad) Then Return New List(Of String)
        Return New List(Of String)(IO.File.ReadAllLines(Pfad))
    End Function

    ''' <summary>
    ''' The line of Schlüssel in Sektion, or -1. Ende is the line behind the section's last entry,
    ''' where a new key goes, or -1 where the section is missing.
    ''' </summary>
    Private Function Suchen(Zeilen As List(Of String), Sektion As String, Schlüssel As String, ByRef Ende As Integer) As Integer
        Dim InSektion As Boolean
        Ende = -1
        For i = 0 To Zeilen.Count - 1
            Dim Zeile = Trim(Zeilen(i))
            If Zeile.StartsWith("[") Then
                InSektion = String.Equals(Zeile, "[" & Sektion & "]", StringComparison.OrdinalIgnoreCase)
                If InSektion Then Ende = i + 1
            ElseIf InSektion And Zeile <> "" Then
                Dim Gleich = InStr(Zeile, "=")
                If Gleich > 0 AndAlso String.Equals(Trim(Left(Zeile, Gleich - 1)), Schlüssel, StringComparison.OrdinalIgnoreCase) Then Return i
                Ende = i + 1
            End If
        Next
        Return -1
    End Function
End Class
