''' <summary>
''' Drives the main Fenetre window and its addAmi dialog as a user would, then checks both the list
''' views and Data\listeAmis.txt; the last two tests call listeAmis directly. Each test builds a
''' fresh folder with Dossier, opens the window on a tab with Ouvrir, and feeds dialog answers in
''' order through Repondre. A friend record is id, nom, prenom, date, adresse, telephone and
''' portable joined by tabs, and records are joined by vbCr.
''' </summary>
Public Class AmisTests

    ''' <summary>
    ''' Jour(0, 1990) keeps today's day and month in 1990, so Dupont, id 4, has his birthday today;
    ''' Martin, id 2, has his tomorrow and only a portable.
    ''' </summary>
    Private Shared ReadOnly Dupont As String = "4" & vbTab & "Dupont" & vbTab & "Jean" & vbTab & Jour(0, 1990) & vbTab & "12 rue Haute, Lyon" & vbTab & "0401" & vbTab & "0601"
    Private Shared ReadOnly Martin As String = "2" & vbTab & "Martin" & vbTab & "Lea" & vbTab & Jour(1, 2000) & vbTab & "" & vbTab & "" & vbTab & "0699"

    <Fact>
    Public Sub AjouterUnAmiLEnregistreSousLIdSuivant()
        Dossier(Dupont)
        Using f = Ouvrir(1)
            Repondre(AddressOf f.addFriend.PerformClick,
                     Sub(d As addAmi)
                         d.nom.Text = "Bernard"
                         d.prenom.Text = "Paul"
                         d.DateNaissance.Value = New Date(1985, 3, 7)
                         d.OK_Button.PerformClick()
                     End Sub)
            ' Bernard gets id 5, one above the highest id 4, and lists before Dupont because the
            ' list is sorted by nom, which column 1 holds.
            Assert.Equal({"Bernard", "Dupont"}, Textes(f.listAmis, 1))
            ' The date picker value 7 March 1985 is written as 07/03/1985, and the three empty
            ' fields leave three trailing tabs.
            Assert.Contains("5" & vbTab & "Bernard" & vbTab & "Paul" & vbTab & "07/03/1985" & vbTab & vbTab & vbTab, Lire("listeAmis.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub SansNomLeDialogueResteOuvertEtAnnulerNEnregistreRien()
        Dossier(Dupont)
        Dim messages As New List(Of String)
        Using f = Ouvrir(1)
            ' After the failed OK the message box is the newest form and gets Fermer; once it
            ' closes, addAmi is topmost again and, being a different form from the last one
            ' answered, receives the third step.
            Repondre(AddressOf f.addFriend.PerformClick,
                     Sub(d As addAmi) d.OK_Button.PerformClick(),
                     Fermer(messages),
                     Sub(d As addAmi)
                         d.nom.Text = "Bernard"
                         d.Cancel_Button.PerformClick()
                     End Sub)
            Assert.Equal({"Vous devez au moins remplir le nom ou le prenom de cet ami"}, messages)
            Assert.Equal({"Dupont"}, Textes(f.listAmis, 1))
            ' Cancel leaves the file byte for byte as Dossier wrote it.
            Assert.Equal(Dupont, Lire("listeAmis.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub LaRechercheFiltreSurChaqueChamp()
        Dossier(Dupont & vbCr & Martin)
        Using f = Ouvrir()
            ' Lowercase lyon matches the address Lyon, so the filter ignores case; 0699 then
            ' matches only Martin's portable.
            f.search.Text = "lyon"
            Assert.Equal({"Dupont"}, Textes(f.listAmis, 1))
            f.search.Text = "0699"
            Assert.Equal({"Martin"}, Textes(f.listAmis, 1))
            f.search.Text = ""
            Assert.Equal({"Dupont", "Martin"}, Textes(f.listAmis, 1))
        End Using
    End Sub

    <Fact>
    Public Sub ModifierUnAmiGardeSonId()
        Dossier(Dupont & vbCr & Martin)
        Using f = Ouvrir(1)
            ' Double clicking an item opens addAmi filled with that friend and with effacer shown.
            Repondre(Sub() DoubleClic(f.listAmis, f.listAmis.Items(0)),
                     Sub(d As addAmi)
                         Assert.Equal({"Dupont", "Jean", Jour(0, 1990), "12 rue Haute, Lyon", "0401", "0601"}, {d.nom.Text, d.prenom.Text, d.DateNaissance.Text, d.adresse.Text, d.telephone.Text, d.portable.Text})
                         Assert.True(d.effacer.Visible)
                         d.prenom.Text = "Jacques"
                         d.OK_Button.PerformClick()
                     End Sub)
            ' Column 2 holds prenom; the order stays Dupont then Martin since sorting is by nom.
            Assert.Equal({"Jacques", "Lea"}, Textes(f.listAmis, 2))
            ' The edited record keeps id 4 rather than taking the next one.
            Assert.Contains("4" & vbTab & "Dupont" & vbTab & "Jacques" & vbTab & Jour(0, 1990) & vbTab, Lire("listeAmis.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub EffacerUnAmiLeRetireDeLaListeEtDuFichier()
        Dossier(Dupont & vbCr & Martin)
        Using f = Ouvrir(1)
            ' Each pass deletes the first item and confirms the message box with Yes: the first
            ' pass removes Dupont and leaves Martin, the second leaves nothing, and the birthday
            ' view empties with it.
            For Each attendu In {"Martin", ""}
                Repondre(Sub() DoubleClic(f.listAmis, f.listAmis.Items(0)),
                         Sub(d As addAmi) d.effacer.PerformClick(),
                         Sub(m As Form) m.DialogResult = DialogResult.Yes)
                Assert.Equal(If(attendu = "", {}, {attendu}), Textes(f.listAmis, 1))
                Assert.DoesNotContain(If(attendu = "", "Martin", "Dupont"), Lire("listeAmis.txt"))
            Next
            Assert.Empty(f.visionAnniversaire.Items)
        End Using
    End Sub

    <Fact>
    Public Sub LesAnniversairesAVenirVontDAujourdHuiAuNombreDeJoursDesOptions()
        ' Birthdays fall today, tomorrow, in 3 days, in 8 days and yesterday; with the default
        ' window of 7 days only the first three are listed.
        Dossier(Dupont & vbCr & Martin & vbCr &
                "7" & vbTab & "Petit" & vbTab & "Luc" & vbTab & Jour(3, 1980) & vbTab & vbTab & vbTab & vbCr &
                "8" & vbTab & "Loin" & vbTab & "Max" & vbTab & Jour(8, 1980) & vbTab & vbTab & vbTab & vbCr &
                "9" & vbTab & "Passe" & vbTab & "Eve" & vbTab & Jour(-1, 1980) & vbTab & vbTab & vbTab & vbCr &
                "10" & vbTab & "Bissextile" & vbTab & "Noe" & vbTab & "29/02/2000" & vbTab & vbTab & vbTab)
        Dim age = Now.Year - 1990
        Using f = Ouvrir()
            Assert.Equal({"Aujourd'hui", "Demain", "Dans 3 jours"}, Textes(f.visionAnniversaire, 1))
            Assert.Equal({"Dupont Jean", "Martin Lea", "Petit Luc"}, Textes(f.visionAnniversaire, 2))
            Assert.Equal({"fete ses", "fete ses", "fete ses"}, Textes(f.visionAnniversaire, 3))
            ' The age counts the year the birthday next falls: Martin's, tomorrow, gives the year
            ' of tomorrow minus 2000.
            Assert.Equal({age & " ans", Date.Today.AddDays(1).Year - 2000 & " ans", Date.Today.AddDays(3).Year - 1980 & " ans"}, Textes(f.visionAnniversaire, 4))
            f.visionAnniversaire.Items(0).Selected = True
            ' Details put two spaces between nom and prenom and five before each filled field, so
            ' Martin, lacking fixe and adresse, shows only the portable.
            Assert.Equal("Dupont  Jean     Tel Fixe : 0401     Tel Portable : 0601     Adresse : 12 rue Haute, Lyon", f.DetailAmi.Text)
            f.visionAnniversaire.Items(1).Selected = True
            f.visionAnniversaire.Items(0).Selected = False
            Assert.Equal("Martin  Lea     Tel Portable : 0699", f.DetailAmi.Text)
        End Using
        ' Yesterday's birthday comes next year.
        File.WriteAllText(Path.Combine("Data", "options.txt"), "French" & vbCr & "366" & vbCr & "7")
        Using f = Ouvrir()
            ' With 366 days in options.txt, yesterday's birthday is next due one year after
            ' yesterday, for instance 364 days away when the year ahead has no 29 February.
            Dim suivant = Date.Today.AddDays(-1).AddYears(1)
            Dim dernier = f.visionAnniversaire.Items(f.visionAnniversaire.Items.Count - 1)
            Assert.Equal({"Dans " & (suivant - Date.Today).Days & " jours", "Passe Eve", suivant.Year - 1980 & " ans"}, {dernier.SubItems(1).Text, dernier.SubItems(2).Text, dernier.SubItems(4).Text})
        End Using
    End Sub

    <Fact>
    Public Sub LeCalendrierMontreLesEvenementsDuJourChoisi()
        ' The tasks file holds Gateau today and Courses tomorrow, each as id, date and text.
        Dossier(Dupont & vbCr & Martin, "1" & vbTab & Jour(0) & vbTab & "Gateau" & vbCr & "2" & vbTab & Jour(1) & vbTab & "Courses")
        Dim titres As New List(Of String), evenements As New List(Of String)
        Using f = Ouvrir()
            ' Choosing the same day a year later shows the birthday with one more year, while
            ' Gateau, dated this year, is not listed.
            For Each choisi In {Date.Today, Date.Today.AddYears(1)}
                f.calendrier.SetDate(choisi)
                Repondre(AddressOf f.voirJour.PerformClick,
                         Sub(d As VoirEvennements)
                             titres.Add(d.EvenementL.Text)
                             evenements.Add(String.Join(", ", Textes(d.visionEvenements, 0)))
                             d.Close()
                         End Sub)
            Next
        End Using
        Assert.Equal("Evenements du " & Jour(0), titres(0))
        Assert.Equal({"Dupont Jean fete ses " & Now.Year - 1990 & " ans, Gateau", "Dupont Jean fete ses " & Now.Year + 1 - 1990 & " ans"}, evenements)
    End Sub

    <Fact>
    Public Sub LeFichierDesAmisGardeChaqueChampEtLaListeSeTrieParNomPuisPrenom()
        Dossier()
        Dim amis As New listeAmis
        amis.add(New ami(3, "Martin", "Lea", "01/02/2000", "Lyon", "04", "06"))
        ' A friend built with New ami() has no fields, and the expected file has no line for it.
        amis.add(New ami())
        amis.add(New ami(7, "Dupont", "Zoe", "03/04/1990", "", "", ""))
        amis.add(New ami(5, "Dupont", "Anne", "05/06/1980", "", "", ""))
        amis.add(New ami(8, "", "Paul", "07/08/1970", "", "", ""))
        ' Saving keeps the order of add, not the sorted order.
        amis.enregistrerAmis("Data\listeAmis.txt")
        Assert.Equal("3" & vbTab & "Martin" & vbTab & "Lea" & vbTab & "01/02/2000" & vbTab & "Lyon" & vbTab & "04" & vbTab & "06" & vbCr &
                     "7" & vbTab & "Dupont" & vbTab & "Zoe" & vbTab & "03/04/1990" & vbTab & vbTab & vbTab & vbCr &
                     "5" & vbTab & "Dupont" & vbTab & "Anne" & vbTab & "05/06/1980" & vbTab & vbTab & vbTab & vbCr &
                     "8" & vbTab & vbTab & "Paul" & vbTab & "07/08/1970" & vbTab & vbTab & vbTab, Lire("listeAmis.txt"))

        Dim relus As New listeAmis
        relus.chargerAmis("Data\listeAmis.txt")
        ' Reloading sorts the list: the empty nom of id 8 comes first, then Dupont Anne before
        ' Dupont Zoe, then Martin; getMax then gives the highest id, 8.
        Assert.Equal({"8 Paul", "5 Anne", "7 Zoe", "3 Lea"}, relus.liste.Select(Function(a) a.id & " " & a.prenom))
        Assert.Equal({"Martin", "Lea", "01/02/2000", "Lyon", "04", "06"}, {relus.getAmi(3).nom, relus.getAmi(3).prenom, relus.getAmi(3).dateNaissance, relus.getAmi(3).adresse, relus.getAmi(3).telephone, relus.getAmi(3).portable})
        Assert.Equal(8, relus.getMax())
    End Sub

    <Fact>
    Public Sub UnFichierDAmisVideOuAbsentOuQuiNePeutSEcrireLaisseLaListeTelleQuelle()
        Dossier()
        Dim amis As New listeAmis
        amis.add(New ami(1, "Dupont", "Jean", "01/02/2000", "", "", ""))
        ' Loading the empty file Dossier wrote keeps the friend already in the list.
        amis.chargerAmis("Data\listeAmis.txt")
        Assert.Equal(1, amis.getLength())
        Dim messages As New List(Of String)
        ' Loading a missing file and saving into a missing folder each raise one message box,
        ' answered in turn by Fermer.
        Repondre(Sub()
                     amis.chargerAmis("Data\absent.txt")
                     amis.enregistrerAmis("Absent\listeAmis.txt")
                 End Sub, Fermer(messages), Fermer(messages))
        Assert.Equal({"Erreur, le fichier :''Data\absent.txt'' n'existe pas", "Erreur, le fichier :''Absent\listeAmis.txt'' n'existe pas"}, messages)
        Assert.Equal("Dupont", amis.getAmi(1).nom)
    End Sub

End Class
