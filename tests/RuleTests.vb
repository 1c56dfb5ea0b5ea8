Imports Fantasy_Football_Optimizer
Imports App = Fantasy_Football_Optimizer.My

''' <summary>
''' The rules the jobs rest on: Compute's colour bands and the sample data's consistency.
''' </summary>
Public Class RuleTests

    ''' <summary>
    ''' One figure of an otherwise empty team gives the value; colour is the expected band as R,G,B,
    ''' or "kept" where the cell keeps its colour.
    ''' </summary>
    <Theory>
    <InlineData("QB", "DPYPG", 0, "kept")>
    <InlineData("QB", "DICPG", 1, "215,20,20")>
    <InlineData("QB", "DPYPG", 200, "215,20,20")>
    <InlineData("QB", "DPYPG", 210, "218,68,0")>
    <InlineData("QB", "DPYPG", 425, "124,215,41")>
    <InlineData("QB", "DPYPG", 450, "3,177,79")>
    <InlineData("RB", "DRYPG", 150, "243,195,0")>
    <InlineData("WR", "DPYPG", 300, "251,254,1")>
    <InlineData("TE", "DPYPG", 300, "251,254,1")>
    <InlineData("K", "DFGAAPG", 2, "251,254,1")>
    <InlineData("DEF", "OPPG", 21, "218,68,0")>
    <InlineData("DEF", "OPPG", 49, "215,20,20")>
    <InlineData("qb", "DPYPG", 450, "kept")>
    Public Sub PrintColoursTheCellByTheBandOfTheCalculatedValue(ByVal position As String, ByVal figure As String, ByVal value As Single, ByVal colour As String)
        Run(Sub()
                Dim opponent As New Team With {.Name = "Opponent", .Abbr = "OPP"}
                CallByName(opponent, figure, CallType.Set, value)
                Dim expected As String = CStr(Compute.calculate(position, opponent))
                Dim row As New PlayerInterface
                Dim cell As Label = row.w1
                Compute.print(position, opponent, row, cell)
                If colour = "kept" Then
                    Assert.Equal(Color.PaleGoldenrod, cell.BackColor)
                Else
                    Dim rgb = colour.Split(","c)
                    Assert.Equal(Color.FromArgb(rgb(0), rgb(1), rgb(2)).ToArgb(), cell.BackColor.ToArgb())
                    Assert.Equal("OPP", cell.Text)
                    Assert.EndsWith("Fantasy Value: " & expected, row.myToolTip.GetToolTip(cell))
                End If
            End Sub)
    End Sub

    <Fact>
    Public Sub ScheduleIsConsistentWithOneByeEach()
        Dim schedule = DataLines(App.Resources.NFLSchedule).Select(Function(line) line.Split(","c).Select(Function(n) CInt(n)).ToArray()).ToArray()
        Assert.Equal(32, schedule.Length)
        For team = 0 To 31
            Assert.Equal(17, schedule(team).Length)
            Assert.Single(schedule(team), 32)
            Assert.DoesNotContain(team, schedule(team))
            For week = 0 To 16
                Dim opponent As Integer = schedule(team)(week)
                If opponent <> 32 Then Assert.Equal(team, schedule(opponent)(week))
            Next
        Next
    End Sub

    <Fact>
    Public Sub TeamRanksAgreeWithTheirFiguresAndTheByeIsAllZero()
        Dim teams = DataLines(App.Resources.NFLData).Select(Function(line) line.Split(","c)).ToArray()
        Assert.Equal(33, teams.Length)
        Assert.Equal({"32", "Bye Week", "BYE"}, teams(32).Take(3))
        Assert.All(teams(32).Skip(3), Sub(figure) Assert.Equal(0, Val(figure)))
        ' each rank follows its figure: offense ranks the most first, defense the fewest allowed
        For Each figure In {3, 5, 7, 9, 13, 15, 17, 19}
            Dim column As Integer = figure
            Dim order = teams.Take(32).OrderBy(Function(team) If(column < 13, -1, 1) * Val(team(column))).ToArray()
            For place = 1 To 32
                Assert.Equal(place, CInt(Val(order(place - 1)(column + 1))))
            Next
        Next
    End Sub
End Class
