Namespace My

    ' My.Settings reads and writes Module1's Config, which LoadConfig and SaveConfig keep in
    ' Config.txt.
    <HideModuleName()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings As New MySettings
    End Module

    Friend Class MySettings

        ''' <summary>
        ''' Each property reads and writes Config's member of the same name at the moment of access
        ''' and keeps nothing of its own, so a value set here and one set on Config are the same
        ''' value.
        ''' </summary>
        Public Property Path1 As String
            Get
                Return Config.Path1
            End Get
            Set(ByVal value As String)
                Config.Path1 = value
            End Set
        End Property

        Public Property Path2 As String
            Get
                Return Config.Path2
            End Get
            Set(ByVal value As String)
                Config.Path2 = value
            End Set
        End Property

        Public Property SubFolders As Boolean
            Get
                Return Config.SubFolders
            End Get
            Set(ByVal value As Boolean)
                Config.SubFolders = value
            End Set
        End Property

        Public Property ViewMode As String
            Get
                Return Config.ViewMode
            End Get
            Set(ByVal value As String)
                Config.ViewMode = value
            End Set
        End Property

        ''' <summary>
        ''' Setting a property never calls SaveConfig, so values reach the file only when Save is
        ''' called.
        ''' </summary>
        Public Sub Save()
            SaveConfig()
        End Sub

    End Class

End Namespace
