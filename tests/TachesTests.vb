''' <summary>
''' Drives the tasks tab and the addTache dialog as a user would, and checks the list views and
''' Data\listeTaches.txt; the last two tests use listetaches directly. A task record is id, date as
''' dd/MM/yyyy and text joined by tabs, with records joined by vbCr. Ouvrir(2) opens on the Mes
''' Taches tab, where ListTaches column 2 holds the text.
''' </summary>
Public Class TachesTests

    ''' <summary>
    ''' Dentiste, id 3, is dated well after today, so purging keeps it.
    ''' </summary>
    Private Shared ReadOnly Dentiste As String = "3" & vbTab & "20/06/2030" & vbTab & "Dentiste"

    <Fact>
    Public Sub AjouterUneTacheLEnregistreSousLIdSuivant()
        ' The first argument is left out, so the friends file is empty.
        Dossier(, Dentiste)
        Using f = Ouvrir(2)
            Repondre(AddressOf f.addTache.PerformClick,
                     Sub(d As addTache)
                         d.DateTache.Value = New Date(2030, 6, 10)
                         d.tache.Text = "Courses"
                         d.OK_Button.PerformClick()
                     End Sub)
            Assert.Equal({"Courses", "Dentiste"}, Textes(f.ListTaches, 2))
            ' The new task takes id 4, one above 3, and is appended after Dentiste in the file.
            Assert.Equal(Dentiste & vbCr & "4" & vbTab & "10/06/2030" & vbTab & "Courses", Lire("listeTaches.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub SansTexteLeDialogueResteOuvertEtAnnulerNEnregistreRien()
        Dossier(, Dentiste)
        Dim messages As New List(Of String)
        Using f = Ouvrir(2)
            ' The empty OK raises the message box answered by Fermer; addTache is topmost again
            ' afterward and takes the Cancel step.
            Repondre(AddressOf f.addTache.PerformClick,
                     Sub(d As addTache) d.OK_Button.PerformClick(),
                     Fermer(messages),
                     Sub(d As addTache)
                         d.tache.Text = "Courses"
                         d.Cancel_Button.PerformClick()
                     End Sub)
            Assert.Equal({"Vous devez remplir la tache"}, messages)
            Assert.Equal({"Dentiste"}, Textes(f.ListTaches, 2))
            Assert.Equal(Dentiste, Lire("listeTaches.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub ModifierUneTacheGardeSonId()
        Dossier(, Dentiste)
        Using f = Ouvrir(2)
            ' Double clicking opens addTache filled with the task and with effacer visible.
            Repondre(Sub() DoubleClic(f.ListTaches, f.ListTaches.Items(0)),
                     Sub(d As addTache)
                         Assert.Equal({"20/06/2030", "Dentiste"}, {d.DateTache.Text, d.tache.Text})
                         Assert.True(d.effacer.Visible)
                         d.tache.Text = "Dentiste a 9h"
                         d.OK_Button.PerformClick()
                     End Sub)
            Assert.Equal({"Dentiste a 9h"}, Textes(f.ListTaches, 2))
            ' The edit keeps id 3 and the date.
            Assert.Equal("3" & vbTab & "20/06/2030" & vbTab & "Dentiste a 9h", Lire("listeTaches.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub EffacerUneTacheLaRetireDeLaListeEtDuFichier()
        Dossier(, Dentiste & vbCr & "5" & vbTab & "21/06/2030" & vbTab & "Garage")
        Using f = Ouvrir(2)
            ' Each pass deletes the first task with Yes: first Dentiste goes, leaving Garage, then
            ' Garage goes and the file becomes empty.
            For Each reste In {"Garage", ""}
                Repondre(Sub() DoubleClic(f.ListTaches, f.ListTaches.Items(0)),
                         Sub(d As addTache) d.effacer.PerformClick(),
                         Sub(m As Form) m.DialogResult = DialogResult.Yes)
                Assert.Equal(If(reste = "", {}, {reste}), Textes(f.ListTaches, 2))
                Assert.Equal(If(reste = "", "", "5" & vbTab & "21/06/2030" & vbTab & "Garage"), Lire("listeTaches.txt"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PurgerGardeLesTachesDAujourdHuiEtSuivantes()
        ' Tasks three days ago, yesterday, today and tomorrow: purging keeps today and later.
        Dossier(, "1" & vbTab & Jour(-3) & vbTab & "Vieux" & vbCr & "2" & vbTab & Jour(-1) & vbTab & "Hier" & vbCr &
                  "3" & vbTab & Jour(0) & vbTab & "Maintenant" & vbCr & "4" & vbTab & Jour(1) & vbTab & "Bientot")
        Using f = Ouvrir(2)
            f.del.PerformClick()
            ' OrderBy makes the check ignore the order of the view and of the file.
            Assert.Equal({"Bientot", "Maintenant"}, Textes(f.ListTaches, 2).OrderBy(Function(t) t))
            Assert.Equal({"3" & vbTab & Jour(0) & vbTab & "Maintenant", "4" & vbTab & Jour(1) & vbTab & "Bientot"}, Lire("listeTaches.txt").Split(vbCr).OrderBy(Function(l) l))
        End Using
        Dossier(, "1" & vbTab & Jour(-3) & vbTab & "Vieux")
        Using f = Ouvrir(2)
            ' The second purge runs on an empty list and leaves an empty file.
            f.del.PerformClick()
            f.del.PerformClick()
            Assert.Empty(f.ListTaches.Items)
            Assert.Equal("", Lire("listeTaches.txt"))
        End Using
        ' A date that does not parse neither stops the start nor the purge, and its task stays.
        Dossier(, "1" & vbTab & Jour(-3) & vbTab & "Vieux" & vbCr & "2" & vbTab & "demain" & vbTab & "Flou")
        Using f = Ouvrir(2)
            f.del.PerformClick()
            Assert.Equal({"Flou"}, Textes(f.ListTaches, 2))
            Assert.Equal("2" & vbTab & "demain" & vbTab & "Flou", Lire("listeTaches.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub LesTachesAVenirVontDAujourdHuiAuNombreDeJoursDesOptions()
        ' Tasks sit at -1, 2, 0, 1, 7 and 8 days; with the default 7 days, those from today to 7
        ' days inclusive are listed, nearest first, whatever their order in the file.
        Dossier(, "1" & vbTab & Jour(-1) & vbTab & "Hier" & vbCr & "2" & vbTab & Jour(2) & vbTab & "Apres" & vbCr &
                  "3" & vbTab & Jour(0) & vbTab & "Maintenant" & vbCr & "4" & vbTab & Jour(1) & vbTab & "Bientot" & vbCr &
                  "5" & vbTab & Jour(7) & vbTab & "Semaine" & vbCr & "6" & vbTab & Jour(8) & vbTab & "Trop loin")
        Using f = Ouvrir()
            Assert.Equal({"Aujourd'hui", "Demain", "Dans 2 jours", "Dans 7 jours"}, Textes(f.visionTache, 1))
            Assert.Equal({"Maintenant", "Bientot", "Apres", "Semaine"}, Textes(f.visionTache, 2))
        End Using
    End Sub

    <Fact>
    Public Sub LeFichierDesTachesGardeChaqueChamp()
        Dossier()
        Dim taches As New listetaches
        taches.add(New tache(2, "03/04/2029", "Garage"))
        ' An empty tache gets no line in the saved file.
        taches.add(New tache())
        taches.add(New tache(9, "01/04/2030", "Dentiste"))
        taches.enregistrerTaches("Data\listeTaches.txt")
        Assert.Equal("2" & vbTab & "03/04/2029" & vbTab & "Garage" & vbCr & "9" & vbTab & "01/04/2030" & vbTab & "Dentiste", Lire("listeTaches.txt"))

        Dim relues As New listetaches
        relues.chargerTaches("Data\listeTaches.txt")
        ' Reloading keeps the order of the file, and getMax is the highest id, 9.
        Assert.Equal({"2 03/04/2029 Garage", "9 01/04/2030 Dentiste"}, relues.liste.Select(Function(t) t.id & " " & t.dateTache & " " & t.tache))
        Assert.Equal(9, relues.getMax())
    End Sub

    <Fact>
    Public Sub UnFichierDeTachesAbsentOuQuiNePeutSEcrireSeSignaleEtLaListeReste()
        Dossier()
        Dim taches As New listetaches
        Dim messages As New List(Of String)
        ' The missing file and the missing folder each raise one message box; the task added
        ' between them stays, so the count is 1.
        Repondre(Sub()
                     taches.chargerTaches("Data\absent.txt")
                     taches.add(New tache(1, "20/06/2030", "Dentiste"))
                     taches.enregistrerTaches("Absent\listeTaches.txt")
                 End Sub, Fermer(messages), Fermer(messages))
        Assert.Equal({"Erreur, le fichier :''Data\absent.txt'' n'existe pas", "Erreur, le fichier :''Absent\listeTaches.txt'' n'existe pas"}, messages)
        Assert.Equal(1, taches.getLength())
    End Sub

End Class
