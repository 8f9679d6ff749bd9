' Stand-in for ClickOnce deployment (System.Deployment.Application), which is not to be had
' under Mono. It holds only the members the program calls and answers as for a program that was
' installed by hand, not network deployed.

Namespace Global.System.Deployment.Application

    Public NotInheritable Class ApplicationDeployment

        Private Sub New()
        End Sub

        ''' <summary>False: this program never runs from a ClickOnce deployment.</summary>
        Public Shared ReadOnly Property IsNetworkDeployed() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>Valid only when IsNetworkDeployed is True, so here it always throws.</summary>
        Public Shared ReadOnly Property CurrentDeployment() As ApplicationDeployment
            Get
                Throw New InvalidOperationException("Application identity is not set: the program was not network deployed.")
            End Get
        End Property

        Public ReadOnly Property CurrentVersion() As Version
    End Class
End Namespace
