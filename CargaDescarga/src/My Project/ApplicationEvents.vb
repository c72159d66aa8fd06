Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' MDIMain_Load closes the main form when another copy is running. Mono's WinForms still
        ''' shows a maximized form after its Load event, and fails on the form already disposed: that
        ''' failure only ends this copy, as the close meant to. Any other failure goes on as before.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Dim Descartado As ObjectDisposedException = TryCast(e.Exception, ObjectDisposedException)
            If Descartado Is Nothing OrElse Descartado.ObjectName <> GetType(Global.CargaDescarga.MDIMain).FullName Then
                Global.System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(e.Exception).Throw()
            End If
        End Sub
    End Class
End Namespace
