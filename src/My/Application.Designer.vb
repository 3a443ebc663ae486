Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.democalt.frmCalt
        End Sub
    End Class
End Namespace
