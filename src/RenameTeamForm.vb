''' <summary>
''' Renames the current team's XML file to the name typed in nameBox. It then points MainForm at the
''' new path, redraws it, and saves that path as the last team file. Any failure shows a message box
''' and leaves the form open.
''' </summary>
Public Class RenameTeamForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim finishedString As String = nameBox.Text + ".xml"

            Dim FileToRename As String = MainForm.USERS_TEAM_FILE


            ' RenameFile takes only a file name, so the file keeps its folder: typing Bears gives
            ' Bears.xml beside the old file. If this throws, nothing below runs and MainForm's
            ' path stays unchanged.
            My.Computer.FileSystem.RenameFile(FileToRename, finishedString)
            MainForm.USERS_TEAM_FILE = MainForm.USERS_TEAM_FILE_LOCATION & finishedString

            MainForm.reDraw()
            My.Settings.last_team_file = MainForm.USERS_TEAM_FILE
            My.Settings.Save()

            MsgBox("Your team has been renamed successfully.", MsgBoxStyle.OkOnly, "Name Change Successful")
            Me.Close()
        Catch ex As Exception
            MsgBox("Error in method: " + ex.TargetSite.ToString + vbNewLine + "Error: " + ex.Message)
        End Try
    End Sub
End Class
