''' <summary>
''' Stand-in for ClickOnce deployment, which Mono does not have: only the members the program
''' calls. The program is never network-deployed here, so an update check finds nothing to do.
''' </summary>
Public Class ApplicationDeployment

    Public Shared ReadOnly Property IsNetworkDeployed As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Like ClickOnce, this fails for a program that is not network-deployed.
    ''' </summary>
    Public Shared ReadOnly Property CurrentDeployment As ApplicationDeployment
        Get
            Throw New InvalidOperationException("The application is not network-deployed.")
        End Get
    End Property

    Public Function CheckForDetailedUpdate() As UpdateCheckInfo
        Return New UpdateCheckInfo
    End Function

    Public Function Update() As Boolean
        Return False
    End Function

End Class

''' <summary>
''' The result of an update check: no update is available from the stand-in.
''' </summary>
Public Class UpdateCheckInfo

    Public ReadOnly Property UpdateAvailable As Boolean
    Public ReadOnly Property IsUpdateRequired As Boolean
    Public ReadOnly Property MinimumRequiredVersion As Version

End Class

Public Class DeploymentDownloadException
    Inherits Exception

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

End Class
