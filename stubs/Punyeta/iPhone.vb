' Stand-in for the Punyeta device library (iTunes' MobileDevice driver and a USB device), with only
' the members that iPhoneTalvaria calls. A device is a folder named by the environment variable
' PUNYETA_DEVICE: lockdown.txt holds its values (Key=Value a line) and root/ its file system.

Public Delegate Sub ConnectEventHandler(ByVal sender As Object, ByVal args As ConnectEventArgs)

Public Class ConnectEventArgs
    Inherits EventArgs
End Class

Public Class iPhone
    Private ReadOnly deviceFolder As String
    Private ReadOnly connectHandler As ConnectEventHandler
    Private ReadOnly disconnectHandler As ConnectEventHandler
    Private ReadOnly watcher As Threading.Timer
    Private wasConnected As Boolean
    Private downUntil As DateTime = DateTime.MinValue

    ''' <summary>
    ''' Fails without PUNYETA_DEVICE, as the real library fails without iTunes. The handlers are
    ''' called from a background timer, about once a second, when the device comes or goes.
    ''' </summary>
    Public Sub New(ByVal connect As ConnectEventHandler, ByVal disconnect As ConnectEventHandler)
        deviceFolder = Environment.GetEnvironmentVariable("PUNYETA_DEVICE")
        If String.IsNullOrEmpty(deviceFolder) Then
            Throw New InvalidOperationException("The device driver is not installed (PUNYETA_DEVICE is not set).")
        End If
        connectHandler = connect
        disconnectHandler = disconnect
        watcher = New Threading.Timer(AddressOf CheckDevice, Nothing, 0, 1000)
    End Sub

    Private Sub CheckDevice(ByVal state As Object)
        Dim nowConnected As Boolean = IsConnected
        If nowConnected = wasConnected Then Return
        wasConnected = nowConnected
        If nowConnected Then
            connectHandler(Me, New ConnectEventArgs())
        Else
            disconnectHandler(Me, New ConnectEventArgs())
        End If
    End Sub

    Public ReadOnly Property IsConnected As Boolean
        Get
            Return DateTime.Now >= downUntil AndAlso File.Exists(Path.Combine(deviceFolder, "lockdown.txt"))
        End Get
    End Property

    Public ReadOnly Property IsInRecovery As Boolean
        Get
            Return File.Exists(Path.Combine(deviceFolder, "recovery.txt"))
        End Get
    End Property

    ''' <summary>The value of key in lockdown.txt, or "" when the device does not have it.</summary>
    Public Function CopyValue(ByVal key As String) As String
        Dim lockdown As String = Path.Combine(deviceFolder, "lockdown.txt")
        If Not File.Exists(lockdown) Then Return ""
        For Each line As String In File.ReadAllLines(lockdown)
            Dim equals As Integer = line.IndexOf("="c)
            If equals > 0 AndAlso line.Substring(0, equals).Trim() = key Then
                Return line.Substring(equals + 1).Trim()
            End If
        Next
        Return ""
    End Function

    Private Function LocalPath(ByVal phonePath As String) As String
        Return Path.Combine(deviceFolder, "root", phonePath.TrimStart("/"c).Replace("/"c, Path.DirectorySeparatorChar))
    End Function

    Public Function Exists(ByVal phonePath As String) As Boolean
        Return File.Exists(LocalPath(phonePath)) OrElse Directory.Exists(LocalPath(phonePath))
    End Function

    ''' <summary>The names of the files in a folder, without their path.</summary>
    Public Function GetFiles(ByVal phonePath As String) As String()
        Return Directory.GetFiles(LocalPath(phonePath)).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
    End Function

    Public Function FileSize(ByVal phonePath As String) As ULong
        Return CULng(New FileInfo(LocalPath(phonePath)).Length)
    End Function

    Public Sub DeleteFile(ByVal phonePath As String)
        File.Delete(LocalPath(phonePath))
    End Sub

    Public Sub DeleteDirectory(ByVal phonePath As String, ByVal recursive As Boolean)
        Directory.Delete(LocalPath(phonePath), recursive)
    End Sub

    Public Sub CreateDirectory(ByVal phonePath As String)
        Directory.CreateDirectory(LocalPath(phonePath))
    End Sub

    ''' <summary>Opens a file on the device for writing, replacing what was there.</summary>
    Public Function OpenWrite(ByVal phonePath As String) As Stream
        Return File.Create(LocalPath(phonePath))
    End Function

    ''' <summary>The device goes away and comes back a few seconds later.</summary>
    Public Sub Reboot()
        downUntil = DateTime.Now.AddSeconds(3)
    End Sub

    Public Sub EnterRecovery()
        File.WriteAllText(Path.Combine(deviceFolder, "recovery.txt"), "")
    End Sub

    Public Sub ExitRecovery()
        File.Delete(Path.Combine(deviceFolder, "recovery.txt"))
    End Sub
End Class
