Imports System.Reflection

''' <summary>
''' Drives the program as a user does: a folder holding the shipped Data, Lang and Help files as
''' the working directory, the main window, and the answers to the dialogs it opens.
''' </summary>
Module Ui

    ' Makes a fresh working folder from the shipped files, with the friends and tasks given.
    Function Dossier(Optional amis As String = "", Optional taches As String = "") As String
        Dim d As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        For Each sous In {"Data", "Lang", "Help"}
            My.Computer.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, sous), Path.Combine(d, sous))
        Next
        File.WriteAllText(Path.Combine(d, "Data", "listeAmis.txt"), amis)
        File.WriteAllText(Path.Combine(d, "Data", "listeTaches.txt"), taches)
        Environment.CurrentDirectory = d
        Return d
    End Function

    Function Ouvrir(Optional onglet As Integer = 0) As Fenetre
        Dim f As New Fenetre
        f.Show()
        f.TabControl.SelectedIndex = onglet
        Application.DoEvents()
        Return f
    End Function

    ' A date as the program writes it, days from today.
    Function Jour(jours As Integer, Optional annee As Integer = 0) As String
        Dim d As Date = Date.Today.AddDays(jours)
        If annee > 0 Then d = New Date(annee, d.Month, d.Day)
        Return d.ToString("dd/MM/yyyy")
    End Function

    Function Lire(fichier As String) As String
        Return File.ReadAllText(Path.Combine("Data", fichier))
    End Function

    Function Textes(lv As ListView, colonne As Integer) As String()
        Return lv.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(colonne).Text).ToArray()
    End Function

    ' The answer to a message box: keeps its text, which Mono holds in msgbox_text, and closes it.
    Function Fermer(messages As List(Of String)) As Action(Of Form)
        Return Sub(m As Form)
                   messages.Add(m.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m))
                   m.Close()
               End Sub
    End Function

    ''' <summary>
    ''' Runs action, which opens dialogs, answering each newly shown dialog with the next step.
    ''' Dialogs still open after ten seconds are closed, so a broken job fails instead of hanging.
    ''' </summary>
    Sub Repondre(action As Action, ParamArray etapes() As Action(Of Form))
        Dim n As Integer = 0, tours As Integer = 0
        Dim derniere As Form = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               tours += 1
                               Dim f As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                               If TypeOf f Is Fenetre Then Return
                               If tours > 200 Then f.Close() : Return
                               If f Is derniere OrElse n >= etapes.Length Then Return
                               derniere = f
                               n += 1
                               ' Run after this tick, so that a message box opened by the step
                               ' still gets its own answer from the timer.
                               Dim etape = etapes(n - 1)
                               f.BeginInvoke(Sub() etape(f))
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
        Assert.Equal(etapes.Length, n)
    End Sub

    ' A double click in the middle of an item, raised as the list view raises it.
    Sub DoubleClic(lv As ListView, item As ListViewItem)
        Dim r = item.Bounds
        Dim args As New MouseEventArgs(MouseButtons.Left, 2, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lv, {args})
    End Sub

End Module
