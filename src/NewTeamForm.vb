Option Compare Text

''' <summary>
''' Dialog that starts a new named team and makes its XML file the last team opened.
''' </summary>
Public Class NewTeamForm
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim testPlayer As Player

        'clear the users team list and dataset
        For Each playerInterface As PlayerInterface In My.Forms.MainForm.playerInterfaceList
            ' Removed while the list still holds them; clearing the list first would leave them on
            ' the main form.
            My.Forms.MainForm.Controls.Remove(playerInterface)
        Next
        My.Forms.MainForm.usersTeamDataSet.Clear()
        My.Forms.MainForm.playerInterfaceList.Clear()

        My.Forms.MainForm.Text = nameBox.Text
        My.Forms.MainForm.reDraw()

        'add test player and add him to new team for testing purposes
        testPlayer.Name = "Sample Player"
        testPlayer.Position = "QB"
        testPlayer.Team = 18
        My.Forms.MainForm.addNewPlayer(testPlayer)

        'write the file
        My.Forms.MainForm.usersTeamDataSet.AcceptChanges()
        My.Forms.MainForm.usersTeamDataSet.WriteXml(My.Forms.MainForm.USERS_TEAM_FILE_LOCATION + nameBox.Text + ".xml", XmlWriteMode.WriteSchema)
        ' Set before Me.Close because the FormClosing handler saves the roster to USERS_TEAM_FILE.
        My.Forms.MainForm.USERS_TEAM_FILE = My.Forms.MainForm.USERS_TEAM_FILE_LOCATION + nameBox.Text + ".xml"

        'store the users last team file
        My.Settings.last_team_file = My.Forms.MainForm.USERS_TEAM_FILE_LOCATION + nameBox.Text + ".xml"
        ' Saved now; the shutdown auto-save runs only when SaveMySettingsOnExit is on.
        My.Settings.Save()

        'reload our users last team file
        My.Forms.MainForm.LoadUserFileSub(My.Settings.last_team_file)

        'update the team file list
        My.Forms.MainForm.scanForFiles()

        'redraw the form
        My.Forms.MainForm.reDraw()

        'close the form and go back to the main form
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs on every close, even without a new team, rewriting USERS_TEAM_FILE from the main form's
    ''' player controls through saveTeam. Errors are shown but do not stop the close.
    ''' </summary>
    Private Sub NewTeamForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Forms.MainForm.saveTeam()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub nameBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nameBox.TextChanged

    End Sub
End Class
