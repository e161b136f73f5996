' Keeps friend records in an array and moves them to and from a text file of tab-separated lines.
' chargerAmis fills the array from the file, sorts it and raises max to the highest id read.
' enregistrerAmis rewrites the file from the array, and add and redimListe grow or cut the array
' between the two. Lookups by id scan the array and return the record or its index, or "" and -1
' when nothing matches.
Imports System.Reflection.Assembly
Imports System.Xml.Serialization
Imports system.Threading
Imports system
Imports system.IO


Public Class listeAmis

    ''' <summary>
    ''' May be Nothing until a load with content or an add; getLength and add treat that as zero
    ''' entries.
    ''' </summary>
    Public liste As ami()
    ''' <summary>
    ''' Only ever raised, never reset, so after several loads it holds the highest id seen across
    ''' all of them.
    ''' </summary>
    Public max As Integer

    ''' <summary>
    ''' The return type is untyped, so callers get either an ami or the empty string and must check
    ''' which.
    ''' </summary>
    Public Function getAmi(ByVal id As Integer)
        For i = 0 To liste.Length
            Try
                If liste(i).id = id Then Return liste(i)
            Catch ex As Exception
            End Try
        Next
        Return ""
    End Function

    Public Function getAmiIndex(ByVal id As Integer)
        For i = 0 To liste.Length
            Try
                If liste(i).id = id Then Return i
            Catch ex As Exception
            End Try
        Next
        Return -1
    End Function

    Public Function getAmiAt(ByVal i As Integer)
        Return liste(i)
    End Function

    Public Sub chargerAmis(ByVal fichier As String)
        Dim contenu As String
        Try
            contenu = My.Computer.FileSystem.ReadAllText(fichier)
        Catch ex As Exception
            MsgBox("Erreur, le fichier :''" & fichier & "'' n'existe pas")
            contenu = ""
        End Try
        Dim tab As String() = contenu.Split(vbCrLf)
        If tab.Length = 0 Or tab(0) = "" Then
            ' ne rien faire 
        Else
            ' One slot per line; a line without exactly seven fields leaves its slot as Nothing.
            ReDim liste(tab.Length - 1)
            For i = 0 To tab.Length - 1
                Dim ligne As String = tab(i)
                Dim sousTabs As String() = ligne.Split(vbTab)
                If sousTabs.Length = 7 Then
                    liste(i) = New ami(sousTabs(0), sousTabs(1), sousTabs(2), sousTabs(3), sousTabs(4), sousTabs(5), sousTabs(6))
                    If liste(i).id > max Then
                        max = liste(i).id
                    End If
                Else
                    ' ne rien faire 
                End If
            Next
            ' The order comes from the elements' own comparison, so indexes found before this call
            ' no longer match.
            Array.Sort(liste)
        End If
    End Sub

    Public Sub enregistrerAmis(ByVal fichier As String)
        Dim premier As Boolean = True

        Try
            ' Truncates the file first, so each record below is appended to an empty file.
            My.Computer.FileSystem.WriteAllText(fichier, "", False)
        Catch ex As Exception
            ' If the file cannot be written, nothing is saved and the list in memory stays.
            MsgBox("Erreur, le fichier :''" & fichier & "'' n'existe pas")
            Exit Sub
        End Try

        For i = 0 To liste.Length - 1
            Try
                ' A record is written when either name field is non-empty: nom "" with prenom
                ' "Ana" is kept, but both empty is dropped.
                If Not liste(i).nom = "" Or Not liste(i).prenom = "" Then
                    ' The separator goes before every record but the first, so the file ends
                    ' without a trailing separator.
                    If premier = False Then My.Computer.FileSystem.WriteAllText(fichier, vbCr, True)
                    My.Computer.FileSystem.WriteAllText(fichier, "" & liste(i).id.ToString() & vbTab & liste(i).nom & vbTab & liste(i).prenom & vbTab & liste(i).dateNaissance & vbTab & liste(i).adresse & vbTab & liste(i).telephone & vbTab & liste(i).portable, True)
                    premier = False
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub
    Public Sub redimListe(ByVal i As Integer)
        ' i is the new upper bound, so redimListe(2) leaves three slots and redimListe(-1) leaves
        ' an empty array; kept slots keep their entries.
        ReDim Preserve liste(i)
    End Sub

    Public Sub add(ByVal a As ami)
        Dim taille As Integer
        Try
            ' Reading Length on a Nothing array throws, which sends the first add to size zero.
            taille = liste.Length
        Catch ex As Exception
            taille = 0
        End Try
        ' Adds one slot: with three entries the bound becomes 3, the array holds four, and a lands
        ' at index 3.
        ReDim Preserve liste(taille)
        liste(liste.Length - 1) = a
    End Sub

    Public Function getMax()
        Return max
    End Function

    Public Function getListe()
        Return liste
    End Function

    Public Function getLength()
        Try
            Return liste.Length
        Catch ex As Exception
            Return 0
        End Try

    End Function

End Class
