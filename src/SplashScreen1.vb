Imports System.Deployment.Application

Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Set up the dialog text at runtime according to the application's assembly information.  

        '
        ' Check if we're a Network Deployment
        '
        If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then

            ' CurrentDeployment is only valid under ClickOnce, hence the IsNetworkDeployed check.
            Dim ac As ApplicationDeployment = ApplicationDeployment.CurrentDeployment

            ' Get the version the first time we are executed
            '
            ver = ac.CurrentVersion.ToString()

        Else

            ' We are not a Network Deployment so fallback on the default version
            ' 
            ver = My.Application.Info.Version.ToString()
        End If

        ' This text replaces the designer's "{0}.{1:00}" template.
        Version.Text = "Beta Version: " & ver
    End Sub

    Dim ver As String
    '
    Private Sub SplashScreen1_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick

        ' Close Splash Control
        '
        My.Application.MinimumSplashScreenDisplayTime = 100


    End Sub

    ''' <summary>
    ''' The panel fills the form, so most clicks land here; dropping the minimum to 100 ms lets the
    ''' splash close soon after.
    ''' </summary>
    Private Sub MainLayoutPanel_MouseClick(sender As Object, e As MouseEventArgs) Handles MainLayoutPanel.MouseClick

        ' Close Splash Control
        '
        My.Application.MinimumSplashScreenDisplayTime = 100

    End Sub

    Private Sub MainLayoutPanel_Paint(sender As Object, e As PaintEventArgs) Handles MainLayoutPanel.Paint

        ' A click has lowered the minimum to 100 ms; a repaint must not raise it again.
        If My.Application.MinimumSplashScreenDisplayTime > 100 Then My.Application.MinimumSplashScreenDisplayTime = 5000

    End Sub

End Class
