' Stand-in for System.Deployment.Application (ClickOnce deployment). Mono's System.Deployment
' assembly is empty, so a method that names ApplicationDeployment cannot even be compiled at run
' time there. The program is never network-deployed here: CurrentDeployment refuses, as ClickOnce
' does for a program that it did not deploy.
Namespace Global.System.Deployment.Application
    Public Class ApplicationDeployment
        Private Sub New()
        End Sub

        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidDeploymentException("Application identity is not set.")
            End Get
        End Property

        Public ReadOnly Property CurrentVersion As Version
            Get
                Return Reflection.Assembly.GetEntryAssembly().GetName().Version
            End Get
        End Property

        ''' <summary>Nothing deploys a newer version here.</summary>
        Public Function Update() As Boolean
            Return False
        End Function
    End Class

    Public Class InvalidDeploymentException
        Inherits SystemException
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class
End Namespace

Namespace My
    Partial Friend Class MyApplication
        ''' <summary>My.Application.Deployment, on the stand-in above.</summary>
        Public Shadows ReadOnly Property Deployment As Global.System.Deployment.Application.ApplicationDeployment
            Get
                Return Global.System.Deployment.Application.ApplicationDeployment.CurrentDeployment
            End Get
        End Property
    End Class
End Namespace
