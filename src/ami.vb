''' <summary>
''' Holds one friend as seven public strings and orders friends by nom, then by prenom, so a sorted
''' list groups namesakes together.
''' </summary>
Public Class ami
    Implements IComparable

    Public id, nom, prenom, dateNaissance, adresse, telephone, portable As String
    Public Sub New()

    End Sub
    Public Sub New(ByVal i As Integer, ByVal n As String, ByVal p As String, ByVal d As String, ByVal a As String, ByVal t As String, ByVal port As String)
        id = i
        nom = n
        prenom = p
        dateNaissance = d
        adresse = a
        telephone = t
        portable = port

    End Sub

    ''' <summary>
    ''' obj is read through late binding, and String.Compare returns a negative value when this
    ''' friend sorts first.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo

        ' Friends sort by nom, then by prenom.
        If (nom <> obj.nom) Then
            Return String.Compare(nom, obj.nom)
        End If
        Return String.Compare(prenom, obj.prenom)

    End Function
End Class
