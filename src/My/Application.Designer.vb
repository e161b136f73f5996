Option Strict On
Option Explicit On


Namespace My

    ' Starts the program on its main window, Fenetre.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.Fenetre
        End Sub
    End Class
End Namespace
