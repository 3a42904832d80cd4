Imports System.IO
Imports System.Collections.Generic

Namespace workIni
    ''' <summary>
    ''' INI soubor se sekcemi [název] a řádky klíč=hodnota. Každé čtení i zápis jde přímo do souboru;
    ''' chybějící soubor, sekce nebo klíč vrací výchozí hodnotu. Slouží oběma programům.
    ''' </summary>
    Public Class IniReader
        Private ReadOnly cesta As String

        Public Sub New(ByVal path As String)
            cesta = path
        End Sub

        Private Function NačtiŘádky() As List(Of String)
            If Not File.Exists(cesta) Then Return New List(Of String)
            Return New List(Of String)(File.ReadAllLines(cesta, System.Text.Encoding.UTF8))
        End Function

        Private Shared Function JeSekce(ByVal řádek As String, ByVal section As String) As Boolean
            Dim r As String = řádek.Trim()
            Return r.StartsWith("[") AndAlso r.EndsWith("]") AndAlso
                String.Equals(r.Substring(1, r.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function KlíčŘádku(ByVal řádek As String) As String
            Dim i As Integer = řádek.IndexOf("="c)
            If i < 0 OrElse řádek.TrimStart().StartsWith(";") Then Return Nothing
            Return řádek.Substring(0, i).Trim()
        End Function

        ''' <summary>Index řádku sekce a index za jejím posledním řádkem (-1, když sekce není).</summary>
        Private Shared Sub NajdiSekci(ByVal řádky As List(Of String), ByVal section As String, ByRef začátek As Integer, ByRef konec As Integer)
            začátek = řádky.FindIndex(Function(r) JeSekce(r, section))
            konec = začátek
            If začátek < 0 Then Exit Sub
            konec = začátek + 1
            While konec < řádky.Count AndAlso Not řádky(konec).Trim().StartsWith("[")
                konec += 1
            End While
        End Sub

        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim řádky As List(Of String) = NačtiŘádky()
            Dim začátek, konec As Integer
            NajdiSekci(řádky, section, začátek, konec)
            For i As Integer = začátek + 1 To konec - 1
                If String.Equals(KlíčŘádku(řádky(i)), key, StringComparison.OrdinalIgnoreCase) Then
                    Return řádky(i).Substring(řádky(i).IndexOf("="c) + 1).Trim()
                End If
            Next
            Return defaultValue
        End Function

        Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
            Dim hodnota As Integer
            If Integer.TryParse(ReadString(section, key, Nothing), hodnota) Then Return hodnota
            Return defaultValue
        End Function

        Public Function ReadLong(ByVal section As String, ByVal key As String, ByVal defaultValue As Long) As Long
            Dim hodnota As Long
            If Long.TryParse(ReadString(section, key, Nothing), hodnota) Then Return hodnota
            Return defaultValue
        End Function

        Public Function ReadBoolean(ByVal section As String, ByVal key As String, ByVal defaultValue As Boolean) As Boolean
            Dim hodnota As Boolean
            If Boolean.TryParse(ReadString(section, key, Nothing), hodnota) Then Return hodnota
            Return defaultValue
        End Function

        ''' <summary>Zapíše klíč; soubor i sekci založí, když chybí.</summary>
        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As Object)
            Dim řádky As List(Of String) = NačtiŘádky()
            Dim začátek, konec As Integer
            NajdiSekci(řádky, section, začátek, konec)
            Dim nový As String = key & "=" & Convert.ToString(value)
            If začátek < 0 Then
                řádky.Add("[" & section & "]")
                řádky.Add(nový)
            Else
                Dim i As Integer = řádky.FindIndex(začátek + 1, konec - začátek - 1, Function(r) String.Equals(KlíčŘádku(r), key, StringComparison.OrdinalIgnoreCase))
                If i >= 0 Then
                    řádky(i) = nový
                Else
                    While konec > začátek + 1 AndAlso řádky(konec - 1).Trim() = ""
                        konec -= 1
                    End While
                    řádky.Insert(konec, nový)
                End If
            End If
            Ulož(řádky)
        End Sub

        ''' <summary>Zápis, který se nepovede (soubor nelze zapsat), se tiše nestane; volající to pozná zpětným čtením.</summary>
        Private Sub Ulož(ByVal řádky As List(Of String))
            Try
                Dim složka As String = Path.GetDirectoryName(cesta)
                If složka <> "" Then Directory.CreateDirectory(složka)
                File.WriteAllLines(cesta, řádky, New System.Text.UTF8Encoding(False))
            Catch ex As IOException
            Catch ex As UnauthorizedAccessException
            End Try
        End Sub

        Public Sub DeleteSection(ByVal section As String)
            Dim řádky As List(Of String) = NačtiŘádky()
            Dim začátek, konec As Integer
            NajdiSekci(řádky, section, začátek, konec)
            If začátek < 0 Then Exit Sub
            řádky.RemoveRange(začátek, konec - začátek)
            Ulož(řádky)
        End Sub

        ''' <summary>Názvy sekcí v pořadí souboru.</summary>
        Public Function GetSectionNames() As List(Of String)
            Dim názvy As New List(Of String)
            For Each r As String In NačtiŘádky()
                Dim t As String = r.Trim()
                If t.StartsWith("[") AndAlso t.EndsWith("]") Then názvy.Add(t.Substring(1, t.Length - 2).Trim())
            Next
            Return názvy
        End Function
    End Class
End Namespace
