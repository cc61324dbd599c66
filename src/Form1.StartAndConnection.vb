Imports System.Net
Imports System.IO
Imports System.Management
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        butHome.Visible = True
    End Sub
    Public Sub sVersionName()
        iPhoneStat.Text = Vers
        Label26.Text = Vers
        Label31.Text = Vers
        Label3.Text = Vers & " Copyrights melreNia 2012"
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        killProc("white.exe")
        killProc("tinychicken.exe")
        sVersionName()
        If My.Computer.FileSystem.FileExists(Path.GetTempPath & "\iPhoneTalvariaUpdater.exe") = True Then
            My.Computer.FileSystem.DeleteFile(Path.GetTempPath & "\iPhoneTalvariaUpdater.exe")
        End If
        If My.Computer.FileSystem.FileExists(Path.GetTempPath & "\System.Data.SQLite.dll") = True Then
            My.Computer.FileSystem.DeleteFile(Path.GetTempPath & "\System.Data.SQLite.dll")
        End If
        WBads.Navigate("http://www.cytavio.example/iphoneyeta/ads.php")
        Try
            iDevice = New Punyeta.iPhone(AddressOf iPhoneConnected_EventHandler, AddressOf iPhoneDisconnected_EventHandler)
        Catch ex As Exception
            MsgBox("iTunes not found!")
            End
        End Try
        lblTime.Text = Format(Now, "h:mm tt")
        Labeltime2.Text = Format(Now, "h:mm tt")
        LabelBigTime.Text = Format(Date.Now, "h:mm")
        LabelLockDate.Text = Format(Date.Now, "dddd, MMMM %d")
        fixForm.ifixForm()
        iHard.loadihard()
        PanelUpdate.BackColor = Color.FromArgb(128, Color.Black)
        panelPrgBar.BackColor = Color.FromArgb(128, Color.Black)


        TabControl1.SelectedTab = TabPage2
        PanelChat.BackColor = Color.FromArgb(219, 226, 237)
        Me.WBChat.Navigate("about:blank")
        Me.WBChat.DocumentText = "<html><head><title>livesupport</title><style type=text/css>body{background-color:#DBE2ED;border-style:none;}</style></head><body TOPMARGIN=0 LEFTMARGIN=0 SCROLL=no BACKGROUND-COLOR=#DBE2ED><object width=""301"" height=""451"" id=""obj_1328111800500""><param name=""movie"" value=""http://iPhoneTalvaria.chatango.com/group""/><param name=""AllowScriptAccess"" VALUE=""always""/><param name=""AllowNetworking"" VALUE=""all""/><param name=""AllowFullScreen"" VALUE=""true""/><param name=""flashvars"" value=""cid=1328113846109&a=DBE2ED&b=99&c=333333&d=090DE4&e=92D841&f=97&k=666666&m=1E63CC&n=FFFFFF&q=5D5E5F&r=100&aa=1""/><embed id=""emb_1328111800500"" src=""http://iPhoneTalvaria.chatango.com/group"" width=""301"" height=""451"" allowScriptAccess=""always"" allowNetworking=""all"" type=""application/x-shockwave-flash"" allowFullScreen=""true"" flashvars=""cid=1328113846109&a=DBE2ED&b=99&c=333333&d=090DE4&e=92D841&f=97&k=666666&m=1E63CC&n=FFFFFF&q=5D5E5F&r=100&aa=1""></embed></object></body></html>"
        multiTrigger = "checkupdates"
        BWmulti.RunWorkerAsync()
        TimerLoading.Enabled = True


        LBDevice.Items.Add("iPod")
        LBDevice.Items.Add("iPhone")
        LBDevice.Items.Add("iPad")
    End Sub

    ''' <summary>
    ''' Ends every running process of that name, e.g. "white.exe".
    ''' </summary>
    Private Sub killProc(ByVal processName As String)
        For Each running As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension(processName))
            running.Kill()
        Next
    End Sub

    Private Sub ProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        Labelupdatepre.Text = "Preparing to update.."
        '/// assign progressbar value
        ProgressBar1.Value = e.ProgressPercentage
    End Sub

    Private Sub DownloadFileCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        '/// check if cancelled
        If e.Cancelled Then
            ProgressBar1.Value = 0

            '/// check for errors
        ElseIf e.Error Is Nothing Then
            Dim p As New Process()
            p.StartInfo.FileName = Path.GetTempPath & "\iPhoneTalvariaUpdater.exe"
            p.Start()
            Me.Visible = True
            End

        Else
            MsgBox("File not found in the server.")
        End If
    End Sub
    Private Sub Timerdlupdater_Tick(sender As System.Object, e As System.EventArgs) Handles Timerdlupdater.Tick
        Timerdlupdater.Enabled = False
        wc = New WebClient
        AddHandler wc.DownloadProgressChanged, AddressOf ProgressChanged
        AddHandler wc.DownloadFileCompleted, AddressOf DownloadFileCompleted
        wc.DownloadFileAsync(New Uri("http://updates.example/iphoneyeta/iPhoneTalvariaUpdater.exe"), Path.GetTempPath & "\iPhoneTalvariaUpdater.exe")
    End Sub

    Public Shared Sub Main(ByVal Args() As String)
        Application.Run(New Form1)
    End Sub
    Public Function IconnectionAvailable() As Boolean
        Dim objUrl As New System.Uri("http://www.cytavio.example/iphoneyeta/getver.php")
        Dim objWebReq As System.Net.WebRequest
        objWebReq = System.Net.WebRequest.Create(objUrl)
        Dim objResp As System.Net.WebResponse
        Try
            objResp = objWebReq.GetResponse
            objResp.Close()
            objWebReq = Nothing
            Return True
        Catch ex As Exception
            objWebReq = Nothing
            Return False
        End Try
    End Function
    Public Sub DelayedConnectionChange()
        ' CONTROL CHANGES FOR DEVICE CONNECTION STATUS, CALLED FROM AN EVENT
        ' WORD IS MULTI-THREADED, MUST BE INVOKED TO AVOID CROSS-THREAD EXCEPTION
        bNowConnected = Not bNowConnected
        bConnectionChanged = True
        connectionChange()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the device comes or goes; bNowConnected tells which.
    ''' </summary>
    Private Sub connectionChange()
        If bNowConnected Then
            lblCon.Text = "Connected"
            fillDeviceLabels()
        Else
            clearDeviceLabels()
            lblCon.Text = "Not Connected"
        End If
        ButnoWifi.Enabled = bNowConnected
        ButIPA.Enabled = bNowConnected
        ButDeb.Enabled = bNowConnected
        Button6_Click(Button6, EventArgs.Empty)
        If autoDetect = True Then
            CheckBoxAuto_CheckedChanged(CheckBoxAuto, EventArgs.Empty)
        End If
        If CheckBoxiNaNewDevice.Checked Then
            CheckBoxiNaNewDevice_CheckedChanged(CheckBoxiNaNewDevice, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Fills the three label groups that clearDeviceLabels blanks, and the labels that the auto
    ''' modes read, from the connected device.
    ''' </summary>
    Private Sub fillDeviceLabels()
        LBDevName.Text = iDevice.CopyValue("DeviceName")
        LBDevPT.Text = iDevice.CopyValue("ProductType")
        LBDevDC.Text = iDevice.CopyValue("DeviceClass")
        LBDevDT.Text = LBDevDC.Text & " " & detectType(LBDevPT.Text)
        LBDevModel.Text = iDevice.CopyValue("ModelNumber")
        LBDevBV.Text = iDevice.CopyValue("BuildVersion")
        LBDevFV.Text = iDevice.CopyValue("FirmwareVersion")
        LBDevSerial.Text = iDevice.CopyValue("SerialNumber")
        LBDevWifi.Text = iDevice.CopyValue("WiFiAddress")
        LBDevBlue.Text = iDevice.CopyValue("BluetoothAddress")
        LBDevColor.Text = iDevice.CopyValue("DeviceColor")
        LBDevIMEI.Text = iDevice.CopyValue("InternationalMobileEquipmentIdentity")
        LBDevRegion.Text = iDevice.CopyValue("RegionInfo")
        LBDevICCID.Text = iDevice.CopyValue("IntegratedCircuitCardIdentity")
        LBDevMN.Text = iDevice.CopyValue("PhoneNumber")
        LBDevSimStatus.Text = iDevice.CopyValue("SIMStatus")
        LBDevBaseband.Text = iDevice.CopyValue("BasebandVersion")
        LabelAutoDevice.Text = LBDevDC.Text
        LabelAutoModel.Text = LBDevPT.Text
        LabelAutoVersion.Text = iDevice.CopyValue("ProductVersion")

        OrigLabelDeviceBluetooth.Text = LBDevBlue.Text
        OrigLabelDeviceClass.Text = LBDevDC.Text
        OrigLabelDeviceColor.Text = LBDevColor.Text
        OrigLabelDeviceICCID.Text = LBDevICCID.Text
        OrigLabelDeviceModel.Text = LBDevModel.Text
        OrigLabelDeviceModem.Text = LBDevBaseband.Text
        OrigLabelDeviceName.Text = LBDevName.Text
        OrigLabelDeviceSerial.Text = LBDevSerial.Text
        OrigLabelDeviceType.Text = LBDevDT.Text
        OrigLabelDeviceVersion.Text = LabelAutoVersion.Text
        OrigLabelDevicePhoneNumber.Text = LBDevMN.Text
        OrigLabelDeviceProductType.Text = LBDevPT.Text
        OrigLabelDeviceRegion.Text = LBDevRegion.Text
        OrigLabelDeviceBuildVersion.Text = LBDevBV.Text
        OrigLabelDeviceIMEI.Text = LBDevIMEI.Text
        OrigLabelDeviceWifi.Text = LBDevWifi.Text
        OrigLabelDeviceSimStatus.Text = LBDevSimStatus.Text

        XLabelDeviceType.Text = LBDevDT.Text
        XLabelColor.Text = LBDevColor.Text
        XLabelVersion.Text = LabelAutoVersion.Text
        XLabelSerial.Text = LBDevSerial.Text
        XLabelImei.Text = LBDevIMEI.Text
        XLabelModel.Text = LBDevModel.Text
    End Sub

    ''' <summary>
    ''' Fills the Auto Check tab from the connected device; connectionChange runs it on every
    ''' connect and disconnect.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        If iDevice.IsConnected Then
            TextBoxCheckDevice.Text = iDevice.CopyValue("ProductType")
            TextBoxCheckVersion.Text = iDevice.CopyValue("ProductVersion")
            LabelDiskCap.Text = Format(Val(iDevice.CopyValue("TotalDiskCapacity")) / 1000000000, "0") & " GB"
            LabelDeviceType.Text = iDevice.CopyValue("DeviceClass") & " " & detectType(TextBoxCheckDevice.Text)
            LabelCapacity.Text = LabelDiskCap.Text
            LabelVersion.Text = TextBoxCheckVersion.Text
            LabelSerial.Text = iDevice.CopyValue("SerialNumber")
            LabelModel.Text = iDevice.CopyValue("ModelNumber")
            LabelWifi.Text = iDevice.CopyValue("WiFiAddress")
            LabelBluetooth.Text = iDevice.CopyValue("BluetoothAddress")
            LabelImei.Text = iDevice.CopyValue("InternationalMobileEquipmentIdentity")
            LabelModem.Text = iDevice.CopyValue("BasebandVersion")
            LabelICCID.Text = iDevice.CopyValue("IntegratedCircuitCardIdentity")
            LabelStatus.Text = "Device is connected."
        Else
            LabelStatus.Text = "Device is not connected!"
        End If
    End Sub

    Private Sub ButiCast_Click(sender As System.Object, e As System.EventArgs) Handles ButiCast.Click
        If iDevice.IsConnected Then
            fillDeviceLabels()
            LBiCast.Text = "Info read from " & LBDevName.Text
        Else
            LBiCast.Text = "Device is not connected"
        End If
    End Sub

    Private Sub iPhoneConnected_EventHandler(ByVal sender As Object, ByVal args As Punyeta.ConnectEventArgs)
        ' INVOKE EVENT TO TELL ANYONE WHO CARES THAT DEVICE IS ONLINE AND READY
        RaiseEvent iPhoneConnected()
    End Sub

    Private Sub iPhoneDisconnected_EventHandler(ByVal sender As Object, ByVal args As Punyeta.ConnectEventArgs)
        ' INVOKE EVENT TO TELL ANYONE WHO CARES THAT DEVICE IS OFFLINE
        RaiseEvent iPhoneDisconnected()
    End Sub

    Public Event iPhoneConnected As iPhoneConnectedEventHandler
    Public Event iPhoneDisconnected As iPhoneDisconnectedEventHandler
    Public Delegate Sub iPhoneConnectedEventHandler()
    Public Delegate Sub iPhoneDisconnectedEventHandler()
    Public Delegate Sub NoParmDel()

    Public Sub iPhoneConnected_Details() Handles Me.iPhoneConnected
        ' CHANGE STATUS FOR DEVICE CONNECTION
        If bNowConnected = False Then
            Try
                ' IF INVOKED BY THREAD, INVOKE DELEGATE ON THE CONTROLS THREAD (MAIN)
                If Me.InvokeRequired Then
                    Me.Invoke(New NoParmDel(AddressOf DelayedConnectionChange))
                Else
                    ' IF MAIN THREAD, ALL IS WELL WITH THE WORLD...
                    DelayedConnectionChange()
                End If
            Catch
            End Try
        End If
    End Sub

    Public Sub iPhoneDisconnected_Details() Handles Me.iPhoneDisconnected
        ' CHANGE STATUS FOR DEVICE CONNECTION
        If bNowConnected = True Then
            Try
                ' IF INVOKED BY THREAD, INVOKE DELEGATE ON THE CONTROLS THREAD (MAIN)
                If Me.InvokeRequired Then
                    Me.Invoke(New NoParmDel(AddressOf DelayedConnectionChange))
                Else
                    ' IF MAIN THREAD, ALL IS WELL WITH THE WORLD...
                    DelayedConnectionChange()
                End If
            Catch
            End Try
        End If
    End Sub


End Class
