Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports iPhoneTalvaria

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's default Form1 on a UI thread of its own, as My.MyApplication does, against a
''' copy of the sample device and the stub server, and lets the tests act on it from their thread.
''' </summary>
Public Module UI
    Public ReadOnly TestFolder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly DeviceFolder As String = Path.Combine(Path.GetTempPath(), "talvaria-device-" & Process.GetCurrentProcess().Id)
    Public ReadOnly DataFolder As String = Path.Combine(Path.GetTempPath(), "talvaria-data-" & Process.GetCurrentProcess().Id)
    Public ServerPort As Integer
    Private server As Process
    Private uiForm As Form1
    Private ReadOnly shown As New ManualResetEvent(False)

    ''' <summary>The program's form, started once, with the sample device connected and the update check at start done.</summary>
    Public Function Form() As Form1
        SyncLock shown
            If uiForm Is Nothing Then
                StartServer()
                ResetDevice()
                Environment.SetEnvironmentVariable("PUNYETA_DEVICE", DeviceFolder)
                Dim uiThread As New Thread(
                    Sub()
                        uiForm = iPhoneTalvaria.My.MyProject.Forms.Form1
                        AddHandler uiForm.Shown, Sub() shown.Set()
                        Application.Run(uiForm)
                    End Sub)
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.IsBackground = True
                uiThread.Start()
                AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                                     uiForm.Invoke(Sub() Application.ExitThread())
                                                                     uiThread.Join(10000)
                                                                 End Sub
                Assert.True(shown.WaitOne(30000), "the form did not show")
                WaitFor(Function() uiForm.lblCon.Text = "Connected")
                WaitFor(Function() uiForm.LBDevice.Enabled)
            End If
        End SyncLock
        Return uiForm
    End Function

    ''' <summary>Starts the stub server on a free port with a fresh copy of its data.</summary>
    Public Sub StartServer()
        CopyFolder(Path.Combine(TestFolder, "data"), DataFolder)
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        ServerPort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(TestFolder, "server.exe") & """ " & ServerPort & " """ & DataFolder & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        server.StandardOutput.ReadLine()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() server.Kill()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & ServerPort)
    End Sub

    ''' <summary>Makes the device folder a fresh copy of the sample device.</summary>
    Public Sub ResetDevice()
        CopyFolder(Path.Combine(TestFolder, "device"), DeviceFolder)
    End Sub

    Public Sub CopyFolder(ByVal source As String, ByVal target As String)
        If Directory.Exists(target) Then Directory.Delete(target, True)
        My.Computer.FileSystem.CopyDirectory(source, target)
    End Sub

    ''' <summary>A device path in the device folder.</summary>
    Public Function OnDevice(ByVal phonePath As String) As String
        Return Path.Combine(DeviceFolder, "root", phonePath.TrimStart("/"c))
    End Function

    Public Sub Run(ByVal action As Action)
        Form().Invoke(action)
    End Sub

    Public Function Run(Of T)(ByVal getter As Func(Of T)) As T
        Return CType(Form().Invoke(getter), T)
    End Function

    ''' <summary>Waits, with the UI thread running, until the condition holds on it.</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        WaitUntil(Function() CBool(uiForm.Invoke(condition)), seconds, "timed out waiting")
    End Sub

    ''' <summary>Waits, on the test's thread, until the condition holds.</summary>
    Public Sub WaitUntil(ByVal condition As Func(Of Boolean), ByVal seconds As Integer, ByVal failure As String)
        Dim until As DateTime = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            Assert.True(DateTime.Now < until, failure)
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>How to start the program itself in a process of its own, with this environment.</summary>
    Public Function ProgramStart() As ProcessStartInfo
        Return New ProcessStartInfo("mono", """" & Path.Combine(TestFolder, "iPhoneTalvaria.exe") & """") With {.UseShellExecute = False}
    End Function

    ''' <summary>Raises a control's event through its protected On... method, as a user's action does.</summary>
    Public Sub Raise(ByVal control As Object, ByVal onMethod As String, ByVal args As EventArgs)
        Form().EndInvoke(RaiseLater(control, onMethod, args))
    End Sub

    Public Sub Click(ByVal control As Object)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Raises an event without waiting, for an action that opens a message box.</summary>
    Public Function RaiseLater(ByVal control As Object, ByVal onMethod As String, ByVal args As EventArgs) As IAsyncResult
        Return Form().BeginInvoke(Sub() control.GetType().GetMethod(onMethod, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(control, {args}))
    End Function

    Public Function ClickLater(ByVal control As Object) As IAsyncResult
        Return RaiseLater(control, "OnClick", EventArgs.Empty)
    End Function

    ''' <summary>Puts back the sample device's files that a test removed or changed.</summary>
    Public Sub RestoreDeviceFiles()
        My.Computer.FileSystem.CopyDirectory(Path.Combine(TestFolder, "device", "root"), Path.Combine(DeviceFolder, "root"), True)
    End Sub

    ''' <summary>Waits for a message box and answers it.</summary>
    Public Sub Answer(ByVal result As DialogResult)
        WaitFor(Function() Application.OpenForms.Cast(Of Form)().Any(Function(f) f IsNot uiForm AndAlso f.Modal))
        Run(Sub() Application.OpenForms.Cast(Of Form)().First(Function(f) f IsNot uiForm AndAlso f.Modal).DialogResult = result)
    End Sub

    ''' <summary>Removes the device, waits until the program has seen it go, and restores it.</summary>
    Public Sub Disconnected(ByVal action As Action)
        Form()
        File.Move(Path.Combine(DeviceFolder, "lockdown.txt"), Path.Combine(DeviceFolder, "lockdown.off"))
        Try
            WaitFor(Function() uiForm.lblCon.Text = "Not Connected")
            action()
        Finally
            File.Move(Path.Combine(DeviceFolder, "lockdown.off"), Path.Combine(DeviceFolder, "lockdown.txt"))
            WaitFor(Function() uiForm.lblCon.Text = "Connected")
        End Try
    End Sub
End Module
