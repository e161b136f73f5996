Public Class tache
    Implements IComparable

    Public id, tache, dateTache As String
    Public Sub New()

    End Sub
    Public Sub New(ByVal i As Integer, ByVal d As String, ByVal t As String)
        id = i
        tache = t
        dateTache = d

    End Sub
    Public Overrides Function ToString() As String
        Return tache
    End Function

    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo

        ' Order is by date, through its sortable form, then by the task text. Equal strings, and
        ' a date that does not parse, fall through and return 0.
        Try
            If (DateTime.Parse(dateTache).ToString("s") + tache > (DateTime.Parse(obj.dateTache).ToString("s") + obj.tache)) Then
                Return 1

            ElseIf (DateTime.Parse(dateTache).ToString("s") + tache < (DateTime.Parse(obj.dateTache).ToString("s") + obj.tache)) Then
                Return -1
            End If
        Catch ex As Exception
        End Try

    End Function
End Class
