Public NotInheritable Class frmSplashScreen

    ''' <summary>
    ''' Version.Text starts as the format string from the designer, so this formats once. Version
    ''' 3.5 shows as "Version 3.05".
    ''' </summary>
    Private Sub frmSplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set up the dialog text at runtime according to the application's assembly information.  

        'Format product version as "Version x.yy"
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
    End Sub

End Class
