Namespace My
    ''' <summary>
    ''' The start: opens the data connections of Moduledata1, then runs the main window 親.
    ''' </summary>
    Partial Friend Class MyApplication
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            make_ocn(ocn1, path1)
            make_ocn(ocn2, path2)
            Me.MainForm = New Global.BMS_fin.親
        End Sub
    End Class
End Namespace
