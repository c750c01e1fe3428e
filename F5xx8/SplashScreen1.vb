Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set Version Number on Splash Screen
        'Set up the dialog text at runtime according to the application's assembly information.  

        'Version
        Try
            Dim versionStrings As String() = Application.ProductVersion.Split(New Char() {"."c})
            ' Version.Text holds four numbered placeholders; a ProductVersion with fewer than four
            ' dot-separated parts makes this indexing throw, so the Catch branch runs.
            Version.Text = System.String.Format(Version.Text, versionStrings(0), versionStrings(1), versionStrings(2), versionStrings(3))
        Catch
            Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
        End Try

        'Copyright info
        Copyright.Text = My.Application.Info.Copyright

    End Sub

End Class
