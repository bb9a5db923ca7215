''' <summary>
''' Runs the Windows Forms message loop with a new SplashScreen1 as its main form.
''' </summary>
Module Program

    Sub Main()
        Application.Run(New SplashScreen1())
    End Sub

End Module
