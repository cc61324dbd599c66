Imports iPhoneTalvaria

Public Class StartTests
    <Fact>
    Public Sub SplashGivesWayToTheLockScreenWithTheVersion()
        Dim f = Form()
        Run(Sub()
                f.PanelLS.Visible = False
                f.PanelStart.Visible = True
                f.TimerLoading.Enabled = True
            End Sub)
        WaitFor(Function() f.PanelLS.Visible AndAlso Not f.PanelStart.Visible)
        Assert.Equal("iPhoneTalvaria 4N", Run(Function() f.Label26.Text))
    End Sub

    <Fact>
    Public Sub ConnectFillsTheDeviceLabelsAndDisconnectBlanksThem()
        Dim f = Form()
        Assert.Equal("Sample iPhone", Run(Function() f.LBDevName.Text))
        Assert.Equal("iPhone 4S", Run(Function() f.OrigLabelDeviceType.Text))
        Assert.Equal("013059002345678", Run(Function() f.XLabelImei.Text))
        Assert.Equal("iPhone4,1", Run(Function() f.LabelAutoModel.Text))
        Assert.True(Run(Function() f.ButnoWifi.Enabled))
        Disconnected(Sub()
                         Assert.Equal("", Run(Function() f.LBDevName.Text))
                         Assert.Equal("", Run(Function() f.OrigLabelDeviceType.Text))
                         Assert.Equal("", Run(Function() f.XLabelImei.Text))
                         Assert.False(Run(Function() f.ButnoWifi.Enabled))
                     End Sub)
    End Sub

    <Fact>
    Public Sub SerialCheckReadsA3GSSerialAndRefusesAWrongLength()
        Dim f = Form()
        Run(Sub() f.TextBoxSerialCheck.Text = "AB935CDEFDG")
        Click(f.Button5)
        Assert.Equal("Safe!", Run(Function() f.GroupBox2.Text))
        Assert.Equal("2009", Run(Function() f.LabelManualYear.Text))
        Assert.Equal("8GB", Run(Function() f.LabelManualDiskCap.Text))
        Run(Sub() f.TextBoxSerialCheck.Text = "AB935")
        Click(f.Button5)
        Assert.Equal("Please type 11 digits serial number.", Run(Function() f.TextBoxResult.Text))
        Run(Sub()
                f.TextBoxSerialCheck.Text = "AB935CDEFDG"
                f.TextBoxSerialCheck.SelectionStart = 0
                f.TextBoxSerialCheck.Text = "B935CDEFDG"
            End Sub)
        Assert.Equal("935", Run(Function() f.TextBoxSerialCheck.Text))
    End Sub

    <Fact>
    Public Sub WithoutTheDeviceDriverTheProgramSaysSoAndEnds()
        Form()
        Dim before As String() = Windows()
        Dim start As ProcessStartInfo = ProgramStart()
        start.EnvironmentVariables.Remove("PUNYETA_DEVICE")
        Dim program As Process = Process.Start(start)
        Try
            WaitUntil(Function() Windows().Except(before).Any(), 30, "no message box")
            Process.Start("xdotool", "windowfocus " & Windows().Except(before).First() & " key Return").WaitForExit()
            Assert.True(program.WaitForExit(15000), "the program did not end")
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    Private Function Windows() As String()
        Dim search = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name ^iPhoneTalvaria$") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Return search.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function
End Class
