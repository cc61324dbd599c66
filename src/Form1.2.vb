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
        kiLLProc("white.exe")
        kiLLProc("tinychicken.exe")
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
        Me.WBChat.Document.Write("<html><head><title>livesupport</title><style type=text/css>body{background-color:#DBE2ED;border-style:none;}</style></head><body TOPMARGIN=0 LEFTMARGIN=0 SCROLL=no BACKGROUND-COLOR=#DBE2ED><object width=""301"" height=""451"" id=""obj_1328111800500""><param name=""movie"" value=""http://iPhoneTalvaria.chatango.com/group""/><param name=""AllowScriptAccess"" VALUE=""always""/><param name=""AllowNetworking"" VALUE=""all""/><param name=""AllowFullScreen"" VALUE=""true""/><param name=""flashvars"" value=""cid=1328113846109&a=DBE2ED&b=99&c=333333&d=090DE4&e=92D841&f=97&k=666666&m=1E63CC&n=FFFFFF&q=5D5E5F&r=100&aa=1""/><embed id=""emb_1328111800500"" src=""http://iPhoneTalvaria.chatango.com/group"" width=""301"" height=""451"" allowScriptAccess=""always"" allowNetworking=""all"" type=""application/x-shockwave-flash"" allowFullScreen=""true"" flashvars=""cid=1328113846109&a=DBE2ED&b=99&c=333333&d=090DE4&e=92D841&f=97&k=666666&m=1E63CC&n=FFFFFF&q=5D5E5F&r=100&aa=1""></embed></object></body></html>")
        multiTrigger = "checkupdates"
        BWmulti.RunWorkerAsync()
        TimerLoading.Enabled = True


        LBDevice.Items.Add("iPod")
        LBDevice.Items.Add("iPhone")
        LBDevice.Items.Add("iPad")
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
