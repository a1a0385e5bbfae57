Imports System.IO

Namespace workIni

    ''' <summary>
    ''' Nastavení v textovém ini souboru: řádek [sekce] a pod ním řádky klíč=hodnota. Soubor se čte
    ''' a zapisuje při každém volání a vznikne při prvním zápisu. Sekce a klíče se porovnávají bez
    ''' ohledu na velikost písmen.
    ''' </summary>
    Public Class IniReader

        ''' <summary>
        ''' Path of the ini file; nothing is cached, so changes made to the file by anyone else show
        ''' up on the next call.
        ''' </summary>
        Private ReadOnly cesta As String

        Public Sub New(ByVal cesta As String)
            Me.cesta = cesta
        End Sub

        ''' <summary>
        ''' A missing file reads as no lines, so every Read gives its default and the first Write
        ''' creates a file holding only the new section.
        ''' </summary>
        Private Function NačístŘádky() As List(Of String)
            If File.Exists(cesta) Then
                Return File.ReadAllLines(cesta).ToList()
            End If
            Return New List(Of String)
        End Function

        ''' <summary>
        ''' Compares the whole trimmed line with "[sekce]", so "[ Main ]" does not match "Main".
        ''' Returns the first match or -1, which means a repeated section name is only ever read or
        ''' written in its first occurrence.
        ''' </summary>
        Private Shared Function NajítSekci(ByVal řádky As List(Of String), ByVal sekce As String) As Integer
            Return řádky.FindIndex(Function(řádek) String.Equals(řádek.Trim(), "[" & sekce & "]", StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>Index řádku za poslední řádkou sekce: další hlavička nebo konec souboru.</summary>
        Private Shared Function KonecSekce(ByVal řádky As List(Of String), ByVal začátek As Integer) As Integer
            Dim i As Integer = začátek + 1
            ' Any line whose trimmed start is "[" ends the section, even if it is not a complete
            ' header.
            Do While i < řádky.Count AndAlso Not řádky(i).TrimStart().StartsWith("[")
                i += 1
            Loop
            Return i
        End Function

        ''' <summary>
        ''' Only lines with "=" after their first character count, so a line with no "=" or starting
        ''' with "=" is skipped. The key is trimmed and compared ignoring case, so "  Port = 80"
        ''' matches "port", and the first match wins.
        ''' </summary>
        Private Shared Function NajítKlíč(ByVal řádky As List(Of String), ByVal sekce As String, ByVal klíč As String) As Integer
            Dim začátek As Integer = NajítSekci(řádky, sekce)
            If začátek < 0 Then Return -1
            For i As Integer = začátek + 1 To KonecSekce(řádky, začátek) - 1
                Dim rovnítko As Integer = řádky(i).IndexOf("="c)
                If rovnítko > 0 AndAlso String.Equals(řádky(i).Substring(0, rovnítko).Trim(), klíč, StringComparison.OrdinalIgnoreCase) Then
                    Return i
                End If
            Next
            Return -1
        End Function

        Public Function ReadString(ByVal sekce As String, ByVal klíč As String, ByVal výchozí As String) As String
            Dim řádky As List(Of String) = NačístŘádky()
            Dim i As Integer = NajítKlíč(řádky, sekce, klíč)
            If i < 0 Then Return výchozí
            ' Takes everything after the first "=", so "a=b=c" gives "b=c". A key with an empty
            ' value gives "" rather than the default.
            Return řádky(i).Substring(řádky(i).IndexOf("="c) + 1).Trim()
        End Function

        Public Function ReadInteger(ByVal sekce As String, ByVal klíč As String, ByVal výchozí As Integer) As Integer
            Dim hodnota As Integer
            ' A missing key reads as "", which fails TryParse, so missing and unparsable values
            ' both give the default.
            If Integer.TryParse(ReadString(sekce, klíč, ""), hodnota) Then Return hodnota
            Return výchozí
        End Function

        Public Function ReadBoolean(ByVal sekce As String, ByVal klíč As String, ByVal výchozí As Boolean) As Boolean
            Dim hodnota As Boolean
            ' Boolean.TryParse accepts only "True" or "False" in any case, so "1" or "yes" falls
            ' back to the default.
            If Boolean.TryParse(ReadString(sekce, klíč, ""), hodnota) Then Return hodnota
            Return výchozí
        End Function

        Public Sub Write(ByVal sekce As String, ByVal klíč As String, ByVal hodnota As String)
            Dim řádky As List(Of String) = NačístŘádky()
            Dim i As Integer = NajítKlíč(řádky, sekce, klíč)
            ' The line is rebuilt from the key as passed, so its old spacing and letter case are
            ' lost.
            If i >= 0 Then
                řádky(i) = klíč & "=" & hodnota
            Else
                ' A new key goes in at the index where the section ends, i.e. just before the next
                ' header, after any blank or stray lines at the section's end; a new section is
                ' appended to the end of the file.
                Dim začátek As Integer = NajítSekci(řádky, sekce)
                If začátek < 0 Then
                    řádky.Add("[" & sekce & "]")
                    řádky.Add(klíč & "=" & hodnota)
                Else
                    řádky.Insert(KonecSekce(řádky, začátek), klíč & "=" & hodnota)
                End If
            End If
            File.WriteAllLines(cesta, řádky)
        End Sub

        Public Sub DeleteKey(ByVal sekce As String, ByVal klíč As String)
            Dim řádky As List(Of String) = NačístŘádky()
            Dim i As Integer = NajítKlíč(řádky, sekce, klíč)
            ' The file is written only if a line was removed, so deleting from a missing file does
            ' not create it.
            If i >= 0 Then
                řádky.RemoveAt(i)
                File.WriteAllLines(cesta, řádky)
            End If
        End Sub

        Public Sub DeleteSection(ByVal sekce As String)
            Dim řádky As List(Of String) = NačístŘádky()
            Dim začátek As Integer = NajítSekci(řádky, sekce)
            ' Removes the header and every line up to the next header: a header at index 2 and the
            ' next at 5 removes indices 2, 3 and 4.
            If začátek >= 0 Then
                řádky.RemoveRange(začátek, KonecSekce(řádky, začátek) - začátek)
                File.WriteAllLines(cesta, řádky)
            End If
        End Sub

        Public Function GetSectionNames() As List(Of String)
            ' Lists names in file order, with repeats kept. Any trimmed line wrapped in brackets
            ' counts, and the name is not trimmed inside the brackets.
            Return NačístŘádky().Select(Function(řádek) řádek.Trim()).Where(Function(řádek) řádek.StartsWith("[") AndAlso řádek.EndsWith("]")).Select(Function(řádek) řádek.Substring(1, řádek.Length - 2)).ToList()
        End Function

    End Class

End Namespace
