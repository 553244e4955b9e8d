Option Strict On
Option Explicit On


Namespace My

    'The setup window is the main form: it hides itself when a game starts, and closing it ends the program.
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.SaveMySettingsOnExit = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Final_Project__Jeopardy_.frmInput
        End Sub
    End Class
End Namespace
