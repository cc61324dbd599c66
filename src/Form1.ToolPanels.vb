' Event handlers and helpers behind the form's tool panels, which work on a connected device
' through iDevice and on web servers through getContent. The package and app panels list, upload
' and delete files in fixed device folders; uploads stream through copyToPhone, and list loads go
' to the BWmulti worker after multiTrigger names the task. The jailbreak panel chains three server
' lookups (device, then model, then version), each started from a list's SelectedIndexChanged;
' jbcomplete reads the flags they set and, in auto mode, selects the next list item, which starts
' the next step. The IPSW, carrier and hardware panels fetch server text directly on the UI
' thread. The two slide controls share StartPoint and IsDragging.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Net
Imports System.Runtime.InteropServices
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks a unit by size and formats with up to two decimals. For example, 20480 bytes is above
    ''' 10240, so it shows "20 KB". 204800000000 is above the first bound and gives 204800000000 /
    ''' 1024000000 = 200, so "200 GB". Anything from 10240001 up to the first bound is shown in MB,
    ''' so 5120000000 gives "5000 MB".
    ''' </summary>
    Private Function getSizeIpa(ByVal iFileSize As ULong)

        If iFileSize > 102400000000 Then
            Return Format(iFileSize / 1024000000, "0.##") & " GB"
        ElseIf iFileSize > 10240000 Then
            Return Format(iFileSize / 1024000, "0.##") & " MB"
        ElseIf iFileSize > 10240 Then
            Return Format(iFileSize / 1024, "0.##") & " KB"
        Else
            ' Covers 10240 bytes and below, including zero, with no decimals, e.g. "5000 bytes".
            Return iFileSize & " bytes"
        End If

    End Function


    Private Sub DeleteSelectedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteSelectedToolStripMenuItem.Click

        ' With nothing selected, nothing is deleted and the list is not reloaded.
        If lstFiles.SelectedItems.Count > 0 Then
            ' Each selected name is deleted under the Downloads folder by delIPA. loadIPA runs
            ' once, after the whole selection has been handled.
            For Each item As ListViewItem In lstFiles.SelectedItems
                delIPA(item.Text)
            Next
            loadIPA()
        End If

    End Sub

    ''' <summary>
    ''' Returns everything before the last "/", so "/var/root/Media/Cydia/AutoInstall/a.deb" gives
    ''' "/var/root/Media/Cydia/AutoInstall". A path with no "/" makes the length -1, which Left
    ''' rejects with an exception, so callers pass absolute device paths.
    ''' </summary>
    Private Function PhoneGetDirectoryName(ByVal phonePath As String) As String
        Return Microsoft.VisualBasic.Left(phonePath, InStrRev(phonePath, "/") - 1)
    End Function

    ''' <summary>
    ''' Upload used for the IPA panel; its progress shows on IPAProgressBar.
    ''' </summary>
    Private Sub copy2ToPhoneAt(ByVal sourcePath As String, ByVal phonePath As String)
        copyToPhone(sourcePath, phonePath, IPAProgressBar)
    End Sub

    ''' <summary>
    ''' Upload used for packages, from both the drag-drop list and the No-Wifi downloads; its
    ''' progress shows on DebProgressBar.
    ''' </summary>
    Private Sub copy3ToPhoneAt(ByVal sourcePath As String, ByVal phonePath As String)
        copyToPhone(sourcePath, phonePath, DebProgressBar)
    End Sub

    ''' <summary>
    ''' Writes a local file to the device, creating its folder when missing, and shows the share
    ''' written in percent on the progress bar.
    ''' </summary>
    Private Sub copyToPhone(ByVal sourcePath As String, ByVal phonePath As String, ByVal progress As SmoothProgressBar)
        ' Only the direct parent folder is checked and created before the target is opened for
        ' writing.
        If Not iDevice.Exists(PhoneGetDirectoryName(phonePath)) Then
            iDevice.CreateDirectory(PhoneGetDirectoryName(phonePath))
        End If
        progress.Minimum = 0
        progress.Maximum = 100
        Using source As FileStream = File.OpenRead(sourcePath), target As Stream = iDevice.OpenWrite(phonePath)
            ' A VB array bound of 65535 gives 65536 bytes per chunk.
            Dim buffer(65535) As Byte
            Dim written As Long = 0
            ' For an empty source the first Read returns 0, so the loop never runs and
            ' source.Length is never used as a divisor.
            Dim count As Integer = source.Read(buffer, 0, buffer.Length)
            Do While count > 0
                target.Write(buffer, 0, count)
                written += count
                ' Integer division on Long keeps the percentage whole. For a 200000-byte file, the
                ' first 65536-byte chunk gives 65536 * 100 \ 200000 = 32, and the last chunk
                ' reaches 100.
                progress.Value = CInt(written * 100 \ source.Length)
                count = source.Read(buffer, 0, buffer.Length)
            Loop
        End Using
        ' Reached only when the copy finishes without an exception. The Using block closes both
        ' streams either way.
        progress.Value = 0
    End Sub

    ''' <summary>
    ''' The text of a web page, fetched through the system's proxy settings.
    ''' </summary>
    Private Function getContent(ByVal url As String) As String
        ' The client is disposed after the download. DownloadString throws WebException when the
        ' server can't be reached, and every caller in this file wraps the call in Try.
        Using client As New WebClient
            Return client.DownloadString(url)
        End Using
    End Function

    ''' <summary>
    ''' Checks for the file first, so a name already gone is skipped without error. The result is
    ''' always True and the callers ignore it.
    ''' </summary>
    Private Function delIPA(ByVal iPAName As String)
        If iDevice.Exists("/var/mobile/Documents/Installous/Downloads/" & iPAName) Then
            iDevice.DeleteFile("/var/mobile/Documents/Installous/Downloads/" & iPAName)
        End If
        Return True
    End Function


    Private Sub ButtonCydiaClean_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCydiaClean.Click
        If iDevice.IsConnected Then
            ' Deletes the folder with its contents. The button is disabled only once the folder is
            ' confirmed gone, and a later No-Wifi upload enables it again.
            iDevice.DeleteDirectory("/var/root/Media/Cydia/AutoInstall", True)

            If iDevice.Exists("/var/root/Media/Cydia/AutoInstall") = False Then
                ButtonCydiaClean.Enabled = False
            End If
        End If
    End Sub

    Private Sub ButIPA_Click(sender As System.Object, e As System.EventArgs) Handles ButIPA.Click
        ' The panel opens even with no device connected, in which case the list is neither loaded
        ' nor enabled.
        PanelIpa.Visible = True
        If iDevice.IsConnected Then
            ' Both the Downloads folder and the app folder must exist; otherwise the list stays as
            ' it was.
            If iDevice.Exists("/var/mobile/Documents/Installous/Downloads") = True AndAlso iDevice.Exists("/Applications/Installous.app") = True Then
                lstFiles.Enabled = True
                LabelIPAStat.Text = "Loading list of IPA files..."
                LabelIpa.Text = "To use this features just drag and drop IPA files inside the listbox to send to installous.And from installous download tab you can install IPA files to your iDevice."
                ' This is a shared setting, so turning it off removes the cross-thread control
                ' check for every control in the process, not only this panel.
                Form.CheckForIllegalCrossThreadCalls = False
                ' The worker reads multiTrigger to choose its task, so it must be set before
                ' RunWorkerAsync, which throws on a busy worker.
                If BWmulti.IsBusy = True Then
                    LabelIPAStat.Text = "Application is busy please retry!"
                Else
                    multiTrigger = "loadipa"
                    BWmulti.RunWorkerAsync()
                End If
            End If
        End If
    End Sub


    Private Sub ButChat_Click(sender As System.Object, e As System.EventArgs) Handles ButChat.Click
        PanelChat.Visible = True
    End Sub

    ''' <summary>
    ''' Rebuilds the package list from the device's AutoInstall folder and totals the sizes for the
    ''' status label. With no device connected it changes nothing.
    ''' </summary>
    Private Sub loadDEB()
        If iDevice.IsConnected Then

            Dim counter As Integer
            LstViewDeb.Items.Clear()
            Dim totalSize As ULong
            ' Removing the sorter keeps the items in the order GetFiles returns them, and the
            ' IPA-list sort field is reset to Ascending.
            LstViewDeb.ListViewItemSorter = Nothing
            lstFilesSortOrder = SortOrder.Ascending
            LstViewDeb.ShowGroups = True

            Dim debList = iDevice.GetFiles("/var/root/Media/Cydia/AutoInstall")
            For Each DebFromList As String In debList
                ' The counter follows the file's position, so with 4 files the bar steps through 1
                ' to 4 out of a maximum of 4.
                counter = counter + 1
                DebProgressBar.Minimum = 0
                DebProgressBar.Value = counter
                DebProgressBar.Maximum = debList.Count
                ' Image index 1 refers to smallImage, which is assigned as the list's image list
                ' inside the loop.
                Dim debDetail As New ListViewItem(DebFromList, 1)
                debDetail.SubItems.Add(fileSizeAsString("/var/root/Media/Cydia/AutoInstall/" & DebFromList))

                LstViewDeb.SmallImageList = smallImage

                Dim debFLSize = iDevice.FileSize("/var/root/Media/Cydia/AutoInstall/" & DebFromList)

                ' The raw byte count is summed in a ULong for the label, while the row shows
                ' fileSizeAsString's text.
                totalSize += debFLSize
                LstViewDeb.Items.Add(debDetail)
            Next

            ' For example, 3 files of 20480 bytes total 61440, shown as "Total DEB (3) - Total
            ' size (60 KB)".
            LabelDebStat.Text = "Total DEB (" & (debList.Count) & ") - Total size (" & getSizeIpa(totalSize) & ")"

            ' Resets the bar after the last file; an empty folder leaves it untouched.
            DebProgressBar.Value = 0


        End If
    End Sub

    ''' <summary>
    ''' Uploads each dropped file into AutoInstall. It asks before overwriting, and answering No
    ''' skips only that file. The list is reloaded once after all files.
    ''' </summary>
    Private Sub LstViewDeb_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles LstViewDeb.DragDrop

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim MyFiles() As String

            ' Assign the files to an array.  
            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            ' Loop through the array and add the files to the list.  
            For Each f As String In MyFiles
                ' Takes only the file name, so "C:\x\tweak.deb" is stored on the device as
                ' "tweak.deb".
                Dim filename = My.Computer.FileSystem.GetName(f)
                If iDevice.Exists("/var/root/Media/Cydia/AutoInstall/" & filename) Then
                    Dim answer As MsgBoxResult = MsgBox(filename & " already exist!Do you want to replace?", MsgBoxStyle.YesNo, "Replace?")
                    If answer = MsgBoxResult.Yes Then
                        LabelDebStat.Text = "Uploading.. " & filename
                        ' The copy runs synchronously in the drop handler, so the files upload one
                        ' after another.
                        copy3ToPhoneAt(f, "/var/root/Media/Cydia/AutoInstall/" & filename)
                    End If
                Else
                    LabelDebStat.Text = "Uploading.. " & filename
                    copy3ToPhoneAt(f, "/var/root/Media/Cydia/AutoInstall/" & filename)
                End If

            Next
            LabelDebStat.Text = "Done!"
            ' The list is reloaded even when every replace prompt was answered No.
            loadDEB()
        End If

    End Sub

    Private Sub LstViewDeb_DragEnter(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles LstViewDeb.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim MyFiles() As String

            ' Assign the files to an array.  
            MyFiles = e.Data.GetData(DataFormats.FileDrop)

            ' Any file that is not a deb refuses the drop. The extension test is case-sensitive,
            ' so ".DEB" is refused.
            For Each f As String In MyFiles
                ' Extension includes the leading dot, so tweak.deb gives ".deb".
                Dim extension As String = My.Computer.FileSystem.GetFileInfo(f).Extension
                If Not extension = ".deb" Then
                    e.Effect = DragDropEffects.None
                    Exit For
                Else
                    ' Copy is set file by file, so it remains only if no later file refuses the
                    ' drop.
                    e.Effect = DragDropEffects.Copy
                End If
            Next
        End If
    End Sub

    Private Sub rightClickDeb_Click(sender As System.Object, e As System.EventArgs) Handles rightClickDeb.Click
        ' Same pattern as IPA deletion: delDeb for each selected name, then a single reload.
        If LstViewDeb.SelectedItems.Count > 0 Then
            For Each item As ListViewItem In LstViewDeb.SelectedItems
                delDeb(item.Text)
            Next
            loadDEB()
        End If
    End Sub
    ''' <summary>
    ''' Skips names that no longer exist and always returns True, which its caller ignores.
    ''' </summary>
    Private Function delDeb(ByVal DebName As String)
        If iDevice.Exists("/var/root/Media/Cydia/AutoInstall/" & DebName) Then
            iDevice.DeleteFile("/var/root/Media/Cydia/AutoInstall/" & DebName)
        End If
        Return True
    End Function

    Private Sub ButDeb_Click(sender As System.Object, e As System.EventArgs) Handles ButDeb.Click
        ' No connection check is made here. A missing folder is created and the panel opens empty
        ' without a worker load.
        If iDevice.Exists("/var/root/Media/Cydia/AutoInstall") = True Then
            LabelDebStat.Text = "Loading list of Deb files..."
            PanelDeb.Visible = True
            Form.CheckForIllegalCrossThreadCalls = False
            ' The worker reads multiTrigger to choose its task, so the trigger is set only when
            ' the worker is idle and about to start.
            If BWmulti.IsBusy = True Then
                LabelDebStat.Text = "Application is busy please retry!"
            Else
                multiTrigger = "loadeb"
                BWmulti.RunWorkerAsync()
            End If
        Else
            iDevice.CreateDirectory("/var/root/Media/Cydia/AutoInstall")
            PanelDeb.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Fills LBModel from the server's space-separated model list for jbDevice. The selection lists
    ''' stay disabled until jbcomplete enables them again.
    ''' </summary>
    Private Sub runjbmodel()
        LoadPic_ThreadSafe(PBLoading, My.Resources.newloading)
        isEnabled_ThreadSafe(LBDevice, False)
        isEnabled_ThreadSafe(LBModel, False)
        isEnabled_ThreadSafe(LBVersion, False)
        isEnabled_ThreadSafe(CheckBoxAuto, False)
        changeText_ThreadSafe(LabelJBiStat, "Checking model from server...")
        ' A failure shows in the status; the list may be partly filled and no auto flag is set.
        Try
            Dim getModelList As String = getContent("http://www.jbserver.example/iphoneyeta/ipot.php?getmodel=" & jbDevice)

            ' Comparing with Nothing in VB matches the empty string, so double or trailing spaces
            ' in the reply add no blank items.
            Dim strArr() As String = getModelList.Split(" ")
            For i As Integer = 0 To strArr.Length - 1
                If jbDevice = "iPod" Then
                    If strArr(i) <> Nothing Then
                        ' iPod models are listed with a "Touch " prefix, so a reply of "1G 2G"
                        ' adds "Touch 1G" and "Touch 2G". jbcomplete adds the same prefix when it
                        ' auto-selects.
                        addItemLB_ThreadSafe(LBModel, "Touch " & strArr(i))
                    End If
                Else
                    If strArr(i) <> Nothing Then
                        addItemLB_ThreadSafe(LBModel, strArr(i))
                    End If
                End If

            Next
            changeText_ThreadSafe(LabelJBiStat, "Done!")

            If autoDetect = True Then
                ' This flag tells jbcomplete to select the detected model, which starts the
                ' version lookup.
                autoModelClick = True
            End If
        Catch ex As Exception
            changeText_ThreadSafe(LabelJBiStat, "Cannot reach the server.")
        End Try
    End Sub

    ''' <summary>
    ''' Fills LBVersion for the chosen model. The query key joins the device with the model stripped
    ''' of its first "Touch ".
    ''' </summary>
    Private Sub runjbversion()
        LoadPic_ThreadSafe(PBLoading, My.Resources.newloading)
        isEnabled_ThreadSafe(LBDevice, False)
        isEnabled_ThreadSafe(LBModel, False)
        isEnabled_ThreadSafe(LBVersion, False)
        isEnabled_ThreadSafe(CheckBoxAuto, False)
        changeText_ThreadSafe(LabelJBiStat, "Checking version from server...")
        Dim rawModel As String = Replace(jbModel, "Touch ", "", 1)
        ' For example, jbDevice "iPod" and jbModel "Touch 4G" give "iPod4G".
        Dim deviceModel As String = jbDevice & rawModel
        changeText_ThreadSafe(LabelJBiStat, "Checking model from server...")
        Try
            Dim getVersionList As String = getContent("http://www.jbserver.example/iphoneyeta/ipot.php?getversion=" & deviceModel)

            Dim strArr() As String = getVersionList.Split(" ")
            For i As Integer = 0 To strArr.Length - 1
                If strArr(i) <> Nothing Then
                    addItemLB_ThreadSafe(LBVersion, strArr(i))
                End If
            Next
            changeText_ThreadSafe(LabelJBiStat, "Done!")

            If autoDetect = True Then
                ' This flag tells jbcomplete to select the detected version, which starts the
                ' jailbreak-tool lookup.
                autoVersionClick = True
            End If
        Catch ex As Exception
            changeText_ThreadSafe(LabelJBiStat, "Cannot reach the server.")
        End Try
    End Sub

    ''' <summary>
    ''' Appends the server's raw answer for one device, model and version to RtbJb. Links in that
    ''' text open through RtbJb_LinkClicked.
    ''' </summary>
    Private Sub runjbjailbreak()
        LoadPic_ThreadSafe(PBLoading, My.Resources.newloading)
        isEnabled_ThreadSafe(LBDevice, False)
        isEnabled_ThreadSafe(LBModel, False)
        isEnabled_ThreadSafe(LBVersion, False)
        isEnabled_ThreadSafe(CheckBoxAuto, False)
        changeText_ThreadSafe(LabelJBiStat, "Checking jailbreak tool from server...")
        Dim rawModel As String = Replace(jbModel, "Touch ", "", 1)
        ' For example, "iPhone", "4S" and "5.1" give "iPhone4S5.1".
        Dim jailbreakKey As String = jbDevice & rawModel & jbVersion

        Try
            Dim getJailbreakList As String = getContent("http://www.jbserver.example/iphoneyeta/ipot.php?getjb=" & jailbreakKey)

            appendTXTrtb_ThreadSafe(RtbJb, getJailbreakList)
            changeText_ThreadSafe(LabelJBiStat, "Done!")

            If autoDetect = True Then
                autoVersionClick = True
            End If
        Catch ex As Exception
            changeText_ThreadSafe(LabelJBiStat, "Cannot reach the server.")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the loading image and enables the auto checkbox again. The three lists are enabled
    ''' only in manual mode, because in auto mode the selections are made here.
    ''' </summary>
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

        ' The model flag is checked before the version flag, so each call makes at most one
        ' automatic selection, and each selection starts the next worker run.
        If autoModelClick = True Then
            autoModelClick = False
            ' Setting SelectedItem raises LBModel_SelectedIndexChanged, which starts the version
            ' lookup. In auto mode this chains device, then model, then version, then jailbreak
            ' tool. iPod models are listed with their "Touch " prefix. An empty string from
            ' detectType matches no item, so the selection stays empty.
            LBModel.SelectedItem = If(jbDevice = "iPod", "Touch ", "") & detectType(LabelAutoModel.Text)
            If LBModel.SelectedItem = Nothing Then
                LabelJBiStat.Text = "Device is currently not supported!"
            End If
        ElseIf autoVersionClick = True Then
            autoVersionClick = False
            ' Setting SelectedItem raises LBVersion_SelectedIndexChanged, which starts the
            ' jailbreak-tool lookup. A version missing from the list leaves the selection empty.
            LBVersion.SelectedItem = LabelAutoVersion.Text
            If LBVersion.SelectedItem = Nothing Then
                LabelJBiStat.Text = "Device is currently not supported!"
            End If
        End If
    End Sub

    Private Sub LBDevice_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LBDevice.SelectedIndexChanged
        ' Both workers are checked because RunWorkerAsync throws on a busy worker. When busy, the
        ' new selection stays but nothing is loaded for it.
        If BWupdater.IsBusy = True OrElse BWmulti.IsBusy = True Then
            changeText_ThreadSafe(LabelJBiStat, "Application is busy please retry!")
        Else
            ' Clearing or resetting a list can raise this event with no selected item; this test
            ' ignores those events.
            If Not LBDevice.SelectedItem = Nothing Then
                ' The dependent lists and text are cleared before the new lookup, so results for
                ' the old device don't mix with the new ones.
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
            ' Guards against the change event raised when LBDevice's handler clears this list's
            ' items.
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
            ' The same guard for version changes raised by clearing the list.
            If Not LBVersion.SelectedItem = Nothing Then
                RtbJb.Clear()
                jbVersion = LBVersion.SelectedItem
                multiTrigger = "jbjailbreak"
                BWmulti.RunWorkerAsync()
            End If
        End If
    End Sub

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
    ''' Turns a device's product type into the short model name the jailbreak server lists, e.g.
    ''' "iPhone2,1" gives "3GS". Several codes share one name, e.g. "iPad2,1", "iPad2,2" and
    ''' "iPad2,3" all give "2". Unknown codes give a string that matches no list item.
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
        ' The remembered choices are cleared in both directions, so the next lookup starts from
        ' the device list again.
        jbDevice = ""
        jbModel = ""
        jbVersion = ""
        If CheckBoxAuto.Checked = True Then
            ' Clearing the selections can raise the change handlers, but their empty-selection
            ' guards keep them from starting the worker.
            LBDevice.SelectedItem = Nothing
            LBModel.SelectedItem = Nothing
            LBVersion.SelectedItem = Nothing
            isEnabled_ThreadSafe(LBDevice, False)
            isEnabled_ThreadSafe(LBModel, False)
            isEnabled_ThreadSafe(LBVersion, False)
            autoDetect = True

            If bNowConnected = True Then
                CheckBoxAuto.Text = "Connected!"
                ' Selecting the detected device raises LBDevice_SelectedIndexChanged and starts
                ' the auto chain of model, version and tool.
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
            ' Unchecking resets the whole panel to manual mode with empty model, version and tool
            ' output.
            LBDevice.SelectedItem = Nothing
            LBModel.SelectedItem = Nothing
            LBVersion.SelectedItem = Nothing
            LBModel.Items.Clear()
            LBVersion.Items.Clear()
            RtbJb.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Like detectType but finer: it keeps radio variants apart (e.g. "iPad2,1" gives "2 WIFI") and
    ''' knows "AppleTV2,1". Prefixed with the device class, this must equal an item in the IPSW
    ''' device list, e.g. "iPad 2 WIFI".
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
        Dim s As New ProcessStartInfo
        s.UseShellExecute = True
        s.WindowStyle = ProcessWindowStyle.Hidden
        ' Runs taskkill with a hidden window to force-end every running process with that image
        ' name.
        s.FileName = "taskkill.exe"
        s.Arguments = "/F /IM white.exe"
        Process.Start(s)
    End Sub

    Private Sub PictureBoxSlideExit_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSlideExit.MouseDown
        ' The Point(Integer) constructor puts the value in X, and only X is used. The slider snaps
        ' back to its start at 16 before the drag begins.
        StartPoint = PictureBoxSlideExit.PointToScreen(New Point(e.X))
        PictureBoxSlideExit.Left = 16
        If PictureBoxSlideExit.Left < 16 Then
            IsDragging = False
        Else
            IsDragging = True
        End If
    End Sub

    Private Sub PictureBoxSlideExit_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSlideExit.MouseMove
        If (IsDragging) Then
            Dim endPoint As Point = PictureBoxSlideExit.PointToScreen(New Point(e.X))
            ' Moves by the change in screen X since the last event. For example, Left 16 with a
            ' 30-pixel move to the right gives 46, which stays inside the range.
            PictureBoxSlideExit.Left += endPoint.X - StartPoint.X
            StartPoint = endPoint
            If PictureBoxSlideExit.Left > 215 Then
                IsDragging = False
                End
            ElseIf PictureBoxSlideExit.Left < 17 Then
                ' Moving back to the start ends the drag, so the user must press again to restart
                ' it.
                IsDragging = False
            End If
        End If
    End Sub

    Private Sub PictureBoxSlideExit_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxSlideExit.MouseUp
        ' Released short of the end, the slider returns to the start.
        If PictureBoxSlideExit.Left < 215 Then
            PictureBoxSlideExit.Left = 16
            IsDragging = False
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim extWebBrowser = New System.Diagnostics.Process()
        extWebBrowser.StartInfo.FileName = "https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID"
        extWebBrowser.Start()
    End Sub

    Private Sub ButExit_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ButExit.MouseDown
        ' Holding the exit button starts a three-tick countdown. TimerExit_Tick shows the
        ' slide-to-exit panel when it runs out.
        myTime = 3
        TimerExit.Enabled = True
    End Sub


    Private Sub ButnoWifi_Click(sender As System.Object, e As System.EventArgs) Handles ButnoWifi.Click
        PanelNowifiMain.Visible = True
        PanelNowifi.Visible = True
    End Sub

    Private Sub ButtonReco_Click(sender As System.Object, e As System.EventArgs) Handles ButtonReco.Click
        PanelRecovery.Visible = True
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        PanelChicken.Visible = True
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        PanelHosts.Visible = True
    End Sub

    Private Sub ButtonUtil_Click(sender As System.Object, e As System.EventArgs) Handles ButtonUtil.Click
        PanelUtility.Visible = True
    End Sub

    Private Sub ButtoniHardware_Click(sender As System.Object, e As System.EventArgs) Handles ButtoniHardware.Click
        PaneliHardware.Visible = True
    End Sub

    Private Sub ButtoniCast_Click(sender As System.Object, e As System.EventArgs) Handles ButtoniCast.Click
        PaneliCast.Visible = True
    End Sub

    Private Sub ButiCarrier_Click(sender As System.Object, e As System.EventArgs) Handles ButiCarrier.Click
        PaneliCarrier.Visible = True
    End Sub

    Private Sub ButAbout_Click(sender As System.Object, e As System.EventArgs) Handles ButAbout.Click
        ' About and credits share one panel and swap which group box is shown.
        PanelAbout.Visible = True
        GroupBoxAbout.Visible = True
        GroupBoxCred.Visible = False
    End Sub

    Private Sub butCred_Click(sender As System.Object, e As System.EventArgs) Handles butCred.Click
        PanelAbout.Visible = True
        GroupBoxAbout.Visible = False
        GroupBoxCred.Visible = True
    End Sub

    ''' <summary>
    ''' Hides every panel that fixForm lays out, which leaves the home screen.
    ''' </summary>
    Private Sub butHome_Click(sender As System.Object, e As System.EventArgs) Handles butHome.Click
        ' A panel left out of this array stays visible when Home is pressed.
        For Each screenPanel As Panel In {PanelNowifiMain, panelPrgBar, PanelStart, PanelAbout, PanelChicken, PanelChecker, PanelHosts, PanelRecovery, PanelSlideExit, PanelLS, PanelChat, PanelDeb, PanelIpa, PanelJBi, PanelUtility, PaneliNamo, PaneliNanew, PaneliCast, PaneliCarrier, PaneliHardware}
            screenPanel.Visible = False
        Next
    End Sub

    Private Sub PictureBoxLSlide_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxLSlide.MouseDown
        StartPoint = PictureBoxLSlide.PointToScreen(New Point(e.X))
        ' Unlike the exit slider, this one always starts dragging from its start position at 16.
        PictureBoxLSlide.Left = 16
        IsDragging = True
    End Sub

    ''' <summary>
    ''' Dragging the slider past 215 unlocks: the lock screen hides and the slider waits at its
    ''' start for the next lock.
    ''' </summary>
    Private Sub PictureBoxLSlide_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxLSlide.MouseMove
        If (IsDragging) Then
            Dim endPoint As Point = PictureBoxLSlide.PointToScreen(New Point(e.X))
            PictureBoxLSlide.Left += endPoint.X - StartPoint.X
            StartPoint = endPoint
            If PictureBoxLSlide.Left > 215 Then
                IsDragging = False
                PanelLS.Visible = False
                PictureBoxLSlide.Left = 16
            ElseIf PictureBoxLSlide.Left < 17 Then
                IsDragging = False
            End If
        End If
    End Sub

    Private Sub PictureBoxLSlide_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxLSlide.MouseUp
        ' A release short of 215 snaps the slider back without unlocking.
        If PictureBoxLSlide.Left < 215 Then
            PictureBoxLSlide.Left = 16
            IsDragging = False
        End If
    End Sub

    Private Sub TimerExit_Tick(sender As System.Object, e As System.EventArgs) Handles TimerExit.Tick
        ' Starting from 3, the ticks give 2, 1 and 0. The third tick stops the timer and shows the
        ' panel.
        myTime -= 1
        If myTime <= 0 Then
            TimerExit.Enabled = False
            PanelSlideExit.Visible = True
        End If
    End Sub

    Private Sub LabelCancel_Click(sender As System.Object, e As System.EventArgs) Handles LabelCancel.Click
        ' Only hides the panel; the countdown timer has already stopped itself.
        PanelSlideExit.Visible = False
    End Sub

    Private Sub TxtApiImei_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtApiImei.TextChanged
        ' Removes every non-digit, so "35-12 34" becomes "351234".
        Dim digits As String = System.Text.RegularExpressions.Regex.Replace(TxtApiImei.Text, "[^0-9]", "")
        If digits <> TxtApiImei.Text Then
            ' Assigning Text raises this handler again, but the second pass finds digits only and
            ' changes nothing. The caret is moved to the end because replacing the text resets it.
            TxtApiImei.Text = digits
            TxtApiImei.SelectionStart = digits.Length
        End If
        ' Any digits enable the button; ButtonCheckImei checks for the 15-digit length.
        ButtonCheckImei.Enabled = TxtApiImei.Text <> ""
    End Sub

    Private Sub CheckApiAutoinfo_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckApiAutoinfo.CheckedChanged
        If CheckApiAutoinfo.Checked Then
            If iDevice.IsConnected Then
                ' The device value passes through the TextChanged filter like typed text.
                TxtApiImei.Text = iDevice.CopyValue("InternationalMobileEquipmentIdentity")
            Else
                RTBoxInfo.Text = "Device is not connected!"
            End If
        End If
    End Sub

    Private Sub ButtonCheckImei_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCheckImei.Click
        ' Requires exactly 15 digits, which the text-changed filter guarantees are all digits.
        If TxtApiImei.TextLength = 15 Then
            PBiCarrierLoading.Image = My.Resources.ajax_loader
            ' Refresh paints the loader image before the download blocks the UI thread.
            PBiCarrierLoading.Refresh()
            Try
                RTBoxInfo.Text = getContent("http://www.jbserver.example/iphoneyeta/icarrier.php?imei=" & TxtApiImei.Text)
            Catch ex As Exception
                RTBoxInfo.Text = "Cannot reach the server."
            End Try
            ' Cleared after success and failure alike.
            PBiCarrierLoading.Image = Nothing
        Else
            RTBoxInfo.Text = "Please type 15 digits IMEI."
        End If
    End Sub

    ''' <summary>
    ''' One answer of the IPSW server a line; the query is "" for the device names,
    ''' "?device=D" for the versions of D and "?device=D&amp;version=V" for the link.
    ''' </summary>
    Private Function getiNanew(ByVal query As String) As String()
        PBiNanewLoading.Image = My.Resources.newloading
        ' Painted at once because the download that follows runs synchronously on the UI thread.
        PBiNanewLoading.Refresh()
        LabeliNanewStat.Text = ""
        Try
            ' Splitting on both CR and LF with empty entries removed turns "a\r\nb\r\n" into
            ' {"a","b"}, so CRLF endings add no blank items.
            Return getContent("http://www.jbserver.example/iphoneyeta/inanew.php" & query).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Catch ex As Exception
            LabeliNanewStat.Text = "Cannot reach the server."
            ' An empty array lets callers' AddRange and Join run unchanged when the server fails.
            Return New String() {}
        Finally
            ' Runs on both the return and the failure path, so the loading image never stays.
            PBiNanewLoading.Image = Nothing
        End Try
    End Function

    Private Sub ButtoniNanew_Click(sender As System.Object, e As System.EventArgs) Handles ButtoniNanew.Click
        PaneliNanew.Visible = True
        LBiNanewDevice.Items.Clear()
        ' The device list is fetched from the server again each time the panel is opened.
        LBiNanewDevice.Items.AddRange(getiNanew(""))
    End Sub

    Private Sub LBiNanewDevice_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LBiNanewDevice.SelectedIndexChanged
        ' Clearing the versions raises LBiNanewVersion_SelectedIndexChanged, which its
        ' empty-selection check ignores.
        LBiNanewVersion.Items.Clear()
        LinkLabeliPsw.Text = ""
        If LBiNanewDevice.SelectedItem IsNot Nothing Then
            ' Escaping keeps spaces in names valid in the query, e.g. "iPad 2 WIFI" becomes
            ' "iPad%202%20WIFI".
            LBiNanewVersion.Items.AddRange(getiNanew("?device=" & Uri.EscapeDataString(LBiNanewDevice.SelectedItem)))
            If CheckBoxiNaNewDevice.Checked Then
                ' Selecting the device's own version raises LBiNanewVersion_SelectedIndexChanged,
                ' which fetches the link.
                LBiNanewVersion.SelectedItem = TextBoxiNanewVersion.Text
                If LBiNanewVersion.SelectedItem Is Nothing Then
                    LabeliNanewStat.Text = "No IPSW for version " & TextBoxiNanewVersion.Text & "."
                End If
            End If
        End If
    End Sub

    Private Sub LBiNanewVersion_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LBiNanewVersion.SelectedIndexChanged
        If LBiNanewVersion.SelectedItem IsNot Nothing Then
            ' The answer's lines are joined without separators, so a one-line reply becomes the
            ' link text as it is.
            LinkLabeliPsw.Text = String.Join("", getiNanew("?device=" & Uri.EscapeDataString(LBiNanewDevice.SelectedItem) & "&version=" & Uri.EscapeDataString(LBiNanewVersion.SelectedItem)))
        End If
    End Sub

    Private Sub LinkLabeliPsw_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabeliPsw.LinkClicked
        ' Builds LinkClickedEventArgs from the label text so the same http/https check applies
        ' before anything is opened.
        RtbJb_LinkClicked(sender, New LinkClickedEventArgs(LinkLabeliPsw.Text))
    End Sub

    Private Sub CheckBoxiNaNewDevice_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxiNaNewDevice.CheckedChanged
        If CheckBoxiNaNewDevice.Checked Then
            If iDevice.IsConnected Then
                ' The version is filled before the device name. Setting the name selects the
                ' device, which reads TextBoxiNanewVersion to preselect the version, so it must
                ' already hold the device's version.
                TextBoxiNanewVersion.Text = iDevice.CopyValue("ProductVersion")
                ' For example, class "iPad" and product type "iPad2,1" give "iPad 2 WIFI".
                TextBoxiNaNewDevice.Text = iDevice.CopyValue("DeviceClass") & " " & iNaNewdetectType(iDevice.CopyValue("ProductType"))
            Else
                LabeliNanewStat.Text = "Device is not connected!"
            End If
        End If
    End Sub

    Private Sub TextBoxiNaNewDevice_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxiNaNewDevice.TextChanged
        ' Clearing first makes choosing the same device again count as a change, so its versions
        ' are reloaded.
        LBiNanewDevice.SelectedItem = Nothing
        LBiNanewDevice.SelectedItem = TextBoxiNaNewDevice.Text
        ' Text that matches no item leaves the selection empty and the version list unchanged.
        If LBiNanewDevice.SelectedItem Is Nothing Then
            LabeliNanewStat.Text = TextBoxiNaNewDevice.Text & " is not in the list."
        End If
    End Sub

    ''' <summary>
    ''' Selects the next solution holding the searched text, in any case, going on after the last
    ''' find and wrapping to the top.
    ''' </summary>
    Private Sub btFindHard_Click(sender As System.Object, e As System.EventArgs) Handles btFindHard.Click
        Dim start As Integer = 0
        If fndNext Then
            ' The search continues after the current selection only if the last search found
            ' something. For example, with 10 items and item 9 selected it starts at 10, which
            ' wraps to 0 at the first pass.
            start = LBhardWare.SelectedIndex + 1
        End If
        ' An empty list skips the loop, so Mod never divides by zero and the not-found message is
        ' shown.
        For i As Integer = 0 To LBhardWare.Items.Count - 1
            Dim index As Integer = (start + i) Mod LBhardWare.Items.Count
            If LBhardWare.Items(index).ToString().IndexOf(txtfndHard.Text, StringComparison.OrdinalIgnoreCase) >= 0 Then
                LBhardWare.SelectedIndex = index
                fndNext = True
                Return
            End If
        Next
        fndNext = False
        MsgBox(txtfndHard.Text & " is not found.")
    End Sub

    ''' <summary>
    ''' Lists the server's solutions that iHard.txt lacks, then saves the server's collection
    ''' as iHard.txt and reloads it.
    ''' </summary>
    Private Sub BtChkUpdate_Click(sender As System.Object, e As System.EventArgs) Handles BtChkUpdate.Click
        LBdl.Items.Clear()
        Dim collection As String
        Try
            collection = getContent("http://www.cytavio.example/iphoneyeta/ihard.txt")
        Catch ex As Exception
            LBdl.Items.Add("Cannot reach the server.")
            Return
        End Try
        ' The server file is one solution per line, compared by exact whole-item match against the
        ' loaded list.
        Dim solutions() As String = collection.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' The bar's range is the number of lines, and it advances once per line whether the line
        ' is new or not.
        PBiHard.Maximum = solutions.Length
        PBiHard.Value = 0
        For Each solution As String In solutions
            If Not LBhardWare.Items.Contains(solution) Then
                LBdl.Items.Add(solution)
            End If
            PBiHard.Value += 1
        Next
        ' With nothing new, the local file is left untouched.
        If LBdl.Items.Count = 0 Then
            LBdl.Items.Add("No new solutions.")
        Else
            ' The whole server collection replaces the local file and is then reloaded into the
            ' list.
            File.WriteAllText(iHard.iHardFile, collection)
            iHard.loadihard()
        End If
    End Sub

    ''' <summary>
    ''' The package file on the server of each No-Wifi button.
    ''' </summary>
    Private ReadOnly noWifiFiles As New Dictionary(Of String, String) From {
        {"ButAppsync50", "appsync50.deb"}, {"ButAppsync51", "appsync51.deb"}, {"butAppsync31", "appsync31.deb"},
        {"butAppsync32", "appsync32.deb"}, {"butAppsync40", "appsync40.deb"}, {"butAppsync41", "appsync41.deb"},
        {"butAppsync42", "appsync42.deb"}, {"butAppsync43", "appsync43.deb"}, {"ButInstallous3", "installous3.deb"},
        {"ButInstallous4", "installous4.deb"}, {"ButInstallous5", "installous5.deb"}, {"ButUltraSn0w", "ultrasn0w.deb"},
        {"ButtonUltaFixer", "ultrasn0wfixer.deb"}, {"butActivator", "activator.deb"}, {"ButSbs", "sbsettings.deb"},
        {"ButWinterBoard", "winterboard.deb"}, {"ButDreamBoard", "colorkeyboard.deb"}, {"ButBarrel", "barrel.deb"},
        {"ButAndroid", "androidlock.deb"}, {"ButiBlueNova", "ibluenova.deb"}, {"ButMXTube", "mxtube.deb"},
        {"Button4", "bitesms.deb"}, {"ButCycorder", "cycorder.deb"}, {"ButCorona", "corona.deb"},
        {"butRacoon", "rockyracoon.deb"}, {"ButWifiBoos", "wifibooster.deb"}, {"ButCallDel", "calldelete.deb"},
        {"ButiShit", "ishshit.deb"}, {"ButtonSAM", "sam.deb"}}

    ''' <summary>
    ''' Downloads the package tied to the clicked button to the temp folder without blocking the
    ''' form. The completed handler then copies it to the device.
    ''' </summary>
    Private Sub noWifi_Click(sender As System.Object, e As System.EventArgs) Handles ButAppsync50.Click, ButAppsync51.Click, butAppsync31.Click, butAppsync32.Click, butAppsync40.Click, butAppsync41.Click, butAppsync42.Click, butAppsync43.Click, ButInstallous3.Click, ButInstallous4.Click, ButInstallous5.Click, ButUltraSn0w.Click, ButtonUltaFixer.Click, butActivator.Click, ButSbs.Click, ButWinterBoard.Click, ButDreamBoard.Click, ButBarrel.Click, ButAndroid.Click, ButiBlueNova.Click, ButMXTube.Click, Button4.Click, ButCycorder.Click, ButCorona.Click, butRacoon.Click, ButWifiBoos.Click, ButCallDel.Click, ButiShit.Click, ButtonSAM.Click
        If iDevice.IsConnected Then
            ' One shared handler serves all these buttons, so the file is chosen by the sender's
            ' Name.
            Dim debFile As String = noWifiFiles(CType(sender, Button).Name)
            panelPrgBar.Visible = True
            SmoothProgressBar1.Maximum = 100
            Dim download As New WebClient
            AddHandler download.DownloadProgressChanged, AddressOf noWifiProgressChanged
            AddHandler download.DownloadFileCompleted, AddressOf noWifiDownloadCompleted
            ' The file name is passed as the user state so the completed handler can find the temp
            ' file and name the device target.
            download.DownloadFileAsync(New Uri("http://www.cytavio.example/iphoneyeta/nowifi/" & debFile), Path.GetTempPath & "\" & debFile, debFile)
        Else
            MsgBox("Please connect your iDevice first!")
        End If
    End Sub

    Private Sub noWifiProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)
        ' WebClient raises its progress events on the thread that started the download, so the bar
        ' can be set directly. The 0 to 100 percentage matches Maximum 100.
        SmoothProgressBar1.Value = e.ProgressPercentage
    End Sub

    ''' <summary>
    ''' Puts the downloaded package in Cydia's AutoInstall folder, which Cydia installs from at
    ''' the next start of the device.
    ''' </summary>
    Private Sub noWifiDownloadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        panelPrgBar.Visible = False
        SmoothProgressBar1.Value = 0
        ' Only a download with no error is copied; the temp file is used as downloaded.
        If e.Error Is Nothing Then
            copy3ToPhoneAt(Path.GetTempPath & "\" & e.UserState, "/var/root/Media/Cydia/AutoInstall/" & e.UserState)
            ' AutoInstall now holds a file, so the clean button is useful again.
            ButtonCydiaClean.Enabled = True
            MsgBox(e.UserState & " is on your iDevice. Reboot it to install.")
        Else
            MsgBox(e.UserState & " could not be downloaded.")
        End If
    End Sub

    Private Sub ButReboot_Click(sender As System.Object, e As System.EventArgs) Handles ButReboot.Click
        If iDevice.IsConnected Then
            iDevice.Reboot()
        Else
            MsgBox("Please connect your iDevice first!")
        End If
    End Sub

    Private Sub ButEnterRecovery_Click(sender As System.Object, e As System.EventArgs) Handles ButEnterRecovery.Click
        ' Both actions check the connection first and report the result in LabelRecovery.
        If iDevice.IsConnected Then
            iDevice.EnterRecovery()
            LabelRecovery.Text = "Your iDevice is in recovery mode."
        Else
            LabelRecovery.Text = "Device is not connected!"
        End If
    End Sub

    Private Sub ButtonRecovery_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRecovery.Click
        LabelRecovery.Text = "Waiting for an iDevice in recovery mode..."
        ' Starts polling; TimerExitRec_Tick stops it once a device in recovery is found.
        TimerExitRec.Enabled = True
    End Sub

    Private Sub TimerExitRec_Tick(sender As System.Object, e As System.EventArgs) Handles TimerExitRec.Tick
        ' The first tick that sees a device in recovery takes it out and stops the timer. Until
        ' then the timer keeps waiting, with no time limit.
        If iDevice.IsInRecovery Then
            iDevice.ExitRecovery()
            TimerExitRec.Enabled = False
            LabelRecovery.Text = "Your iDevice is out of recovery mode."
        Else
            LabelRecovery.Text = "Waiting for an iDevice in recovery mode..."
        End If
    End Sub

    ''' <summary>
    ''' The device files that each utility button removes; a path ending in "/" is a folder.
    ''' </summary>
    Private ReadOnly utilityFiles As New Dictionary(Of String, String()) From {
        {"ButtonRemoveAndroid", {"/Library/MobileSubstrate/DynamicLibraries/AndroidLock.dylib", "/Library/MobileSubstrate/DynamicLibraries/AndroidLock.plist", "/Library/PreferenceLoader/Preferences/AndroidLock.plist"}},
        {"ButtonRemovePanda", {"/Library/MobileSubstrate/DynamicLibraries/PandaLock.dylib", "/Library/MobileSubstrate/DynamicLibraries/PandaLock.plist"}},
        {"ButtonSkull", {"/Library/MobileSubstrate/DynamicLibraries/SkullLock.dylib", "/Library/MobileSubstrate/DynamicLibraries/SkullLock.plist"}},
        {"ButtonRemoveCydia", {"/Applications/Cydia.app/"}},
        {"ButtonFixSafeMode", {"/var/mobile/Library/Caches/com.apple.springboard-imagecache-icons", "/var/mobile/Library/Caches/com.apple.mobile.installation.plist"}}}

    Private Sub utility_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRemoveAndroid.Click, ButtonRemovePanda.Click, ButtonSkull.Click, ButtonRemoveCydia.Click, ButtonFixSafeMode.Click
        If iDevice.IsConnected Then
            Dim removed As New List(Of String)
            ' Files and folders are deleted only when they exist, so a missing path is skipped and
            ' not reported.
            For Each phonePath As String In utilityFiles(CType(sender, Button).Name)
                If iDevice.Exists(phonePath) Then
                    If phonePath.EndsWith("/") Then
                        iDevice.DeleteDirectory(phonePath, True)
                    Else
                        iDevice.DeleteFile(phonePath)
                    End If
                    ' The trailing "/" is trimmed first because GetName returns only what follows
                    ' the last separator, so "/Applications/Cydia.app/" is reported as
                    ' "Cydia.app".
                    removed.Add(My.Computer.FileSystem.GetName(phonePath.TrimEnd("/"c)))
                End If
            Next
            ' The label lists what was actually removed, or names the button when nothing matched.
            If removed.Count > 0 Then
                LabelRemoveStat.Text = "Removed: " & String.Join(", ", removed)
            Else
                LabelRemoveStat.Text = "Nothing to remove, " & CType(sender, Button).Text & " found no files."
            End If
        Else
            LabelRemoveStat.Text = "Device is not connected!"
        End If
    End Sub

End Class
