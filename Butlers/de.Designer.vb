Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to the German interface strings (de.resx).
    ''' </summary>
    Friend Module de

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Butlers.de", GetType(de).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property String207() As String
            Get
                Return ResourceManager.GetString("String207")
            End Get
        End Property
    End Module
End Namespace
