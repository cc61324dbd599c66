''' <summary>
''' Lays out Form1 in code: PanelNowifi is pinned to the top-left of its parent, and every other
''' listed panel gets identical bounds, so they all stack in one shared slot. PanelNowifiMain is the
''' only panel whose visibility is changed; the rest keep their current Visible state.
''' </summary>
Module fixForm

    ''' <summary>
    ''' Works on the default Form1 instance only, and calling it again restores these bounds on any
    ''' panel that was moved or resized since.
    ''' </summary>
    Public Sub ifixForm()

        '			Left, Top, Width, Height
        Form1.PanelNowifi.Left = 0
        ' PanelNowifi is only moved; its Width and Height are left as they were.
        Form1.PanelNowifi.Top = 0

        ' This is the only visibility change in the routine; no panel is made visible here.
        Form1.PanelNowifiMain.Visible = False
        ' Shared slot: left 30, top 125, width 301, height 451, so each panel spans x 30 to 331
        ' and y 125 to 576 in its parent's coordinates.
        Form1.PanelNowifiMain.Left = 30
        Form1.PanelNowifiMain.Top = 125
        Form1.PanelNowifiMain.Width = 301
        Form1.PanelNowifiMain.Height = 451
        Form1.panelPrgBar.Left = 30
        Form1.panelPrgBar.Top = 125
        Form1.panelPrgBar.Width = 301
        Form1.panelPrgBar.Height = 451
        Form1.PanelStart.Left = 30
        Form1.PanelStart.Top = 125
        Form1.PanelStart.Width = 301
        Form1.PanelStart.Height = 451
        Form1.PanelAbout.Left = 30
        Form1.PanelAbout.Top = 125
        Form1.PanelAbout.Width = 301
        Form1.PanelAbout.Height = 451
        Form1.PanelChicken.Left = 30
        Form1.PanelChicken.Top = 125
        Form1.PanelChicken.Width = 301
        Form1.PanelChicken.Height = 451
        Form1.PanelChecker.Left = 30
        Form1.PanelChecker.Top = 125
        Form1.PanelChecker.Width = 301
        Form1.PanelChecker.Height = 451
        Form1.PanelHosts.Left = 30
        Form1.PanelHosts.Top = 125
        Form1.PanelHosts.Width = 301
        Form1.PanelHosts.Height = 451
        Form1.PanelRecovery.Left = 30
        Form1.PanelRecovery.Top = 125
        Form1.PanelRecovery.Width = 301
        Form1.PanelRecovery.Height = 451
        Form1.PanelSlideExit.Left = 30
        Form1.PanelSlideExit.Top = 125
        Form1.PanelSlideExit.Width = 301
        Form1.PanelSlideExit.Height = 451
        ' With identical bounds, which stacked panel shows depends on Visible and z-order, which
        ' this routine leaves alone.
        Form1.PanelLS.Left = 30
        Form1.PanelLS.Top = 125
        Form1.PanelLS.Width = 301
        Form1.PanelLS.Height = 451
        Form1.PanelChat.Left = 30
        Form1.PanelChat.Top = 125
        Form1.PanelChat.Width = 301
        Form1.PanelChat.Height = 451
        Form1.PanelDeb.Left = 30
        Form1.PanelDeb.Top = 125
        Form1.PanelDeb.Width = 301
        Form1.PanelDeb.Height = 451
        Form1.PanelIpa.Left = 30
        Form1.PanelIpa.Top = 125
        Form1.PanelIpa.Width = 301
        Form1.PanelIpa.Height = 451
        Form1.PanelJBi.Left = 30
        Form1.PanelJBi.Top = 125
        Form1.PanelJBi.Width = 301
        Form1.PanelJBi.Height = 451
        Form1.PanelUtility.Left = 30
        Form1.PanelUtility.Top = 125
        Form1.PanelUtility.Width = 301
        Form1.PanelUtility.Height = 451
        Form1.PaneliNamo.Left = 30
        Form1.PaneliNamo.Top = 125
        Form1.PaneliNamo.Width = 301
        Form1.PaneliNamo.Height = 451
        Form1.PaneliNanew.Left = 30
        Form1.PaneliNanew.Top = 125
        Form1.PaneliNanew.Width = 301
        Form1.PaneliNanew.Height = 451
        Form1.PaneliCast.Left = 30
        Form1.PaneliCast.Top = 125
        Form1.PaneliCast.Width = 301
        Form1.PaneliCast.Height = 451
        Form1.PaneliCarrier.Left = 30
        Form1.PaneliCarrier.Top = 125
        Form1.PaneliCarrier.Width = 301
        Form1.PaneliCarrier.Height = 451
        ' Any new panel meant to share the slot needs the same four values set here.
        Form1.PaneliHardware.Left = 30
        Form1.PaneliHardware.Top = 125
        Form1.PaneliHardware.Width = 301
        Form1.PaneliHardware.Height = 451
    End Sub
End Module
