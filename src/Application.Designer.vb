Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New()
            Me.SaveMySettingsOnExit = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MainForm
        End Sub
    End Class
End Namespace
