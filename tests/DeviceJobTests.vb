Imports iPhoneTalvaria

Public Class DeviceJobTests
    Private Shared Function LocalFile(ByVal name As String, ByVal size As Integer) As String
        Dim file As String = Path.Combine(Path.GetTempPath(), name)
        IO.File.WriteAllBytes(file, New Byte(size - 1) {})
        Return file
    End Function

    Private Shared Function Drop(ByVal list As Control, ByVal file As String) As IAsyncResult
        Return RaiseLater(list, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, {file}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
    End Function

    Private Shared Function Names(ByVal list As ListView) As String()
        Return Run(Function() list.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & " " & i.SubItems(1).Text).ToArray())
    End Function

    <Fact>
    Public Sub IpaLoaderUploadsADroppedIpaAndDeletesTheSelectedOne()
        Dim f = Form()
        Click(f.ButIPA)
        WaitFor(Function() Not f.BWmulti.IsBusy AndAlso f.lstFiles.Items.Count = 1)
        Drop(f.lstFiles, LocalFile("Test App.ipa", 20480)).AsyncWaitHandle.WaitOne()
        Assert.Equal(20480, New FileInfo(OnDevice("/var/mobile/Documents/Installous/Downloads/Test App.ipa")).Length)
        Assert.Equal({"Sample.ipa  KB", "Test App.ipa 20 KB"}, Names(f.lstFiles))
        Assert.Equal("Total IPA (2) - Total size (20.01 KB)", Run(Function() f.LabelIPAStat.Text))

        Drop(f.lstFiles, LocalFile("Sample.ipa", 5))
        Answer(DialogResult.No)
        WaitFor(Function() f.LabelIPAStat.Text.StartsWith("Total"))
        Assert.Equal(11, New FileInfo(OnDevice("/var/mobile/Documents/Installous/Downloads/Sample.ipa")).Length)

        Run(Sub() f.lstFiles.Items(1).Selected = True)
        Click(f.DeleteSelectedToolStripMenuItem)
        Assert.False(File.Exists(OnDevice("/var/mobile/Documents/Installous/Downloads/Test App.ipa")))
        Assert.Equal(1, Run(Function() f.lstFiles.Items.Count))

        Run(Sub()
                f.ButDeb.PerformClick()
                f.ButIPA.PerformClick()
            End Sub)
        Assert.Equal("Application is busy please retry!", Run(Function() f.LabelIPAStat.Text))
        Dim big As String = OnDevice("/var/mobile/Documents/Installous/Downloads/Big.ipa")
        Using bigFile As FileStream = File.Create(big)
            bigFile.SetLength(3000000000)
        End Using
        Try
            WaitFor(Function() Not f.BWmulti.IsBusy)
            Click(f.ButIPA)
            WaitFor(Function() Not f.BWmulti.IsBusy AndAlso f.lstFiles.Items.Count = 2)
            Assert.Equal("Total IPA (2) - Total size (2929.69 MB)", Run(Function() f.LabelIPAStat.Text))
        Finally
            File.Delete(big)
        End Try
    End Sub

    <Fact>
    Public Sub DebLoaderUploadsADroppedDebAndDeletesTheSelectedOneAndCleanRemovesThemAll()
        Dim f = Form()
        Try
            Click(f.ButDeb)
            WaitFor(Function() Not f.BWmulti.IsBusy AndAlso f.LstViewDeb.Items.Count = 1)
            Run(Sub()
                    f.ButIPA.PerformClick()
                    f.ButDeb.PerformClick()
                End Sub)
            Assert.Equal("Application is busy please retry!", Run(Function() f.LabelDebStat.Text))
            WaitFor(Function() Not f.BWmulti.IsBusy)
            Drop(f.LstViewDeb, LocalFile("tweak.deb", 30720)).AsyncWaitHandle.WaitOne()
            Assert.True(File.Exists(OnDevice("/var/root/Media/Cydia/AutoInstall/tweak.deb")))
            Assert.Equal("Total DEB (2) - Total size (30.01 KB)", Run(Function() f.LabelDebStat.Text))
            Run(Sub() f.LstViewDeb.Items(1).Selected = True)
            Click(f.rightClickDeb)
            Assert.False(File.Exists(OnDevice("/var/root/Media/Cydia/AutoInstall/tweak.deb")))
            Assert.Equal(1, Run(Function() f.LstViewDeb.Items.Count))

            Run(Sub() f.ButtonCydiaClean.Enabled = True)
            Click(f.ButtonCydiaClean)
            Assert.False(Directory.Exists(OnDevice("/var/root/Media/Cydia/AutoInstall")))
            Assert.False(Run(Function() f.ButtonCydiaClean.Enabled))
            Drop(f.LstViewDeb, LocalFile("tweak.deb", 10)).AsyncWaitHandle.WaitOne()
            Assert.True(File.Exists(OnDevice("/var/root/Media/Cydia/AutoInstall/tweak.deb")))
        Finally
            Directory.Delete(OnDevice("/var/root/Media/Cydia/AutoInstall"), True)
            RestoreDeviceFiles()
        End Try
    End Sub

    <Fact>
    Public Sub ProgressBarPaintsAnEmptyGradientFillAtANonZeroMinimum()
        Run(Sub()
                Using bar As New SmoothProgressBar With {.Size = New Drawing.Size(100, 10), .UseGradient = True, .Maximum = 20, .Minimum = 10, .Value = 10}, image As New Drawing.Bitmap(100, 10)
                    bar.DrawToBitmap(image, bar.ClientRectangle)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub NoWifiPackageIsDownloadedIntoAutoInstall()
        Dim f = Form()
        Try
            ClickLater(f.ButSbs)
            Answer(DialogResult.OK)
            Assert.Equal("Package: sbsettings", File.ReadAllText(OnDevice("/var/root/Media/Cydia/AutoInstall/sbsettings.deb")).Trim())
            Assert.True(Run(Function() f.ButtonCydiaClean.Enabled))
            Assert.False(Run(Function() f.panelPrgBar.Visible))
        Finally
            File.Delete(OnDevice("/var/root/Media/Cydia/AutoInstall/sbsettings.deb"))
        End Try
    End Sub

    <Fact>
    Public Sub WithoutADeviceTheDeviceJobsSaySoAndDoNothing()
        Dim f = Form()
        Disconnected(Sub()
                         ClickLater(f.ButInstallous5)
                         Answer(DialogResult.OK)
                         Assert.False(Run(Function() f.panelPrgBar.Visible))
                         Click(f.ButEnterRecovery)
                         Assert.Equal("Device is not connected!", Run(Function() f.LabelRecovery.Text))
                         Click(f.ButtonRemoveAndroid)
                         Assert.Equal("Device is not connected!", Run(Function() f.LabelRemoveStat.Text))
                     End Sub)
        Assert.False(File.Exists(OnDevice("/var/root/Media/Cydia/AutoInstall/installous5.deb")))
        Assert.False(File.Exists(Path.Combine(DeviceFolder, "recovery.txt")))
        Assert.True(File.Exists(OnDevice("/Library/MobileSubstrate/DynamicLibraries/AndroidLock.dylib")))
    End Sub

    <Fact>
    Public Sub RebootShowsBelowTheNoWifiListAndTakesTheDeviceAwayAndBringsItBack()
        Dim f = Form()
        Click(f.ButnoWifi)
        Assert.InRange(Run(Function() f.ButReboot.Top), Run(Function() f.PanelNowifi.Bottom), Run(Function() f.PanelNowifiMain.ClientSize.Height - f.ButReboot.Height))
        Click(f.ButReboot)
        WaitFor(Function() f.lblCon.Text = "Not Connected")
        WaitFor(Function() f.lblCon.Text = "Connected")
    End Sub

    <Fact>
    Public Sub RecoveryModeIsEnteredAndLeft()
        Dim f = Form()
        Click(f.ButEnterRecovery)
        Assert.True(File.Exists(Path.Combine(DeviceFolder, "recovery.txt")))
        Click(f.ButtonRecovery)
        WaitFor(Function() Not f.TimerExitRec.Enabled)
        Assert.False(File.Exists(Path.Combine(DeviceFolder, "recovery.txt")))
        Assert.Equal("Your iDevice is out of recovery mode.", Run(Function() f.LabelRecovery.Text))
    End Sub

    <Fact>
    Public Sub UtilitiesRemoveTheirFilesAndSayWhenThereIsNothingLeft()
        Dim f = Form()
        Try
            Click(f.ButtonRemoveAndroid)
            Assert.Equal("Removed: AndroidLock.dylib, AndroidLock.plist, AndroidLock.plist", Run(Function() f.LabelRemoveStat.Text))
            Assert.False(File.Exists(OnDevice("/Library/PreferenceLoader/Preferences/AndroidLock.plist")))
            Assert.True(File.Exists(OnDevice("/Library/MobileSubstrate/DynamicLibraries/SkullLock.dylib")))
            Click(f.ButtonRemoveAndroid)
            Assert.Equal("Nothing to remove, Remove Android Lock found no files.", Run(Function() f.LabelRemoveStat.Text))
            Click(f.ButtonRemoveCydia)
            Assert.False(Directory.Exists(OnDevice("/Applications/Cydia.app")))
        Finally
            RestoreDeviceFiles()
        End Try
    End Sub
End Class
