Imports System.Threading
Imports System.Windows.Forms

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one long-lived UI thread, as the program runs on its own, so that the
''' default form instances (My.Forms is per thread) and the control arrays stay the same across tests.
''' </summary>
Public Module TestUi
    Private _thread As Thread
    Private _invoker As Control
    Private ReadOnly _ready As New ManualResetEvent(False)

    Private Sub Start()
        If _thread IsNot Nothing Then Return
        _thread = New Thread(Sub()
                                 _invoker = New Control()
                                 _invoker.CreateControl()
                                 Dim h = _invoker.Handle
                                 AddHandler Application.ThreadException, Sub(s, e) Console.Error.WriteLine(e.Exception)
                                 _ready.Set()
                                 Application.Run()
                             End Sub)
        _thread.IsBackground = True
        _thread.SetApartmentState(ApartmentState.STA)
        _thread.Start()
        _ready.WaitOne()
    End Sub

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Sub OnUi(action As Action)
        Start()
        Dim err As Exception = Nothing
        _invoker.Invoke(New MethodInvoker(Sub()
                                              Try
                                                  action()
                                              Catch ex As Exception
                                                  err = ex
                                              End Try
                                          End Sub))
        If err IsNot Nothing Then Throw New Exception("on the UI thread: " & err.Message, err)
    End Sub

    ''' <summary>Runs the function on the UI thread and returns its value.</summary>
    Public Function OnUi(Of T)(fn As Func(Of T)) As T
        Dim result As T
        OnUi(Sub() result = fn())
        Return result
    End Function

    ''' <summary>Lets the UI thread handle its timers and messages for the given time.</summary>
    Public Sub Pump(ms As Integer)
        Thread.Sleep(ms)
        OnUi(Sub() Application.DoEvents())
    End Sub

    ''' <summary>Waits on the test thread, letting the UI run, until the condition holds on the UI thread.</summary>
    Public Function WaitFor(cond As Func(Of Boolean), Optional timeoutMs As Integer = 5000) As Boolean
        Dim sw = Diagnostics.Stopwatch.StartNew()
        Do
            If OnUi(cond) Then Return True
            Thread.Sleep(20)
        Loop While sw.ElapsedMilliseconds < timeoutMs
        Return False
    End Function

    ''' <summary>Shows the main window once, as the program's start does (its Load runs then).</summary>
    Public Sub StartProgram()
        OnUi(Sub()
                 If Not CyberCabinet.My.Forms.FrmMain.Visible Then CyberCabinet.My.Forms.FrmMain.Show()
             End Sub)
    End Sub
End Module
