''' <summary>
''' Holds the user settings (interface language with its word list, plus how many birthdays and
''' tasks to display) and keeps them in a three-line text file. load reads that file and hands the
''' first line to setLang, which fills words from Lang\&lt;name&gt;.txt; save writes the values back
''' in the same order.
''' </summary>
Public Class Environnement

    Private lang As String = "French"
    Public nbAffAnnivs As Integer = 7
    Public nbAffTaches As Integer = 7

    Public words() As String

    Public Sub load(ByVal fichier As String)
        Dim donnees As String
        Dim sep() As String
        Try
            donnees = My.Computer.FileSystem.ReadAllText(fichier)
            sep = donnees.Split(vbNewLine)
            ' The language is applied before the counts are parsed, so a bad count line still
            ' leaves the new language and its words in place.
            setLang(sep(0))
            nbAffAnnivs = Integer.Parse(sep(1))
            nbAffTaches = Integer.Parse(sep(2))
        Catch ex As Exception
            MsgBox("Erreur, le fichier :''" & fichier & "'' n'existe pas ou est corrompu")
        End Try


    End Sub

    Public Sub save(ByVal fichier As String)

        Try
            ' Lines are joined with a bare CR and any existing file is overwritten.
            My.Computer.FileSystem.WriteAllText(fichier, lang + vbCr + nbAffAnnivs.ToString + vbCr + nbAffTaches.ToString, False)
        Catch ex As Exception
            MsgBox("Erreur, le fichier :''" & fichier & "'' n'existe pas")
        End Try

    End Sub

    Public Sub setLang(ByVal l As String)
        Dim donnees As String

        ' lang changes even if the word file then fails to load, leaving the previous words.
        lang = l

        Try
            donnees = My.Computer.FileSystem.ReadAllText("Lang\" & lang & ".txt")
            ' CRLF is turned into CR first so every text line, with either ending, yields one
            ' entry in words.
            words = donnees.Replace(vbCrLf, vbCr).Split(vbCr)
        Catch ex As Exception
            MsgBox("Erreur, le fichier :'' Lang\" & lang & ".txt '' n'existe pas ou est corrompu")
        End Try


    End Sub

    Public Function getLang() As String
        Return lang

    End Function

End Class
