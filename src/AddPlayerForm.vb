' Collects a new player's name, team and position, then passes them to the main form's
' addNewPlayer and closes; the team list is filled on load from the main form's TeamsTable.
Option Compare Text
Public Class AddPlayerForm

    Private Sub AddPlayerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Expects TeamsTable to have at least 32 rows; column 1 supplies each shown team name.
        For i = 0 To 31
            teamBox.Items.Add(My.Forms.MainForm.TeamsTable.Rows(i).Item(1))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Stays QB when no position button is checked.
        Dim position As String = "QB"
        Dim playerInfo As New Player
        ' Nothing compares as an empty string, so a blank name shows the prompt below.
        If nameBox.Text <> Nothing Then
            If teamBox.SelectedItem <> Nothing Then
                If QBRB.Checked = True Then
                    position = "QB"
                ElseIf RBRB.Checked = True Then
                    position = "RB"
                ElseIf WRRB.Checked = True Then
                    position = "WR"
                ElseIf TERB.Checked = True Then
                    position = "TE"
                ElseIf KRB.Checked = True Then
                    position = "K"
                ElseIf DEFRB.Checked = True Then
                    position = "DEF"
                End If
                playerInfo.Name = nameBox.Text
                ' Stores the list index rather than the name, so index 0 stands for TeamsTable row
                ' 0.
                playerInfo.Team = teamBox.SelectedIndex
                playerInfo.Position = position
                My.Forms.MainForm.addNewPlayer(playerInfo)
                Me.Close()
            Else
                MsgBox("Please choose your player's team.", , "Add New Player")
            End If
        Else
            MsgBox("Please enter your player's name.", , "Add New Player")
        End If
    End Sub
End Class
