Imports System.IO
Imports System.Threading

''' <summary>
''' Runs the program's forms on one UI thread and starts it the way the program starts: the stand-in
''' server of stubs/ as http_proxy, then star, which fetches 设鬼初始化 and shows Form1.
''' </summary>
Module Stage
    Public ReadOnly Repo As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    Public ReadOnly Init As String = Path.Combine(Application.StartupPath, "设鬼初始化")
    Public Root As String
    Public Server As Process
    Public Messages As New List(Of String)
    Private host As Form
    Private started As Boolean

    ''' <summary>Runs the action on the UI thread; MsgBox boxes it raises are answered and kept in Messages.</summary>
    Public Sub OnUI(ByVal action As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim ui As New Thread(Sub()
                                     host = New Form()
                                     Dim handle = host.Handle
                                     Dim closer As New System.Windows.Forms.Timer With {.Interval = 200, .Enabled = True}
                                     AddHandler closer.Tick, AddressOf CloseBoxes
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
            ui.IsBackground = True
            ui.SetApartmentState(ApartmentState.STA)
            ui.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Sub CloseBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Pumps messages until the condition holds or ten seconds pass.</summary>
    Public Function Until(ByVal condition As Func(Of Boolean)) As Boolean
        Dim stopAt = DateTime.Now.AddSeconds(10)
        While Not condition() And DateTime.Now < stopAt
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Return condition()
    End Function

    Private port As String = ""

    ''' <summary>Starts the stand-in server, on the HTTP port it had before when it is started again.</summary>
    Public Sub StartServer()
        Server = Process.Start(New ProcessStartInfo("python3", """" & Path.Combine(Repo, "stubs", "server.py") & """ """ & Root & """ """ & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tool.exe") & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardInput = True})
        Dim ready = Server.StandardOutput.ReadLine()
        If ready Is Nothing Then Throw New Exception("the stand-in server did not start: are ports 2121 and 25 taken?")
        port = ready.Split(" "c)(1)
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
    End Sub

    Public Sub StopServer()
        Server.Kill()
        Server.WaitForExit()
    End Sub

    ''' <summary>Clicks a control as the user would, raising its Click event.</summary>
    Public Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Types the text into the box as the keyboard does, a WM_CHAR a character.</summary>
    Public Sub Type(ByVal box As Control, ByVal text As String)
        For Each ch In text
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(ch)), IntPtr.Zero)})
        Next
    End Sub

    ''' <summary>Runs the action on the UI thread once the dialog about to be shown is up.</summary>
    Public Sub Later(ByVal action As Action)
        Dim once As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler once.Tick, Sub()
                                  once.Stop()
                                  action()
                              End Sub
        once.Start()
    End Sub

    ''' <summary>The program's first start: star against the stand-ins, until Form1 shows.</summary>
    Public Sub Start()
        If started Then Return
        started = True
        If Directory.Exists(Init) Then Directory.Delete(Init, True)
        Root = Path.Combine(Path.GetTempPath(), "shegui-stage-" & Process.GetCurrentProcess().Id)
        StartServer()
        OnUI(Sub()
                 设鬼助手.My.MyProject.Forms.star.Show()
                 Until(Function() Application.OpenForms.OfType(Of 设鬼助手.Form1).Any(Function(f) f.Visible))
             End Sub)
    End Sub

    ''' <summary>The program's default instances live on the thread that made them: the UI thread here.</summary>
    Public Function Forms() As 设鬼助手.My.MyProject.MyForms
        Start()
        Dim all As 设鬼助手.My.MyProject.MyForms = Nothing
        OnUI(Sub() all = 设鬼助手.My.MyProject.Forms)
        Return all
    End Function

    Public Function Form1() As 设鬼助手.Form1
        Return Forms().Form1
    End Function

    ''' <summary>Where the stand-in's web root keeps what the notes host serves.</summary>
    Public Function Served(ByVal relative As String) As String
        Return Path.Combine(Root, "www.notes-host.example", relative)
    End Function
End Module
