Option Strict On
Option Explicit On


Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New()
            Me.SaveMySettingsOnExit = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Sortierverfahren.form_main
        End Sub
    End Class
End Namespace
