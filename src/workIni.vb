Imports System.IO

Namespace workIni

    ''' <summary>
    ''' A plain INI file: [section] lines and key=value lines under them. Section and key names match
    ''' without regard to case, as in Windows INI files. Lines outside any section are kept.
    ''' </summary>
    Public Class IniReader
        Private ReadOnly cesta As String

        Public Sub New(ByVal path As String)
            cesta = path
        End Sub

        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim radky As List(Of String) = NačístŘádky()
            Dim i As Integer = NajítKlíč(radky, section, key, Nothing)
            If i < 0 Then Return defaultValue
            Return radky(i).Substring(radky(i).IndexOf("="c) + 1).Trim()
        End Function

        Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
            Dim hodnota As Integer
            If Integer.TryParse(ReadString(section, key, ""), hodnota) Then Return hodnota
            Return defaultValue
        End Function

        ''' <summary>Writes key=value into the section, adding the section and the file when missing.</summary>
        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As String)
            Dim radky As List(Of String) = NačístŘádky()
            Dim konecSekce As Integer
            Dim i As Integer = NajítKlíč(radky, section, key, konecSekce)
            If i >= 0 Then
                radky(i) = key & "=" & value
            ElseIf konecSekce >= 0 Then
                radky.Insert(konecSekce, key & "=" & value)
            Else
                radky.Add("[" & section & "]")
                radky.Add(key & "=" & value)
            End If
            File.WriteAllLines(cesta, radky.ToArray())
        End Sub

        Private Function NačístŘádky() As List(Of String)
            If Not File.Exists(cesta) Then Return New List(Of String)
            Return New List(Of String)(File.ReadAllLines(cesta))
        End Function

        ''' <summary>
        ''' Returns the index of the key's line in the section, or -1. konecSekce is the index after the
        ''' section's last non-empty line, or -1 when the file has no such section.
        ''' </summary>
        Private Function NajítKlíč(ByVal radky As List(Of String), ByVal section As String, ByVal key As String, ByRef konecSekce As Integer) As Integer
            Dim vSekci As Boolean = False
            konecSekce = -1
            For i As Integer = 0 To radky.Count - 1
                Dim radek As String = radky(i).Trim()
                If radek.StartsWith("[") AndAlso radek.EndsWith("]") Then
                    vSekci = String.Equals(radek.Substring(1, radek.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                    If vSekci Then konecSekce = i + 1
                ElseIf vSekci AndAlso radek <> "" Then
                    konecSekce = i + 1
                    Dim rovno As Integer = radek.IndexOf("="c)
                    If rovno > 0 AndAlso String.Equals(radek.Substring(0, rovno).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
                End If
            Next
            Return -1
        End Function
    End Class
End Namespace
