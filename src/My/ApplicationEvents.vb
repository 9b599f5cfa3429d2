Namespace My

    Partial Friend Class MyApplication

        ' The setup starts this program with the install folder (ending in a path separator) and
        ' the product's exe file name, which the Finish page needs before it is shown.
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If e.CommandLine.Count > 0 Then frmFinishDialog.sPath = e.CommandLine(0)
            If e.CommandLine.Count > 1 Then frmFinishDialog.sExe = e.CommandLine(1)
        End Sub
    End Class
End Namespace
