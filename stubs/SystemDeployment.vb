' Stand-in for ClickOnce (System.Deployment.Application), which Mono lacks: the program counts
' as deployed, not on its first run, and its data directory is the program's own folder.
Namespace Global.System.Deployment.Application

    Public Class ApplicationDeployment
        Private Shared ReadOnly current As New ApplicationDeployment

        Public Shared ReadOnly Property IsNetworkDeployed As Boolean
            Get
                Return True
            End Get
        End Property

        Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
            Get
                Return current
            End Get
        End Property

        Public ReadOnly Property IsFirstRun As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property DataDirectory As String
            Get
                Return Global.System.Windows.Forms.Application.StartupPath
            End Get
        End Property
    End Class

End Namespace
