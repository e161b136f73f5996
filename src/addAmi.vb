Public Class addAmi

    '' Variables pour joindre un msgbox a la fourmulaire
    Private msg As String = "Vous etes sur le point d'effacer cet ami de votre liste d'amis. Voulez-vous continuer ?"
    Private err1 As String = "Vous devez au moins remplir le nom ou le prenom de cet ami"
    Private yes As String = "oui"
    Private no As String = "non"

    Public Sub New()


        ' Cet appel est requis par le concepteur de formulaires Windows.
        InitializeComponent()

        ' Ajoutez toute initialisation après l'appel InitializeComponent().

    End Sub

    ''' <summary>
    ''' The texts passed here replace the default French messages.
    ''' </summary>
    Public Sub New(ByVal m As String, ByVal e1 As String, ByVal o As String, ByVal n As String)
        msg = m
        err1 = e1
        yes = o
        no = n
        ' Cet appel est requis par le concepteur de formulaires Windows.
        InitializeComponent()

        ' Ajoutez toute initialisation après l'appel InitializeComponent().

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        'Lance le message d'erreur si ni le nom ni le prenom n'est rempli
        If Not nom.Text = "" Or Not prenom.Text = "" Then
            ' Only an empty string counts as unfilled, so a name made only of spaces is accepted.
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

    Private Sub addAmi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This takes effect because the designer sets Format to Custom.
        DateNaissance.CustomFormat = "dd/MM/yyyy" '' Formattage de la date de naissance
    End Sub

    Private Sub effacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles effacer.Click

        If MsgBox(Me.msg, MsgBoxStyle.YesNo, "AlwaysRemember") = MsgBoxResult.Yes Then
            ' Yes, not OK, tells the caller to remove this friend, and with ShowDialog setting it
            ' also closes the form. Answering No leaves the dialog open.
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If
    End Sub
End Class
