Imports System.Reflection
Imports System.Threading
Imports Gold_RemindBoard

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program through its own start code (My.Application, which creates Form1) on a UI
''' thread of its own, and lets a test use the window from outside as a user would.
''' </summary>
Public NotInheritable Class RunningApp
    Implements IDisposable

    Public Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    ''' <summary>The port on this machine through which the program's downloads go, as through http_proxy.</summary>
    Public Shared ReadOnly ProxyPort As Integer = FreePort()
    Public ReadOnly Form As Form1
    Private ReadOnly thread As Thread
    ''' <summary>A control of the UI thread through which the test hands it work.</summary>
    Private uiThreadControl As Control

    Shared Sub New()
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & ProxyPort)
    End Sub

    Private Shared Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = DirectCast(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>Removes set.ini, the reminders and the downloaded files of an earlier run.</summary>
    Public Shared Sub Reset()
        For Each name In {"set.ini", "dwn.txt", "temp.txt", DataIni}
            IO.File.Delete(IO.Path.Combine(Folder, name))
        Next
    End Sub

    Public Shared ReadOnly Property DataIni As String
        Get
            Return IO.Path.Combine(Folder, Environment.MachineName, Environment.UserName, "data.ini")
        End Get
    End Property

    ''' <summary>
    ''' Starts the program and waits until it is shown and, unless told not to, out the not-activated
    ''' delay. A message box that comes while it loads is answered with the button loadAnswer and its
    ''' text put in loadMessage.
    ''' </summary>
    Public Sub New(Optional waitUntilEnabled As Boolean = True, Optional loadMessage As String() = Nothing, Optional loadAnswer As String = "OK")
        Dim program As Gold_RemindBoard.My.MyApplication = Nothing
        thread = New Thread(Sub()
                                Dim marshal As New Control()
                                marshal.CreateControl()
                                uiThreadControl = marshal
                                program = New Gold_RemindBoard.My.MyApplication()
                                program.Run(New String() {})
                            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        If loadMessage IsNot Nothing Then loadMessage(0) = Answer(loadAnswer)
        ' Found through the program's own context: Mono keeps a window that it has made anew out of OpenForms.
        Form = WaitFor(Function()
                           Dim main = TryCast(program?.ApplicationContext?.MainForm, Form1)
                           Return If(main IsNot Nothing AndAlso main.IsHandleCreated AndAlso main.Visible, main, Nothing)
                       End Function, 30)
        ' Not activated, the window is disabled once it is shown, until the delay has run.
        WaitFor(Function() Ui(Function() Not Form.Enabled), 30)
        If waitUntilEnabled Then WaitFor(Function() Ui(Function() Form.Enabled), 60)
    End Sub

    Public Shared Function WaitFor(Of T)(probe As Func(Of T), seconds As Integer) As T
        Dim until = Date.Now.AddSeconds(seconds)
        Do
            Dim value = probe()
            If value IsNot Nothing AndAlso Not value.Equals(False) Then Return value
            If Date.Now > until Then Throw New TimeoutException("waited in vain")
            Thread.Sleep(50)
        Loop
    End Function

    ''' <summary>Runs on the program's UI thread and waits for the result.</summary>
    Public Function Ui(Of T)(f As Func(Of T)) As T
        Dim result As T
        uiThreadControl.Invoke(New Action(Sub() result = f()))
        Return result
    End Function

    Public Sub Ui(a As Action)
        uiThreadControl.Invoke(a)
    End Sub

    ''' <summary>Clicks a button without waiting, as a click may open a message box.</summary>
    Public Sub Click(button As Button)
        uiThreadControl.BeginInvoke(New Action(Sub() button.PerformClick()))
    End Sub

    ''' <summary>Raises one of a control's own events through its On... method.</summary>
    Public Sub Raise(target As Object, method As String, args As EventArgs)
        uiThreadControl.BeginInvoke(New Action(Sub() target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, {args})))
    End Sub

    ''' <summary>Waits for a message box, answers it with the button of that text and returns its message.</summary>
    Public Shared Function Answer(buttonText As String) As String
        Dim box = WaitFor(Function() OpenBox(), 20)
        ' Answered only once the box waits in its own message loop, which begins a little after it shows.
        Thread.Sleep(500)
        Dim message = DirectCast(box.Invoke(New Func(Of String)(
            Function()
                Dim controls = box.Controls.Cast(Of Control)().SelectMany(Function(c) Flatten(c)).ToList()
                controls.OfType(Of Button)().First(Function(b) b.Text = buttonText).PerformClick()
                Return controls.OfType(Of Label)().First().Text
            End Function)), String)
        WaitFor(Function() OpenBox() IsNot box, 20)
        ' The program's window takes input again only a little after the box has gone.
        Thread.Sleep(1000)
        Return message
    End Function

    Public Shared Function AnswerOk() As String
        Return Answer("OK")
    End Function

    ''' <summary>The message box on the screen, if any.</summary>
    Public Shared Function OpenBox() As Form
        Try
            Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not TypeOf f Is Form1 AndAlso f.Visible)
        Catch ex As InvalidOperationException
            Return Nothing ' the list changed while it was read
        End Try
    End Function

    Private Shared Function Flatten(c As Control) As IEnumerable(Of Control)
        Return {c}.Concat(c.Controls.Cast(Of Control)().SelectMany(Function(child) Flatten(child)))
    End Function

    ''' <summary>Waits until all that the UI thread has been given is done.</summary>
    Public Sub Settle()
        Ui(Sub() Application.DoEvents())
    End Sub

    ''' <summary>Closes the window as its user would; a window still disabled takes no close, so its thread is ended.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Ui(Function() Form.Enabled) Then
            Ui(Sub() Form.Close())
            WaitFor(Function() Form.IsDisposed OrElse Not thread.IsAlive, 20)
        End If
        If Not thread.Join(2000) Then uiThreadControl.BeginInvoke(New Action(AddressOf Application.ExitThread))
        thread.Join(10000)
    End Sub
End Class
