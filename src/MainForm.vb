Option Compare Text

''' <summary>
''' The main window: one PlayerInterface row per player on the user's team, in playerInterfaceList
''' order below the menu. The team is kept in usersTeamDataSet and saved to USERS_TEAM_FILE.
''' </summary>
Public Class MainForm
    ''' <summary>
    ''' Row n is team n (32 is the bye week): number, full name, abbreviation, then one column per
    ''' Team property, named after it.
    ''' </summary>
    Public TeamsTable As DataTable
    Public usersTeamDataSet As New DataSet("UsersTeam")
    Public playerInterfaceList As New List(Of PlayerInterface)
    Public USERS_TEAM_FILE As String
    Public USERS_TEAM_FILE_LOCATION As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "Fantasy Football Teams") & IO.Path.DirectorySeparatorChar
    ' schedule(team)(week index) is that week's opponent, 32 for the bye
    Private schedule As New List(Of Integer())

    Public ReadOnly Property PlayersTable() As DataTable
        Get
            Return usersTeamDataSet.Tables(0)
        End Get
    End Property

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lineBreaks() As Char = {ControlChars.Cr, ControlChars.Lf}
        TeamsTable = New DataTable("Teams")
        TeamsTable.Locale = Globalization.CultureInfo.InvariantCulture
        TeamsTable.Columns.Add("Number", GetType(Integer))
        TeamsTable.Columns.Add("Name", GetType(String))
        TeamsTable.Columns.Add("Abbr", GetType(String))
        For Each figure As String In {"OPPG", "OPPGR", "OTYPG", "OTYPGR", "ORYPG", "ORYPGR", "OPYPG", "OPYPGR", "OSAPG", "OITPG", _
                                      "DPPG", "DPPGR", "DTYPG", "DTYPGR", "DRYPG", "DRYPGR", "DPYPG", "DPYPGR", "DPPAPG", "DRPAPG", "DFGAAPG", "DICPG"}
            ' Ranks such as OPPGR are text, as Team keeps them
            TeamsTable.Columns.Add(figure, If(figure.EndsWith("R"), GetType(String), GetType(Single)))
        Next
        For Each line As String In My.Resources.NFLData.Split(lineBreaks, StringSplitOptions.RemoveEmptyEntries)
            TeamsTable.Rows.Add(line.Split(","c))
        Next
        For Each line As String In My.Resources.NFLSchedule.Split(lineBreaks, StringSplitOptions.RemoveEmptyEntries)
            schedule.Add(Array.ConvertAll(line.Split(","c), Function(opponent) CInt(opponent)))
        Next

        Dim players As DataTable = usersTeamDataSet.Tables.Add("Player")
        players.Columns.Add("Name", GetType(String))
        players.Columns.Add("Position", GetType(String))
        players.Columns.Add("Team", GetType(Integer))

        My.Computer.FileSystem.CreateDirectory(USERS_TEAM_FILE_LOCATION)
        autoSaveMenuItem.Checked = My.Settings.auto_save
        If My.Computer.FileSystem.FileExists(My.Settings.last_team_file) Then
            LoadUserFileSub(My.Settings.last_team_file)
        Else
            'first start: the user names a team
            scanForFiles()
            NewTeamForm.Show()
        End If
    End Sub

    Public Function getOpposingTeam(ByVal teamNumber As Integer) As Team
        Dim opposingTeam As New Team
        For column = 1 To TeamsTable.Columns.Count - 1
            CallByName(opposingTeam, TeamsTable.Columns(column).ColumnName, CallType.Set, TeamsTable.Rows(teamNumber)(column))
        Next
        Return opposingTeam
    End Function

    Public Function findOpponent(ByVal weekIndex As Integer, ByVal teamNumber As Integer) As Integer
        Return schedule(teamNumber)(weekIndex)
    End Function

    Public Sub addNewPlayer(ByVal newPlayer As Player)
        PlayersTable.Rows.Add(newPlayer.Name, newPlayer.Position, newPlayer.Team)
        showPlayer(newPlayer.Name, newPlayer.Position, newPlayer.Team)
        reDraw()
    End Sub

    ''' <summary>
    ''' Adds a row at the bottom; each week cell shows that week's opponent, coloured by Compute.
    ''' </summary>
    Private Sub showPlayer(ByVal name As String, ByVal position As String, ByVal team As Integer)
        Dim row As New PlayerInterface
        row.playerNameLabel.Text = name
        row.playerPositionLabel.Text = position
        row.Tag = team
        For week = 0 To 16
            Compute.print(position, getOpposingTeam(findOpponent(week, team)), row, row.labelList(week))
        Next
        playerInterfaceList.Add(row)
        Controls.Add(row)
    End Sub

    ''' <summary>
    ''' Replaces the roster with the team saved in fileName and makes it the current team.
    ''' </summary>
    Public Sub LoadUserFileSub(ByVal fileName As String)
        For Each row As PlayerInterface In playerInterfaceList
            Controls.Remove(row)
        Next
        playerInterfaceList.Clear()
        usersTeamDataSet.Clear()
        usersTeamDataSet.ReadXml(fileName)
        For Each player As DataRow In PlayersTable.Rows
            showPlayer(player("Name"), player("Position"), player("Team"))
        Next
        USERS_TEAM_FILE = fileName
        My.Settings.last_team_file = fileName
        reDraw()
    End Sub

    ''' <summary>
    ''' Lays the rows out in list order, titles the window after the team file and lists the
    ''' team files under Open Team.
    ''' </summary>
    Public Sub reDraw()
        For Each row As PlayerInterface In playerInterfaceList
            row.Location = New Point(AutoScrollPosition.X + 12, AutoScrollPosition.Y + mainMenu.Bottom + 4 + playerInterfaceList.IndexOf(row) * row.Height)
        Next
        If USERS_TEAM_FILE <> Nothing Then Text = IO.Path.GetFileNameWithoutExtension(USERS_TEAM_FILE)
        scanForFiles()
    End Sub

    Public Sub scanForFiles()
        openTeamMenuItem.DropDownItems.Clear()
        For Each teamFile As String In My.Computer.FileSystem.GetFiles(USERS_TEAM_FILE_LOCATION, FileIO.SearchOption.SearchTopLevelOnly, "*.xml")
            openTeamMenuItem.DropDownItems.Add(IO.Path.GetFileNameWithoutExtension(teamFile), Nothing, AddressOf openTeamFile).Tag = teamFile
        Next
    End Sub

    Private Sub openTeamFile(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadUserFileSub(sender.Tag)
    End Sub

    Public Sub removePlayerInterface(ByVal row As PlayerInterface)
        Controls.Remove(row)
        playerInterfaceList.Remove(row)
        reDraw()
    End Sub

    Public Sub movePlayerUp(ByVal row As PlayerInterface)
        swapPlayers(playerInterfaceList.IndexOf(row) - 1)
    End Sub

    Public Sub movePlayerDown(ByVal row As PlayerInterface)
        swapPlayers(playerInterfaceList.IndexOf(row))
    End Sub

    ' Swaps the rows at index and index + 1; the first row can't go up nor the last down
    Private Sub swapPlayers(ByVal index As Integer)
        If index >= 0 AndAlso index < playerInterfaceList.Count - 1 Then
            playerInterfaceList.Reverse(index, 2)
            reDraw()
        End If
    End Sub

    ''' <summary>
    ''' Writes the rows, in their order on screen, to USERS_TEAM_FILE; False when that fails.
    ''' </summary>
    Public Function saveTeam() As Boolean
        Try
            PlayersTable.Clear()
            For Each row As PlayerInterface In playerInterfaceList
                PlayersTable.Rows.Add(row.playerNameLabel.Text, row.playerPositionLabel.Text, row.Tag)
            Next
            usersTeamDataSet.AcceptChanges()
            usersTeamDataSet.WriteXml(USERS_TEAM_FILE, XmlWriteMode.WriteSchema)
            Return True
        Catch ex As Exception
            MsgBox("Error in method: " + ex.TargetSite.ToString + vbCrLf + "Error: " + ex.Message)
            Return False
        End Try
    End Function

    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If My.Settings.auto_save Then saveTeam()
    End Sub

    Private Sub newTeamMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newTeamMenuItem.Click
        NewTeamForm.Show()
    End Sub

    Private Sub renameTeamMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles renameTeamMenuItem.Click
        RenameTeamForm.Show()
    End Sub

    Private Sub saveTeamMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveTeamMenuItem.Click
        If saveTeam() Then FauxMsgBox.Show()
    End Sub

    Private Sub autoSaveMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoSaveMenuItem.CheckedChanged
        My.Settings.auto_save = autoSaveMenuItem.Checked
    End Sub

    Private Sub exitMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitMenuItem.Click
        Me.Close()
    End Sub

    Private Sub addPlayerMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addPlayerMenuItem.Click
        AddPlayerForm.Show()
    End Sub

    Private Sub aboutMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutMenuItem.Click
        AboutBox.Show()
    End Sub
End Class
