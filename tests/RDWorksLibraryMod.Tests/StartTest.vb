Imports RDWorksLibraryMod.My

Public Class StartTest

    <Fact>
    Public Sub StartShowsTheSplashScreenThenTheMainWindow()
        Dim app = MyProject.Application
        Dim version As String = Nothing
        Dim mainIsDefault As Boolean
        ' Every 100 ms on the UI thread, the handler records the splash screen's version text
        ' while the splash exists. Once the main form is visible, it stops the timer, checks that
        ' it is the default instance and closes it, which lets Run return.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim main = app.ApplicationContext.MainForm
                                   If app.SplashScreen IsNot Nothing Then
                                       version = DirectCast(app.SplashScreen, SplashScreen1).Version.Text
                                   ElseIf main IsNot Nothing AndAlso main.Visible Then
                                       timer.Stop()
                                       mainIsDefault = main Is MyProject.Forms.RDWorksLibraryModMainForm
                                       main.Close()
                                   End If
                               End Sub
        timer.Start()
        app.Run(New String() {})
        ' The version is only ever recorded while the splash screen is present, so this assertion
        ' also proves the splash was shown.
        Assert.Equal("Beta Version: 0.1.1.16", version)
        Assert.True(mainIsDefault)
    End Sub
End Class
