Imports iPhoneTalvaria

Public Class NetworkTests
    <Fact>
    Public Sub UpdateCheckAtStartFindsTheSameVersionAndStartsNoDownload()
        Dim f = Form()
        Assert.Equal("Auto updates by ..:SampleDev:..", Run(Function() f.LabelPrince.Text))
        Assert.False(Run(Function() f.Timerdlupdater.Enabled))
    End Sub

    <Fact>
    Public Sub ANewerVersionOnTheServerDownloadsAndStartsTheUpdaterAndEnds()
        Form()
        Dim temp As String = Path.Combine(Path.GetTempPath(), "talvaria-tmp-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(temp)
        File.WriteAllText(Path.Combine(DataFolder, "version.txt"), "iPhoneTalvaria 5")
        Dim start As ProcessStartInfo = ProgramStart()
        start.EnvironmentVariables("TMPDIR") = temp
        Dim program As Process = Process.Start(start)
        Try
            WaitUntil(Function() File.Exists(Path.Combine(temp, "iPhoneTalvariaUpdater.txt")), 40, "the updater was not downloaded and started")
            Assert.True(program.WaitForExit(10000))
        Finally
            If Not program.HasExited Then program.Kill()
            File.Copy(Path.Combine(TestFolder, "data", "version.txt"), Path.Combine(DataFolder, "version.txt"), True)
            Directory.Delete(temp, True)
        End Try
    End Sub

    <Fact>
    Public Sub IPotFindsTheJailbreakToolByHandAndForTheConnectedDevice()
        Dim f = Form()
        Run(Sub() f.LBDevice.SelectedItem = "iPod")
        WaitFor(Function() Not f.BWmulti.IsBusy AndAlso f.LBModel.Items.Contains("Touch 4G"))
        Run(Sub() f.LBModel.SelectedItem = "Touch 4G")
        WaitFor(Function() Not f.BWmulti.IsBusy AndAlso f.LBVersion.Items.Contains("4.3.3"))
        Run(Sub() f.LBVersion.SelectedItem = "4.3.3")
        WaitFor(Function() Not f.BWmulti.IsBusy AndAlso f.RtbJb.Text.Contains("redsn0w 0.9.6"))

        Run(Sub() f.CheckBoxAuto.Checked = True)
        Try
            WaitFor(Function() Not f.BWmulti.IsBusy AndAlso f.RtbJb.Text.Contains("Absinthe 2.0"))
            Assert.Equal("4S", Run(Function() f.LBModel.SelectedItem))
            Assert.Equal("5.1.1", Run(Function() f.LBVersion.SelectedItem))
        Finally
            Run(Sub() f.CheckBoxAuto.Checked = False)
        End Try

        Dim lockdown As String = Path.Combine(DeviceFolder, "lockdown.off")
        Disconnected(Sub() File.WriteAllText(lockdown, File.ReadAllText(lockdown).Replace("=iPhone", "=iPod")))
        Run(Sub() f.CheckBoxAuto.Checked = True)
        Try
            WaitFor(Function() Not f.BWmulti.IsBusy AndAlso f.RtbJb.Text.Contains("Absinthe 2.0"))
            Assert.Equal("Touch 4G", Run(Function() f.LBModel.SelectedItem))
        Finally
            Run(Sub() f.CheckBoxAuto.Checked = False)
            Disconnected(Sub() File.Copy(Path.Combine(TestFolder, "device", "lockdown.txt"), lockdown, True))
        End Try
    End Sub

    <Fact>
    Public Sub ICarrierAsksTheServerForA15DigitImeiOnly()
        Dim f = Form()
        Run(Sub() f.TxtApiImei.Text = "0130-5900 2345678")
        Assert.Equal("013059002345678", Run(Function() f.TxtApiImei.Text))
        Run(Sub() f.TxtApiImei.Text = "")
        Run(Sub() f.CheckApiAutoinfo.Checked = True)
        Assert.Equal("013059002345678", Run(Function() f.TxtApiImei.Text))
        Click(f.ButtonCheckImei)
        Assert.Contains("Carrier: Sample Mobile", Run(Function() f.RTBoxInfo.Text))
        Assert.Null(Run(Function() f.PBiCarrierLoading.Image))
        Run(Sub() f.TxtApiImei.Text = "999999999999999")
        Click(f.ButtonCheckImei)
        Assert.Equal("IMEI not found", Run(Function() f.RTBoxInfo.Text))
        Run(Sub() f.TxtApiImei.Text = "12345")
        Click(f.ButtonCheckImei)
        Assert.Equal("Please type 15 digits IMEI.", Run(Function() f.RTBoxInfo.Text))
    End Sub

    <Fact>
    Public Sub INaNewListsDevicesVersionsAndLinksAndIdentifiesTheDevice()
        Dim f = Form()
        Click(f.ButtoniNanew)
        Assert.Contains("iPod 4G", Run(Function() f.LBiNanewDevice.Items.Cast(Of String)().ToArray()))
        Run(Sub() f.LBiNanewDevice.SelectedItem = "iPhone 3GS")
        Assert.Equal({"5.1.1"}, Run(Function() f.LBiNanewVersion.Items.Cast(Of String)().ToArray()))
        Run(Sub() f.LBiNanewVersion.SelectedItem = "5.1.1")
        Assert.Equal("http://ipsw.example/iPhone2,1_5.1.1_9B206_Restore.ipsw", Run(Function() f.LinkLabeliPsw.Text))

        Run(Sub() f.CheckBoxiNaNewDevice.Checked = True)
        Try
            Assert.Equal("iPhone 4S", Run(Function() f.LBiNanewDevice.SelectedItem))
            Assert.Equal("5.1.1", Run(Function() f.LBiNanewVersion.SelectedItem))
            Assert.Equal("http://ipsw.example/iPhone4,1_5.1.1_9B206_Restore.ipsw", Run(Function() f.LinkLabeliPsw.Text))
            Run(Sub() f.TextBoxiNaNewDevice.Text = "iPhone 9")
            Assert.Equal("iPhone 9 is not in the list.", Run(Function() f.LabeliNanewStat.Text))
        Finally
            Run(Sub() f.CheckBoxiNaNewDevice.Checked = False)
        End Try
    End Sub

    <Fact>
    Public Sub IHardwareFindGoesOnAndWrapsAndUpdateAddsTheServersNewSolutions()
        Dim f = Form()
        Dim saved As String = File.ReadAllText(iHard.iHardFile)
        Try
            Run(Sub() f.txtfndHard.Text = "IPHONE 4 ")
            Dim found As New List(Of Integer)
            For i As Integer = 1 To 3
                Click(f.btFindHard)
                found.Add(Run(Function() f.LBhardWare.SelectedIndex))
            Next
            Assert.Equal({0, 1, 0}, found.ToArray())
            Run(Sub() f.txtfndHard.Text = "no such fault")
            ClickLater(f.btFindHard)
            Answer(DialogResult.OK)
            WaitFor(Function() Not Application.OpenForms.Cast(Of Form)().Any(Function(d) d IsNot f AndAlso d.Modal))

            Click(f.BtChkUpdate)
            Assert.Equal(2, Run(Function() f.LBdl.Items.Count))
            Assert.Equal(7, Run(Function() f.LBhardWare.Items.Count))
            Assert.Contains("iPod Touch 4G home button dead", File.ReadAllText(iHard.iHardFile))
            Click(f.BtChkUpdate)
            Assert.Equal("No new solutions.", Run(Function() f.LBdl.Items(0)))
        Finally
            File.WriteAllText(iHard.iHardFile, saved)
            Run(Sub() iHard.loadihard())
        End Try
    End Sub
End Class
