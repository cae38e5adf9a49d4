Namespace My

    ''' <summary>The project's own strongly-typed resources (My Project/Resources.resx).</summary>
    Friend Module Resources

        Private _resourceManager As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If _resourceManager Is Nothing Then
                    _resourceManager = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                End If
                Return _resourceManager
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo

        ''' <summary>Starts the messages of a notification that is already on (e-mails, telephone).</summary>
        Friend ReadOnly Property NotifierEa() As String
            Get
                Return ResourceManager.GetString("NotifierEa", Culture)
            End Get
        End Property

        ''' <summary>The message when pop-up notifications are turned off.</summary>
        Friend ReadOnly Property PopupNotif() As String
            Get
                Return ResourceManager.GetString("PopupNotif", Culture)
            End Get
        End Property
    End Module
End Namespace
