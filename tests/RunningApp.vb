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
    Public ReadOnly Form As Form1
    Private ReadOnly thread As Thread

    ''' <summary>Removes set.ini, the reminders and the downloaded files of an earlier run.</summary>
    Public Shared Sub Reset()
        For Each name In {"set.ini", "dwn.txt", "temp.txt"}
            IO.File.Delete(IO.Path.Combine(Folder, name))
        Next
        IO.File.Delete(DataIni)
    End Sub

    Public Shared ReadOnly Property DataIni As String
        Get
            Return IO.Path.Combine(Folder, Environment.MachineName, Environment.UserName, "data.ini")
        End Get
    End Property

    ''' <summary>Starts the program and waits until it is shown and, unless told not to, out the not-activated delay.</summary>
    Public Sub New(Optional waitUntilEnabled As Boolean = True)
        Dim earlier = Application.OpenForms.Cast(Of Form)().ToList()
        thread = New Thread(Sub()
                                Try
                                    Call New Gold_RemindBoard.My.MyApplication().Run(New String() {})
                                Catch ex As Exception
                                    Console.Error.WriteLine(ex)
                                    IO.File.WriteAllText("/tmp/apperr.txt", ex.ToString())
                                End Try
                            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        Form = WaitFor(Function() Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) f.IsHandleCreated AndAlso f.Visible AndAlso Not earlier.Contains(f)), 30)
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

    Public Function Ui(Of T)(f As Func(Of T)) As T
        Return DirectCast(Form.Invoke(f), T)
    End Function

    Public Sub Ui(a As Action)
        Form.Invoke(a)
    End Sub

    ''' <summary>Clicks a button without waiting, as a click may open a message box.</summary>
    Public Sub Click(button As Button)
        Form.BeginInvoke(New Action(Sub() button.PerformClick()))
    End Sub

    ''' <summary>Raises one of a control's own events through its protected On... method.</summary>
    Public Sub Raise(target As Object, method As String, args As EventArgs)
        Form.BeginInvoke(New Action(Sub() target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, {args})))
    End Sub

    ''' <summary>Waits for a message box, answers it with the button of that text and returns its message.</summary>
    Public Function Answer(buttonText As String) As String
        Dim box = WaitFor(Function() Ui(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot Form AndAlso f.Visible)), 20)
        ' Answered only once the box waits in its own message loop, which begins a little after it shows.
        Thread.Sleep(500)
        Dim message = DirectCast(box.Invoke(New Func(Of String)(
            Function()
                Dim controls = box.Controls.Cast(Of Control)().SelectMany(Function(c) Flatten(c)).ToList()
                controls.OfType(Of Button)().First(Function(b) b.Text = buttonText).PerformClick()
                Return controls.OfType(Of Label)().First().Text
            End Function)), String)
        WaitFor(Function() Ui(Function() Not Application.OpenForms.Cast(Of Form)().Contains(box)), 20)
        Return message
    End Function

    ''' <summary>Waits for the next message box to close, answered "OK", and says what it said.</summary>
    Public Function AnswerOk() As String
        Return Answer("OK")
    End Function

    Private Shared Function Flatten(c As Control) As IEnumerable(Of Control)
        Return {c}.Concat(c.Controls.Cast(Of Control)().SelectMany(Function(child) Flatten(child)))
    End Function

    ''' <summary>Waits until all that the UI thread has been given is done.</summary>
    Public Sub Settle()
        Ui(Sub() Application.DoEvents())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui(Sub()
               Form.Close()
               Application.ExitThread()
           End Sub)
        thread.Join(10000)
    End Sub
End Class
