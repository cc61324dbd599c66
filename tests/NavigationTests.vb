Imports iPhoneTalvaria

Public Class NavigationTests
    Private Shared Sub Mouse(ByVal control As Control, ByVal onMethod As String, ByVal x As Integer)
        Raise(control, onMethod, New MouseEventArgs(MouseButtons.Left, 1, x, 10, 0))
    End Sub

    <Fact>
    Public Sub DraggingTheSliderToTheEndUnlocksAndAShortDragSnapsBack()
        Dim f = Form()
        Run(Sub() f.PanelLS.Visible = True)
        Mouse(f.PictureBoxLSlide, "OnMouseDown", 10)
        Mouse(f.PictureBoxLSlide, "OnMouseMove", 60)
        Mouse(f.PictureBoxLSlide, "OnMouseUp", 60)
        Assert.Equal(16, Run(Function() f.PictureBoxLSlide.Left))
        Assert.True(Run(Function() f.PanelLS.Visible))
        Mouse(f.PictureBoxLSlide, "OnMouseDown", 10)
        Mouse(f.PictureBoxLSlide, "OnMouseMove", 260)
        Assert.False(Run(Function() f.PanelLS.Visible))
    End Sub

    <Fact>
    Public Sub EachHomeIconOpensItsPanelAndHomeHidesThemAll()
        Dim f = Form()
        Dim icons As New Dictionary(Of Control, Control) From {
            {f.ButnoWifi, f.PanelNowifiMain}, {f.ButtonReco, f.PanelRecovery}, {f.Button1, f.PanelChicken}, {f.Button2, f.PanelHosts},
            {f.ButChat, f.PanelChat}, {f.ButtonUtil, f.PanelUtility}, {f.ButtoniHardware, f.PaneliHardware}, {f.ButtoniNanew, f.PaneliNanew},
            {f.ButtoniCast, f.PaneliCast}, {f.ButiCarrier, f.PaneliCarrier}, {f.ButAbout, f.GroupBoxAbout}, {f.butCred, f.GroupBoxCred}}
        For Each icon In icons
            Click(icon.Key)
            Assert.True(Run(Function() icon.Value.Visible), icon.Key.Name)
        Next
        Assert.False(Run(Function() f.GroupBoxAbout.Visible))
        Click(f.butHome)
        Assert.True(Run(Function() f.Controls.OfType(Of Panel)().Where(Function(p) p.Width = 301).All(Function(p) Not p.Visible)))
    End Sub

    <Fact>
    Public Sub HoldingThePowerButtonOffersPowerOffAndCancelReturns()
        Dim f = Form()
        Raise(f.ButExit, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 2, 0))
        Assert.False(Run(Function() f.PanelSlideExit.Visible))
        WaitFor(Function() f.PanelSlideExit.Visible)
        Click(f.LabelCancel)
        Assert.False(Run(Function() f.PanelSlideExit.Visible))
    End Sub

    <Fact>
    Public Sub AutoCheckShowsTheDeviceOrSaysItIsNotConnected()
        Dim f = Form()
        Click(f.Button6)
        Assert.Equal("iPhone 4S", Run(Function() f.LabelDeviceType.Text))
        Assert.Equal("16 GB", Run(Function() f.LabelCapacity.Text))
        Assert.Equal("04.12.01", Run(Function() f.LabelModem.Text))
        Assert.Equal("5.1.1", Run(Function() f.TextBoxCheckVersion.Text))
        Disconnected(Sub() Assert.Equal("Device is not connected!", Run(Function() f.LabelStatus.Text)))
        Assert.Equal("Device is connected.", Run(Function() f.LabelStatus.Text))
    End Sub

    <Fact>
    Public Sub ICastReadsTheDeviceOrSaysItIsNotConnected()
        Dim f = Form()
        Run(Sub() f.LBDevFV.Text = "")
        Click(f.ButiCast)
        Assert.Equal("iBoot-1219.62.15", Run(Function() f.LBDevFV.Text))
        Assert.Equal("Info read from Sample iPhone", Run(Function() f.LBiCast.Text))
        Disconnected(Sub()
                         Click(f.ButiCast)
                         Assert.Equal("Device is not connected", Run(Function() f.LBiCast.Text))
                     End Sub)
    End Sub
End Class
