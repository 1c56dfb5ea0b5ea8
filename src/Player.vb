''' <summary>
''' Value type: assigning or passing a Player copies it, so edits to a copy never reach the
''' original.
''' </summary>
Public Structure Player
    Private playerName As String
    Private playersTeam As Integer

    Private playerPosition As String

    Public Property Name() As String
        Get
            Return playerName
        End Get
        Set(ByVal Value As String)
            playerName = Value
        End Set
    End Property


    Public Property Team() As Integer
        Get
            Return playersTeam
        End Get
        Set(ByVal Value As Integer)
            playersTeam = Value
        End Set
    End Property

    Public Property Position() As String
        Get
            Return playerPosition
        End Get
        Set(ByVal Value As String)
            playerPosition = Value
        End Set
    End Property

End Structure
