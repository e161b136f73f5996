''' <summary>
''' Lets the user pick a language from the file names in the Lang folder. The caller sets language
''' first to preselect an entry, and OK or Cancel closes the form with the matching DialogResult.
''' </summary>
Public Class Options
    Public language As String
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim files
        Dim c As Integer
        ' The path is relative, so Lang is resolved against the current working directory.
        files = My.Computer.FileSystem.GetFiles("Lang")
        For c = 0 To files.count - 1
            Dim nom As String = My.Computer.FileSystem.GetName(files.item(c).ToString)
            ' Each entry drops the text after the last dot, so a file named fr.xml lists as fr.
            Me.lang.Items.Add(nom.Substring(0, nom.LastIndexOf(".")))
        Next

        ' language must be set before the form loads. A value not in the list leaves nothing
        ' selected.
        Me.lang.SelectedItem = Me.language

    End Sub

End Class
