Public Class addTache

    '' Textes du message d'effacement et de l'erreur, fournis par la fenetre principale
    Private msg As String
    Private err1 As String

    Public Sub New(ByVal m As String, ByVal e1 As String, ByVal o As String, ByVal n As String)
        msg = m
        err1 = e1
        ' Cet appel est requis par le concepteur de formulaires Windows.
        InitializeComponent()

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        'Lance le message d'erreur si la tache n'est pas remplie
        If Not tache.Text = "" Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MsgBox(err1)
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub effacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles effacer.Click

        If MsgBox(Me.msg, MsgBoxStyle.YesNo, "AlwaysRemember") = MsgBoxResult.Yes Then
            ' Yes tells the caller to remove this task.
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If
    End Sub
End Class
