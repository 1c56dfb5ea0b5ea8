Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading
Imports App = Fantasy_Football_Optimizer.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one STA thread, since the program's default form instances belong to the
''' thread that first asks for them, and drives the program's windows as a user would.
''' </summary>
Friend Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly uiThread As Thread = StartUiThread()

    Private Function StartUiThread() As Thread
        Dim thread As New Thread(Sub()
                                     For Each test As Action In work.GetConsumingEnumerable()
                                         test()
                                     Next
                                 End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Return thread
    End Function

    Public Sub Run(ByVal test As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        work.Add(Sub()
                     Try
                         test()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        Assert.True(done.Wait(TimeSpan.FromMinutes(2)), "the test did not finish: a modal box may be open")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Closes what the last test left open, then starts the program as on a first run and creates
    ''' the team through the New Team dialog that opens. Auto save starts off.
    ''' </summary>
    Public Function StartWithNewTeam(ByVal name As String) As Fantasy_Football_Optimizer.MainForm
        App.Settings.auto_save = False
        For Each openForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            openForm.Dispose()
        Next
        App.Settings.last_team_file = ""
        App.Forms.MainForm.Show()
        Application.DoEvents()
        Dim newTeam As Fantasy_Football_Optimizer.NewTeamForm = OpenForm(Of Fantasy_Football_Optimizer.NewTeamForm)()
        newTeam.nameBox.Text = name
        newTeam.Button1.PerformClick()
        Application.DoEvents()
        Return App.Forms.MainForm
    End Function

    ''' <summary>
    ''' The open window of type T, or Nothing.
    ''' </summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>
    ''' Runs action; a modal message box it opens is read and closed. Returns the box's message, or
    ''' Nothing when none opened.
    ''' </summary>
    Public Function AnswerMessageBox(ByVal action As Action) As String
        Dim message As String = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If box.GetType().Name = "MessageBoxForm" Then
                                           message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                           box.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return message
    End Function

    ''' <summary>
    ''' Raises a control's protected mouse event, such as OnMouseEnter, as the pointer would.
    ''' </summary>
    Public Sub Mouse(ByVal target As Control, ByVal handlerName As String)
        Dim handler As MethodInfo = GetType(Control).GetMethod(handlerName, BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim args As EventArgs = EventArgs.Empty
        If handler.GetParameters()(0).ParameterType Is GetType(MouseEventArgs) Then args = New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        handler.Invoke(target, {args})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The players saved in a team file, as name, position and team number.
    ''' </summary>
    Public Function SavedPlayers(ByVal teamFile As String) As String()
        Dim saved As New DataSet
        saved.ReadXml(teamFile)
        Return saved.Tables(0).Rows.Cast(Of DataRow).Select(Function(row) String.Join(",", row.ItemArray)).ToArray()
    End Function

    ''' <summary>
    ''' The lines of one of the program's data resources.
    ''' </summary>
    Public Function DataLines(ByVal data As String) As String()
        Return data.Split({ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Public Function OpenListNames(ByVal main As Fantasy_Football_Optimizer.MainForm) As String()
        Return main.openTeamMenuItem.DropDownItems.Cast(Of ToolStripItem).Select(Function(item) item.Text).ToArray()
    End Function

    Public Function ShownNames(ByVal main As Fantasy_Football_Optimizer.MainForm) As String()
        Return main.playerInterfaceList.Select(Function(row) row.playerNameLabel.Text).ToArray()
    End Function

    Public Function AddPlayer(ByVal main As Fantasy_Football_Optimizer.MainForm, ByVal name As String, ByVal position As String, ByVal team As Integer) As Fantasy_Football_Optimizer.PlayerInterface
        Dim newPlayer As New Fantasy_Football_Optimizer.Player With {.Name = name, .Position = position, .Team = team}
        main.addNewPlayer(newPlayer)
        Application.DoEvents()
        Return main.playerInterfaceList.Last()
    End Function
End Module
