Imports System.Reflection
Imports Xunit

Public Class SplashScreen1Tests

    <Fact>
    Public Sub ShowsTitleVersionAndCopyrightOfTheProgram()
        ' Expected values come from the assembly that defines the splash form, so the test follows
        ' whatever attributes that assembly declares.
        Dim program = GetType(SplashScreen1).Assembly
        Dim version = program.GetName().Version
        Using splash As New SplashScreen1()
            splash.Show()
            Assert.NotNull(splash.MainLayoutPanel.BackgroundImage)
            Assert.Equal(program.GetCustomAttribute(Of AssemblyTitleAttribute)().Title, splash.ApplicationTitle.Text)
            ' The minor number is padded to two digits, so version 1.2 must display as "Version
            ' 1.02".
            Assert.Equal(String.Format("Version {0}.{1:00}", version.Major, version.Minor), splash.Version.Text)
            Assert.Equal(program.GetCustomAttribute(Of AssemblyCopyrightAttribute)().Copyright, splash.Copyright.Text)
        End Using
    End Sub

End Class
