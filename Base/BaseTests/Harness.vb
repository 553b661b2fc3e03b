Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test needs: a UI thread, a fresh controller stand-in, and the program's main window
''' connected to it through its own Connect button.
''' </summary>
Public Module Harness

    Public Sim As ControllerSim.Server

    ''' <summary>Runs Body on a new STA thread (forms live there) and rethrows what it throws.</summary>
    Public Sub OnUI(ByVal Body As Action)
        Dim Failure As Exception = Nothing
        Dim T As New Threading.Thread(Sub()
                                          Try
                                              Body()
                                          Catch ex As Exception
                                              Failure = ex
                                          Finally
                                              For Each F As Form In Application.OpenForms.Cast(Of Form).ToArray
                                                  F.Dispose()
                                              Next
                                              If Sim IsNot Nothing Then Sim.Stop()
                                              Sim = Nothing
                                          End Try
                                      End Sub)
        T.SetApartmentState(Threading.ApartmentState.STA)
        T.Start()
        T.Join()
        If Failure IsNot Nothing Then Throw New Exception(Failure.ToString, Failure)
    End Sub

    ''' <summary>
    ''' Starts a controller stand-in with its shipped data and connects the main window to it. The
    ''' window is this thread's default instance, the one the screens read.
    ''' </summary>
    Public Function Connect() As frmBASE
        Sim = New ControllerSim.Server(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "controller.txt"))
        Sim.Start(0)
        Dim Main As frmBASE = Base.My.MyProject.Forms.frmBASE
        Main.Show()
        Main.txtHost.Text = "127.0.0.1"
        Main.txtPort.Text = Sim.Port.ToString
        Click(Main.btnConnect)
        Return Main
    End Function

    ''' <summary>Opens a screen as frmBASE's list does and shows it.</summary>
    Public Function Open(Of T As Form)(ByVal Main As frmBASE) As T
        Dim F As T = CType(Main.OpenScreen(GetType(T).Name), T)
        F.Show()
        Application.DoEvents()
        Return F
    End Function

    ''' <summary>Pumps the UI until Done holds (at most 10 s).</summary>
    Public Function WaitFor(ByVal Done As Func(Of Boolean)) As Boolean
        Dim Until As Date = Now.AddSeconds(10)
        Do Until Done() OrElse Now > Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return Done()
    End Function

    ''' <summary>Raises the control's Click as a user's click does, then lets the form catch up.</summary>
    Public Sub Click(ByVal C As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs Act, which shows the file dialog D, and answers it with Path as a user types it, once the
    ''' dialog waits. The dialog opens in Path's folder, which holds no pictures: Mono's dialog hangs
    ''' when it closes while drawing their thumbnails.
    ''' </summary>
    Public Sub Answer(ByVal D As FileDialog, ByVal Path As String, ByVal Act As Action)
        D.InitialDirectory = IO.Path.GetDirectoryName(Path)
        Dim Part = Function(N As String) GetType(FileDialog).GetField(N, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(D)
        Dim Type As EventHandler = Nothing
        Type = Sub()
                   If Not CType(Part("form"), Form).Visible Then Return
                   RemoveHandler Application.Idle, Type
                   CType(Part("fileNameComboBox"), ComboBox).Text = Path
                   CType(Part("openSaveButton"), Button).PerformClick()
               End Sub
        AddHandler Application.Idle, Type
        Act()
    End Sub

    ''' <summary>Closes each message box as it opens and calls Seen for it, until the returned timer is disposed.</summary>
    Public Function CloseMessageBoxes(ByVal Seen As Action) As Timer
        Dim Watch As New Timer With {.Interval = 100}
        AddHandler Watch.Tick, Sub()
                                   For Each M In Application.OpenForms.Cast(Of Form).Where(Function(W) W.GetType().Name = "MessageBoxForm").ToArray
                                       Seen()
                                       M.Close()
                                   Next
                               End Sub
        Watch.Start()
        Return Watch
    End Function

End Module
