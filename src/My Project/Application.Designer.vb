Namespace My
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            ' The dongle check runs once, before the welcome window opens.
            Sprawdz_ROCK()
            Me.MainForm = Global.TorviRix.KK_Wita
        End Sub
    End Class
End Namespace
