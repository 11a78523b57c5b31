' Handles two application events: startup and unhandled exceptions. At startup it loads the system
' language, then stops the program with a warning in that language if the file named by
' general.f_libreria is missing. Any unhandled exception is reported in a message box showing only
' its text.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            idioma.cargarIdiomaSistema()
            Dim mensaje, titulo As String
            If Not My.Computer.FileSystem.FileExists(general.f_libreria) Then
                mensaje = ""
                titulo = ""
                ' Any language code other than "ES" gets the English text.
                If idioma.getIdiomaGeneral() = "ES" Then
                    mensaje = "Imposible cargar el programa, falta la librería principal." & vbCr & vbCr & "Visita la web oficial y descarga el programa de nuevo para continuar."
                    titulo = "ERROR DE INICIALIZACIÓN"
                Else
                    mensaje = "Unable to load the program, initialization error in main assembly." & vbCr & vbCr & "Visit the official website and download the program again to continue."
                    titulo = "INITIALIZATION ERROR"
                End If
                MsgBox(mensaje, MsgBoxStyle.Exclamation, titulo)
                ' The network call is made only when a connection is reported; End then stops the
                ' process, so startup goes no further.
                If My.Computer.Network.IsAvailable Then general.visitarPortfolio()
                End
            End If
        End Sub

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            ' e.ExitApplication keeps its default, so the application still closes after the box
            ' is dismissed.
            MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation, "Unhandled Exception")
        End Sub

    End Class

End Namespace
