Partial Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        ApplicationTitle.Text = If(My.Application.Info.Title <> "", My.Application.Info.Title, IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName))
        ' The label's own text is the format string, so a label reading "Version {0}.{1}" with
        ' version 2.5 becomes "Version 2.5".
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        ' Set the copyright display.
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
