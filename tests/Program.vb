Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports _360ControL

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs 360ControL's forms on one thread with a message loop, as the program does, and acts on
''' them from the test like a user: the pad stand-in's file, clicks, keys and message boxes.
''' Each test gets a new main window, shown as the program shows it, with files/ beside
''' 360ControL.exe emptied of what earlier tests wrote.
''' </summary>
Public MustInherit Class Program
    Implements IDisposable

    Private Shared ReadOnly Host As Control = StartLoop()
    Private Shared ReadOnly Server As HttpListener = StartServer()
    ''' <summary>What the update server answers; Nothing answers 404.</summary>
    Protected Shared Version As String = "0"
    Private Shared Pending As IAsyncResult
    ''' <summary>How many times the update server was asked.</summary>
    Protected Shared Asked As Integer

    Protected Shared ReadOnly Exe As String = Path.GetDirectoryName(GetType(Main_Frm).Assembly.Location)
    Protected Shared ReadOnly Files As String = Path.Combine(Exe, "files")
    Protected Shared ReadOnly Temp As String = Path.Combine(Path.GetTempPath(), "360ControL.Tests")
    Protected Shared ReadOnly PadFile As String = Path.Combine(Temp, "pad.txt")
    Protected Shared ReadOnly SentLog As String = Path.Combine(Files, "sent.log")
    Protected Shared ReadOnly ErrorLog As String = Path.Combine(Application.StartupPath, "errorFile.log")

    Protected Main As Main_Frm

    Protected Sub New()
        Directory.CreateDirectory(Temp)
        Environment.SetEnvironmentVariable("temp", Temp)
        Environment.SetEnvironmentVariable("XINPUT_PAD_FILE", PadFile)
        File.WriteAllText(PadFile, "")
        For Each old As String In Directory.GetFiles(Files)
            If Not old.EndsWith(".exe") Then File.Delete(old)
        Next
        File.Delete(ErrorLog)
        Version = "0"
        Main = OnUi(Function()
                        Dim made As Main_Frm = Global._360ControL.My.MyProject.Forms.Main_Frm
                        ' The test host is not 360ControL.exe: files/ is the one beside it.
                        GetType(Main_Frm).GetField("DirCMD", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(made, Files & "/")
                        made.Show()
                        ' Tests tick the program's timer themselves, one tick at a time.
                        made.RefreshTimer.Stop()
                        Return made
                    End Function)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        OnUi(Sub()
                 For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                     open.Close()
                 Next
                 Global._360ControL.My.MyProject.Forms.Main_Frm = Nothing
                 Global._360ControL.My.MyProject.Forms.Keydetect_Frm = Nothing
             End Sub)
    End Sub

    Private Shared Function StartLoop() As Control
        Dim made As Control = Nothing
        Dim ready As New ManualResetEvent(False)
        Dim loopThread As New Thread(Sub()
                                         made = New Control()
                                         made.CreateControl()
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
        loopThread.IsBackground = True
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.Start()
        ready.WaitOne()
        Return made
    End Function

    Private Shared Function StartServer() As HttpListener
        Dim listener As New HttpListener()
        listener.Prefixes.Add(System.Configuration.ConfigurationManager.AppSettings("UpdateFolder"))
        listener.Start()
        Dim serve As New Thread(Sub()
                                    Do
                                        Dim request As HttpListenerContext = listener.GetContext()
                                        Asked += 1
                                        Dim answer As String = Version
                                        If answer Is Nothing Then request.Response.StatusCode = 404
                                        Dim body As Byte() = Text.Encoding.ASCII.GetBytes(If(answer, ""))
                                        request.Response.OutputStream.Write(body, 0, body.Length)
                                        request.Response.Close()
                                    Loop
                                End Sub)
        serve.IsBackground = True
        serve.Start()
        Return listener
    End Function

    ''' <summary>Runs on the program's thread and waits for it.</summary>
    Protected Shared Function OnUi(Of T)(work As Func(Of T)) As T
        Return CType(Host.Invoke(work), T)
    End Function

    Protected Shared Sub OnUi(work As Action)
        Host.Invoke(work)
    End Sub

    ''' <summary>Starts on the program's thread without waiting, for what opens a modal box.</summary>
    Protected Shared Sub Later(work As Action)
        Pending = Host.BeginInvoke(work)
    End Sub

    ''' <summary>Holds these inputs on the pad stand-in, once it has polled them.</summary>
    Protected Shared Sub Pad(ParamArray held As String())
        File.WriteAllLines(PadFile, held)
        Thread.Sleep(80)
    End Sub

    ''' <summary>One tick of the program's timer.</summary>
    Protected Sub Tick()
        OnUi(Sub() GetType(Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main.RefreshTimer, {EventArgs.Empty}))
    End Sub

    Protected Shared Sub Click(target As Control)
        OnUi(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty}))
    End Sub

    ''' <summary>The first open form that is() picks and no one has answered yet.</summary>
    Private Shared Function Opened([is] As Func(Of Form, Boolean)) As Form
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(open) open.DialogResult = DialogResult.None AndAlso [is](open))
    End Function

    Private Shared Function Hidden(owner As Object, name As String, Optional type As Type = Nothing) As Object
        Return If(type, owner.GetType()).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

    ''' <summary>Waits on the program's thread until it opens such a form, then acts on it.</summary>
    Private Shared Function OnOpened(Of T)([is] As Func(Of Form, Boolean), act As Func(Of Form, T)) As T
        For waited As Integer = 0 To 100
            Dim done As Tuple(Of T) = OnUi(Function()
                                               Dim open As Form = Opened([is])
                                               Return If(open Is Nothing, Nothing, Tuple.Create(act(open)))
                                           End Function)
            If done IsNot Nothing Then
                ' Lets what Later started end, unless it opens another message box.
                For settling As Integer = 0 To 250
                    If Pending.IsCompleted OrElse OnUi(Function() Opened(AddressOf IsBox) IsNot Nothing) Then Exit For
                    Thread.Sleep(20)
                Next
                Return done.Item1
            End If
            Thread.Sleep(50)
        Next
        Throw New TimeoutException("nothing opened")
    End Function

    Private Shared Function IsBox(open As Form) As Boolean
        Return open.GetType().Name = "MessageBoxForm"
    End Function

    ''' <summary>Answers the program's message box and returns its text.</summary>
    Protected Shared Function Answer(result As DialogResult) As String
        Return OnOpened(AddressOf IsBox, Function(box)
                                             box.DialogResult = result
                                             Return CStr(Hidden(box, "msgbox_text"))
                                         End Function)
    End Function

    ''' <summary>Picks this file in the program's open dialog.</summary>
    Protected Shared Sub Choose(file As String)
        OnOpened(Function(open) open.GetType().Name = "DialogForm",
                 Function(open)
                     Dim dialog As Object = Hidden(open, "owner")
                     CType(Hidden(dialog, "fileNameComboBox", GetType(FileDialog)), ComboBox).Text = file
                     CType(Hidden(dialog, "openSaveButton", GetType(FileDialog)), Button).PerformClick()
                     Return True
                 End Function)
    End Sub

    ''' <summary>Waits until the file holds what is looked for, and returns what it holds.</summary>
    Protected Shared Function WaitFor(file As String, wanted As String) As String
        Dim held As String = ""
        For waited As Integer = 0 To 100
            If IO.File.Exists(file) Then held = IO.File.ReadAllText(file)
            If held.Contains(wanted) Then Exit For
            Thread.Sleep(50)
        Next
        Return held
    End Function

End Class
