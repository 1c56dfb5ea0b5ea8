' Rates how favorable an opposing team is for a fantasy player at a given position and shows the
' result on a label. print picks one of six private helpers by position code. Each helper computes
' a points value from the team's per-game stats, attaches a multi-line tooltip through the
' PlayerInterface's myToolTip, and picks one of eight background colors by comparing the value
' with seven evenly spaced thresholds. calculate applies the same six formulas but only returns
' the rounded number, leaving the label and the team untouched. The helpers share the two
' module-level fields below, and each call overwrites them.
Option Compare Text

Imports System.Drawing

Module Compute

    ''' <summary>
    ''' Scratch text rebuilt by every helper just before it is handed to SetToolTip, so it holds
    ''' only the most recent team's summary.
    ''' </summary>
    Private toolTipSummary As String
    ''' <summary>
    ''' Single-precision score shared by all helpers; the Double from Math.Round is narrowed into
    ''' it, so it can differ slightly in its last digits from what calculate returns for the same
    ''' team.
    ''' </summary>
    Private fantasyPoints As Single
    '/Color coding for opponent strength, 8 in total
    Dim Color1 As Color = Color.FromArgb(215, 20, 20)
    Dim Color2 As Color = Color.FromArgb(218, 68, 0)
    Dim Color3 As Color = Color.FromArgb(231, 131, 0)
    Dim Color4 As Color = Color.FromArgb(243, 195, 0)
    Dim Color5 As Color = Color.FromArgb(251, 254, 1)
    Dim Color6 As Color = Color.FromArgb(188, 234, 31)
    Dim Color7 As Color = Color.FromArgb(124, 215, 41)
    Dim Color8 As Color = Color.FromArgb(3, 177, 79)

    ''' <summary>
    ''' Sends the request to the helper for the position; String.Equals compares exactly, so a code
    ''' in another case or any unknown code matches nothing and leaves the label as it was.
    ''' </summary>
    Public Sub print(ByVal plyrPos As String, ByVal opposingTeam As Team, ByRef pi As PlayerInterface, ByRef piLabel As Label)
        If ((plyrPos.Equals("QB"))) Then
            QB(opposingTeam, pi, piLabel)
        ElseIf ((plyrPos.Equals("RB"))) Then
            RB(opposingTeam, pi, piLabel)
        ElseIf ((plyrPos.Equals("WR"))) Then
            WR(opposingTeam, pi, piLabel)
        ElseIf ((plyrPos.Equals("TE"))) Then
            TE(opposingTeam, pi, piLabel)
        ElseIf ((plyrPos.Equals("K"))) Then
            K(opposingTeam, pi, piLabel)
        ElseIf ((plyrPos.Equals("DEF"))) Then
            DEF(opposingTeam, pi, piLabel)
        End If
    End Sub
    ''' <summary>
    ''' Returns the same score the matching helper would show, rounded to two places, without
    ''' changing the team or any control; an unrecognized position returns 0.
    ''' </summary>
    Public Function calculate(ByVal plyrPos As String, ByVal opposingTeam As Team) As Double
        Dim total As Double = 0
        If ((plyrPos.Equals("QB"))) Then
            ' Example: 250 pass yards, 1.5 pass points and 1 interception per game give 10 + 1 - 2
            ' = 9.
            total = (0.04 * opposingTeam.DPYPG) + ((4 / 6) * opposingTeam.DPPAPG) - (2 * opposingTeam.DICPG)
        ElseIf ((plyrPos.Equals("RB"))) Then
            ' 6 * x / 6 is just x, so this is (rush yards / 10 + rush points) * 0.8; 120 yards and
            ' 1 point give 13 * 0.8 = 10.4.
            total = (((opposingTeam.DRYPG / 10) + (6 * opposingTeam.DRPAPG / 6))) * 0.8
        ElseIf ((plyrPos.Equals("WR"))) Then
            ' WR and TE use the same pass sum, divided by 3 here and by 5 for TE, which is why
            ' their thresholds sit lower.
            total = ((opposingTeam.DPYPG / 10) + (6 * opposingTeam.DPPAPG / 6)) / 3
        ElseIf ((plyrPos.Equals("TE"))) Then
            total = ((opposingTeam.DPYPG / 10) + (6 * opposingTeam.DPPAPG / 6)) / 5
        ElseIf ((plyrPos.Equals("K"))) Then
            total = opposingTeam.DFGAAPG * 3
        ElseIf ((plyrPos.Equals("DEF"))) Then 'Based upon how much offense the opponent offense scores
            ' Sacks and interceptions by the opponent's offense raise the score and its points
            ' lower it; 2 sacks, 1 interception and 21 points give 10 + 2 + 2 - 6 = 8.
            total = 10 + (1 * opposingTeam.OSAPG) + (2 * opposingTeam.OITPG) - (2 * (opposingTeam.OPPG / 7))
        End If
        total = System.Math.Round(total, 2)
        Return total
    End Function
    '/Calculates and provides indicator and summary for quarterbacks
    Private Sub QB(ByVal opposingTeam As Team, ByRef pi As PlayerInterface, ByRef piLabel As Label)

        ' The seven boundaries are 8, 9.5, 11, 12.5, 14, 15.5 and 17, which split scores into
        ' eight bands; the 9 from the example above falls between 8 and 9.5 and gets Color2.
        Dim statBase As Single = 8
        Dim statIncrement As Single = 1.5
        Dim PA1 As Single = statBase + (statIncrement * 0)
        Dim PA2 As Single = statBase + (statIncrement * 1)
        Dim PA3 As Single = statBase + (statIncrement * 2)
        Dim PA4 As Single = statBase + (statIncrement * 3)
        Dim PA5 As Single = statBase + (statIncrement * 4)
        Dim PA6 As Single = statBase + (statIncrement * 5)
        Dim PA7 As Single = statBase + (statIncrement * 6)
        piLabel.Text = opposingTeam.Abbr 'Sets text of label to team's abbreviation
        ' Computed from the unrounded stats; the team's fields are rounded only afterward, so
        ' rounding affects the tooltip text, not the score.
        fantasyPoints = (0.04 * opposingTeam.DPYPG) + ((4 / 6) * opposingTeam.DPPAPG) - (2 * opposingTeam.DICPG)
        fantasyPoints = System.Math.Round(fantasyPoints, 2)
        ' The rounded values are assigned back onto opposingTeam itself before being shown in the
        ' tooltip.
        opposingTeam.DPPAPG = System.Math.Round(opposingTeam.DPPAPG, 2)
        opposingTeam.DPYPG = System.Math.Round(opposingTeam.DPYPG, 2)
        toolTipSummary = opposingTeam.Name & ControlChars.NewLine & "Pass Points Allowed: " & CStr(opposingTeam.DPPAPG) & ControlChars.NewLine & _
            "Pass Yards Allowed: " & CStr(opposingTeam.DPYPG) & ControlChars.NewLine & "Fantasy Value: " & CStr(fantasyPoints)
        'tooltip displays information of team, as listed above
        pi.myToolTip.SetToolTip(piLabel, toolTipSummary)
        ' A score of exactly 0 fails the first test and every later one, so the label keeps its
        ' previous BackColor; any other score at or below the lowest boundary, negatives included,
        ' gets Color1.
        If (fantasyPoints <> 0) And (fantasyPoints <= PA1) Then
            piLabel.BackColor = Color1
        ElseIf fantasyPoints > PA1 And fantasyPoints <= PA2 Then
            piLabel.BackColor = Color2
        ElseIf fantasyPoints > PA2 And fantasyPoints <= PA3 Then
            piLabel.BackColor = Color3
        ElseIf fantasyPoints > PA3 And fantasyPoints <= PA4 Then
            piLabel.BackColor = Color4
        ElseIf fantasyPoints > PA4 And fantasyPoints <= PA5 Then
            piLabel.BackColor = Color5
        ElseIf fantasyPoints > PA5 And fantasyPoints <= PA6 Then
            piLabel.BackColor = Color6
        ElseIf fantasyPoints > PA6 And fantasyPoints <= PA7 Then
            piLabel.BackColor = Color7
        ElseIf fantasyPoints > PA7 Then
            piLabel.BackColor = Color8
        End If
    End Sub


    'The rest of these functions work similarly to the QB's in the aspect above
    Private Sub RB(ByVal opposingTeam As Team, ByRef pi As PlayerInterface, ByRef piLabel As Label)
        ' Same boundaries as QB: 8 up to 17 in steps of 1.5.
        Dim statBase As Single = 8
        Dim statIncrement As Single = 1.5
        Dim RA1 As Single = statBase + (statIncrement * 0)
        Dim RA2 As Single = statBase + (statIncrement * 1)
        Dim RA3 As Single = statBase + (statIncrement * 2)
        Dim RA4 As Single = statBase + (statIncrement * 3)
        Dim RA5 As Single = statBase + (statIncrement * 4)
        Dim RA6 As Single = statBase + (statIncrement * 5)
        Dim RA7 As Single = statBase + (statIncrement * 6)
        fantasyPoints = (((opposingTeam.DRYPG / 10) + (6 * opposingTeam.DRPAPG / 6))) * 0.8
        fantasyPoints = System.Math.Round(fantasyPoints, 2)
        opposingTeam.DRPAPG = System.Math.Round(opposingTeam.DRPAPG, 2)
        opposingTeam.DRYPG = System.Math.Round(opposingTeam.DRYPG, 2)
        toolTipSummary = opposingTeam.Name & ControlChars.NewLine & "Rush Points Allowed: " & CStr(opposingTeam.DRPAPG) & ControlChars.NewLine & _
            "Rush Yards Allowed: " & CStr(opposingTeam.DRYPG) & ControlChars.NewLine & "Fantasy Value: " & CStr(fantasyPoints)
        piLabel.Text = opposingTeam.Abbr
        pi.myToolTip.SetToolTip(piLabel, toolTipSummary)
        ' The 10.4 from the RB example lies between 9.5 and 11 and gets Color3.
        If (fantasyPoints <> 0) And (fantasyPoints <= RA1) Then
            piLabel.BackColor = Color1
        ElseIf fantasyPoints > RA1 And fantasyPoints <= RA2 Then
            piLabel.BackColor = Color2
        ElseIf fantasyPoints > RA2 And fantasyPoints <= RA3 Then
            piLabel.BackColor = Color3
        ElseIf fantasyPoints > RA3 And fantasyPoints <= RA4 Then
            piLabel.BackColor = Color4
        ElseIf fantasyPoints > RA4 And fantasyPoints <= RA5 Then
            piLabel.BackColor = Color5
        ElseIf fantasyPoints > RA5 And fantasyPoints <= RA6 Then
            piLabel.BackColor = Color6
        ElseIf fantasyPoints > RA6 And fantasyPoints <= RA7 Then
            piLabel.BackColor = Color7
        ElseIf fantasyPoints > RA7 Then
            piLabel.BackColor = Color8
        End If
    End Sub
    Private Sub WR(ByVal opposingTeam As Team, ByRef pi As PlayerInterface, ByRef piLabel As Label)
        ' Boundaries run 6.75, about 7.79, 8.83, 9.875, 10.92, 11.96 and 13.0, since 25/24 is
        ' about 1.0417.
        Dim statBase As Single = 6.75
        Dim statIncrement As Single = 25 / 24
        Dim WRA1 As Single = statBase + (statIncrement * 0)
        Dim WRA2 As Single = statBase + (statIncrement * 1)
        Dim WRA3 As Single = statBase + (statIncrement * 2)
        Dim WRA4 As Single = statBase + (statIncrement * 3)
        Dim WRA5 As Single = statBase + (statIncrement * 4)
        Dim WRA6 As Single = statBase + (statIncrement * 5)
        Dim WRA7 As Single = statBase + (statIncrement * 6)
        ' Example: 240 pass yards and 1.5 pass points give (24 + 1.5) / 3 = 8.5, between about
        ' 7.79 and 8.83, so Color3.
        fantasyPoints = ((opposingTeam.DPYPG / 10) + (6 * opposingTeam.DPPAPG / 6)) / 3
        fantasyPoints = System.Math.Round(fantasyPoints, 2)
        opposingTeam.DPPAPG = System.Math.Round(opposingTeam.DPPAPG, 2)
        opposingTeam.DPYPG = System.Math.Round(opposingTeam.DPYPG, 2)
        toolTipSummary = opposingTeam.Name & ControlChars.NewLine & "Pass Points Allowed: " & CStr(opposingTeam.DPPAPG) & ControlChars.NewLine & _
            "Pass Yards Allowed: " & CStr(opposingTeam.DPYPG) & ControlChars.NewLine & "Fantasy Value: " & CStr(fantasyPoints)
        piLabel.Text = opposingTeam.Abbr
        pi.myToolTip.SetToolTip(piLabel, toolTipSummary)
        If (fantasyPoints <> 0) And (fantasyPoints <= WRA1) Then
            piLabel.BackColor = Color1
        ElseIf fantasyPoints > WRA1 And fantasyPoints <= WRA2 Then
            piLabel.BackColor = Color2
        ElseIf fantasyPoints > WRA2 And fantasyPoints <= WRA3 Then
            piLabel.BackColor = Color3
        ElseIf fantasyPoints > WRA3 And fantasyPoints <= WRA4 Then
            piLabel.BackColor = Color4
        ElseIf fantasyPoints > WRA4 And fantasyPoints <= WRA5 Then
            piLabel.BackColor = Color5
        ElseIf fantasyPoints > WRA5 And fantasyPoints <= WRA6 Then
            piLabel.BackColor = Color6
        ElseIf fantasyPoints > WRA6 And fantasyPoints <= WRA7 Then
            piLabel.BackColor = Color7
        ElseIf fantasyPoints > WRA7 Then
            piLabel.BackColor = Color8
        End If
    End Sub
    Private Sub TE(ByVal opposingTeam As Team, ByRef pi As PlayerInterface, ByRef piLabel As Label)
        ' Boundaries run 3.25, about 4.04, 4.83, 5.625, 6.42, 7.21 and 8.0, since 19/24 is about
        ' 0.79.
        Dim statBase As Single = 3.25
        Dim statIncrement As Single = 19 / 24
        Dim TEA1 As Single = statBase + (statIncrement * 0)
        Dim TEA2 As Single = statBase + (statIncrement * 1)
        Dim TEA3 As Single = statBase + (statIncrement * 2)
        Dim TEA4 As Single = statBase + (statIncrement * 3)
        Dim TEA5 As Single = statBase + (statIncrement * 4)
        Dim TEA6 As Single = statBase + (statIncrement * 5)
        Dim TEA7 As Single = statBase + (statIncrement * 6)
        ' With the same 240 yards and 1.5 points as the WR example, 25.5 / 5 = 5.1 falls between
        ' about 4.83 and 5.625, so Color4.
        fantasyPoints = ((opposingTeam.DPYPG / 10) + (6 * opposingTeam.DPPAPG / 6)) / 5
        fantasyPoints = System.Math.Round(fantasyPoints, 2)
        opposingTeam.DPPAPG = System.Math.Round(opposingTeam.DPPAPG, 2)
        opposingTeam.DPYPG = System.Math.Round(opposingTeam.DPYPG, 2)
        toolTipSummary = opposingTeam.Name & ControlChars.NewLine & "Pass Points Allowed: " & CStr(opposingTeam.DPPAPG) & ControlChars.NewLine & _
            "Pass Yards Allowed: " & CStr(opposingTeam.DPYPG) & ControlChars.NewLine & "Fantasy Value: " & CStr(fantasyPoints)
        piLabel.Text = opposingTeam.Abbr
        pi.myToolTip.SetToolTip(piLabel, toolTipSummary)
        If (fantasyPoints <> 0) And (fantasyPoints <= TEA1) Then
            piLabel.BackColor = Color1
        ElseIf fantasyPoints > TEA1 And fantasyPoints <= TEA2 Then
            piLabel.BackColor = Color2
        ElseIf fantasyPoints > TEA2 And fantasyPoints <= TEA3 Then
            piLabel.BackColor = Color3
        ElseIf fantasyPoints > TEA3 And fantasyPoints <= TEA4 Then
            piLabel.BackColor = Color4
        ElseIf fantasyPoints > TEA4 And fantasyPoints <= TEA5 Then
            piLabel.BackColor = Color5
        ElseIf fantasyPoints > TEA5 And fantasyPoints <= TEA6 Then
            piLabel.BackColor = Color6
        ElseIf fantasyPoints > TEA6 And fantasyPoints <= TEA7 Then
            piLabel.BackColor = Color7
        ElseIf fantasyPoints > TEA7 Then
            piLabel.BackColor = Color8
        End If
    End Sub
    Private Sub K(ByVal opposingTeam As Team, ByRef pi As PlayerInterface, ByRef piLabel As Label)
        ' Boundaries run 4.25 to 7.25 in steps of 0.5.
        Dim statBase As Single = 4.25
        Dim statIncrement As Single = 12 / 24
        Dim KA1 As Single = statBase + (statIncrement * 0)
        Dim KA2 As Single = statBase + (statIncrement * 1)
        Dim KA3 As Single = statBase + (statIncrement * 2)
        Dim KA4 As Single = statBase + (statIncrement * 3)
        Dim KA5 As Single = statBase + (statIncrement * 4)
        Dim KA6 As Single = statBase + (statIncrement * 5)
        Dim KA7 As Single = statBase + (statIncrement * 6)
        ' Each allowed field-goal attempt counts as 3 points; 2 attempts give 6, between 5.75 and
        ' 6.25, so Color5.
        fantasyPoints = opposingTeam.DFGAAPG * 3
        fantasyPoints = System.Math.Round(fantasyPoints, 2)
        ' Total yards allowed is rounded only for the tooltip; it plays no part in the kicker
        ' score.
        opposingTeam.DTYPG = System.Math.Round(opposingTeam.DTYPG, 2)
        opposingTeam.DFGAAPG = System.Math.Round(opposingTeam.DFGAAPG, 2)
        toolTipSummary = opposingTeam.Name & ControlChars.NewLine & "Total Yards Allowed: " & CStr(opposingTeam.DTYPG) & ControlChars.NewLine & _
            "Field Goal Attempts Allowed: " & CStr(opposingTeam.DFGAAPG) & ControlChars.NewLine & "Fantasy Value: " & CStr(fantasyPoints)
        piLabel.Text = opposingTeam.Abbr
        pi.myToolTip.SetToolTip(piLabel, toolTipSummary)
        If (fantasyPoints <> 0) And (fantasyPoints <= KA1) Then
            piLabel.BackColor = Color1
        ElseIf fantasyPoints > KA1 And fantasyPoints <= KA2 Then
            piLabel.BackColor = Color2
        ElseIf fantasyPoints > KA2 And fantasyPoints <= KA3 Then
            piLabel.BackColor = Color3
        ElseIf fantasyPoints > KA3 And fantasyPoints <= KA4 Then
            piLabel.BackColor = Color4
        ElseIf fantasyPoints > KA4 And fantasyPoints <= KA5 Then
            piLabel.BackColor = Color5
        ElseIf fantasyPoints > KA5 And fantasyPoints <= KA6 Then
            piLabel.BackColor = Color6
        ElseIf fantasyPoints > KA6 And fantasyPoints <= KA7 Then
            piLabel.BackColor = Color7
        ElseIf fantasyPoints > KA7 Then
            piLabel.BackColor = Color8
        End If
    End Sub
    Private Sub DEF(ByVal opposingTeam As Team, ByRef pi As PlayerInterface, ByRef piLabel As Label)
        ' Boundaries run 3, about 4.33, 5.67, 7, 8.33, 9.67 and 11, in steps of 4/3.
        Dim statBase As Single = 3
        Dim statIncrement As Single = 4 / 3
        Dim DEFA1 As Single = statBase + (statIncrement * 0)
        Dim DEFA2 As Single = statBase + (statIncrement * 1)
        Dim DEFA3 As Single = statBase + (statIncrement * 2)
        Dim DEFA4 As Single = statBase + (statIncrement * 3)
        Dim DEFA5 As Single = statBase + (statIncrement * 4)
        Dim DEFA6 As Single = statBase + (statIncrement * 5)
        Dim DEFA7 As Single = statBase + (statIncrement * 6)
        ' The 8 from the DEF example in calculate lies between 7 and about 8.33 and gets Color5.
        fantasyPoints = 10 + (1 * opposingTeam.OSAPG) + (2 * opposingTeam.OITPG) - (2 * (opposingTeam.OPPG / 7))
        fantasyPoints = System.Math.Round(fantasyPoints, 2)
        ' Points and sacks feed the score, and total yards is shown only in the tooltip;
        ' interceptions count in the score but are neither rounded nor shown.
        opposingTeam.OPPG = System.Math.Round(opposingTeam.OPPG, 2)
        opposingTeam.OTYPG = System.Math.Round(opposingTeam.OTYPG, 2)
        opposingTeam.OSAPG = System.Math.Round(opposingTeam.OSAPG, 2)
        toolTipSummary = opposingTeam.Name & ControlChars.NewLine & "Offensive Points Scored: " & CStr(opposingTeam.OPPG) & ControlChars.NewLine & _
            "Total Offensive Yards: " & CStr(opposingTeam.OTYPG) & ControlChars.NewLine & _
        "Sacks Allowed: " & CStr(opposingTeam.OSAPG) & ControlChars.NewLine & "Fantasy Value: " & CStr(fantasyPoints)
        piLabel.Text = opposingTeam.Abbr
        pi.myToolTip.SetToolTip(piLabel, toolTipSummary)
        If (fantasyPoints <> 0) And (fantasyPoints <= DEFA1) Then
            piLabel.BackColor = Color1
        ElseIf fantasyPoints > DEFA1 And fantasyPoints <= DEFA2 Then
            piLabel.BackColor = Color2
        ElseIf fantasyPoints > DEFA2 And fantasyPoints <= DEFA3 Then
            piLabel.BackColor = Color3
        ElseIf fantasyPoints > DEFA3 And fantasyPoints <= DEFA4 Then
            piLabel.BackColor = Color4
        ElseIf fantasyPoints > DEFA4 And fantasyPoints <= DEFA5 Then
            piLabel.BackColor = Color5
        ElseIf fantasyPoints > DEFA5 And fantasyPoints <= DEFA6 Then
            piLabel.BackColor = Color6
        ElseIf fantasyPoints > DEFA6 And fantasyPoints <= DEFA7 Then
            piLabel.BackColor = Color7
        ElseIf fantasyPoints > DEFA7 Then
            piLabel.BackColor = Color8
        End If
        If (opposingTeam.Abbr = "BYE") Then

        End If
    End Sub
End Module
