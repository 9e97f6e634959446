Imports System.Diagnostics
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread, answers its modal dialogs, and starts the module
''' stand-in from stubs/ on a socat pty pair.
''' </summary>
Public Module Ui
    Private host As Control
    ''' <summary>Texts of the dialogs answered, in order.</summary>
    Public Seen As New List(Of String)
    ''' <summary>Answers for the next dialogs: OK, Cancel, a file path or a language index.</summary>
    Public Answers As New Queue(Of Object)

    ''' <summary>
    ''' Each action runs on one background STA thread that is started on first use and kept for the
    ''' whole run. The thread owns a hidden Control used only for BeginInvoke, plus a 50 ms WinForms
    ''' timer that answers dialogs. Because the action runs on that thread, a modal dialog it opens
    ''' starts a nested message loop where the timer still ticks, so the dialog can be answered and
    ''' the action can go on.
    ''' </summary>
    Public Sub Run(ByVal a As Action)
        If host Is Nothing Then
            ' The caller blocks on this event until host is set or creation fails, so BeginInvoke
            ' below never sees a null host.
            Dim ready As New ManualResetEvent(False)
            Dim failed As Exception = Nothing
            Dim t As New Thread(Sub()
                                    Try
                                        Dim c As New Control()
                                        c.CreateControl()
                                        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                        AddHandler timer.Tick, AddressOf Answer
                                        timer.Start()
                                        host = c
                                    Catch ex As Exception
                                        failed = ex
                                    Finally
                                        ready.Set()
                                    End Try
                                    ' Application.Run pumps messages for the hidden control and
                                    ' the timer; it runs only after a successful setup and does
                                    ' not return, so the thread stays alive.
                                    If failed Is Nothing Then Application.Run()
                                End Sub)
            t.IsBackground = True
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            ready.WaitOne()
            If failed IsNot Nothing Then Throw New Exception("UI thread did not start", failed)
        End If
        ' An exception thrown on the UI thread is caught there and thrown again on the caller's
        ' thread, so assertions inside actions fail the test that called Run.
        Dim err As Exception = Nothing
        Dim r = host.BeginInvoke(Sub()
                                     Try
                                         a()
                                     Catch ex As Exception
                                         err = ex
                                     End Try
                                 End Sub)
        ' After 90 s without a return, the open forms are listed so an unanswered modal dialog can
        ' be seen in the failure message.
        If Not r.AsyncWaitHandle.WaitOne(90000) Then
            Throw New TimeoutException("UI thread busy; open: " & String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name & " modal=" & f.Modal & " " & f.Text)))
        End If
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    ''' <summary>
    ''' Forms already answered; a dialog can still be open on the next tick after its button is
    ''' clicked, and must not take a second answer.
    ''' </summary>
    Private answered As New HashSet(Of Form)

    ''' <summary>
    ''' Errors while answering are recorded as texts in Seen rather than thrown, so the timer keeps
    ''' running and the failure shows up in a later assertion.
    ''' </summary>
    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        Try
            AnswerDialogs()
        Catch ex As Exception
            Seen.Add(ex.Message)
        End Try
    End Sub

    Private Sub AnswerDialogs()
        ' The snapshot is iterated because answering a dialog can close it and change OpenForms.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If Not f.Modal OrElse Not f.Visible OrElse Not answered.Add(f) Then Continue For
            ' When no answer is queued, every dialog is accepted with OK; a queued answer is used
            ' by the first unanswered modal form in OpenForms order.
            Dim a As Object = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            If TypeOf f Is frmVisualizzaMessaggio Then
                Seen.Add(CType(f, frmVisualizzaMessaggio).txtMessaggio.Text)
            ElseIf TypeOf f Is frmSelezioneLinguaggio Then
                Seen.Add(f.Text)
                ' An integer answer picks that entry in the language list, then the dialog is
                ' accepted like an OK.
                If TypeOf a Is Integer Then CType(f, frmSelezioneLinguaggio).cmbLingua.SelectedIndex = a : a = DialogResult.OK
            ElseIf TypeOf a Is String Then
                ' A file or folder dialog: the path goes into its name box or selection, then accept.
                Seen.Add(f.Text)
                ' The form is shown by a dialog object kept in its non-public owner field; that
                ' object decides between the folder and the file path branch.
                Dim owner As Object = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                If TypeOf owner Is FolderBrowserDialog Then
                    CType(owner, FolderBrowserDialog).SelectedPath = a
                    Flatten(f).OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                Else
                    Dim fd = GetType(FileDialog)
                    ' For a file dialog, the path is typed into its private name box and its
                    ' private open/save handler is invoked, which accepts the dialog as a click
                    ' would.
                    CType(fd.GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner), ComboBox).Text = a
                    fd.GetMethod("OnClickOpenSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(owner, {Nothing, EventArgs.Empty})
                End If
                ' A file or folder dialog has no btnOK or btnExit, so the button search below is
                ' skipped.
                Continue For
            Else
                ' Any other modal form, such as a message box, is recorded as its title followed
                ' by the texts of all its labels.
                Seen.Add(f.Text & ": " & String.Join(" ", Flatten(f).OfType(Of Label).Select(Function(l) l.Text)))
            End If
            ' OK clicks btnOK and any other answer clicks btnExit. When the form has no such
            ' button, setting DialogResult closes the modal form with that answer.
            Dim btn = Flatten(f).OfType(Of Button).FirstOrDefault(Function(b) b.Name = If(a = DialogResult.OK, "btnOK", "btnExit"))
            If btn Is Nothing Then f.DialogResult = a Else btn.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Depth first, each control comes before its children, so nested buttons and labels are found
    ''' at any depth.
    ''' </summary>
    Public Function Flatten(ByVal c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each x As Control In c.Controls
            l.Add(x)
            l.AddRange(Flatten(x))
        Next
        Return l
    End Function

    ''' <summary>A new form as the start makes it, shown so that its Load runs.</summary>
    Public Function NewForm() As Procedura_guidata
        Dim f As Procedura_guidata = Nothing
        Run(Sub()
                ' Leftover texts and answers from an earlier test are dropped before the new form
                ' starts.
                Seen.Clear()
                Answers.Clear()
                ' The test host is not the program's exe: its data file is in the tests' output.
                Procedura_guidata.default_ini = IO.Path.Combine(Line.Root, "tests", "bin", "Debug", "net48", "default.zc16di8do")
                f = New Procedura_guidata()
                f.Show()
            End Sub)
        Return f
    End Function

    ''' <summary>Stops the test page's polling, closes the port a connection leaves open, disposes the form.</summary>
    Public Sub CloseForm(ByVal f As Procedura_guidata)
        ' The polling timer is stopped before the port is closed, so no further tick runs on a
        ' port that is closing.
        f.Timer4.Stop()
        CType(GetField(f, "mCom"), clsSeriale).Serial_Close()
        f.Dispose()
    End Sub

    Public Function GetField(ByVal o As Object, ByVal name As String) As Object
        ' Public fields are also searched, so one helper reads both designer controls and private
        ' state.
        Return o.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(o)
    End Function

    Public Sub SetField(ByVal o As Object, ByVal name As String, ByVal v As Object)
        o.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).SetValue(o, v)
    End Sub

    Public Function CallPrivate(ByVal o As Object, ByVal name As String, ParamArray args() As Object) As Object
        ' Only non-public instance methods are searched, and the name must not be overloaded among
        ' them.
        Return o.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(o, args)
    End Function

    Public Function Stato(ByVal f As Procedura_guidata) As Integer
        ' The form's page state as a number, widened to Integer by the late-bound return.
        Return GetField(f, "stato")
    End Function

    ''' <summary>Waits, letting the UI thread run, until the condition holds or the time is up.</summary>
    Public Function WaitFor(ByVal cond As Func(Of Boolean), ByVal seconds As Integer) As Boolean
        ' The condition is always checked at least once, even with zero seconds.
        Dim limit As Date = Now.AddSeconds(seconds)
        Do
            Dim ok As Boolean
            ' Each check runs on the UI thread through Run, so it can read controls. The 100 ms
            ' sleep happens on the test thread and leaves the UI thread free to work between
            ' checks.
            Run(Sub() ok = cond())
            If ok Then Return True
            Thread.Sleep(100)
        Loop While Now < limit
        Return False
    End Function
End Module

''' <summary>
''' A socat pty pair, the program's end at Port, with the module stand-in on the other end.
''' </summary>
Public Class Line
    Implements IDisposable
    ''' <summary>
    ''' The test assembly sits in tests/bin/Debug/net48, so four levels up is the folder that holds
    ''' tests, src and stubs.
    ''' </summary>
    Public Shared ReadOnly Root As String = IO.Path.GetFullPath(IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(Line).Assembly.CodeBase).LocalPath), "..", "..", "..", ".."))
    Public ReadOnly Port As String
    Private ReadOnly other As String
    Private socat, module_ As Process
    Public Output As New List(Of String)

    Public Sub New(ByVal n As Integer, ParamArray standIn() As String)
        ' The program's end is linked under a /dev/ttyUSB name, so the program lists it among its
        ' serial ports.
        Port = "/dev/ttyUSB" & n
        other = "/tmp/zc16di8do-test" & n
        ' Links left over from a killed run are removed, so the wait below sees only the links of
        ' this socat.
        IO.File.Delete(Port)
        IO.File.Delete(other)
        socat = Process.Start("socat", String.Format("pty,raw,echo=0,link={0} pty,raw,echo=0,link={1}", Port, other))
        Dim limit As Date = Now.AddSeconds(5)
        ' Waits up to 5 s until both links exist. If they never appear, the constructor goes on
        ' and the module process fails to open its end.
        Do While Not (IO.File.Exists(Port) And IO.File.Exists(other)) And Now < limit
            Thread.Sleep(50)
        Loop
        Dim exe As String = IO.Path.Combine(Root, "stubs", "ModuleStandIn", "bin", "Debug", "net48", "ModuleStandIn.exe")
        Dim psi As New ProcessStartInfo("mono", String.Format("""{0}"" {1} {2}", exe, other, String.Join(" ", standIn).Replace("PORT", Port)))
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        module_ = Process.Start(psi)
        AddHandler module_.OutputDataReceived, Sub(s, e)
                                                   SyncLock Output
                                                       Output.Add(e.Data)
                                                   End SyncLock
                                               End Sub
        module_.BeginOutputReadLine()
        limit = Now.AddSeconds(10)
        ' The first output line is taken as the sign that the module process is ready; after 10 s
        ' the constructor returns anyway.
        Do While Output.Count = 0 And Now < limit
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>Reads the stand-in's registers over the line, as the program's own master does.</summary>
    Public Function Registers(ByVal address As Integer, ByVal start As Integer, ByVal count As Integer, Optional ByVal baud As Integer = 9600, Optional ByVal parity As IO.Ports.Parity = IO.Ports.Parity.Even) As Integer()
        Dim com As New clsSeriale
        ' The port is opened with 8 data bits, one stop bit and no handshake. Even parity at 9600
        ' bps is used unless the caller gives other values, as for the 2400 bps line with no
        ' parity.
        com.Serial_Open(Port, baud, parity, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
        ' Three retries with a 500 ms timeout per try.
        Dim rtu As New clsModbus With {.Address = address, .nRetry = 3, .Timeout = 500}
        rtu.Modbus_setSerial(com)
        ' Assigning to the function name sets the return value, so the port is still closed before
        ' returning.
        Registers = rtu.Read_Holding_Registers(start, count)
        com.Serial_Close()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The module process is killed before socat. Errors such as a process that has already
        ' exited are ignored, since a test may kill the module itself.
        For Each p As Process In {module_, socat}
            Try
                p.Kill()
                p.WaitForExit(2000)
            Catch
            End Try
        Next
        ' Killed, socat leaves its links behind: the program would list them as serial ports.
        IO.File.Delete(Port)
        IO.File.Delete(other)
    End Sub
End Class
