Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.OpenStartupDir.Form1
        End Sub
    End Class
End Namespace
