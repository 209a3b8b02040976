Namespace My

    ''' <summary>
    ''' The application framework's start: Form1 runs as the default instance (My.Forms.Form1), the
    ''' same one the modules reach as Form1, and the settings are saved when it closes.
    ''' </summary>
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.XPLOT_2021.Form1
        End Sub

        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            If Me.SaveMySettingsOnExit Then My.Settings.Save()
        End Sub

    End Class

End Namespace
