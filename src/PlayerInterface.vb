' A roster row for one player, with seventeen week labels and buttons that hand removal and
' reordering to MainForm. Clicking or hovering over a week label looks up that week's opponent
' through MainForm, using the label's position in labelList and this control's Tag. A click opens
' that opponent's team stats, and hovering swaps in Compute.calculate output until the mouse
' leaves. Option Compare Text makes the "Bye" checks case-insensitive.
Option Compare Text

Public Class PlayerInterface
    Public labelList As New List(Of Label)
    Private Sub PlayerInterface_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myToolTip.SetToolTip(moveUpButton, "Move Player Up")
        myToolTip.SetToolTip(moveDownButton, "Move Player Down")
        myToolTip.SetToolTip(removePlayerButton, "Remove Player From Roster")
    End Sub

    Sub New()
        InitializeComponent()


        ' The order of these calls sets each label's week index, with w1 at 0 and w17 at 16.
        labelList.Add(w1)
        labelList.Add(w2)
        labelList.Add(w3)
        labelList.Add(w4)
        labelList.Add(w5)
        labelList.Add(w6)
        labelList.Add(w7)
        labelList.Add(w8)
        labelList.Add(w9)
        labelList.Add(w10)
        labelList.Add(w11)
        labelList.Add(w12)
        labelList.Add(w13)
        labelList.Add(w14)
        labelList.Add(w15)
        labelList.Add(w16)
        labelList.Add(w17)
        
        ' All labels share one set of handlers, which tell labels apart through sender.
        For Each label As Label In labelList
            AddHandler label.MouseClick, AddressOf label_Click
            AddHandler label.MouseEnter, AddressOf label_Enter
            AddHandler label.MouseLeave, AddressOf label_Leave
        Next
    End Sub

    Private Sub removePlayerButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removePlayerButton.Click
        MainForm.removePlayerInterface(Me)
    End Sub

    Private Sub moveUpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveUpButton.Click
        MainForm.movePlayerUp(Me)
    End Sub

    Private Sub moveDownButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveDownButton.Click
        MainForm.movePlayerDown(Me)
    End Sub

    Private Sub label_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Bye weeks have no opponent to look up.
        If Not sender.Text = "Bye" Then
            TeamStatsForm.Show()
            TeamStatsForm.loadStats(MainForm.findOpponent(labelList.IndexOf(sender), Me.Tag))
        End If
    End Sub
    ''' <summary>
    ''' Holds the hovered label's own text between enter and leave, and is shared by all labels.
    ''' </summary>
    Private temp As String = ""
    Private Sub label_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not sender.TEXT = "Bye" Then
            Try
                ' This is saved first, so leave restores the text even if the lookup throws;
                ' errors are swallowed and the label keeps its text.
                temp = sender.text
                Dim opp As Team = MainForm.getOpposingTeam(MainForm.findOpponent(labelList.IndexOf(sender), Me.Tag))
                sender.text = Compute.calculate(playerPositionLabel.Text, opp)
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub label_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not sender.TEXT = "Bye" Then
            sender.text = temp
        End If
    End Sub

    Private Sub teamLogoPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles teamLogoPictureBox.Click
        TeamStatsForm.Show()
        ' The logo shows this player's own team, taken from Tag, instead of an opponent.
        TeamStatsForm.loadStats(Me.Tag)
    End Sub
End Class
