Imports GalsaBex.DeclareSystemVar

Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

        End Sub

        ''' <summary>
        ''' With single-instance mode on, a second launch raises this event in the already running
        ''' copy instead of opening a new window, so only a notice appears.
        ''' </summary>
        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            MsgBox("ProWDO is already running")
        End Sub


        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            ' The progress display is hidden first so it does not stay on screen behind the error
            ' message.
            v_WorkProGressBar.Hide()
            ' Only entries 1 through 4 of the running flags are cleared; any other index keeps its
            ' value.
            v_cThreadRunning(1) = False
            v_cThreadRunning(2) = False
            v_cThreadRunning(3) = False
            v_cThreadRunning(4) = False
            MessageBox.Show("Global Unhandled Exception" & vbCrLf & e.Exception.Message)

            ' Handle the exception here
            e.ExitApplication = False ' Keep the application running

        End Sub

    End Class


End Namespace
