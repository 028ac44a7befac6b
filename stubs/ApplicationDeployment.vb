' Stand-in for System.Deployment.Application.ApplicationDeployment (ClickOnce), which Mono's
' System.Deployment lacks: the program is never network-deployed here.
Namespace Global.System.Deployment.Application
    Public Class ApplicationDeployment
        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                ' Fixed False here; the real property reports an actual ClickOnce deployment.
                Return False
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Throw New InvalidOperationException("La aplicación no fue instalada con ClickOnce.")
            End Get
        End Property

        Public ReadOnly Property CurrentVersion As Version
            Get
                Return Nothing
            End Get
        End Property
    End Class
End Namespace
