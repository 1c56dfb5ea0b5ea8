' Shows one team's statistics on a form. A caller passes a team number to loadStats. It fetches
' the Team from MainForm, stores it in thisTeam, and copies the team's name, logo and offensive
' and defensive values into labels. The Load handler adds hover text to most labels. The link
' handler also reads thisTeam, so loadStats must run before the team name link is clicked.
Option Compare Text
Public Class TeamStatsForm

    ''' <summary>
    ''' Set only by loadStats and Nothing until then. The link handler depends on it.
    ''' </summary>
    Public thisTeam As Team

    ''' <summary>
    ''' teamNumber is used twice: it picks the team through MainForm and it names the logo resource.
    ''' </summary>
    Public Sub loadStats(ByVal teamNumber As Integer)
        thisTeam = My.Forms.MainForm.getOpposingTeam(teamNumber)

        Me.Text = "Detailed Statistics: " & thisTeam.Name
        ' The resource key is the number with an underscore in front, so team 7 looks up "_7". If
        ' no such resource exists, GetObject returns Nothing and the picture box stays empty.
        Me.teamLogoBox.Image = My.Resources.ResourceManager.GetObject("_" & teamNumber)

        teamNameLabel.Text = thisTeam.Name

        ' Each statistic fills a value label and its matching rank label. The Team members are
        ' assigned straight to Text, which relies on implicit conversion to String.
        Me.oPointsLabel.Text = thisTeam.OPPG
        Me.oPointsRankLabel.Text = thisTeam.OPPGR
        Me.oTotalYardsLabel.Text = thisTeam.OTYPG
        Me.oTotalYardsRankLabel.Text = thisTeam.OTYPGR
        Me.oPassYardsLabel.Text = thisTeam.OPYPG
        Me.oPassYardsRankLabel.Text = thisTeam.OPYPGR
        Me.oRushYardsLabel.Text = thisTeam.ORYPG
        Me.oRushYardsRankLabel.Text = thisTeam.ORYPGR

        Me.dPointsLabel.Text = thisTeam.DPPG
        Me.dPointsRankLabel.Text = thisTeam.DPPGR
        Me.dTotalYardsLabel.Text = thisTeam.DTYPG
        Me.dTotalYardsRankLabel.Text = thisTeam.DTYPGR
        Me.dPassYardsLabel.Text = thisTeam.DPYPG
        Me.dPassYardsRankLabel.Text = thisTeam.DPYPGR
        Me.dRushYardsLabel.Text = thisTeam.DRYPG
        Me.dRushYardsRankLabel.Text = thisTeam.DRYPGR

        Me.dFieldGoalsAllowedLabel.Text = thisTeam.DFGAAPG
        Me.dRushPointsAllowedLabel.Text = thisTeam.DRPAPG
        Me.dPassPointsAllowedLabel.Text = thisTeam.DPPAPG

        Me.oSacksAllowedLabel.Text = thisTeam.OSAPG
        Me.oInterceptionsThrownLabel.Text = thisTeam.OITPG
        Me.dInterceptionsCaughtLabel.Text = thisTeam.DICPG
    End Sub

    ''' <summary>
    ''' Tooltips depend only on the controls, not on the loaded team, so they are set once when the
    ''' form loads rather than in loadStats.
    ''' </summary>
    Private Sub TeamStatsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolTip1.SetToolTip(oPointsLabel, "Offensive Points Per Game")
        ToolTip1.SetToolTip(oTotalYardsLabel, "Total Offensive Yards Per Game")
        ToolTip1.SetToolTip(oTotalYardsRankLabel, "Total Offensive Yards Per Game Rank")

        ToolTip1.SetToolTip(oPassYardsLabel, "Offensive Pass Yards Per Game")
        ToolTip1.SetToolTip(oPassYardsRankLabel, "Offensive Pass Yards Per Game Rank")

        ToolTip1.SetToolTip(oRushYardsLabel, "Offensive Rush Yards Per Game")
        ToolTip1.SetToolTip(oRushYardsRankLabel, "Offensive Rush Yards Per Game Rank")

        ' Calling SetToolTip again for the same control replaces its earlier text, so each label
        ' keeps a single tooltip.
        ToolTip1.SetToolTip(oPassYardsLabel, "Offensive Pass Yards Per Game")
        ToolTip1.SetToolTip(oPassYardsRankLabel, "Offensive Pass Yards Per Game Rank")

        ToolTip1.SetToolTip(dPointsLabel, "Defensive Points Allowed Per Game")
        ToolTip1.SetToolTip(dPointsRankLabel, "Defensive Points Allowed Per Game Rank")

        ToolTip1.SetToolTip(dTotalYardsLabel, "Total Defensive Yards Allowed Per Game")
        ToolTip1.SetToolTip(dTotalYardsRankLabel, "Total Defensive Yards Allowed Per Game Rank")

        ToolTip1.SetToolTip(dPassYardsLabel, "Defensive Pass Yards Allowed Per Game")
        ToolTip1.SetToolTip(dPassYardsRankLabel, "Defensive Pass Yards Allowed Per Game Rank")

        ToolTip1.SetToolTip(dRushYardsLabel, "Defensive Rush Yards Allowed Per Game")
        ToolTip1.SetToolTip(dRushYardsRankLabel, "Defensive Rush Yards Per Game Rank")

        ToolTip1.SetToolTip(dPassYardsLabel, "Defensive Pass Yards Allowed Per Game")
        ToolTip1.SetToolTip(dPassYardsRankLabel, "Defensive Pass Yards Allowed Per Game Rank")

        ToolTip1.SetToolTip(dFieldGoalsAllowedLabel, "Defensive Field Goal Attempts Allowed Per Game")

        ToolTip1.SetToolTip(dPassPointsAllowedLabel, "Defensive Pass Points Allowed Per Game")
        ToolTip1.SetToolTip(dRushPointsAllowedLabel, "Defensive Rush Points Allowed Per Game")
    End Sub

    Private Sub teamNameLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles teamNameLabel.LinkClicked
        ' Appends thisTeam.Abbr as the team query value and passes the address to Process.Start,
        ' which opens it with the system's default handler. If loadStats has not yet set thisTeam,
        ' this throws a NullReferenceException.
        Process.Start("http://www.nfl.com/teams/baltimoreravens/profile?team=" & thisTeam.Abbr)
    End Sub
End Class
