''' <summary>
''' Holds one team's name, abbreviation and a set of offensive and defensive statistics. Each value
''' sits in a private field and is reached through a read/write property with no validation or side
''' effects. Per-game figures are Single values, while rankings are stored as String, so callers
''' must convert a rank before comparing it numerically. Properties can be set in any order; an
''' unset Single reads as 0 and an unset String as Nothing.
''' </summary>
Public Class Team
    ''' <summary>
    ''' Read and replaced only through Name; nothing here checks for empty or duplicate names.
    ''' </summary>
    Private teamName As String
    Private abbreviation As String
    Private offensivePointsPerGame As Single
    ''' <summary>
    ''' Ranks are kept as text, so comparing two ranks directly is a string comparison: "10" sorts
    ''' before "9".
    ''' </summary>
    Private offensivePointsRank As String
    Private offensiveTotalYardsPerGame As Single
    Private offensiveTotalYardsRank As String
    Private offensiveRushYardsPerGame As Single
    Private offensiveRushYardsRank As String
    Private offensivePassYardsPerGame As Single
    Private offensivePassYardsRank As String
    ''' <summary>
    ''' Sacks allowed and interceptions thrown have no rank field; only points, total, rush and pass
    ''' yards carry one, on both sides.
    ''' </summary>
    Private offensiveSacksAllowedPerGame As Single
    Private offensiveInterceptionsThrownPerGame As Single
    ''' <summary>
    ''' The defensive block mirrors the offensive one: four per-game values, each paired with a
    ''' String rank, followed by extra values without ranks.
    ''' </summary>
    Private defensivePointsPerGame As Single
    Private defensivePointsRank As String
    Private defensiveTotalYardsPerGame As Single
    Private defensiveTotalYardsRank As String
    Private defensiveRushYardsPerGame As Single
    Private defensiveRushYardsRank As String
    Private defensivePassYardsPerGame As Single
    Private defensivePassYardsRank As String
    ''' <summary>
    ''' This value and the three below it have no matching rank field.
    ''' </summary>
    Private defensivePassPointsAllowedPerGame As Single
    Private defensiveRushPointsAllowedPerGame As Single
    Private defensiveFieldGoalAttemptsAllowedPerGame As Single
    Private defensiveInterceptionsCaughtPerGame As Single

    ''' <summary>
    ''' Name and Abbr are plain pass-throughs; assigning Nothing stores Nothing and the getter
    ''' returns it unchanged.
    ''' </summary>
    Public Property Name() As String
        Get
            Return Me.teamName
        End Get
        Set(ByVal value As String)
            Me.teamName = value
        End Set
    End Property

    Public Property Abbr() As String
        Get
            Return Me.abbreviation
        End Get
        Set(ByVal value As String)
            Me.abbreviation = value
        End Set
    End Property

    ''' <summary>
    ''' OPPG reads and writes its field directly; a Single keeps about seven significant digits, so
    ''' long averages are rounded when stored.
    ''' </summary>
    Public Property OPPG() As Single
        Get
            Return Me.offensivePointsPerGame
        End Get
        Set(ByVal value As Single)
            Me.offensivePointsPerGame = value
        End Set
    End Property

    ''' <summary>
    ''' Rank properties accept any string; no check ties the value to a number or to a range of
    ''' teams.
    ''' </summary>
    Public Property OPPGR() As String
        Get
            Return Me.offensivePointsRank
        End Get
        Set(ByVal value As String)
            Me.offensivePointsRank = value
        End Set
    End Property

    Public Property OTYPG() As Single
        Get
            Return Me.offensiveTotalYardsPerGame
        End Get
        Set(ByVal value As Single)
            Me.offensiveTotalYardsPerGame = value
        End Set
    End Property

    Public Property OTYPGR() As String
        Get
            Return Me.offensiveTotalYardsRank
        End Get
        Set(ByVal value As String)
            Me.offensiveTotalYardsRank = value
        End Set
    End Property

    Public Property ORYPG() As Single
        Get
            Return Me.offensiveRushYardsPerGame
        End Get
        Set(ByVal value As Single)
            Me.offensiveRushYardsPerGame = value
        End Set
    End Property

    Public Property ORYPGR() As String
        Get
            Return Me.offensiveRushYardsRank
        End Get
        Set(ByVal value As String)
            Me.offensiveRushYardsRank = value
        End Set
    End Property

    Public Property OPYPG() As Single
        Get
            Return Me.offensivePassYardsPerGame
        End Get
        Set(ByVal value As Single)
            Me.offensivePassYardsPerGame = value
        End Set
    End Property

    Public Property OPYPGR() As String
        Get
            Return Me.offensivePassYardsRank
        End Get
        Set(ByVal value As String)
            Me.offensivePassYardsRank = value
        End Set
    End Property

    ''' <summary>
    ''' OSAPG and OITPG are the offensive values that have no rank property to pair with.
    ''' </summary>
    Public Property OSAPG() As Single
        Get
            Return Me.offensiveSacksAllowedPerGame
        End Get
        Set(ByVal value As Single)
            Me.offensiveSacksAllowedPerGame = value
        End Set
    End Property

    Public Property OITPG() As Single
        Get
            Return Me.offensiveInterceptionsThrownPerGame
        End Get
        Set(ByVal value As Single)
            Me.offensiveInterceptionsThrownPerGame = value
        End Set
    End Property

    ''' <summary>
    ''' The defensive properties below follow the same get/set pattern, each Single paired with a
    ''' String rank property where one exists.
    ''' </summary>
    Public Property DPPG() As Single
        Get
            Return Me.defensivePointsPerGame
        End Get
        Set(ByVal value As Single)
            Me.defensivePointsPerGame = value
        End Set
    End Property

    Public Property DPPGR() As String
        Get
            Return Me.defensivePointsRank
        End Get
        Set(ByVal value As String)
            Me.defensivePointsRank = value
        End Set
    End Property

    Public Property DTYPG() As Single
        Get
            Return Me.defensiveTotalYardsPerGame
        End Get
        Set(ByVal value As Single)
            Me.defensiveTotalYardsPerGame = value
        End Set
    End Property

    Public Property DTYPGR() As String
        Get
            Return Me.defensiveTotalYardsRank
        End Get
        Set(ByVal value As String)
            Me.defensiveTotalYardsRank = value
        End Set
    End Property

    Public Property DRYPG() As Single
        Get
            Return Me.defensiveRushYardsPerGame
        End Get
        Set(ByVal value As Single)
            Me.defensiveRushYardsPerGame = value
        End Set
    End Property

    Public Property DRYPGR() As String
        Get
            Return Me.defensiveRushYardsRank
        End Get
        Set(ByVal value As String)
            Me.defensiveRushYardsRank = value
        End Set
    End Property

    Public Property DPYPG() As Single
        Get
            Return Me.defensivePassYardsPerGame
        End Get
        Set(ByVal value As Single)
            Me.defensivePassYardsPerGame = value
        End Set
    End Property

    Public Property DPYPGR() As String
        Get
            Return Me.defensivePassYardsRank
        End Get
        Set(ByVal value As String)
            Me.defensivePassYardsRank = value
        End Set
    End Property

    ''' <summary>
    ''' DPPAPG through DICPG expose the unranked defensive values; like every property here, they
    ''' store whatever they receive, including negative numbers.
    ''' </summary>
    Public Property DPPAPG() As Single
        Get
            Return Me.defensivePassPointsAllowedPerGame
        End Get
        Set(ByVal value As Single)
            Me.defensivePassPointsAllowedPerGame = value
        End Set
    End Property

    Public Property DRPAPG() As Single
        Get
            Return Me.defensiveRushPointsAllowedPerGame
        End Get
        Set(ByVal value As Single)
            Me.defensiveRushPointsAllowedPerGame = value
        End Set
    End Property

    Public Property DFGAAPG() As Single
        Get
            Return Me.defensiveFieldGoalAttemptsAllowedPerGame
        End Get
        Set(ByVal value As Single)
            Me.defensiveFieldGoalAttemptsAllowedPerGame = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing in the class recomputes this value from other fields, so it changes only through
    ''' this setter.
    ''' </summary>
    Public Property DICPG() As Single
        Get
            Return Me.defensiveInterceptionsCaughtPerGame
        End Get
        Set(ByVal value As Single)
            Me.defensiveInterceptionsCaughtPerGame = value
        End Set
    End Property
End Class
