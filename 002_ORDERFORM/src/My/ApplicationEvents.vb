Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Ends this copy when another ORDERFORM already runs; otherwise shows the wait screen (the
        ''' form's Load moves its bar and hides it) and fetches the server data that the form reads.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If PrevInstance() Then
                e.Cancel = True
                Return
            End If
            FrmWait.Show()
            If check_internet() Then
                check_version()
            End If
        End Sub

    End Class

End Namespace
