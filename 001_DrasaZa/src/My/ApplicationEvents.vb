Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The version to compare with the update XML ("X.Y.Z.W"): the first command-line argument,
        ''' else this program's own version.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If e.CommandLine.Count > 0 Then
                frmMain.versionUserIsRunning = e.CommandLine(0)
            Else
                frmMain.versionUserIsRunning = My.Application.Info.Version.ToString
            End If
        End Sub

    End Class
End Namespace
