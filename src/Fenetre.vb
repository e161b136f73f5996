Imports System.Windows.Forms.Control

Public Class Fenetre

    Dim Amis As New listeAmis
    ''' <summary>
    ''' This reloads friends from disk and rebuilds both the friend list and the upcoming-birthday
    ''' list. Call it after every save so the views match the file.
    ''' </summary>
    Private Sub chargerAmis()

        ' The path is relative to the working directory, not the executable.
        Amis.chargerAmis("Data\listeAmis.txt")
        remplirAmis()
        chargerAnniversairesAVenir()

    End Sub

    Private Sub remplirAmis()
        listAmis.Items.Clear()
        If (Amis.getLength > 0) Then


            Dim i As Integer = 0
            For i = 0 To Amis.getLength - 1
                ' A row that throws is skipped and the remaining rows still load.
                Try


                    Dim affiche As String = ""
                    Dim pers As ListViewItem
                    ' Contains with an empty search string is true, so an empty search box lists
                    ' every friend. A field that throws here drops only that row.
                    If Amis.getListe(i).nom.ToUpper.contains(search.Text.ToUpper) Or Amis.getListe(i).prenom.ToUpper.contains(search.Text.ToUpper) Or Amis.getListe(i).adresse.ToUpper.contains(search.Text.ToUpper) Or Amis.getListe(i).telephone.ToUpper.contains(search.Text.ToUpper) Or Amis.getListe(i).portable.ToUpper.contains(search.Text.ToUpper) Then

                        pers = New ListViewItem
                        ' The id goes in the first column, which is zero width in the designer.
                        ' The double-click handlers and the upcoming-birthday detail read it back
                        ' from the item Text to find the entry.
                        pers.Text = Amis.getListe(i).id
                        pers.SubItems.Add(Amis.getListe(i).nom)
                        pers.SubItems.Add(Amis.getListe(i).prenom)
                        pers.SubItems.Add(Amis.getListe(i).dateNaissance)
                        pers.SubItems.Add(Amis.getListe(i).adresse)
                        pers.SubItems.Add(Amis.getListe(i).telephone)
                        pers.SubItems.Add(Amis.getListe(i).portable)
                        listAmis.Items.Add(pers)

                    Else
                        Continue For
                    End If

                Catch ex As Exception
                End Try

            Next
        End If
    End Sub

    ''' <summary>
    ''' This reloads tasks from disk, rebuilds the task tab, then rebuilds the upcoming-task list.
    ''' </summary>
    Private Sub chargerTaches()
        taches.chargerTaches("Data\listeTaches.txt")
        ListTaches.Items.Clear()
        If (taches.getLength > 0) Then


            Dim i As Integer = 0
            For i = 0 To taches.getLength - 1
                Try


                    Dim pers As ListViewItem
                    pers = New ListViewItem
                    pers.Text = taches.getListe(i).id
                    pers.SubItems.Add(taches.getListe(i).dateTache)
                    pers.SubItems.Add(taches.getListe(i).tache)
                    ListTaches.Items.Add(pers)

                Catch ex As Exception
                End Try

            Next
        End If
        chargerTachesAVenir()
    End Sub

    Private Sub chargerAnniversairesAVenir()
        visionAnniversaire.Items.Clear()
        Dim i As Integer = 0
        ' Offsets run from 0 to nbAffAnnivs inclusive, so 7 covers today plus the next 7 days.
        ' Scanning by offset first keeps the list sorted by days remaining.
        For i = 0 To env.nbAffAnnivs
            Dim j As Integer = 0
            For j = 0 To Amis.getLength - 1
                Try

                    ' The birth date is read as day in characters 0-1 and month in characters 3-4,
                    ' placed in the current year. For example, "07/03/1990" gives 7 March of this
                    ' year. A birthday already past this year moves to next year. A 29 February
                    ' birth date throws in a non-leap year, and the catch skips it.
                    Dim dateAnniv As New DateTime(DateTime.Now.Year, Integer.Parse(Amis.getListe(j).dateNaissance.substring(3, 2)), Integer.Parse(Amis.getListe(j).dateNaissance.substring(0, 2)))
                    If dateAnniv < DateTime.Today Then dateAnniv = dateAnniv.AddYears(1)
                    ' DateDiff by year counts calendar-year boundaries, so this is the age reached
                    ' on that birthday. For example, born 1990 and a birthday in 2024 gives 34.
                    Dim diff As Long = DateDiff(DateInterval.Year, DateTime.Parse(Amis.getListe(j).dateNaissance).Date, dateAnniv)
                    Dim diff2 As Long = DateDiff(DateInterval.Day, New DateTime(Now.Year, Now.Month, Now.Day), dateAnniv)
                    Dim diffTxt As String

                    ' Offsets 0 and 1 get their own phrase. Any other count is placed between
                    ' words 41 and 42.
                    If (diff2 = 0) Then
                        diffTxt = env.words(39)
                    ElseIf (diff2 = 1) Then
                        diffTxt = env.words(40)
                    Else : diffTxt = env.words(41) + " " + diff2.ToString + " " + env.words(42)
                    End If


                    ' A friend is added only on the pass whose offset equals their day count, so
                    ' each birthday appears once.
                    If (diff2 = i) Then
                        Dim pers As ListViewItem
                        pers = New ListViewItem
                        pers.Text = Amis.getListe(j).id
                        pers.SubItems.Add(diffTxt)
                        pers.SubItems.Add(Amis.getListe(j).nom + " " + Amis.getListe(j).prenom)
                        pers.SubItems.Add(env.words(43))
                        pers.SubItems.Add(diff.ToString() + " " + env.words(44))
                        visionAnniversaire.Items.Add(pers)
                    End If

                Catch ex As Exception

                End Try
            Next
        Next
    End Sub

    Private Sub chargerTachesAVenir()
        visionTache.Items.Clear()
        Dim i As Integer = 0
        For i = 0 To env.nbAffTaches
            Dim j As Integer = 0
            For j = 0 To taches.getLength - 1
                Try

                    Dim diff2 As Long = DateDiff(DateInterval.Day, New DateTime(Now.Year, Now.Month, Now.Day), DateTime.Parse(taches.getListe(j).dateTache))
                    Dim diffTxt As String

                    If (diff2 = 0) Then
                        diffTxt = env.words(39)
                    ElseIf (diff2 = 1) Then
                        diffTxt = env.words(40)
                    Else : diffTxt = env.words(41) + " " + diff2.ToString + " " + env.words(42)
                    End If


                    ' Overdue tasks have a negative offset and never appear. Only tasks from today
                    ' through nbAffTaches days ahead are listed, ordered by offset.
                    If (diff2 = i) Then
                        Dim pers As ListViewItem
                        pers = New ListViewItem
                        pers.Text = taches.getListe(j).id
                        pers.SubItems.Add(diffTxt)

                        pers.SubItems.Add(taches.getListe(j).tache)
                        visionTache.Items.Add(pers)
                    End If
                Catch ex As Exception

                End Try
            Next
        Next
    End Sub

    Private Sub chargerDate()
        ' Day and month are not zero-padded. For example, 5 March 2024 shows as 5/3/2024.
        dateOfTheDay.Text = env.words(39) + " : " + DateTime.Now.Day.ToString + "/" + DateTime.Now.Month.ToString + "/" + DateTime.Now.Year.ToString
    End Sub
    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Dim frmOptions As New Options
        frmOptions.nbAffAnnivs.Value = env.nbAffAnnivs
        frmOptions.nbAffTaches.Value = env.nbAffTaches
        frmOptions.language = env.getLang
        ' If the word list is short, the remaining labels keep their designer text instead of
        ' failing the dialog.
        Try
            frmOptions.GroupBoxOptionsGenerales.Text = env.words(33)
            frmOptions.langueL.Text = env.words(34)
            frmOptions.GroupBoxOptionsInteface.Text = env.words(35)
            frmOptions.periodeAnnivL.Text = env.words(36)
            frmOptions.periodeTacheL.Text = env.words(37)
            frmOptions.joursL1.Text = env.words(38)
            frmOptions.joursL2.Text = env.words(38)
            frmOptions.OK_Button.Text = env.words(8)
            frmOptions.Cancel_Button.Text = env.words(9)
        Catch ex As Exception
        End Try
        ' The language is set before loadText so the labels reload in the new language. The
        ' options are saved before the lists are rebuilt with the new day counts.
        If (frmOptions.ShowDialog() = DialogResult.OK) Then
            env.setLang(frmOptions.lang.Text)
            env.nbAffAnnivs = Integer.Parse(frmOptions.nbAffAnnivs.Text)
            env.nbAffTaches = Integer.Parse(frmOptions.nbAffTaches.Text)
            env.save("Data\options.txt")
            chargerAnniversairesAVenir()
            chargerTachesAVenir()
            loadText()

        End If
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem.Click
        End
    End Sub

    Private Sub AProposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AProposToolStripMenuItem.Click
        Dim frmApropos As New Apropos
        frmApropos.ShowDialog()

    End Sub

    Private Sub AideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AideToolStripMenuItem.Click
        ' The help page is chosen by the current language code, as Help\<code>.html.
        System.Windows.Forms.Help.ShowHelp(Me, "Help\" + env.getLang() + ".html")
    End Sub


    Dim taches As New listetaches
    Public env As WindowsApplication1.Environnement

    Private Sub search_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search.TextChanged
        remplirAmis()
    End Sub

    Private Sub voirJour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voirJour.Click
        ' The selected date is passed to the events form. The same date is also appended to its
        ' caption below.
        Dim frmEvenements As New VoirEvennements(calendrier.SelectionStart())
        frmEvenements.EvenementL.Text = env.words(52) + " " + calendrier.SelectionStart()
        Dim i As Integer = 0

        For i = 0 To Amis.getLength - 1
            Try
                Dim dateAnniv As New DateTime(calendrier.SelectionStart.Year, Integer.Parse(Amis.getListe(i).dateNaissance.substring(3, 2)), Integer.Parse(Amis.getListe(i).dateNaissance.substring(0, 2)))
                ' dateAnniv uses the chosen day's year, so the age is the one reached that day.
                If (dateAnniv = DateTime.Parse(calendrier.SelectionStart())) Then
                    Dim diff As Long = DateDiff(DateInterval.Year, DateTime.Parse(Amis.getListe(i).dateNaissance).Date, dateAnniv)
                    frmEvenements.visionEvenements.Items.Add(Amis.getListe(i).nom + " " + Amis.getListe(i).prenom + " " + env.words(43) + " " + diff.ToString() + " " + env.words(44))
                End If
            Catch ex As Exception

            End Try
        Next
        For i = 0 To taches.getLength - 1
            Try
                If (taches.getListe(i).dateTache = calendrier.SelectionStart()) Then
                    frmEvenements.visionEvenements.Items.Add(taches.getListe(i).tache)
                End If
            Catch ex As Exception

            End Try
        Next
        frmEvenements.ShowDialog()

    End Sub

    Private Sub addFriend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addFriend.Click
        Dim frmAdd As New addAmi(env.words(46), env.words(48), env.words(10), env.words(11))
        Try
            frmAdd.nomL.Text = env.words(24)
            frmAdd.prenomL.Text = env.words(25)
            frmAdd.dateNaissanceL.Text = env.words(26)
            frmAdd.adresseL.Text = env.words(27)
            frmAdd.telephoneL.Text = env.words(28)
            frmAdd.portableL.Text = env.words(29)
            frmAdd.OK_Button.Text = env.words(8)
            frmAdd.Cancel_Button.Text = env.words(9)
        Catch ex As Exception

        End Try
        frmAdd.ShowDialog()


        ' OK saves the entry. Yes is the answer used for deletion by the edit form, whose effacer
        ' button is shown only when editing.
        If (frmAdd.DialogResult = Windows.Forms.DialogResult.OK) Then
            ' The new id is one above getMax.
            Amis.add(New ami(Amis.getMax + 1, frmAdd.nom.Text, frmAdd.prenom.Text, frmAdd.DateNaissance.Value.ToString("dd/MM/yyyy"), frmAdd.adresse.Text, frmAdd.telephone.Text, frmAdd.portable.Text))
            Amis.enregistrerAmis("Data\listeAmis.txt")
            chargerAmis()
        End If


    End Sub

    Private Sub listAmis_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles listAmis.MouseDoubleClick
        Dim frmAdd As New addAmi(env.words(46), env.words(48), env.words(10), env.words(11))
        Try
            frmAdd.nom.Text = Amis.getAmi(listAmis.GetItemAt(e.X, e.Y).Text).nom
            frmAdd.prenom.Text = Amis.getAmi(listAmis.GetItemAt(e.X, e.Y).Text).prenom
            frmAdd.DateNaissance.Text = Amis.getAmi(listAmis.GetItemAt(e.X, e.Y).Text).dateNaissance
            frmAdd.adresse.Text = Amis.getAmi(listAmis.GetItemAt(e.X, e.Y).Text).adresse
            frmAdd.telephone.Text = Amis.getAmi(listAmis.GetItemAt(e.X, e.Y).Text).telephone
            frmAdd.portable.Text = Amis.getAmi(listAmis.GetItemAt(e.X, e.Y).Text).portable
            ' The delete button is shown only when editing an existing friend, so only this form
            ' can return Yes.
            frmAdd.effacer.Visible = True
            frmAdd.nomL.Text = env.words(24)
            frmAdd.prenomL.Text = env.words(25)
            frmAdd.dateNaissanceL.Text = env.words(26)
            frmAdd.adresseL.Text = env.words(27)
            frmAdd.telephoneL.Text = env.words(28)
            frmAdd.portableL.Text = env.words(29)
            frmAdd.effacer.Text = env.words(7)
            frmAdd.OK_Button.Text = env.words(8)
            frmAdd.Cancel_Button.Text = env.words(9)

        Catch ex As Exception

        End Try
        frmAdd.ShowDialog()


        If (frmAdd.DialogResult = Windows.Forms.DialogResult.OK) Then
            ' The entry is replaced in place under the id of the clicked row, so its id never
            ' changes on edit.
            Amis.getListe(Amis.getAmiIndex(listAmis.GetItemAt(e.X, e.Y).Text)) = New ami(listAmis.GetItemAt(e.X, e.Y).Text, frmAdd.nom.Text, frmAdd.prenom.Text, frmAdd.DateNaissance.Value.ToString("dd/MM/yyyy"), frmAdd.adresse.Text, frmAdd.telephone.Text, frmAdd.portable.Text)
            Amis.enregistrerAmis("Data\listeAmis.txt")
            chargerAmis()
        ElseIf (frmAdd.DialogResult = Windows.Forms.DialogResult.Yes) Then
            ' The slot is overwritten with an empty entry rather than removed, so the indexes of
            ' the other entries do not shift.
            Amis.getListe(Amis.getAmiIndex(listAmis.GetItemAt(e.X, e.Y).Text)) = New ami()
            Amis.enregistrerAmis("Data\listeAmis.txt")
            chargerAmis()
        End If
    End Sub

    Private Sub addtache_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addTache.Click
        Dim frmAdd As New addTache(env.words(47), env.words(49), env.words(10), env.words(11))
        Try
            frmAdd.dateTacheL.Text = env.words(31)
            frmAdd.tacheL.Text = env.words(32)
            frmAdd.effacer.Text = env.words(7)
            frmAdd.OK_Button.Text = env.words(8)
            frmAdd.Cancel_Button.Text = env.words(9)
        Catch ex As Exception

        End Try
        frmAdd.ShowDialog()
        If (frmAdd.DialogResult = Windows.Forms.DialogResult.OK) Then
            taches.add(New tache(taches.getMax + 1, frmAdd.DateTache.Value.ToString("dd/MM/yyyy"), frmAdd.tache.Text))
            taches.enregistrerTaches("Data\listeTaches.txt")
            chargerTaches()
        End If
    End Sub

    Private Sub del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del.Click
        Dim i As Integer = 0
        For i = 0 To taches.getLength - 1
            ' The comparison is against today's date at midnight, so tasks dated today are kept
            ' and only earlier ones are blanked. A task whose date does not parse is kept.
            Try
                If (DateTime.Parse(taches.getListe(i).dateTache) < New DateTime(DateTime.Now.Year, DateTime.Now.Month, DateTime.Now.Day)) Then
                    ' The blanked slot is written back to the file by the save below.
                    taches.getListe(i) = New tache


                End If
            Catch ex As Exception
            End Try
        Next
        taches.enregistrerTaches("Data\listeTaches.txt")
        chargerTaches()
    End Sub

    Private Sub ListTaches_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListTaches.MouseDoubleClick
        Dim frmAdd As New addTache(env.words(47), env.words(49), env.words(10), env.words(11))
        Try
            frmAdd.DateTache.Text = taches.getTache(ListTaches.GetItemAt(e.X, e.Y).Text).dateTache
            frmAdd.tache.Text = taches.getTache(ListTaches.GetItemAt(e.X, e.Y).Text).tache
            ' The delete button is shown only when editing an existing task, so only this form can
            ' return Yes.
            frmAdd.effacer.Visible = True
            frmAdd.dateTacheL.Text = env.words(31)
            frmAdd.tacheL.Text = env.words(32)
            frmAdd.effacer.Text = env.words(7)
            frmAdd.OK_Button.Text = env.words(8)
            frmAdd.Cancel_Button.Text = env.words(9)


        Catch ex As Exception

        End Try
        frmAdd.ShowDialog()


        If (frmAdd.DialogResult = Windows.Forms.DialogResult.OK) Then
            taches.getListe(taches.getTacheIndex(ListTaches.GetItemAt(e.X, e.Y).Text)) = New tache(ListTaches.GetItemAt(e.X, e.Y).Text, frmAdd.DateTache.Value.ToString("dd/MM/yyyy"), frmAdd.tache.Text)
            taches.enregistrerTaches("Data\listeTaches.txt")
            chargerTaches()
        ElseIf (frmAdd.DialogResult = Windows.Forms.DialogResult.Yes) Then
            ' The slot is overwritten, not removed, so the indexes of the other tasks stay put.
            taches.getListe(taches.getTacheIndex(ListTaches.GetItemAt(e.X, e.Y).Text)) = New tache()
            taches.enregistrerTaches("Data\listeTaches.txt")
            chargerTaches()
        End If
    End Sub
    Private Sub loadText()
        Try
            ' One missing word index stops every later label in this block, including chargerDate.
            ' Form1_Load calls chargerDate again separately.
            toolBar.Items(0).Text = env.words(0)
            toolBar.Items(1).Text = env.words(1)
            toolBar.Items(2).Text = env.words(2)
            QuitterToolStripMenuItem.Text = env.words(3)
            OptionsToolStripMenuItem.Text = env.words(4)
            AideToolStripMenuItem.Text = env.words(5)
            AProposToolStripMenuItem.Text = env.words(6)
            TabControl.TabPages(0).Text = env.words(12)
            TabControl.TabPages(1).Text = env.words(13)
            TabControl.TabPages(2).Text = env.words(14)
            GroupBoxAmis.Text = env.words(15)
            GroupBoxTaches.Text = env.words(16)
            visionAnniversaire.Columns(1).Text = env.words(17)
            visionAnniversaire.Columns(2).Text = env.words(18)
            visionAnniversaire.Columns(3).Text = env.words(19)
            visionAnniversaire.Columns(4).Text = env.words(20)
            visionTache.Columns(1).Text = env.words(21)
            visionTache.Columns(2).Text = env.words(22)
            voirJour.Text = env.words(51)
            DetailAmi.Text = ""
            addFriend.Text = env.words(23)
            searchL.Text = env.words(45)
            listAmis.Columns(1).Text = env.words(24)
            listAmis.Columns(2).Text = env.words(25)
            listAmis.Columns(3).Text = env.words(26)
            listAmis.Columns(4).Text = env.words(27)
            listAmis.Columns(5).Text = env.words(28)
            listAmis.Columns(6).Text = env.words(29)
            addTache.Text = env.words(30)
            del.Text = env.words(53)
            ListTaches.Columns(1).Text = env.words(31)
            ListTaches.Columns(2).Text = env.words(32)


            chargerDate()


        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The designer sets this to run every 60000 ms. Rebuilding the upcoming lists here lets them
    ''' roll over to a new day without a restart.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        chargerAnniversairesAVenir()
        chargerTachesAVenir()
        chargerDate()
        ' This moves the calendar's highlighted today when the date changes while the window is
        ' open.
        calendrier.TodayDate = DateTime.Now
    End Sub

    Private Sub visionAnniversaire_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles visionAnniversaire.SelectedIndexChanged
        Try
            ' The event also fires when the selection is cleared. In that case SelectedItems(0)
            ' throws and the catch blanks the detail line.
            Dim pers As ami = Amis.getAmi(visionAnniversaire.SelectedItems(0).Text)
            DetailAmi.Text = "   "
            DetailAmi.Text = pers.nom

            DetailAmi.Text += "  "
            DetailAmi.Text += pers.prenom

            If (pers.telephone <> "") Then
                DetailAmi.Text += "     " + env.words(28) + " : "
                DetailAmi.Text += pers.telephone
            End If
            If (pers.portable <> "") Then
                DetailAmi.Text += "     " + env.words(29) + " : "
                DetailAmi.Text += pers.portable
            End If
            If (pers.adresse <> "") Then
                DetailAmi.Text += "     " + env.words(27) + " : "
                DetailAmi.Text += pers.adresse
            End If

        Catch ex As Exception
            DetailAmi.Text = ""
        End Try

    End Sub


    ''' <summary>
    ''' env must be created and loaded before anything reads env.words, env.nbAffAnnivs or
    ''' env.nbAffTaches.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        env = New Environnement
        env.load("Data\options.txt")
        loadText()
        ' chargerAmis also fills the upcoming-birthday list, so env must already be loaded.
        chargerAmis()
        chargerTaches()
        chargerDate()
        Timer1.Start()

    End Sub
End Class
