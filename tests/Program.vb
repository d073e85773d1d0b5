Imports System.Threading
Imports Gold__MyMemory_2

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program started as a user starts it: its own Sub Main, on the tests' UI thread, in the folder
''' of its build. The test drives its windows through the UI thread and answers modal dialogs by finding
''' the open form and pressing its button.
''' </summary>
Public Class Program
    Implements IDisposable

    Public Shared ReadOnly Dir As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)
    Public Shared ReadOnly Ini As String = Path.Combine(Dir, "set.ini")
    Public Shared ReadOnly UpdatePort As Integer = FreePort()
    Private ReadOnly Ended As ManualResetEvent

    ''' <summary>
    ''' Every start runs on one UI thread, one after another: Mono's Windows Forms keeps per-thread
    ''' state that a second UI thread in the same process would not share.
    ''' </summary>
    Private Shared ReadOnly Runs As New Concurrent.BlockingCollection(Of Action)

    Private Shared Sub UiThread()
        For Each run As Action In Runs.GetConsumingEnumerable()
            run()
        Next
    End Sub

    Public Form As Form1

    ''' <summary>The program reaches the update server through http_proxy, set before any request.</summary>
    Shared Sub New()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & UpdatePort)
        Dim t As New Thread(AddressOf UiThread) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
    End Sub

    Private Shared Function FreePort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
    End Function

    ''' <summary>Removes set.ini and every note, as on a first start.</summary>
    Public Shared Sub Clean()
        File.Delete(Ini)
        For Each f As String In Directory.GetFiles(Dir, "*.rtf", SearchOption.AllDirectories)
            File.Delete(f)
        Next
    End Sub

    Public Shared Function NoteFile(ByVal colour As String) As String
        Return Directory.GetFiles(Dir, colour & ".rtf", SearchOption.AllDirectories).Single()
    End Function

    ''' <summary>Starts the program; with skip, waits out the activation dialog and presses Přeskočit.</summary>
    Public Sub New(Optional ByVal skip As Boolean = True)
        Dim ended As New ManualResetEvent(False)
        Runs.Add(Sub()
                     GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                     'A process would end here: its hidden windows go with it, so the next start makes new ones.
                     For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                         f.Dispose()
                     Next
                     Gold__MyMemory_2.My.MyProject.Forms.AktivacniDialog = Nothing
                     ended.Set()
                 End Sub)
        Me.Ended = ended
        Form = WaitFor(Function() Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) f.IsHandleCreated And Not f.IsDisposed))
        If skip Then SkipActivation(WaitForDialog(Of AktivacniDialog)())
    End Sub

    Public Shared Function WaitFor(Of T)(ByVal found As Func(Of T), Optional ByVal seconds As Integer = 30) As T
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do
            Dim value As T = found()
            If value IsNot Nothing AndAlso Not value.Equals(False) Then Return value
            If Date.Now > until Then Throw New TimeoutException()
            Thread.Sleep(50)
        Loop
    End Function

    Public Shared Function WaitForDialog(Of T As Form)() As T
        Return WaitFor(Function() Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible))
    End Function

    ''' <summary>Waits for the wait bar to run out, then presses Přeskočit.</summary>
    Public Sub SkipActivation(ByVal dialog As AktivacniDialog)
        WaitFor(Function() Ui(Function() dialog.KryptonButton3.Visible))
        Ui(Sub() dialog.KryptonButton3.PerformClick())
        Closed(dialog)
    End Sub

    ''' <summary>Runs f on the UI thread; a window that it left open unawares fails the test instead of hanging it.</summary>
    Public Function Ui(Of T)(ByVal f As Func(Of T)) As T
        Dim result As IAsyncResult = Form.BeginInvoke(f)
        If Not result.AsyncWaitHandle.WaitOne(30000) Then Throw New TimeoutException("A modal window is open")
        Return CType(Form.EndInvoke(result), T)
    End Function

    Public Sub Ui(ByVal a As Action)
        Ui(Function()
               a()
               Return True
           End Function)
    End Sub

    ''' <summary>Does what opens a modal window and returns that window, once it is shown.</summary>
    Public Function Modal(ByVal a As Action) As Form
        Dim before As Form() = Ui(Function() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToArray())
        Dim opening As IAsyncResult = Form.BeginInvoke(a)
        Dim dialog As Form = WaitFor(Function() Ui(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible And Not before.Contains(f))))
        Openings(dialog) = opening
        Return dialog
    End Function

    Private ReadOnly Openings As New Dictionary(Of Form, IAsyncResult)

    ''' <summary>Waits for the window to close and for what opened it, if a test did, to run to its end.</summary>
    Public Sub Closed(ByVal dialog As Form)
        WaitFor(Function() Not Ui(Function() dialog.Visible))
        If Openings.ContainsKey(dialog) AndAlso Not Openings(dialog).AsyncWaitHandle.WaitOne(30000) Then Throw New TimeoutException("A modal window is open")
    End Sub

    ''' <summary>The button of a message box or dialog that gives this answer.</summary>
    Public Shared Function ButtonFor(ByVal dialog As Form, ByVal result As DialogResult) As Button
        Return AllControls(dialog).OfType(Of Button)().First(Function(b) b.DialogResult = result Or b.Text.Replace("&", "") = result.ToString())
    End Function

    ''' <summary>Presses the button of a message box or dialog that gives this answer.</summary>
    Public Sub Answer(ByVal dialog As Form, ByVal result As DialogResult)
        Ui(Sub() ButtonFor(dialog, result).PerformClick())
        Closed(dialog)
    End Sub

    ''' <summary>Does what shows a message box, returns its caption and text and presses its OK, Yes or No.</summary>
    Public Function MessageOf(ByVal a As Action, Optional ByVal result As DialogResult = DialogResult.OK) As String
        Dim box As Form = Modal(a)
        'Mono's message box draws its text, kept in a field of the form.
        Dim text As String = box.Text & " " & CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
        Answer(box, result)
        Return text
    End Function

    ''' <summary>Types the path into a file dialog's name box and presses its Save or Open.</summary>
    Public Sub ChooseFile(ByVal dialog As Form, ByVal path As String)
        Ui(Sub()
               AllControls(dialog).OfType(Of ComboBox)().First(Function(c) Not c.Text.Contains("(*.")).Text = path
               AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text = "Save" Or b.Text = "Open").PerformClick()
           End Sub)
        Closed(dialog)
    End Sub

    Public Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>Closes the program as a user does and waits for it to end.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Ended.WaitOne(0) Then Form.BeginInvoke(New Action(AddressOf Form.Close))
        Ended.WaitOne(30000)
    End Sub
End Class

''' <summary>One started program shared by the tests of a class.</summary>
Public Class Started
    Implements IDisposable

    Public ReadOnly P As Program

    Public Sub New()
        Program.Clean()
        P = New Program()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        P.Dispose()
    End Sub
End Class
