' Test helpers: the wizard as Sub Main starts it, its message boxes answered as a user would,
' and the stand-in module on a pseudo-terminal pair.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Wizard
    Implements IDisposable

    Public ReadOnly Form As New Procedura_guidata()
    ''' <summary>The texts of the message boxes shown so far.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answers to the questions to come: True for OK, False for Cancel.</summary>
    Public ReadOnly Answers As New Queue(Of Boolean)
    Private WithEvents dialogs As New Timer With {.Interval = 100}

    Public Sub New()
        Form.Show()
        Application.DoEvents()
        dialogs.Start()
    End Sub

    Public Shared ReadOnly Property Text(ByVal name As String) As String
        Get
            Return Global.EasyZ8TC.My.Resources.Resources.ResourceManager.GetString(name)
        End Get
    End Property

    ''' <summary>The page on show.</summary>
    Public ReadOnly Property Page As TabPage
        Get
            Return Form.TabControl1.TabPages(0)
        End Get
    End Property

    Private Sub dialogs_Tick(sender As Object, e As EventArgs) Handles dialogs.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim m = TryCast(f, frmVisualizzaMessaggio)
            If m Is Nothing Then Continue For
            Messages.Add(m.lblMessaggio.Text)
            If m.btnAnnulla.Visible AndAlso Answers.Count > 0 AndAlso Not Answers.Dequeue() Then
                m.btnAnnulla.PerformClick()
            Else
                m.btnOK.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Lets the wizard's timers run until done holds or the time is up.</summary>
    Public Function WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 30) As Boolean
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return done()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Stop()
        Answers.Enqueue(True)
        dialogs.Start()
        Form.Close()
        Form.Dispose()
        dialogs.Dispose()
    End Sub

End Class

''' <summary>
''' The stand-in module, on one end of a socat pair whose other end is the serial port
''' /dev/ttyUSB0 that the wizard lists.
''' </summary>
Public Class Modulo
    Implements IDisposable

    Public Const Port As String = "/dev/ttyUSB0"
    Private ReadOnly socat As Process
    Private ReadOnly modulo As Process
    Public ReadOnly Written As New List(Of String)

    Public Sub New(ParamArray args As String())
        socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & Port & " pty,raw,echo=0,link=/tmp/modulo-test") With {.UseShellExecute = False})
        Dim limit As Date = Now.AddSeconds(5)
        Do Until File.Exists("/tmp/modulo-test") OrElse Now > limit
            Threading.Thread.Sleep(50)
        Loop
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ModuloZ8TC.exe")
        modulo = Process.Start(New ProcessStartInfo("mono", exe & " /tmp/modulo-test " & String.Join(" ", args)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler modulo.OutputDataReceived, Sub(s, e)
                                                  If e.Data IsNot Nothing Then SyncLock Written : Written.Add(e.Data) : End SyncLock
                                              End Sub
        modulo.BeginOutputReadLine()
        limit = Now.AddSeconds(10)
        Do Until Written.Count > 0 OrElse Now > limit
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>The last value the wizard wrote to register, or -1.</summary>
    Public Function Register(ByVal number As Integer) As Integer
        SyncLock Written
            Dim w = Written.LastOrDefault(Function(l) l.StartsWith(number & "="))
            Return If(w Is Nothing, -1, CInt(w.Substring(w.IndexOf("=") + 1)))
        End SyncLock
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        modulo.Kill()
        socat.Kill()
        socat.WaitForExit()
        modulo.WaitForExit()
    End Sub

End Class
