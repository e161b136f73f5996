' Holds the task list in an array and keeps it in step with a text file of tab-separated lines,
' one per task. chargerTaches rebuilds the array from the file, sorts it and raises max to the
' highest id read. enregistrerTaches truncates the file and appends each task back, and add and
' redimListe resize the array in between. getTache and getTacheIndex scan for an id and give the
' task or its index, or "" and -1 when none matches.
Imports System.Reflection.Assembly
Imports System.Xml.Serialization
Imports system.Threading
Imports system
Imports system.IO


Public Class listetaches

    ''' <summary>
    ''' This is Nothing until a load or an add; loading an empty file leaves an empty array instead.
    ''' </summary>
    Public liste As tache()
    ''' <summary>
    ''' Raised by loads and never lowered, so a second load of a smaller file keeps the earlier
    ''' highest id.
    ''' </summary>
    Public max As Integer

    Public Function getTache(ByVal id As Integer)
        For i = 0 To liste.Length
            Try
                If liste(i).id = id Then Return liste(i)
            Catch ex As Exception
            End Try
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Returns the first matching position, which only holds until the next sort or resize.
    ''' </summary>
    Public Function getTacheIndex(ByVal id As Integer)
        For i = 0 To liste.Length
            Try
                If liste(i).id = id Then Return i
            Catch ex As Exception
            End Try
        Next
        Return -1
    End Function

    ''' <summary>
    ''' There is no bounds check, so an index outside 0 to getLength()-1 throws.
    ''' </summary>
    Public Function getTacheAt(ByVal i As Integer)
        Return liste(i)
    End Function

    Public Sub chargerTaches(ByVal fichier As String)
        Dim contenu As String
        Try
            contenu = My.Computer.FileSystem.ReadAllText(fichier)
        Catch ex As Exception
            MsgBox("Erreur, le fichier :''" & fichier & "'' n'existe pas")
            contenu = ""
        End Try
        Dim tab As String() = contenu.Split(vbCrLf)
        ' Split always yields at least one element, so tab(0) exists; an empty first line means
        ' no task is left in the list.
        If tab.Length = 0 Or tab(0) = "" Then
            ReDim liste(-1)
        Else
            ' One slot per line; lines without three fields stay Nothing.
            ReDim liste(tab.Length - 1)
            For i = 0 To tab.Length - 1
                Dim ligne As String = tab(i)
                Dim sousTabs As String() = ligne.Split(vbTab)
                ' Each task line holds three fields in the order the save writes them: id,
                ' dateTache, tache.
                If sousTabs.Length = 3 Then
                    liste(i) = New tache(sousTabs(0), sousTabs(1), sousTabs(2))
                    If liste(i).id > max Then
                        max = liste(i).id
                    End If
                Else
                    ' ne rien faire 
                End If
            Next
            ' Sorted with the tasks' own comparison, so the saved order follows it rather than the
            ' file order.
            Array.Sort(liste)
        End If
    End Sub

    Public Sub enregistrerTaches(ByVal fichier As String)
        Dim premier As Boolean = True
        Try
            ' Writing an empty string with append False truncates the file, so the loop below
            ' builds it from scratch.
            My.Computer.FileSystem.WriteAllText(fichier, "", False)
        Catch ex As Exception
            MsgBox("Erreur, le fichier :''" & fichier & "'' n'existe pas")
            Exit Sub
        End Try

        For i = 0 To liste.Length - 1
            Try
                ' Tasks with an empty tache are not written, and Nothing slots throw and are skipped
                ' by the Catch.
                If Not liste(i).tache = "" Then
                    ' Writing vbCr before every task but the first keeps the file free of a
                    ' trailing separator.
                    If premier = False Then My.Computer.FileSystem.WriteAllText(fichier, vbCr, True)
                    My.Computer.FileSystem.WriteAllText(fichier, "" & liste(i).id.ToString() & vbTab & liste(i).dateTache & vbTab & liste(i).tache, True)
                    premier = False
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub

    Public Sub redimListe(ByVal i As Integer)
        ReDim Preserve liste(i)
    End Sub

    Public Sub add(ByVal t As tache)
        Dim taille As Integer
        Try
            taille = liste.Length
        Catch ex As Exception
            taille = 0
        End Try
        ' With two tasks the bound becomes 2, giving three slots with t at index 2; a Nothing
        ' array gives one slot.
        ReDim Preserve liste(taille)
        liste(liste.Length - 1) = t
    End Sub

    Public Function getMax()
        Return max
    End Function

    Public Function getListe()
        Return liste
    End Function

    Public Function getLength()
        Try
            ' Also returns zero when liste is still Nothing, because reading Length then throws.
            Return liste.Length
        Catch ex As Exception
            Return 0
        End Try
    End Function

End Class
