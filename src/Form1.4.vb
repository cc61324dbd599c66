Imports System.IO
Imports System.Security.Cryptography
Imports System.Net
Imports System.Runtime.InteropServices
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches unit only above ten of the next unit, so 20480 shows "20 KB" while 10240 shows
    ''' "10240 bytes". MB and GB divide by 1024000 and 1024000000, e.g. 20480000 shows "20 MB".
    ''' "0.##" drops trailing zeros.
    ''' </summary>
    Private Function getSizeIpa(ByVal iFileSize As Integer)

        If iFileSize > 102400000000 Then
            Return Format(iFileSize / 1024000000, "0.##") & " GB"
        ElseIf iFileSize > 10240000 Then
            Return Format(iFileSize / 1024000, "0.##") & " MB"
        ElseIf iFileSize > 10240 Then
            Return Format(iFileSize / 1024, "0.##") & " KB"
        Else
            Return iFileSize & " bytes"
        End If

    End Function


    Private Sub DeleteSelectedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteSelectedToolStripMenuItem.Click

        If lstFiles.SelectedItems.Count > 0 Then
            For Each item As ListViewItem In lstFiles.SelectedItems
                delIPA(item.Text)
            Next
            ' The list is reloaded once after all deletions, not once per item.
            loadIPA()
        End If

    End Sub

    Private Function PhoneGetDirectoryName(ByVal phonePath As String) As String
        ' Returns the part before the last "/", e.g. "/a/b/c.deb" gives "/a/b". A path with no "/"
        ' makes the length -1, and Left throws ArgumentException.
        Return Microsoft.VisualBasic.Left(phonePath, InStrRev(phonePath, "/") - 1)
    End Function

    Private Function delIPA(ByVal iPAName As String)
        ' A missing file is skipped instead of raising an error; the result is always True.
        If iDevice.Exists("/var/mobile/Documents/Installous/Downloads/" & iPAName) Then
            iDevice.DeleteFile("/var/mobile/Documents/Installous/Downloads/" & iPAName)
        End If
        Return True
    End Function


    Private Sub ButtonCydiaClean_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCydiaClean.Click
        If iDevice.IsConnected Then
            iDevice.DeleteDirectory("/var/root/Media/Cydia/AutoInstall", True)

            ' The button is disabled only if the folder is really gone, so a failed delete leaves
            ' it usable.
            If iDevice.Exists("/var/root/Media/Cydia/AutoInstall") = False Then
                ButtonCydiaClean.Enabled = False
            End If
        End If
    End Sub

    Private Sub ButIPA_Click(sender As System.Object, e As System.EventArgs) Handles ButIPA.Click
        PanelIpa.Visible = True
        If iDevice.IsConnected Then
            ' The list loads only when both the Installous folder and app exist; otherwise the
            ' panel shows with nothing loaded.
            If iDevice.Exists("/var/mobile/Documents/Installous/Downloads") = True AndAlso iDevice.Exists("/Applications/Installous.app") = True Then
                lstFiles.Enabled = True
                LabelIPAStat.Text = "Loading list of IPA files..."
                LabelIpa.Text = "To use this features just drag and drop IPA files inside the listbox to send to installous.And from installous download tab you can install IPA files to your iDevice."
                Form.CheckForIllegalCrossThreadCalls = False
                ' The worker reads multiTrigger to choose its task, so it must be set before
                ' RunWorkerAsync.
                multiTrigger = "loadipa"
                BWmulti.RunWorkerAsync()
            End If
        End If
    End Sub


    Private Sub ButChat_Click(sender As System.Object, e As System.EventArgs)
        PanelChat.Visible = True
    End Sub

    Private Sub loadDEB()
        If iDevice.IsConnected Then

            Dim counter As Integer
            LstViewDeb.Items.Clear()
            Dim dividerSize As Integer
            ' The sorter is removed so items keep the order the device returns.
            LstViewDeb.ListViewItemSorter = Nothing
            lstFilesSortOrder = SortOrder.Ascending
            LstViewDeb.ShowGroups = True

            Dim debList = iDevice.GetFiles("/var/root/Media/Cydia/AutoInstall")
            For Each DebFromList As String In debList
                counter = counter + 1
                DebProgressBar.Minimum = 0
                DebProgressBar.Value = counter
                DebProgressBar.Maximum = debList.Count
                Dim debDetail As New ListViewItem(DebFromList, 1)
                debDetail.SubItems.Add(fileSizeAsString("/var/root/Media/Cydia/AutoInstall/" & DebFromList))

                LstViewDeb.SmallImageList = smallImage

                Dim debFLSize = iDevice.FileSize("/var/root/Media/Cydia/AutoInstall/" & DebFromList)

                dividerSize += debFLSize
                LstViewDeb.Items.Add(debDetail)
            Next

            ' e.g. three files of 20480 bytes give "Total DEB (3) - Total size (60 KB)".
            LabelDebStat.Text = "Total DEB (" & (debList.Count) & ") - Total size (" & getSizeIpa(dividerSize) & ")"

            DebProgressBar.Value = 0


        End If
    End Sub

    Private Sub LstViewDeb_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles LstViewDeb.DragDrop

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim MyFiles() As String

            ' Assign the files to an array.  
            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            ' Loop through the array and add the files to the list.  
            For Each f As String In MyFiles
                ' Only the file name is kept; every file lands directly in AutoInstall.
                Dim filename = My.Computer.FileSystem.GetName(f)
                If iDevice.Exists("/var/root/Media/Cydia/AutoInstall/" & filename) Then
                    Dim answer As MsgBoxResult = MsgBox(filename & " already exist!Do you want to replace?", MsgBoxStyle.YesNo, "Replace?")
                    ' Answering No skips only this file; the rest are still uploaded.
                    If answer = MsgBoxResult.Yes Then
                        LabelDebStat.Text = "Uploading.. " & filename
                        copy3ToPhoneAt(f, "/var/root/Media/Cydia/AutoInstall/" & filename)
                    End If
                Else
                    LabelDebStat.Text = "Uploading.. " & filename
                    copy3ToPhoneAt(f, "/var/root/Media/Cydia/AutoInstall/" & filename)
                End If

            Next
            LabelDebStat.Text = "Done!"
            loadDEB()
        End If

    End Sub

    Private Sub LstViewDeb_DragEnter(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles LstViewDeb.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim MyFiles() As String

            ' Assign the files to an array.  
            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            ' The effect is overwritten for each file, so the last file decides. The extension
            ' test is case-sensitive, so ".DEB" is refused.
            For Each f As String In MyFiles
                Dim extension As String = My.Computer.FileSystem.GetFileInfo(f).Extension
                If Not extension = ".deb" Then
                    e.Effect = DragDropEffects.None
                Else
                    e.Effect = DragDropEffects.Copy
                End If
            Next
        End If
    End Sub

    Private Sub rightClickDeb_Click(sender As System.Object, e As System.EventArgs) Handles rightClickDeb.Click
        If LstViewDeb.SelectedItems.Count > 0 Then
            For Each item As ListViewItem In LstViewDeb.SelectedItems
                delDeb(item.Text)
            Next
            loadDEB()
        End If
    End Sub
    Private Function delDeb(ByVal DebName As String)
        If iDevice.Exists("/var/root/Media/Cydia/AutoInstall/" & DebName) Then
            iDevice.DeleteFile("/var/root/Media/Cydia/AutoInstall/" & DebName)
        End If
        Return True
    End Function

    Private Sub ButDeb_Click(sender As System.Object, e As System.EventArgs) Handles ButDeb.Click
        If iDevice.Exists("/var/root/Media/Cydia/AutoInstall") = True Then
            LabelDebStat.Text = "Loading list of Deb files..."
            PanelDeb.Visible = True
            Form.CheckForIllegalCrossThreadCalls = False
            multiTrigger = "loadeb"
            BWmulti.RunWorkerAsync()
        Else
            ' When the folder is missing it is created and the panel shows empty, without starting
            ' a load.
            iDevice.CreateDirectory("/var/root/Media/Cydia/AutoInstall")
            PanelDeb.Visible = True
        End If
    End Sub

    Private Sub runjbmodel()
        ' This runs on the worker thread, so every control is changed through the _ThreadSafe
        ' helpers.
        LoadPic_ThreadSafe(PBLoading, My.Resources.newloading)
        isEnabled_ThreadSafe(LBDevice, False)
        isEnabled_ThreadSafe(LBModel, False)
        isEnabled_ThreadSafe(LBVersion, False)
        isEnabled_ThreadSafe(CheckBoxAuto, False)
        changeText_ThreadSafe(LabelJBiStat, "Checking model from server...")
        ' Any failure is swallowed: the status keeps its "Checking..." text, the list may be
        ' partly filled and no auto flag is set.
        Try
            Dim getModelList As String = getContent("http://www.jbserver.example/iphoneyeta/ipot.php?getmodel=" & jbDevice)

            ' The server answers with names separated by spaces. Empty entries from repeated or
            ' trailing spaces compare equal to Nothing and are skipped.
            Dim strArr() As String = getModelList.Split(" ")
            For i As Integer = 0 To strArr.Length - 1
                ' iPod models are listed with a "Touch " prefix; runjbversion and runjbjailbreak
                ' strip it again before querying.
                If jbDevice = "iPod" Then
                    If strArr(i) <> Nothing Then
                        addItemLB_ThreadSafe(LBModel, "Touch " & strArr(i))
                    End If
                Else
                    If strArr(i) <> Nothing Then
                        addItemLB_ThreadSafe(LBModel, strArr(i))
                    End If
                End If

            Next
            changeText_ThreadSafe(LabelJBiStat, "Done!")

            ' Tells jbcomplete to pick the detected model once the worker is done.
            If autoDetect = True Then
                autoModelClick = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub runjbversion()
        LoadPic_ThreadSafe(PBLoading, My.Resources.newloading)
        isEnabled_ThreadSafe(LBDevice, False)
        isEnabled_ThreadSafe(LBModel, False)
        isEnabled_ThreadSafe(LBVersion, False)
        isEnabled_ThreadSafe(CheckBoxAuto, False)
        changeText_ThreadSafe(LabelJBiStat, "Checking version from server...")
        ' Only the first "Touch " is removed, so the query uses the raw model, e.g. device "iPod"
        ' with model "Touch 4G" gives "iPod4G".
        Dim jbmVAR As String = Replace(jbModel, "Touch ", "", 1)
        Dim iNaNewMod As String = jbDevice & jbmVAR
        changeText_ThreadSafe(LabelJBiStat, "Checking model from server...")
        Try
            Dim getVersionList As String = getContent("http://www.jbserver.example/iphoneyeta/ipot.php?getversion=" & iNaNewMod)

            Dim strArr() As String = getVersionList.Split(" ")
            For i As Integer = 0 To strArr.Length - 1
                If strArr(i) <> Nothing Then
                    addItemLB_ThreadSafe(LBVersion, strArr(i))
                End If
            Next
            changeText_ThreadSafe(LabelJBiStat, "Done!")

            If autoDetect = True Then
                autoVersionClick = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub runjbjailbreak()
        LoadPic_ThreadSafe(PBLoading, My.Resources.newloading)
        isEnabled_ThreadSafe(LBDevice, False)
        isEnabled_ThreadSafe(LBModel, False)
        isEnabled_ThreadSafe(LBVersion, False)
        isEnabled_ThreadSafe(CheckBoxAuto, False)
        changeText_ThreadSafe(LabelJBiStat, "Checking jailbreak tool from server...")
        Dim jbmVAR As String = Replace(jbModel, "Touch ", "", 1)
        Dim jbvVAR As String = jbVersion
        ' The query key joins device, model and version with no separator, e.g. "iPhone" & "4S" &
        ' version.
        Dim jbfVAR As String = jbDevice & jbmVAR & jbvVAR

        Try
            Dim getJailbreakList As String = getContent("http://www.jbserver.example/iphoneyeta/ipot.php?getjb=" & jbfVAR)

            ' The reply is appended as raw text; links in it are handled by RtbJb_LinkClicked.
            appendTXTrtb_ThreadSafe(RtbJb, getJailbreakList)
            changeText_ThreadSafe(LabelJBiStat, "Done!")

            If autoDetect = True Then
                autoVersionClick = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub jbcomplete()
        LoadPic_ThreadSafe(PBLoading, Nothing)
        isEnabled_ThreadSafe(CheckBoxAuto, True)
        If autoDetect = True Then
            isEnabled_ThreadSafe(LBDevice, False)
            isEnabled_ThreadSafe(LBModel, False)
            isEnabled_ThreadSafe(LBVersion, False)
        Else
            isEnabled_ThreadSafe(LBDevice, True)
            isEnabled_ThreadSafe(LBModel, True)
            isEnabled_ThreadSafe(LBVersion, True)
        End If

        ' Only one auto flag is handled per completed lookup, and the model flag takes priority.
        ' Each flag is cleared before selecting so the next lookup cannot act on it twice.
        If autoModelClick = True Then
            autoModelClick = False
            ' Setting SelectedItem raises LBModel_SelectedIndexChanged, which starts the version
            ' lookup. In auto mode this chains device, then model, then version, then jailbreak
            ' tool. An empty string from detectType matches no item, so the selection stays empty.
            LBModel.SelectedItem = detectType(LabelAutoModel.Text)
            If LBModel.SelectedItem = Nothing Then
                LabelJBiStat.Text = "Device is currently not supported!"
            End If
        ElseIf autoVersionClick = True Then
            autoVersionClick = False
            LBVersion.SelectedItem = LabelAutoVersion.Text
            If LBVersion.SelectedItem = Nothing Then
                LabelJBiStat.Text = "Device is currently not supported!"
            End If
        End If
    End Sub

    Private Sub LBDevice_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LBDevice.SelectedIndexChanged
        ' RunWorkerAsync throws InvalidOperationException on a busy worker, so any selection made
        ' during a lookup is refused rather than queued.
        If BWupdater.IsBusy = True OrElse BWmulti.IsBusy = True Then
            changeText_ThreadSafe(LabelJBiStat, "Application is busy please retry!")
        Else
            If Not LBDevice.SelectedItem = Nothing Then
                ' Lists that depend on the device are cleared first so answers from an earlier
                ' device are never mixed in.
                LBModel.Items.Clear()
                LBVersion.Items.Clear()
                RtbJb.Clear()
                jbDevice = LBDevice.SelectedItem
                multiTrigger = "jbmodel"
                BWmulti.RunWorkerAsync()
            End If
        End If
    End Sub

    Private Sub LBModel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LBModel.SelectedIndexChanged
        If BWupdater.IsBusy = True OrElse BWmulti.IsBusy = True Then
            changeText_ThreadSafe(LabelJBiStat, "Application is busy please retry!")
        Else
            ' Clearing the selection also raises this event; an empty selection starts no lookup.
            If Not LBModel.SelectedItem = Nothing Then
                LBVersion.Items.Clear()
                RtbJb.Clear()
                jbModel = LBModel.SelectedItem
                multiTrigger = "jbversion"
                BWmulti.RunWorkerAsync()
            End If
        End If
    End Sub

    Private Sub LBVersion_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LBVersion.SelectedIndexChanged
        If BWupdater.IsBusy = True OrElse BWmulti.IsBusy = True Then
            changeText_ThreadSafe(LabelJBiStat, "Application is busy please retry!")
        Else
            If Not LBVersion.SelectedItem = Nothing Then
                RtbJb.Clear()
                jbVersion = LBVersion.SelectedItem
                multiTrigger = "jbjailbreak"
                BWmulti.RunWorkerAsync()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only absolute http and https links are opened. Any other scheme is ignored, so text from the
    ''' server cannot start a local file or program through the shell.
    ''' </summary>
    Private Sub RtbJb_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkClickedEventArgs) Handles RtbJb.LinkClicked
        Dim linkUri As Uri = Nothing
        If Not Uri.TryCreate(e.LinkText, UriKind.Absolute, linkUri) Then
            Return
        End If
        If linkUri.Scheme <> Uri.UriSchemeHttp AndAlso linkUri.Scheme <> Uri.UriSchemeHttps Then
            Return
        End If
        Dim extWebBrowser = New System.Diagnostics.Process()
        extWebBrowser.StartInfo.FileName = linkUri.AbsoluteUri
        extWebBrowser.Start()
    End Sub

    ''' <summary>
    ''' Maps a product type to the short model name used in LBModel, without carrier or WiFi suffix.
    ''' Several product types share a name, e.g. iPad2,1 to iPad2,3 all give "2". Unknown types give
    ''' "", which selects nothing and leads to the "not supported" message.
    ''' </summary>
    Private Function detectType(ByVal deviceType As String)
        Select Case deviceType
            Case "iPod1,1"
                deviceType = "1G"
            Case "iPod2,1"
                deviceType = "2G"
            Case "iPod3,1"
                deviceType = "3G"
            Case "iPod4,1"
                deviceType = "4G"
            Case "iPhone1,1"
                deviceType = "2G"
            Case "iPhone1,2"
                deviceType = "3G"
            Case "iPhone2,1"
                deviceType = "3GS"
            Case "iPhone4,1"
                deviceType = "4S"
            Case "iPhone3,1"
                deviceType = "4"
            Case "com.apple.mobile.wireless_lockdown-SupportsWifiSyncing"
                deviceType = "4"
            Case "iPhone3,3"
                deviceType = "4"
            Case "iPad1,1"
                deviceType = "1"
            Case "iPad2,3"
                deviceType = "2"
            Case "iPad2,2"
                deviceType = "2"
            Case "iPad2,1"
                deviceType = "2"
            Case "iPad3,3"
                deviceType = "3"
            Case "iPad3,2"
                deviceType = "3"
            Case "iPad3,1"
                deviceType = "3"
            Case Else
                deviceType = ""
        End Select
        Return deviceType
    End Function

    Private Sub ButtonJTI_Click(sender As System.Object, e As System.EventArgs) Handles ButtonJTI.Click
        PanelJBi.Visible = True
    End Sub

    Private Sub CheckBoxAuto_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxAuto.CheckedChanged
        ' Stored choices are reset in both modes so no earlier selection leaks into the new mode.
        jbDevice = ""
        jbModel = ""
        jbVersion = ""
        If CheckBoxAuto.Checked = True Then
            LBDevice.SelectedItem = Nothing
            LBModel.SelectedItem = Nothing
            LBVersion.SelectedItem = Nothing
            isEnabled_ThreadSafe(LBDevice, False)
            isEnabled_ThreadSafe(LBModel, False)
            isEnabled_ThreadSafe(LBVersion, False)
            autoDetect = True

            ' When a device is already connected, selecting its detected name starts the auto
            ' lookup chain at once.
            If bNowConnected = True Then
                CheckBoxAuto.Text = "Connected!"
                LBDevice.SelectedItem = LabelAutoDevice.Text
                If LBDevice.SelectedItem = Nothing Then
                    LabelJBiStat.Text = "Device is currently not supported!"
                End If
            Else
                CheckBoxAuto.Text = "Waiting for iDevice.."
            End If
        Else
            CheckBoxAuto.Text = "Auto iDentify"
            autoDetect = False
            isEnabled_ThreadSafe(LBDevice, True)
            isEnabled_ThreadSafe(LBModel, True)
            isEnabled_ThreadSafe(LBVersion, True)
            LBDevice.SelectedItem = Nothing
            LBModel.SelectedItem = Nothing
            LBVersion.SelectedItem = Nothing
            LBModel.Items.Clear()
            LBVersion.Items.Clear()
            RtbJb.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Same mapping as detectType, but keeps the GSM, CDMA or WIFI suffix and also knows
    ''' AppleTV2,1. Unknown types give "".
    ''' </summary>
    Private Function iNaNewdetectType(ByVal iNaNewdeviceType As String)
        Select Case iNaNewdeviceType
            Case "iPod1,1"
                iNaNewdeviceType = "1G"
            Case "iPod2,1"
                iNaNewdeviceType = "2G"
            Case "iPod3,1"
                iNaNewdeviceType = "3G"
            Case "iPod4,1"
                iNaNewdeviceType = "4G"
            Case "iPhone1,1"
                iNaNewdeviceType = "2G"
            Case "iPhone1,2"
                iNaNewdeviceType = "3G"
            Case "iPhone2,1"
                iNaNewdeviceType = "3GS"
            Case "iPhone4,1"
                iNaNewdeviceType = "4S"
            Case "iPhone3,1"
                iNaNewdeviceType = "4 GSM"
            Case "com.apple.mobile.wireless_lockdown-SupportsWifiSyncing"
                iNaNewdeviceType = "4 GSM"
            Case "iPhone3,3"
                iNaNewdeviceType = "4 CDMA"
            Case "iPad1,1"
                iNaNewdeviceType = "1"
            Case "iPad2,3"
                iNaNewdeviceType = "2 CDMA"
            Case "iPad2,2"
                iNaNewdeviceType = "2 GSM"
            Case "iPad2,1"
                iNaNewdeviceType = "2 WIFI"
            Case "iPad3,3"
                iNaNewdeviceType = "3 GSM"
            Case "iPad3,2"
                iNaNewdeviceType = "3 CDMA"
            Case "iPad3,1"
                iNaNewdeviceType = "3 WIFI"
            Case "AppleTV2,1"
                iNaNewdeviceType = "2G"
            Case Else
                iNaNewdeviceType = ""
        End Select
        Return iNaNewdeviceType
    End Function

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Dim p As Process = Nothing
        Dim s As New ProcessStartInfo
        ' taskkill forcibly ends every process named white.exe; its window is hidden and its
        ' result is not checked.
        s.UseShellExecute = True
        s.WindowStyle = ProcessWindowStyle.Hidden
        s.FileName = "taskkill.exe"
        s.Arguments = "/F /IM white.exe"
        p = Process.Start(s)
    End Sub

    ''' <summary>
    ''' New Point(e.X) keeps only the horizontal position; the slider then snaps to its start at
    ''' left 16.
    ''' </summary>
    Private Sub PictureBoxSlideExit_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSlideExit.MouseDown
        StartPoint = PictureBoxSlideExit.PointToScreen(New Point(e.X))
        PictureBoxSlideExit.Left = "16"
        If PictureBoxSlideExit.Left < "16" Then
            IsDragging = False
        Else
            IsDragging = True
        End If
    End Sub

    Private Sub PictureBoxSlideExit_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSlideExit.MouseMove
        If (IsDragging) Then
            Dim endPoint As Point = PictureBoxSlideExit.PointToScreen(New Point(e.X))
            PictureBoxSlideExit.Left += endPoint.X - StartPoint.X
            StartPoint = endPoint
            ' Dragging past 215 ends the program with End, which stops at once without running
            ' form closing handlers.
            If PictureBoxSlideExit.Left > "215" Then
                IsDragging = False
                End
            ElseIf PictureBoxSlideExit.Left < "17" Then
                IsDragging = False
            End If
        End If
    End Sub

    Private Sub PictureBoxSlideExit_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSlideExit.MouseUp
        ' A release before the end point snaps the slider back to its start.
        If PictureBoxSlideExit.Left < "215" Then
            PictureBoxSlideExit.Left = "16"
            IsDragging = False
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim extWebBrowser = New System.Diagnostics.Process()
        extWebBrowser.StartInfo.FileName = "https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID"
        extWebBrowser.Start()
    End Sub

    Private Sub ButExit_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        myTime = 3
        TimerExit.Enabled = True
    End Sub


End Class
