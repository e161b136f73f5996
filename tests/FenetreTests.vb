<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FenetreTests

    <Fact>
    Public Sub LaFenetreSOuvreEnFrancais()
        Dossier()
        Using f = Ouvrir()
            Assert.Equal({"En ce moment", "Mes Amis", "Mes Taches"}, f.TabControl.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
            Assert.Equal("Fichier", f.toolBar.Items(0).Text)
            Assert.Equal("Nom", f.listAmis.Columns(1).Text)
            ' Day and month carry no leading zero here, so day 5 of month 3 reads 5/3, unlike the
            ' dd/MM/yyyy dates in the data files.
            Assert.Equal("Aujourd'hui : " & Now.Day & "/" & Now.Month & "/" & Now.Year, f.dateOfTheDay.Text)
        End Using
    End Sub

End Class
