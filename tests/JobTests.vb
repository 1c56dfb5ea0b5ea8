Imports Fantasy_Football_Optimizer
Imports App = Fantasy_Football_Optimizer.My

''' <summary>
''' One test a job, each through the program's own windows and menus. Every team starts with the
''' New Team dialog's Sample Player, a quarterback of team 18.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub StartLoadsTheLastTeamOrAsksForANewOne()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("Start")
                AddPlayer(main, "Second", "RB", 3)
                main.saveTeam()
                main.Dispose()
                App.Forms.MainForm.Show()
                Assert.Equal("Start", App.Forms.MainForm.Text)
                Assert.Equal({"Sample Player", "Second"}, ShownNames(App.Forms.MainForm))
                Assert.Null(OpenForm(Of NewTeamForm)())

                App.Forms.MainForm.Dispose()
                App.Settings.last_team_file &= ".gone"
                App.Forms.MainForm.Show()
                Assert.NotNull(OpenForm(Of NewTeamForm)())
                Assert.Empty(App.Forms.MainForm.playerInterfaceList)
            End Sub)
    End Sub

    <Fact>
    Public Sub WeekCellsShowEachOpponentColouredAndTheByePlain()
        Run(Sub()
                Dim row As PlayerInterface = StartWithNewTeam("Weeks").playerInterfaceList(0)
                Dim abbreviations = DataLines(App.Resources.NFLData).Select(Function(line) line.Split(","c)(2)).ToArray()
                Dim opponents = DataLines(App.Resources.NFLSchedule)(18).Split(","c)
                For week = 0 To 16
                    Assert.Equal(abbreviations(CInt(opponents(week))), row.labelList(week).Text)
                    Assert.Equal(opponents(week) = "32", row.labelList(week).BackColor = Color.PaleGoldenrod)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub AddPlayerAddsARowAtTheBottom()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("Adding")
                main.addPlayerMenuItem.PerformClick()
                Dim form As AddPlayerForm = OpenForm(Of AddPlayerForm)()
                Assert.Equal(32, form.teamBox.Items.Count)
                form.nameBox.Text = "Joe Receiver"
                form.teamBox.SelectedIndex = 5
                form.WRRB.Checked = True
                form.Button1.PerformClick()
                Application.DoEvents()
                Assert.Equal({"Sample Player", "Joe Receiver"}, ShownNames(main))
                Assert.Equal("WR", main.playerInterfaceList(1).playerPositionLabel.Text)
                Assert.Equal(5, main.playerInterfaceList(1).Tag)
                Assert.Equal(2, main.PlayersTable.Rows.Count)
                Assert.Null(OpenForm(Of AddPlayerForm)())
            End Sub)
    End Sub

    <Fact>
    Public Sub AddPlayerWithoutANameOrATeamShowsItsMessageAndAddsNothing()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("Rejecting")
                main.addPlayerMenuItem.PerformClick()
                Dim form As AddPlayerForm = OpenForm(Of AddPlayerForm)()
                form.teamBox.SelectedIndex = 5
                Assert.Equal("Please enter your player's name.", AnswerMessageBox(AddressOf form.Button1.PerformClick))
                form.nameBox.Text = "No Team"
                form.teamBox.SelectedIndex = -1
                Assert.Equal("Please choose your player's team.", AnswerMessageBox(AddressOf form.Button1.PerformClick))
                Assert.Equal({"Sample Player"}, ShownNames(main))
            End Sub)
    End Sub

    <Fact>
    Public Sub HoverShowsTheProjectedValueAndLeavingRestoresTheOpponent()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("Hover")
                Dim row As PlayerInterface = main.playerInterfaceList(0)
                ' byes fall in weeks 5 to 12, so week 1 has an opponent
                Dim cell As Label = row.labelList(0)
                Dim abbreviation As String = cell.Text
                Mouse(cell, "OnMouseEnter")
                Assert.Equal(CStr(Compute.calculate("QB", main.getOpposingTeam(main.findOpponent(0, 18)))), cell.Text)
                Mouse(cell, "OnMouseLeave")
                Assert.Equal(abbreviation, cell.Text)

                Dim bye As Label = row.labelList.Single(Function(week) week.Text = "BYE")
                Mouse(bye, "OnMouseEnter")
                Assert.Equal("BYE", bye.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickingACellOrTheLogoShowsThatTeamsStatisticsAndByeCellsIgnoreClicks()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("Stats")
                Dim row As PlayerInterface = main.playerInterfaceList(0)
                Dim opponent = DataLines(App.Resources.NFLData)(main.findOpponent(0, 18)).Split(","c)
                Mouse(row.labelList(0), "OnMouseClick")
                Dim stats As TeamStatsForm = OpenForm(Of TeamStatsForm)()
                Assert.Equal("Detailed Statistics: " & opponent(1), stats.Text)
                Assert.Equal(opponent(4), stats.oPointsRankLabel.Text)
                Assert.Equal(CSng(Val(opponent(24))), CSng(stats.dInterceptionsCaughtLabel.Text))

                Mouse(row.teamLogoPictureBox, "OnClick")
                Assert.Equal("Los Angeles Rams", stats.teamNameLabel.Text)

                stats.Close()
                Mouse(row.labelList.Single(Function(week) week.Text = "BYE"), "OnMouseClick")
                Assert.Null(OpenForm(Of TeamStatsForm)())
            End Sub)
    End Sub

    <Fact>
    Public Sub RowButtonsRemoveAndSwapRowsWithNoGaps()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("Buttons")
                Dim first As PlayerInterface = main.playerInterfaceList(0)
                Dim removed As PlayerInterface = AddPlayer(main, "Removed", "RB", 1)
                AddPlayer(main, "Middle", "WR", 2)
                Dim last As PlayerInterface = AddPlayer(main, "Last", "K", 3)

                removed.removePlayerButton.PerformClick()
                Assert.Equal({"Sample Player", "Middle", "Last"}, ShownNames(main))
                Assert.DoesNotContain(removed, main.Controls.Cast(Of Control))

                first.moveUpButton.PerformClick()
                last.moveDownButton.PerformClick()
                Assert.Equal({"Sample Player", "Middle", "Last"}, ShownNames(main))

                first.moveDownButton.PerformClick()
                last.moveUpButton.PerformClick()
                Assert.Equal({"Middle", "Last", "Sample Player"}, ShownNames(main))
                For place = 1 To 2
                    Assert.Equal(main.playerInterfaceList(0).Top + place * first.Height, main.playerInterfaceList(place).Top)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub RowButtonsHaveTheirTips()
        Run(Sub()
                Dim row As PlayerInterface = StartWithNewTeam("Tips").playerInterfaceList(0)
                Assert.Equal("Move Player Up", row.myToolTip.GetToolTip(row.moveUpButton))
                Assert.Equal("Move Player Down", row.myToolTip.GetToolTip(row.moveDownButton))
                Assert.Equal("Remove Player From Roster", row.myToolTip.GetToolTip(row.removePlayerButton))
            End Sub)
    End Sub

    <Fact>
    Public Sub NewTeamWritesItsFileWithTheSamplePlayerAndMakesItCurrent()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("Old")
                AddPlayer(main, "Old Player", "TE", 4)
                main.newTeamMenuItem.PerformClick()
                Dim form As NewTeamForm = OpenForm(Of NewTeamForm)()
                form.nameBox.Text = "Falcons"
                form.Button1.PerformClick()
                Application.DoEvents()
                Dim teamFile As String = main.USERS_TEAM_FILE_LOCATION & "Falcons.xml"
                Assert.Equal({"Sample Player,QB,18"}, SavedPlayers(teamFile))
                Assert.Equal({"Sample Player"}, ShownNames(main))
                Assert.Equal("Falcons", main.Text)
                Assert.Equal(teamFile, main.USERS_TEAM_FILE)
                Assert.Equal(teamFile, App.Settings.last_team_file)
                Assert.Contains("Falcons", OpenListNames(main))
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenTeamListsTheTeamFilesAndLoadsTheChosenOne()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("First")
                AddPlayer(main, "Only In First", "K", 7)
                Dim firstFile As String = main.USERS_TEAM_FILE
                main.saveTeam()
                main = StartWithNewTeam("Second")
                main.openTeamMenuItem.DropDownItems.Cast(Of ToolStripItem).Single(Function(item) item.Text = "First").PerformClick()
                Assert.Equal({"Sample Player", "Only In First"}, ShownNames(main))
                Assert.Equal("First", main.Text)
                Assert.Equal(firstFile, main.USERS_TEAM_FILE)
                Assert.Equal(firstFile, App.Settings.last_team_file)
            End Sub)
    End Sub

    <Fact>
    Public Sub RenameMovesTheTeamFileAndTheWindowFollows()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("Before")
                main.renameTeamMenuItem.PerformClick()
                Dim form As RenameTeamForm = OpenForm(Of RenameTeamForm)()
                form.nameBox.Text = "After"
                Assert.Equal("Your team has been renamed successfully.", AnswerMessageBox(AddressOf form.Button1.PerformClick))
                Dim renamed As String = main.USERS_TEAM_FILE_LOCATION & "After.xml"
                Assert.Equal({"Sample Player,QB,18"}, SavedPlayers(renamed))
                Assert.False(IO.File.Exists(main.USERS_TEAM_FILE_LOCATION & "Before.xml"))
                Assert.Equal(renamed, main.USERS_TEAM_FILE)
                Assert.Equal(renamed, App.Settings.last_team_file)
                Assert.Equal("After", main.Text)
                Assert.Contains("After", OpenListNames(main))
                Assert.DoesNotContain("Before", OpenListNames(main))
            End Sub)
    End Sub

    <Fact>
    Public Sub RenameToATakenNameShowsTheErrorAndChangesNothing()
        Run(Sub()
                StartWithNewTeam("Taken")
                Dim main As MainForm = StartWithNewTeam("Mine")
                Dim mine As String = main.USERS_TEAM_FILE
                main.renameTeamMenuItem.PerformClick()
                Dim form As RenameTeamForm = OpenForm(Of RenameTeamForm)()
                form.nameBox.Text = "Taken"
                Assert.StartsWith("Error in method", AnswerMessageBox(AddressOf form.Button1.PerformClick))
                Assert.True(IO.File.Exists(mine))
                Assert.Equal(mine, main.USERS_TEAM_FILE)
                Assert.Equal(mine, App.Settings.last_team_file)
                Assert.Equal("Mine", main.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheRowsInTheirOrderAndReopensUnchanged()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("Saving")
                AddPlayer(main, "Kicker Name", "K", 9).moveUpButton.PerformClick()
                main.saveTeamMenuItem.PerformClick()
                Assert.NotNull(OpenForm(Of FauxMsgBox)())
                Assert.Equal({"Kicker Name,K,9", "Sample Player,QB,18"}, SavedPlayers(main.USERS_TEAM_FILE))
                main.openTeamMenuItem.DropDownItems.Cast(Of ToolStripItem).Single(Function(item) item.Text = "Saving").PerformClick()
                Assert.Equal({"Kicker Name", "Sample Player"}, ShownNames(main))
            End Sub)
    End Sub

    <Fact>
    Public Sub AutoSaveSavesOnCloseOnlyWhenOnAndLasts()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("Auto")
                Dim teamFile As String = main.USERS_TEAM_FILE
                main.autoSaveMenuItem.PerformClick()
                AddPlayer(main, "Kept", "TE", 2)
                main.Close()
                Assert.Equal(2, SavedPlayers(teamFile).Length)

                main = App.Forms.MainForm
                main.Show()
                Assert.True(main.autoSaveMenuItem.Checked)
                main.autoSaveMenuItem.PerformClick()
                AddPlayer(main, "Dropped", "K", 3)
                main.Close()
                Assert.Equal(2, SavedPlayers(teamFile).Length)

                App.Settings.Save()
                App.Settings.Reload()
                Assert.False(App.Settings.auto_save)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxAndExitClosesTheWindow()
        Run(Sub()
                Dim main As MainForm = StartWithNewTeam("Leaving")
                main.aboutMenuItem.PerformClick()
                Assert.NotNull(OpenForm(Of AboutBox)())
                main.exitMenuItem.PerformClick()
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub
End Class
