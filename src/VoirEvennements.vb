Public Class VoirEvennements
    Dim aujourdhui As String
    Public Sub New(ByVal dateVoir As String)
        ' Stored as given, before InitializeComponent; this form never parses it.
        aujourdhui = dateVoir
        ' Cet appel est requis par le concepteur.
        InitializeComponent()

    End Sub

    Private Sub VoirEvennements_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


End Class
