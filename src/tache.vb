Public Class tache
    Implements IComparable

    Public id, b, dateTache As String
    Public Sub New()

    End Sub
    Public Sub New(ByVal i As Integer, ByVal d As String, ByVal t As String)
        id = i
        b = t
        dateTache = d

    End Sub
    Public Overrides Function ToString() As String
        Return b
    End Function

    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo

        ' Order is string order of the formatted date followed by the task text. Equal strings
        ' fall through and return 0.
        If (DateTime.Parse(dateTache).ToString + b > (DateTime.Parse(obj.dateTache).ToString() + obj.b)) Then
            Return 1

        ElseIf (DateTime.Parse(dateTache).ToString() + b < (DateTime.Parse(obj.dateTache).ToString() + obj.b)) Then
            Return -1
        End If

    End Function
End Class
