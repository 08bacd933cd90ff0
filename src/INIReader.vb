Imports System.IO

''' <summary>
''' Reads and writes one INI file of "[section]" headers and "key=value" lines. Every call works
''' on the file as it is on disk and keeps no copy, so two instances on the same file always see
''' each other's writes. Section and key names match without regard to case.
''' </summary>
Public Class INIReader

    Private ReadOnly chemin As String

    Public Sub New(ByVal chemin As String)
        Me.chemin = chemin
    End Sub

    ''' <summary>
    ''' The stored text, or the default where the file, the section or the key is missing.
    ''' </summary>
    Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaut As String) As String
        Dim lignes As String() = lire()
        Dim i As Integer = chercherCle(lignes, section, key)
        If i = -1 Then Return defaut
        Return lignes(i).Substring(lignes(i).IndexOf("="c) + 1).Trim()
    End Function

    ''' <summary>
    ''' The stored whole number, or the default where it is missing or not a whole number.
    ''' </summary>
    Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaut As Integer) As Integer
        Dim valeur As Integer
        If Integer.TryParse(ReadString(section, key, ""), valeur) Then Return valeur
        Return defaut
    End Function

    ''' <summary>
    ''' Stores key=value under [section]: replaces the key's line, or adds the key at the end of
    ''' the section, or adds the section at the end of the file. Every other line stays.
    ''' </summary>
    Public Sub Write(ByVal section As String, ByVal key As String, ByVal valeur As String)
        Dim lignes As New List(Of String)(lire())
        Dim ligne As String = key & "=" & valeur
        Dim i As Integer = chercherCle(lignes, section, key)
        If i <> -1 Then
            lignes(i) = ligne
        Else
            Dim debut As Integer = chercherSection(lignes, section)
            If debut = -1 Then
                lignes.Add("[" & section & "]")
                lignes.Add(ligne)
            Else
                Dim fin As Integer = debut + 1
                While fin < lignes.Count AndAlso Not estSection(lignes(fin))
                    fin += 1
                End While
                lignes.Insert(fin, ligne)
            End If
        End If
        File.WriteAllLines(chemin, lignes.ToArray())
    End Sub

    Private Function lire() As String()
        If Not File.Exists(chemin) Then Return New String() {}
        Return File.ReadAllLines(chemin)
    End Function

    Private Shared Function estSection(ByVal ligne As String) As Boolean
        Return ligne.Trim().StartsWith("[")
    End Function

    Private Shared Function chercherSection(ByVal lignes As IList(Of String), ByVal section As String) As Integer
        For i As Integer = 0 To lignes.Count - 1
            If String.Equals(lignes(i).Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    Private Shared Function chercherCle(ByVal lignes As IList(Of String), ByVal section As String, ByVal key As String) As Integer
        Dim debut As Integer = chercherSection(lignes, section)
        If debut = -1 Then Return -1
        For i As Integer = debut + 1 To lignes.Count - 1
            If estSection(lignes(i)) Then Exit For
            Dim egal As Integer = lignes(i).IndexOf("="c)
            If egal > 0 AndAlso String.Equals(lignes(i).Substring(0, egal).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

End Class
