''' <summary>
''' Checks the menus of the main window: Options sets language and day counts and keeps them in
''' Data\options.txt, Aide opens the page of the language, A propos shows program information, and
''' Quitter ends the process. The last two tests drive Environnement directly; options.txt holds the
''' language, the days of birthdays shown and the days of tasks shown, joined by vbCr.
''' </summary>
Public Class MenusTests

    <Fact>
    Public Sub LesOptionsChangentLaLangueEtLesJoursEtSurviventAuRedemarrage()
        Dossier("1" & vbTab & "Dupont" & vbTab & "Jean" & vbTab & Jour(1, 1990) & vbTab & vbTab & vbTab)
        Using f = Ouvrir()
            Assert.Equal(1, f.visionAnniversaire.Items.Count)
            Repondre(AddressOf f.OptionsToolStripMenuItem.PerformClick,
                     Sub(o As Options)
                         Assert.Equal({"English", "French"}, o.lang.Items.Cast(Of String).OrderBy(Function(l) l))
                         Assert.Equal({"French", "7", "7", "Langue :"}, {o.lang.SelectedItem, o.nbAffAnnivs.Text, o.nbAffTaches.Text, o.langueL.Text})
                         o.lang.SelectedItem = "English"
                         ' Seven steps down take the birthday days from 7 to 0, and one step up
                         ' takes the task days to 8.
                         For i = 1 To 7
                             o.nbAffAnnivs.DownButton()
                         Next
                         o.nbAffTaches.UpButton()
                         o.OK_Button.PerformClick()
                     End Sub)
            Assert.Equal("English" & vbCr & "0" & vbCr & "8", Lire("options.txt"))
            Assert.Equal("Right now", f.TabControl.TabPages(0).Text)
            ' With 0 days, tomorrow's birthday is no longer listed, and the labels switch to
            ' English at once.
            Assert.Empty(f.visionAnniversaire.Items)
            Repondre(AddressOf f.OptionsToolStripMenuItem.PerformClick,
                     Sub(o As Options)
                         o.lang.SelectedItem = "French"
                         o.Cancel_Button.PerformClick()
                     End Sub)
            ' Cancel leaves both the file and the window language as they were, and a new window
            ' reads the file again.
            Assert.Equal("English" & vbCr & "0" & vbCr & "8", Lire("options.txt"))
            Assert.Equal("Right now", f.TabControl.TabPages(0).Text)
        End Using
        Using f = Ouvrir()
            Assert.Equal({"File", "Today : " & Now.Day & "/" & Now.Month & "/" & Now.Year}, {f.toolBar.Items(0).Text, f.dateOfTheDay.Text})
        End Using
    End Sub

    <Fact>
    Public Sub LAideOuvreLaPageDeLaLangue()
        Dim d = Dossier()
        ' The script writes its first argument, with no newline, into vu.txt, and MONO_HELP_VIEWER
        ' points Aide at it.
        File.WriteAllText("voir.sh", "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > vu.txt" & vbLf)
        Process.Start("chmod", "+x voir.sh").WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Path.Combine(d, "voir.sh"))
        Using f = Ouvrir()
            f.AideToolStripMenuItem.PerformClick()
        End Using
        ' The viewer runs as its own process, so the test polls up to 100 times 100 ms, ten
        ' seconds, for vu.txt.
        For i = 1 To 100
            If File.Exists("vu.txt") Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal("Help/French.html", File.ReadAllText("vu.txt"))
        Assert.True(File.Exists("Help/French.html"))
    End Sub

    <Fact>
    Public Sub AProposMontreLesInformationsDuProgramme()
        Dossier()
        Dim infos As String() = Nothing
        Using f = Ouvrir()
            Repondre(AddressOf f.AProposToolStripMenuItem.PerformClick,
                     Sub(a As Apropos)
                         infos = {a.LabelProductName.Text, a.LabelVersion.Text, a.LabelCopyright.Text, a.LabelCompanyName.Text, a.TextBoxDescription.Text}
                         a.OKButton.PerformClick()
                     End Sub)
        End Using
        Assert.Equal({"Always Remember", "Version 1.0.0.0", "Copyright : personne", "Acune", "AlwaysRemember vous permet de ne rater aucun anniversaire."}, infos)
    End Sub

    <Fact>
    Public Sub QuitterTermineLeProgramme()
        Dim d = Dossier()
        ' Runs this test assembly as its own program, whose Main is Quitter.Main, in the fresh
        ' folder.
        Using p = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tests.exe") & """") With {.WorkingDirectory = d, .UseShellExecute = False})
            Assert.True(p.WaitForExit(60000))
            ' Main returns 1 once the click is done, so exit code 0 shows Quitter ended the
            ' process before that.
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub LeFichierDOptionsGardeLaLangueEtLesJours()
        Dossier()
        Dim env As New Environnement
        env.setLang("English")
        env.nbAffAnnivs = 3
        env.save("Data\options.txt")
        Assert.Equal("English" & vbCr & "3" & vbCr & "7", Lire("options.txt"))
        Dim relu As New Environnement
        relu.load("Data\options.txt")
        ' words holds the texts of the loaded language by index: entry 0 is File and entry 53
        ' Purge tasks in English.
        Assert.Equal({"English", 3, 7, "File", "Purge tasks"}, {relu.getLang(), relu.nbAffAnnivs, relu.nbAffTaches, relu.words(0), relu.words(53)})
        ' A word file saved with Windows line endings.
        File.WriteAllText(Path.Combine("Lang", "English.txt"), File.ReadAllText(Path.Combine("Lang", "English.txt")).Replace(vbCr, vbCrLf))
        ' Reloading the words from a CRLF file still yields entries that compare equal, with no
        ' trailing line break.
        relu.setLang("English")
        Assert.Equal({"File", "Purge tasks"}, {relu.words(0), relu.words(53)})
    End Sub

    <Fact>
    Public Sub UnFichierDOptionsOuDeLangueAbsentOuAbimeGardeLesValeursDejaLa()
        Dossier()
        ' The second line is not a number, so the file counts as corrupt.
        File.WriteAllText(Path.Combine("Data", "abime.txt"), "English" & vbCr & "beaucoup" & vbCr & "3")
        Dim env As New Environnement
        Dim messages As New List(Of String)
        Repondre(Sub()
                     env.load("Data\absent.txt")
                     env.load("Data\abime.txt")
                     env.setLang("Klingon")
                     env.save("Absent\options.txt")
                 End Sub, Fermer(messages), Fermer(messages), Fermer(messages), Fermer(messages))
        ' Each of the four calls raises its own message box; the one for the language names
        ' Lang\Klingon.txt with a space on each side.
        Assert.Equal({"Erreur, le fichier :''Data\absent.txt'' n'existe pas ou est corrompu",
                      "Erreur, le fichier :''Data\abime.txt'' n'existe pas ou est corrompu",
                      "Erreur, le fichier :'' Lang\Klingon.txt '' n'existe pas ou est corrompu",
                      "Erreur, le fichier :''Absent\options.txt'' n'existe pas"}, messages)
        ' Klingon is kept as the language though its word file is missing, and the day counts stay
        ' at 7 after both failed loads.
        Assert.Equal({"Klingon", 7, 7, "File"}, {env.getLang(), env.nbAffAnnivs, env.nbAffTaches, env.words(0)})
    End Sub

End Class

' The child process of the quit test: the main window, then Fichier > Quitter.
Module Quitter
    ''' <summary>
    ''' The Integer that Main returns becomes the process exit code.
    ''' </summary>
    Function Main() As Integer
        Ouvrir().QuitterToolStripMenuItem.PerformClick()
        Return 1
    End Function
End Module
