Imports System.Linq
Imports System.Reflection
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
                                 Dim Dog As New System.Windows.Forms.Timer With {.Interval = 100}
                                 AddHandler Dog.Tick, AddressOf Watch
                                 Dog.Start()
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
        Dim Stray As String = Interlocked.Exchange(_stray, Nothing)
        If Stray IsNot Nothing Then Throw New Exception("a modal window nobody answered was closed after " & StrayMs & " ms: " & Stray, err)
        If err IsNot Nothing Then Throw New Exception("on the UI thread: " & err.Message, err)
    End Sub

    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    ''' <summary>How long a modal window may stay open unanswered before the watchdog closes it.</summary>
    Private Const StrayMs As Integer = 3000
    Private _texts As List(Of String)
    Private _fileName As String
    Private _stray As String
    Private ReadOnly _seen As New Dictionary(Of Form, Date)

    Private Function BoxText(f As Form) As String
        If f.GetType().Name <> "MessageBoxForm" Then Return Nothing
        Return CStr(f.GetType().GetField("msgbox_text", Flags).GetValue(f))
    End Function

    ''' <summary>
    ''' The watchdog, on the UI thread (it ticks inside modal loops too): while Answering runs, closes
    ''' message boxes (keeping their texts) and types its file name into FrmMain's file dialogs; any
    ''' other modal window still open after StrayMs is closed and the running OnUi fails with its text,
    ''' instead of the suite hanging.
    ''' </summary>
    Private Sub Watch(sender As Object, e As EventArgs)
        Dim Open = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso f.Modal).ToList()
        For Each f In _seen.Keys.Except(Open).ToList() : _seen.Remove(f) : Next
        For Each f In Open
            If _texts IsNot Nothing AndAlso BoxText(f) IsNot Nothing Then
                _texts.Add(BoxText(f))
                f.Close()
                Continue For
            End If
            If _fileName IsNot Nothing Then
                Dim Main = CyberCabinet.My.Forms.FrmMain
                For Each fd As FileDialog In {Main.OpenFileDialog1, Main.SaveFileDialog1}
                    If GetType(CommonDialog).GetField("form", Flags).GetValue(fd) Is f Then
                        CType(GetType(FileDialog).GetField("fileNameComboBox", Flags).GetValue(fd), ComboBox).Text = _fileName
                        CType(GetType(FileDialog).GetField("openSaveButton", Flags).GetValue(fd), Button).PerformClick()
                    End If
                Next
                If Not f.Visible Then Continue For
            End If
            If Not _seen.ContainsKey(f) Then _seen(f) = Date.Now
            If (Date.Now - _seen(f)).TotalMilliseconds > StrayMs Then
                _stray = If(BoxText(f) IsNot Nothing, "message box '" & BoxText(f) & "'", f.GetType().Name & " '" & f.Text & "'")
                Console.Error.WriteLine("TestUi: " & _stray)
                _seen.Remove(f)
                If BoxText(f) IsNot Nothing Then f.Close() Else f.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs the action on the UI thread and answers the modal boxes it raises (as a user clicking
    ''' them): message boxes are closed and their texts returned; a file dialog of FrmMain gets
    ''' FileName typed in and confirmed.
    ''' </summary>
    Public Function Answering(action As Action, Optional FileName As String = Nothing) As List(Of String)
        Dim Texts As New List(Of String)
        OnUi(Sub()
                 _texts = Texts
                 _fileName = FileName
                 Try
                     action()
                 Finally
                     _texts = Nothing
                     _fileName = Nothing
                 End Try
             End Sub)
        Return Texts
    End Function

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
