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
    ''' <summary>The files to give the file dialogs to come; with none left a file dialog is cancelled.</summary>
    Public ReadOnly Files As New Queue(Of String)
    ''' <summary>The language to choose in the language dialog; with none it is cancelled.</summary>
    Public Language As String
    ''' <summary>The folders the file dialogs started in.</summary>
    Public ReadOnly Folders As New List(Of String)
    Private WithEvents dialogs As New Timer With {.Interval = 100}

    ''' <summary>Under the test host the program's files stand beside the tests, not beside the host.</summary>
    Public Shared ReadOnly DefaultIni As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.z8tc")

    Shared Sub New()
        Procedura_guidata.default_ini = DefaultIni
        ' Mono's file dialog starts on the Desktop when it is given no folder, and warns when that is missing.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
    End Sub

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
        ' A file dialog's form stays in OpenForms, hidden, after it closes.
        For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Visible).ToList()
            If f.GetType().Name = "DialogForm" Then
                Dim all = f.Controls.Cast(Of Control)()
                Folders.Add(all.First(Function(c) c.GetType().Name = "DirComboBox").Text)
                Dim button As String = "Cancel"
                If Files.Count > 0 Then
                    all.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Files.Dequeue()
                    button = If(f.Text = Text("SelSaveFile"), "Save", "Open")
                End If
                all.OfType(Of Button).First(Function(b) b.Text = button).PerformClick()
            End If
            Dim l = TryCast(f, frmSelezioneLinguaggio)
            If l IsNot Nothing AndAlso Language Is Nothing Then l.btnAnnulla.PerformClick()
            If l IsNot Nothing AndAlso Language IsNot Nothing Then
                l.cmbLingua.SelectedItem = Language
                l.btnOK.PerformClick()
            End If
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

    ''' <summary>Runs body with the user's INI file as it is, and puts the file back as it was.</summary>
    Public Shared Sub WithUserIni(ByVal body As Action(Of String))
        Dim ini As String
        Using f As New Procedura_guidata()
            ini = f.inifile
        End Using
        Dim before As String = If(File.Exists(ini), File.ReadAllText(ini), Nothing)
        Try
            body(ini)
        Finally
            If before Is Nothing Then File.Delete(ini) Else File.WriteAllText(ini, before)
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Stop()
        Answers.Enqueue(True)
        dialogs.Start()
        If Not Form.IsDisposed Then Form.Close()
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

    ''' <summary>Stops the module; its line stays.</summary>
    Public Sub Silence()
        If Not modulo.HasExited Then modulo.Kill()
        modulo.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Silence()
        socat.Kill()
        socat.WaitForExit()
    End Sub

End Class
